-- The start database: users, the licence record and the login log.
CREATE TABLE tblUser (LastUserId TEXT COLLATE NOCASE, SoftCode TEXT COLLATE NOCASE, YearCode TEXT COLLATE NOCASE,
  SavePassword BOOLEAN DEFAULT 0, NoofCompany TEXT, Lock TEXT COLLATE NOCASE, RNo TEXT COLLATE NOCASE,
  DBLocation TEXT, LoginStatus TEXT COLLATE NOCASE, Mode TEXT COLLATE NOCASE, ADate DATETIME, VDate DATETIME);
CREATE TABLE tblInfo (MB TEXT COLLATE NOCASE, CPU TEXT COLLATE NOCASE);
CREATE TABLE tblUserMaster (UserId TEXT COLLATE NOCASE PRIMARY KEY, UserName TEXT COLLATE NOCASE, Category TEXT COLLATE NOCASE,
  Password1 TEXT, Password2 TEXT, LockingDate DATETIME NOT NULL);
CREATE TABLE tblUserLog (UserId TEXT COLLATE NOCASE, UserName TEXT COLLATE NOCASE, LogDateTime DATETIME);
INSERT INTO tblUser (LastUserId, SoftCode, YearCode, SavePassword, NoofCompany, Lock, RNo, DBLocation, LoginStatus, Mode)
  VALUES ('U0000001', '', '', 0, '1', 'F', '', '', 'First User', '');
INSERT INTO tblUserMaster (UserId, UserName, Category, Password1, Password2, LockingDate)
  VALUES ('U0000001', 'Admin', 'Administrator', 'admin', 'admin2', '2099-12-31');

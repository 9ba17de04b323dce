-- A company-year database. Rows that the masters without a form in this program would have
-- written are seeded at the end.
CREATE TABLE tblCompany (FirmName TEXT COLLATE NOCASE, FAddress1 TEXT COLLATE NOCASE, FCity TEXT COLLATE NOCASE,
  FMobileNo2 TEXT COLLATE NOCASE, SoftCode TEXT COLLATE NOCASE, YearCode TEXT COLLATE NOCASE,
  FH5 TEXT COLLATE NOCASE, FF1 TEXT COLLATE NOCASE);
-- The company's settings (read into the globals by the main window) and its SMS credit.
CREATE TABLE tblControl (ExitAlert TEXT, FeeCollectionReadOnly TEXT, HostelHead TEXT COLLATE NOCASE,
  FeeDuesMiscHead TEXT COLLATE NOCASE, FeeDuesMiscAuto TEXT, PreviousAuto TEXT, SMSFacility TEXT,
  SMSURL TEXT, SMSHindi TEXT, SMSTypeNo TEXT, SMSCredit TEXT);
INSERT INTO tblControl VALUES ('True', 'True', 'None', 'None', 'False', 'True', 'False', '', 'False', '1', '0');
-- frmAdmissionMaster: the students (read by the fee forms by AdmNo, "A" and seven digits).
CREATE TABLE tblAdmission (AdmNo TEXT COLLATE NOCASE, AdmNo2 TEXT COLLATE NOCASE, Dated DATETIME,
  Name TEXT COLLATE NOCASE, Father TEXT COLLATE NOCASE, Mother TEXT COLLATE NOCASE, DOB DATETIME,
  Age TEXT COLLATE NOCASE, Sex TEXT COLLATE NOCASE, Class TEXT COLLATE NOCASE, Section1 TEXT COLLATE NOCASE,
  RollNo TEXT COLLATE NOCASE, Address1 TEXT COLLATE NOCASE, Address2 TEXT COLLATE NOCASE,
  MobileNo TEXT COLLATE NOCASE, WhatsAppNo TEXT COLLATE NOCASE, Category TEXT COLLATE NOCASE,
  Religion TEXT COLLATE NOCASE, Caste TEXT COLLATE NOCASE, FOccupation TEXT COLLATE NOCASE,
  MOccupation TEXT COLLATE NOCASE, AadhaarNo TEXT COLLATE NOCASE, BPLNo TEXT COLLATE NOCASE,
  BSAdmissionNo TEXT COLLATE NOCASE, SecurityMoney DOUBLE, PreviousSchool TEXT COLLATE NOCASE,
  Rebate DOUBLE, RebateHostel DOUBLE, RebateTransport DOUBLE, HostelFacility TEXT COLLATE NOCASE,
  TransportFacility TEXT COLLATE NOCASE, Area TEXT COLLATE NOCASE, Status TEXT COLLATE NOCASE,
  AdmissionStatus TEXT COLLATE NOCASE, Photo1 BLOB);
-- The classes (no form here writes them): the admission, fee notice and day book forms list them.
CREATE TABLE IF NOT EXISTS tblClass (Id INTEGER, Class TEXT COLLATE NOCASE);
INSERT INTO tblClass (Id, Class) SELECT * FROM (VALUES (1, 'LKG'), (2, 'UKG'), (3, 'I'), (4, 'II'),
  (5, 'III'), (6, 'IV'), (7, 'V'), (8, 'VI'), (9, 'VII'), (10, 'VIII'), (11, 'IX'), (12, 'X'), (13, 'XI'),
  (14, 'XII')) WHERE NOT EXISTS (SELECT 1 FROM tblClass);

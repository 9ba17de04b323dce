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
-- frmAccountMaster: the accounts it lists and exports.
CREATE TABLE tblAccountMaster (Groupp TEXT COLLATE NOCASE, AccountName TEXT COLLATE NOCASE,
  Address1 TEXT COLLATE NOCASE, ContactNo1 TEXT COLLATE NOCASE, GSTIN TEXT COLLATE NOCASE,
  State TEXT COLLATE NOCASE, StateCode TEXT COLLATE NOCASE);

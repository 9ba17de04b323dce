-- A company-year database. Rows that the masters without a form in this program would have
-- written are seeded at the end.
CREATE TABLE tblCompany (FirmName TEXT COLLATE NOCASE, FAddress1 TEXT COLLATE NOCASE, FCity TEXT COLLATE NOCASE,
  FMobileNo2 TEXT COLLATE NOCASE, SoftCode TEXT COLLATE NOCASE, YearCode TEXT COLLATE NOCASE,
  FH5 TEXT COLLATE NOCASE, FF1 TEXT COLLATE NOCASE);
-- The company's settings (read into the globals by the main window) and its SMS credit.
CREATE TABLE tblControl (ExitAlert TEXT, FeeCollectionReadOnly TEXT, HostelHead TEXT COLLATE NOCASE,
  FeeDuesMiscHead TEXT COLLATE NOCASE, FeeDuesMiscAuto TEXT, PreviousAuto TEXT, SMSFacility TEXT,
  SMSURL TEXT, SMSHindi TEXT, SMSTypeNo TEXT, SMSCredit TEXT);
-- Printing (LoadPrintingSetting): the print formats offered for each page that prints, by Pages
-- and DF; one format means no choice.
CREATE TABLE tblPrinting (Pages TEXT COLLATE NOCASE, DF TEXT COLLATE NOCASE, PrintNo1 TEXT, PrintNo2 TEXT, PrintNo3 TEXT);
INSERT INTO tblPrinting VALUES ('Fee Collection', '', '1', '', '');
INSERT INTO tblPrinting VALUES ('Fee Notice', '', '1', '', '');
INSERT INTO tblControl VALUES ('True', 'True', 'None', 'None', 'False', 'True', 'False', 'http://127.0.0.1:5055/send', 'False', '1', '0');
-- SMS (ModSMS): whether each page that sends SMS (SMSPages) sends through the gateway (SMS 'True').
CREATE TABLE tblSMSPages (Pages TEXT COLLATE NOCASE, SMS TEXT);
INSERT INTO tblSMSPages VALUES ('Fee Collection', 'True'), ('Fee Notice', 'True'), ('Visitors', 'True'), ('Information', 'True');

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
-- Fee Structure (frmFeeStructure): the fee heads with their pay modes (one row; an unnamed head is
-- not used) and each class's amounts per session. Fee collection and fee notice read both.
CREATE TABLE tblFeeHead (
  Head01 TEXT COLLATE NOCASE, Head02 TEXT COLLATE NOCASE, Head03 TEXT COLLATE NOCASE,
  Head04 TEXT COLLATE NOCASE, Head05 TEXT COLLATE NOCASE, Head06 TEXT COLLATE NOCASE,
  Head07 TEXT COLLATE NOCASE, Head08 TEXT COLLATE NOCASE, Head09 TEXT COLLATE NOCASE,
  Head10 TEXT COLLATE NOCASE, Head11 TEXT COLLATE NOCASE, Head12 TEXT COLLATE NOCASE,
  Head13 TEXT COLLATE NOCASE, Head14 TEXT COLLATE NOCASE, Head15 TEXT COLLATE NOCASE,
  Head16 TEXT COLLATE NOCASE, Head17 TEXT COLLATE NOCASE, Head18 TEXT COLLATE NOCASE,
  Head19 TEXT COLLATE NOCASE, Head20 TEXT COLLATE NOCASE, Head21 TEXT COLLATE NOCASE,
  Head22 TEXT COLLATE NOCASE, Head23 TEXT COLLATE NOCASE, Head24 TEXT COLLATE NOCASE,
  Head25 TEXT COLLATE NOCASE, Head26 TEXT COLLATE NOCASE, Head27 TEXT COLLATE NOCASE,
  Head28 TEXT COLLATE NOCASE, Head29 TEXT COLLATE NOCASE, Head30 TEXT COLLATE NOCASE,
  PayMode01 TEXT, PayMode02 TEXT, PayMode03 TEXT, PayMode04 TEXT, PayMode05 TEXT, PayMode06 TEXT,
  PayMode07 TEXT, PayMode08 TEXT, PayMode09 TEXT, PayMode10 TEXT, PayMode11 TEXT, PayMode12 TEXT,
  PayMode13 TEXT, PayMode14 TEXT, PayMode15 TEXT, PayMode16 TEXT, PayMode17 TEXT, PayMode18 TEXT,
  PayMode19 TEXT, PayMode20 TEXT, PayMode21 TEXT, PayMode22 TEXT, PayMode23 TEXT, PayMode24 TEXT,
  PayMode25 TEXT, PayMode26 TEXT, PayMode27 TEXT, PayMode28 TEXT, PayMode29 TEXT, PayMode30 TEXT);
INSERT INTO tblFeeHead (Head01, PayMode01, Head02, PayMode02, Head03, PayMode03, Head04, PayMode04,
  Head05, PayMode05) VALUES ('Tuition Fee', 'Monthly', 'Computer Fee', 'Monthly', 'Transport Fee',
  'Monthly', 'Admission Fee', 'Apr', 'Late Fine', 'Optional');
CREATE TABLE tblFeeStructure (EntryNo INTEGER, Class TEXT COLLATE NOCASE, Session1 TEXT COLLATE NOCASE,
  Head01 DOUBLE, Head02 DOUBLE, Head03 DOUBLE, Head04 DOUBLE, Head05 DOUBLE, Head06 DOUBLE,
  Head07 DOUBLE, Head08 DOUBLE, Head09 DOUBLE, Head10 DOUBLE, Head11 DOUBLE, Head12 DOUBLE,
  Head13 DOUBLE, Head14 DOUBLE, Head15 DOUBLE, Head16 DOUBLE, Head17 DOUBLE, Head18 DOUBLE,
  Head19 DOUBLE, Head20 DOUBLE, Head21 DOUBLE, Head22 DOUBLE, Head23 DOUBLE, Head24 DOUBLE,
  Head25 DOUBLE, Head26 DOUBLE, Head27 DOUBLE, Head28 DOUBLE, Head29 DOUBLE, Head30 DOUBLE);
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
CREATE TABLE tblClass (Id INTEGER, Class TEXT COLLATE NOCASE);
INSERT INTO tblClass (Id, Class) VALUES (1, 'LKG'), (2, 'UKG'), (3, 'I'), (4, 'II'),
  (5, 'III'), (6, 'IV'), (7, 'V'), (8, 'VI'), (9, 'VII'), (10, 'VIII'), (11, 'IX'), (12, 'X'), (13, 'XI'),
  (14, 'XII');
-- frmAccountMaster: the accounts it lists and exports.
CREATE TABLE tblAccountMaster (Groupp TEXT COLLATE NOCASE, AccountName TEXT COLLATE NOCASE,
  Address1 TEXT COLLATE NOCASE, ContactNo1 TEXT COLLATE NOCASE, GSTIN TEXT COLLATE NOCASE,
  State TEXT COLLATE NOCASE, StateCode TEXT COLLATE NOCASE);
-- frmUserRights: a user's rights, one Yes/No column per right (named as the form's menu items);
-- the administrator's row U00001 is the template, with every right.
CREATE TABLE tblUserRights (UserId TEXT COLLATE NOCASE,
  mnuSales2Delete BOOLEAN, mnuSales2Print BOOLEAN, mnuSales2Reports BOOLEAN, mnuSales2Transfer BOOLEAN, mnuSales2Search BOOLEAN,
  mnuPurchaseNew BOOLEAN, mnuPurchaseUpdate BOOLEAN, mnuPurchaseDelete BOOLEAN, mnuPurchasePrint BOOLEAN, mnuPurchaseReports BOOLEAN,
  mnuPurchaseTransfer BOOLEAN, mnuPurchaseSearch BOOLEAN, mnuCashBookNew BOOLEAN, mnuCashBookUpdate BOOLEAN, mnuCashBookDelete BOOLEAN,
  mnuOrderBookNew BOOLEAN, mnuOrderBookUpdate BOOLEAN, mnuOrderBookDelete BOOLEAN, mnuOrderBookPrint BOOLEAN, mnuOrderBookReports BOOLEAN,
  mnuOrderBookSearch BOOLEAN, mnuCashBookGrid BOOLEAN, mnuCashBookPrint BOOLEAN, mnuCashBookSearch BOOLEAN, mnuCNNew BOOLEAN,
  mnuCNUpdate BOOLEAN, mnuCNDelete BOOLEAN, mnuCNPrint BOOLEAN, mnuCNReports BOOLEAN, mnuDNNew BOOLEAN,
  mnuDNUpdate BOOLEAN, mnuDNDelete BOOLEAN, mnuDNPrint BOOLEAN, mnuDNReports BOOLEAN, mnuDNSearch BOOLEAN,
  mnuLetterHeadNew BOOLEAN, mnuLetterHeadUpdate BOOLEAN, mnuLetterHeadDelete BOOLEAN, mnuLetterHeadPrint BOOLEAN, mnuLetterHeadSearch BOOLEAN,
  mnuStockStatementNew BOOLEAN, mnuStockStatementUpdate BOOLEAN, mnuStockStatementDelete BOOLEAN, mnuStockStatementPrint BOOLEAN, mnuStockStatementReports BOOLEAN,
  mnuStockStatementSearch BOOLEAN, mnuProductNew BOOLEAN, mnuProductUpdate BOOLEAN, mnuProductDelete BOOLEAN, mnuProductGrid BOOLEAN,
  mnuProductSearch BOOLEAN, mnuProductBatchNew BOOLEAN, mnuProductBatchUpdate BOOLEAN, mnuProductBatchDelete BOOLEAN, mnuAccountNew BOOLEAN,
  mnuAccountUpdate BOOLEAN, mnuAccountDelete BOOLEAN, mnuAccountGrid BOOLEAN, mnuSalesControlRoom BOOLEAN, mnuSales2ControlRoom BOOLEAN,
  mnuPurchaseControlRoom BOOLEAN, mnuCashBookControlRoom BOOLEAN, mnuCNControlRoom BOOLEAN, mnuDNControlRoom BOOLEAN, mnuLetterHeadControlRoom BOOLEAN,
  mnuOrderBookControlRoom BOOLEAN, mnuStockStatementControlRoom BOOLEAN, mnuProductControlRoom BOOLEAN, mnuAccountSearch BOOLEAN, mnuAccountOpeningNew BOOLEAN,
  mnuAccountOpeningUpdate BOOLEAN, mnuAccountOpeningDelete BOOLEAN, mnuAccountControlRoom BOOLEAN, mnuGeneralNew BOOLEAN, mnuGeneralUpdate BOOLEAN,
  mnuGeneralDelete BOOLEAN, mnuGeneralGrid BOOLEAN, mnuGeneralControlRoom BOOLEAN, mnuUserControlRoom BOOLEAN, mnuGeneralSearch BOOLEAN,
  mnuBatchClosing BOOLEAN, mnuCNSearch BOOLEAN, mnuCNAdjust BOOLEAN, mnuDNAdjust BOOLEAN, mnuLetterHeadGrid BOOLEAN,
  mnuPrintingMaster BOOLEAN, mnuVATMaster BOOLEAN, mnuInterest BOOLEAN, mnuAccountOpeningHolds BOOLEAN, mnuSummary BOOLEAN,
  mnuSMSMaster BOOLEAN, mnuEmailMaster BOOLEAN, mnuSMSPanel BOOLEAN, mnuImportData BOOLEAN, mnuCashBookRegister BOOLEAN,
  mnuBackupOnline BOOLEAN, mnuBackupEmail BOOLEAN, mnuSales3 BOOLEAN, mnuSales3New BOOLEAN, mnuSales3Update BOOLEAN,
  mnuSales3Delete BOOLEAN, mnuSales3Print BOOLEAN, mnuSales3Reports BOOLEAN, mnuSales3Transfer BOOLEAN, mnuSales3Search BOOLEAN,
  mnuSales3ControlRoom BOOLEAN, mnuQuotation BOOLEAN, mnuQuotationNew BOOLEAN, mnuQuotationUpdate BOOLEAN, mnuQuotationDelete BOOLEAN,
  mnuQuotationPrint BOOLEAN, mnuQuotationReports BOOLEAN, mnuQuotationSearch BOOLEAN, mnuQuotationControlRoom BOOLEAN, mnuAdjustment BOOLEAN,
  mnuAdjustmentNew BOOLEAN, mnuAdjustmentUpdate BOOLEAN, mnuAdjustmentDelete BOOLEAN, mnuGodown BOOLEAN, mnuGodownNew BOOLEAN,
  mnuGodownUpdate BOOLEAN, mnuGodownDelete BOOLEAN, mnuEmployeeAttendance BOOLEAN, mnuEmployeeAttendanceNew BOOLEAN, mnuEmployeeAttendanceUpdate BOOLEAN,
  mnuEmployeeAttendanceDelete BOOLEAN, mnuEmployeeAttendanceGrid BOOLEAN, mnuEmployeeAttendanceSearch BOOLEAN, mnuEmployeeLeave BOOLEAN, mnuEmployeeLeaveNew BOOLEAN,
  mnuEmployeeLeaveUpdate BOOLEAN, mnuEmployeeLeaveDelete BOOLEAN, mnuEmployeeLeaveGrid BOOLEAN, mnuEmployeeLeaveSearch BOOLEAN, mnuEmployeeSalary BOOLEAN,
  mnuEmployeeSalaryNew BOOLEAN, mnuEmployeeSalaryUpdate BOOLEAN, mnuEmployeeSalaryDelete BOOLEAN, mnuEmployeeSalaryGrid BOOLEAN, mnuEmployeeSalarySearch BOOLEAN,
  mnuEmployeeInsentive BOOLEAN, mnuEmployeeInsentiveNew BOOLEAN, mnuEmployeeInsentiveUpdate BOOLEAN, mnuEmployeeInsentiveDelete BOOLEAN, mnuEmployeeInsentiveGrid BOOLEAN,
  mnuEmployeeInsentiveSearch BOOLEAN, mnuTrailBalance BOOLEAN, mnuTradingAc BOOLEAN);
INSERT INTO tblUserRights VALUES ('U00001',
  1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1,
  1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1,
  1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1,
  1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1,
  1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1);
-- Day Book (frmDaySheetClassWise): the cash book's entries (no form here writes them); the day
-- book sums their debits and credits before and within a period.
CREATE TABLE tblCashBook (Dated DATETIME, Mode TEXT COLLATE NOCASE, Debit DOUBLE, Credit DOUBLE);
-- Fee Collection (frmFeeCollection): the receipts (the 90-column insert, then the Print, SMS and
-- delete marks), each student's paid/dues status per month, annual and exam fee and previous
-- year, the transport areas with their charges (C1 old, C2 new admission) and misc dues.
CREATE TABLE tblFeeCollection (UIdNew TEXT COLLATE NOCASE, UNameNew TEXT COLLATE NOCASE,
  EntryNo TEXT COLLATE NOCASE, Sl1 INTEGER, Sl2 TEXT COLLATE NOCASE, Dated DATETIME,
  AdmNo TEXT COLLATE NOCASE, Name TEXT COLLATE NOCASE, Father TEXT COLLATE NOCASE,
  Class1 TEXT COLLATE NOCASE, Section1 TEXT COLLATE NOCASE, RollNo TEXT COLLATE NOCASE,
  Category TEXT COLLATE NOCASE, M1 TEXT COLLATE NOCASE, M2 TEXT COLLATE NOCASE, Prev TEXT COLLATE NOCASE,
  Ann TEXT COLLATE NOCASE, Exa1 TEXT COLLATE NOCASE, Exa2 TEXT COLLATE NOCASE, Exa3 TEXT COLLATE NOCASE,
  Against TEXT COLLATE NOCASE,
  FHead01 DOUBLE, FHead02 DOUBLE, FHead03 DOUBLE, FHead04 DOUBLE, FHead05 DOUBLE, FHead06 DOUBLE,
  FHead07 DOUBLE, FHead08 DOUBLE, FHead09 DOUBLE, FHead10 DOUBLE, FHead11 DOUBLE, FHead12 DOUBLE,
  FHead13 DOUBLE, FHead14 DOUBLE, FHead15 DOUBLE, FHead16 DOUBLE, FHead17 DOUBLE, FHead18 DOUBLE,
  FHead19 DOUBLE, FHead20 DOUBLE, FHead21 DOUBLE, FHead22 DOUBLE, FHead23 DOUBLE, FHead24 DOUBLE,
  FHead25 DOUBLE, FHead26 DOUBLE, FHead27 DOUBLE, FHead28 DOUBLE, FHead29 DOUBLE, FHead30 DOUBLE,
  BackPay DOUBLE, Paid DOUBLE, Dues DOUBLE, Total DOUBLE, InWords TEXT, Remarks TEXT COLLATE NOCASE,
  Heading01 TEXT, Heading02 TEXT, Heading03 TEXT, Heading04 TEXT, Heading05 TEXT, Heading06 TEXT,
  Heading07 TEXT, Heading08 TEXT, Heading09 TEXT, Heading10 TEXT, Heading11 TEXT, Heading12 TEXT,
  Heading13 TEXT, Heading14 TEXT, Heading15 TEXT, Heading16 TEXT, Heading17 TEXT, Heading18 TEXT,
  Heading19 TEXT, Heading20 TEXT, Heading21 TEXT, Heading22 TEXT, Heading23 TEXT, Heading24 TEXT,
  Heading25 TEXT, Heading26 TEXT, Heading27 TEXT, Heading28 TEXT, Heading29 TEXT, Heading30 TEXT,
  ServiceCharge DOUBLE, SMS TEXT, AdmissionStatus TEXT COLLATE NOCASE, Print TEXT,
  DeleteMode TEXT, DateTime1 DATETIME);
CREATE TABLE tblFeeStatus (AdmNo TEXT COLLATE NOCASE,
  PaidApr TEXT DEFAULT 'Dues', PaidMay TEXT DEFAULT 'Dues', PaidJun TEXT DEFAULT 'Dues',
  PaidJul TEXT DEFAULT 'Dues', PaidAug TEXT DEFAULT 'Dues', PaidSep TEXT DEFAULT 'Dues',
  PaidOct TEXT DEFAULT 'Dues', PaidNov TEXT DEFAULT 'Dues', PaidDec TEXT DEFAULT 'Dues',
  PaidJan TEXT DEFAULT 'Dues', PaidFeb TEXT DEFAULT 'Dues', PaidMar TEXT DEFAULT 'Dues',
  PaidAnn TEXT DEFAULT 'Dues', PaidExa1 TEXT DEFAULT 'Dues', PaidExa2 TEXT DEFAULT 'Dues',
  PaidExa3 TEXT DEFAULT 'Dues', PaidPrev TEXT DEFAULT 'Dues', Previous DOUBLE DEFAULT 0);
CREATE TABLE tblGeneralMaster (Name TEXT COLLATE NOCASE, C1 DOUBLE, C2 DOUBLE);
INSERT INTO tblGeneralMaster VALUES ('Town', 300, 300);
CREATE TABLE tblFeeDues (AdmNo TEXT COLLATE NOCASE, Amount DOUBLE);
-- frmFeeNotice (and the day book): the report rows each job rebuilds before it shows or prints
-- them; T text, N numbers (N1 the roll number), C amounts, D1 a date.
CREATE TABLE tblReports (T1 TEXT COLLATE NOCASE, T2 TEXT COLLATE NOCASE, T3 TEXT COLLATE NOCASE,
  T4 TEXT COLLATE NOCASE, T5 TEXT COLLATE NOCASE, T6 TEXT COLLATE NOCASE, T7 TEXT COLLATE NOCASE,
  T8 TEXT COLLATE NOCASE, T9 TEXT COLLATE NOCASE, N1 DOUBLE, N2 DOUBLE, N3 DOUBLE, N4 DOUBLE, N5 DOUBLE,
  C1 DOUBLE, C2 DOUBLE, C3 DOUBLE, C4 DOUBLE, C5 DOUBLE, C6 DOUBLE, C7 DOUBLE, C8 DOUBLE, C9 DOUBLE,
  D1 DATETIME);
-- Visitors (frmVisitors): each enquiry (Id 'V#####', Status 'None' while open, 'Close' when
-- closed; SMS 'N' until the thank-you SMS is sent; Times the number of follow-ups) and its follow-ups.
CREATE TABLE tblVisitors (Id TEXT COLLATE NOCASE, Dated DATETIME, Time1 TEXT, Name TEXT COLLATE NOCASE,
  Address TEXT COLLATE NOCASE, MobileNo TEXT, EmailId TEXT COLLATE NOCASE, Class1 TEXT COLLATE NOCASE,
  EnquiryFor TEXT COLLATE NOCASE, Remarks TEXT COLLATE NOCASE, Times TEXT, Status TEXT COLLATE NOCASE,
  NextDate DATETIME, SMS TEXT COLLATE NOCASE);
CREATE TABLE tblFollowUp (Id INTEGER PRIMARY KEY AUTOINCREMENT, CId TEXT COLLATE NOCASE, Dated DATETIME,
  NextDate DATETIME, Comments TEXT COLLATE NOCASE);

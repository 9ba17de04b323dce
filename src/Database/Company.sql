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

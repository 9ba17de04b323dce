namespace Valrador
{
    public partial class frmUserRights
    {
        // The backing fields of the menu items declared in frmUserRights.MenuItemProperties.Designer.cs.
        private System.Windows.Forms.ToolStripMenuItem _mnuGeneralUpdate;
        private System.Windows.Forms.ToolStripMenuItem _mnuGeneralDelete;
        private System.Windows.Forms.ToolStripMenuItem _mnuGeneralGrid;
        private System.Windows.Forms.ToolStripMenuItem _mnuGeneralControlRoom;
        private System.Windows.Forms.ToolStripMenuItem _mnuUserControlRoom;
        private System.Windows.Forms.ToolStripMenuItem _mnuGeneralSearch;
        private System.Windows.Forms.ToolStripMenuItem _mnuBatchClosing;
        private System.Windows.Forms.ToolStripMenuItem _mnuCNSearch;
        private System.Windows.Forms.ToolStripMenuItem _mnuCNAdjust;
        private System.Windows.Forms.ToolStripMenuItem _mnuDNAdjust;
        private System.Windows.Forms.ToolStripMenuItem _mnuLetterHeadGrid;
        private System.Windows.Forms.ToolStripMenuItem _mnuPrintingMaster;
        private System.Windows.Forms.ToolStripMenuItem _mnuVATMaster;
        private System.Windows.Forms.ToolStripMenuItem _mnuInterest;
        private System.Windows.Forms.ToolStripMenuItem _mnuAccountOpeningHolds;
        private System.Windows.Forms.ToolStripMenuItem _mnuSummary;
        private System.Windows.Forms.ToolStripMenuItem _mnuSMSMaster;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmailMaster;
        private System.Windows.Forms.ToolStripMenuItem _mnuSMSPanel;
        private System.Windows.Forms.ToolStripMenuItem _mnuImportData;
        private System.Windows.Forms.ToolStripMenuItem _mnuCashBookRegister;
        private System.Windows.Forms.ToolStripMenuItem _mnuBackupOnline;
        private System.Windows.Forms.ToolStripMenuItem _mnuBackupEmail;
        private System.Windows.Forms.ToolStripMenuItem _mnuSales3;
        private System.Windows.Forms.ToolStripMenuItem _mnuSales3New;
        private System.Windows.Forms.ToolStripMenuItem _mnuSales3Update;
        private System.Windows.Forms.ToolStripMenuItem _mnuSales3Delete;
        private System.Windows.Forms.ToolStripMenuItem _mnuSales3Print;
        private System.Windows.Forms.ToolStripMenuItem _mnuSales3Reports;
        private System.Windows.Forms.ToolStripMenuItem _mnuSales3Transfer;
        private System.Windows.Forms.ToolStripMenuItem _mnuSales3Search;
        private System.Windows.Forms.ToolStripMenuItem _mnuSales3ControlRoom;
        private System.Windows.Forms.ToolStripMenuItem _mnuQuotation;
        private System.Windows.Forms.ToolStripMenuItem _mnuQuotationNew;
        private System.Windows.Forms.ToolStripMenuItem _mnuQuotationUpdate;
        private System.Windows.Forms.ToolStripMenuItem _mnuQuotationDelete;
        private System.Windows.Forms.ToolStripMenuItem _mnuQuotationPrint;
        private System.Windows.Forms.ToolStripMenuItem _mnuQuotationReports;
        private System.Windows.Forms.ToolStripMenuItem _mnuQuotationSearch;
        private System.Windows.Forms.ToolStripMenuItem _mnuQuotationControlRoom;
        private System.Windows.Forms.ToolStripMenuItem _mnuAdjustment;
        private System.Windows.Forms.ToolStripMenuItem _mnuAdjustmentNew;
        private System.Windows.Forms.ToolStripMenuItem _mnuAdjustmentUpdate;
        private System.Windows.Forms.ToolStripMenuItem _mnuAdjustmentDelete;
        private System.Windows.Forms.ToolStripMenuItem _mnuGodown;
        private System.Windows.Forms.ToolStripMenuItem _mnuGodownNew;
        private System.Windows.Forms.ToolStripMenuItem _mnuGodownUpdate;
        private System.Windows.Forms.ToolStripMenuItem _mnuGodownDelete;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeAttendance;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeAttendanceNew;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeAttendanceUpdate;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeAttendanceDelete;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeAttendanceGrid;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeAttendanceSearch;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeLeave;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeLeaveNew;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeLeaveUpdate;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeLeaveDelete;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeLeaveGrid;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeLeaveSearch;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeSalary;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeSalaryNew;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeSalaryUpdate;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeSalaryDelete;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeSalaryGrid;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeSalarySearch;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeInsentive;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeInsentiveNew;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeInsentiveUpdate;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeInsentiveDelete;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeInsentiveGrid;
        private System.Windows.Forms.ToolStripMenuItem _mnuEmployeeInsentiveSearch;
        private System.Windows.Forms.ToolStripMenuItem _mnuTrailBalance;
        internal System.Windows.Forms.MenuStrip MenuStrip1;
        private System.Windows.Forms.ToolStripMenuItem Sales2ToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem Sales3ToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem QuotationToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem PurchaseToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem CNToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem DNToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem CashBookToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem OrderBookToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem AccountToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem AccountOpeningToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem GeneralToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem ProductToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem ProductBatchToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem StockStatementToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem GodownToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem AdjustmentToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem LetterHeadToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem EmployeeAttendanceToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem EmployeeLeaveToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem EmployeeSalaryToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem EmployeeIncentiveToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem OthersToolStripMenuItem;

        public frmUserRights()
        {
            InitializeComponent();
        }

        // The rights as checkable items, grouped in one menu for each part of the program.
        private void InitializeComponent()
        {
            this.MenuStrip1 = new System.Windows.Forms.MenuStrip();
            this.Sales2ToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.Sales3ToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.QuotationToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.PurchaseToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.CNToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.DNToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.CashBookToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.OrderBookToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.AccountToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.AccountOpeningToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.GeneralToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ProductToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.ProductBatchToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.StockStatementToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.GodownToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.AdjustmentToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.LetterHeadToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.EmployeeAttendanceToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.EmployeeLeaveToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.EmployeeSalaryToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.EmployeeIncentiveToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.OthersToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales2Delete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales2Print = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales2Reports = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales2Transfer = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales2Search = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuPurchaseNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuPurchaseUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuPurchaseDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuPurchasePrint = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuPurchaseReports = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuPurchaseTransfer = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuPurchaseSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCashBookNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCashBookUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCashBookDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuOrderBookNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuOrderBookUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuOrderBookDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuOrderBookPrint = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuOrderBookReports = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuOrderBookSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCashBookGrid = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCashBookPrint = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCashBookSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCNNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCNUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCNDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCNPrint = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCNReports = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuDNNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuDNUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuDNDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuDNPrint = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuDNReports = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuDNSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuLetterHeadNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuLetterHeadUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuLetterHeadDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuLetterHeadPrint = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuLetterHeadSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuStockStatementNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuStockStatementUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuStockStatementDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuStockStatementPrint = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuStockStatementReports = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuStockStatementSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuProductNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuProductUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuProductDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuProductGrid = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuProductSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuProductBatchNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuProductBatchUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuProductBatchDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuAccountNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuAccountUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuAccountDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuAccountGrid = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSalesControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales2ControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuPurchaseControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCashBookControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCNControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuDNControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuLetterHeadControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuOrderBookControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuStockStatementControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuProductControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuAccountSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuAccountOpeningNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuAccountOpeningUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuAccountOpeningDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuAccountControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuGeneralNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuGeneralUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuGeneralDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuGeneralGrid = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuGeneralControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuUserControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuGeneralSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuBatchClosing = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCNSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCNAdjust = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuDNAdjust = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuLetterHeadGrid = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuPrintingMaster = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuVATMaster = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuInterest = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuAccountOpeningHolds = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSummary = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSMSMaster = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmailMaster = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSMSPanel = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuImportData = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuCashBookRegister = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuBackupOnline = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuBackupEmail = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales3 = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales3New = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales3Update = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales3Delete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales3Print = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales3Reports = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales3Transfer = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales3Search = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuSales3ControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuQuotation = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuQuotationNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuQuotationUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuQuotationDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuQuotationPrint = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuQuotationReports = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuQuotationSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuQuotationControlRoom = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuAdjustment = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuAdjustmentNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuAdjustmentUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuAdjustmentDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuGodown = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuGodownNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuGodownUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuGodownDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeAttendance = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeAttendanceNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeAttendanceUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeAttendanceDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeAttendanceGrid = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeAttendanceSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeLeave = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeLeaveNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeLeaveUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeLeaveDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeLeaveGrid = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeLeaveSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeSalary = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeSalaryNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeSalaryUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeSalaryDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeSalaryGrid = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeSalarySearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeInsentive = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeInsentiveNew = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeInsentiveUpdate = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeInsentiveDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeInsentiveGrid = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuEmployeeInsentiveSearch = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuTrailBalance = new System.Windows.Forms.ToolStripMenuItem();
            this.mnuTradingAc = new System.Windows.Forms.ToolStripMenuItem();
            this.MenuStrip1.SuspendLayout();
            this.SuspendLayout();
            //
            // MenuStrip1
            //
            this.MenuStrip1.AllowMerge = false;
            this.MenuStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.Sales2ToolStripMenuItem, this.Sales3ToolStripMenuItem, this.QuotationToolStripMenuItem, this.PurchaseToolStripMenuItem,
            this.CNToolStripMenuItem, this.DNToolStripMenuItem, this.CashBookToolStripMenuItem, this.OrderBookToolStripMenuItem,
            this.AccountToolStripMenuItem, this.AccountOpeningToolStripMenuItem, this.GeneralToolStripMenuItem, this.ProductToolStripMenuItem,
            this.ProductBatchToolStripMenuItem, this.StockStatementToolStripMenuItem, this.GodownToolStripMenuItem, this.AdjustmentToolStripMenuItem,
            this.LetterHeadToolStripMenuItem, this.EmployeeAttendanceToolStripMenuItem, this.EmployeeLeaveToolStripMenuItem, this.EmployeeSalaryToolStripMenuItem,
            this.EmployeeIncentiveToolStripMenuItem, this.OthersToolStripMenuItem});
            this.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow;
            this.MenuStrip1.Name = "MenuStrip1";
            //
            // Sales2ToolStripMenuItem
            //
            this.Sales2ToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuSales2Delete, this.mnuSales2Print, this.mnuSales2Reports,
            this.mnuSales2Transfer, this.mnuSales2Search, this.mnuSales2ControlRoom});
            this.Sales2ToolStripMenuItem.Name = "Sales2ToolStripMenuItem";
            this.Sales2ToolStripMenuItem.Text = "Sales2";
            this.mnuSales2Delete.CheckOnClick = true;
            this.mnuSales2Delete.Name = "mnuSales2Delete";
            this.mnuSales2Delete.Text = "Sales2 Delete";
            this.mnuSales2Print.CheckOnClick = true;
            this.mnuSales2Print.Name = "mnuSales2Print";
            this.mnuSales2Print.Text = "Sales2 Print";
            this.mnuSales2Reports.CheckOnClick = true;
            this.mnuSales2Reports.Name = "mnuSales2Reports";
            this.mnuSales2Reports.Text = "Sales2 Reports";
            this.mnuSales2Transfer.CheckOnClick = true;
            this.mnuSales2Transfer.Name = "mnuSales2Transfer";
            this.mnuSales2Transfer.Text = "Sales2 Transfer";
            this.mnuSales2Search.CheckOnClick = true;
            this.mnuSales2Search.Name = "mnuSales2Search";
            this.mnuSales2Search.Text = "Sales2 Search";
            this.mnuSales2ControlRoom.CheckOnClick = true;
            this.mnuSales2ControlRoom.Name = "mnuSales2ControlRoom";
            this.mnuSales2ControlRoom.Text = "Sales2 Control Room";
            //
            // Sales3ToolStripMenuItem
            //
            this.Sales3ToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuSales3, this.mnuSales3New, this.mnuSales3Update,
            this.mnuSales3Delete, this.mnuSales3Print, this.mnuSales3Reports,
            this.mnuSales3Transfer, this.mnuSales3Search, this.mnuSales3ControlRoom});
            this.Sales3ToolStripMenuItem.Name = "Sales3ToolStripMenuItem";
            this.Sales3ToolStripMenuItem.Text = "Sales3";
            this.mnuSales3.CheckOnClick = true;
            this.mnuSales3.Name = "mnuSales3";
            this.mnuSales3.Text = "Sales3";
            this.mnuSales3New.CheckOnClick = true;
            this.mnuSales3New.Name = "mnuSales3New";
            this.mnuSales3New.Text = "Sales3 New";
            this.mnuSales3Update.CheckOnClick = true;
            this.mnuSales3Update.Name = "mnuSales3Update";
            this.mnuSales3Update.Text = "Sales3 Update";
            this.mnuSales3Delete.CheckOnClick = true;
            this.mnuSales3Delete.Name = "mnuSales3Delete";
            this.mnuSales3Delete.Text = "Sales3 Delete";
            this.mnuSales3Print.CheckOnClick = true;
            this.mnuSales3Print.Name = "mnuSales3Print";
            this.mnuSales3Print.Text = "Sales3 Print";
            this.mnuSales3Reports.CheckOnClick = true;
            this.mnuSales3Reports.Name = "mnuSales3Reports";
            this.mnuSales3Reports.Text = "Sales3 Reports";
            this.mnuSales3Transfer.CheckOnClick = true;
            this.mnuSales3Transfer.Name = "mnuSales3Transfer";
            this.mnuSales3Transfer.Text = "Sales3 Transfer";
            this.mnuSales3Search.CheckOnClick = true;
            this.mnuSales3Search.Name = "mnuSales3Search";
            this.mnuSales3Search.Text = "Sales3 Search";
            this.mnuSales3ControlRoom.CheckOnClick = true;
            this.mnuSales3ControlRoom.Name = "mnuSales3ControlRoom";
            this.mnuSales3ControlRoom.Text = "Sales3 Control Room";
            //
            // QuotationToolStripMenuItem
            //
            this.QuotationToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuQuotation, this.mnuQuotationNew, this.mnuQuotationUpdate,
            this.mnuQuotationDelete, this.mnuQuotationPrint, this.mnuQuotationReports,
            this.mnuQuotationSearch, this.mnuQuotationControlRoom});
            this.QuotationToolStripMenuItem.Name = "QuotationToolStripMenuItem";
            this.QuotationToolStripMenuItem.Text = "Quotation";
            this.mnuQuotation.CheckOnClick = true;
            this.mnuQuotation.Name = "mnuQuotation";
            this.mnuQuotation.Text = "Quotation";
            this.mnuQuotationNew.CheckOnClick = true;
            this.mnuQuotationNew.Name = "mnuQuotationNew";
            this.mnuQuotationNew.Text = "Quotation New";
            this.mnuQuotationUpdate.CheckOnClick = true;
            this.mnuQuotationUpdate.Name = "mnuQuotationUpdate";
            this.mnuQuotationUpdate.Text = "Quotation Update";
            this.mnuQuotationDelete.CheckOnClick = true;
            this.mnuQuotationDelete.Name = "mnuQuotationDelete";
            this.mnuQuotationDelete.Text = "Quotation Delete";
            this.mnuQuotationPrint.CheckOnClick = true;
            this.mnuQuotationPrint.Name = "mnuQuotationPrint";
            this.mnuQuotationPrint.Text = "Quotation Print";
            this.mnuQuotationReports.CheckOnClick = true;
            this.mnuQuotationReports.Name = "mnuQuotationReports";
            this.mnuQuotationReports.Text = "Quotation Reports";
            this.mnuQuotationSearch.CheckOnClick = true;
            this.mnuQuotationSearch.Name = "mnuQuotationSearch";
            this.mnuQuotationSearch.Text = "Quotation Search";
            this.mnuQuotationControlRoom.CheckOnClick = true;
            this.mnuQuotationControlRoom.Name = "mnuQuotationControlRoom";
            this.mnuQuotationControlRoom.Text = "Quotation Control Room";
            //
            // PurchaseToolStripMenuItem
            //
            this.PurchaseToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuPurchaseNew, this.mnuPurchaseUpdate, this.mnuPurchaseDelete,
            this.mnuPurchasePrint, this.mnuPurchaseReports, this.mnuPurchaseTransfer,
            this.mnuPurchaseSearch, this.mnuPurchaseControlRoom});
            this.PurchaseToolStripMenuItem.Name = "PurchaseToolStripMenuItem";
            this.PurchaseToolStripMenuItem.Text = "Purchase";
            this.mnuPurchaseNew.CheckOnClick = true;
            this.mnuPurchaseNew.Name = "mnuPurchaseNew";
            this.mnuPurchaseNew.Text = "Purchase New";
            this.mnuPurchaseUpdate.CheckOnClick = true;
            this.mnuPurchaseUpdate.Name = "mnuPurchaseUpdate";
            this.mnuPurchaseUpdate.Text = "Purchase Update";
            this.mnuPurchaseDelete.CheckOnClick = true;
            this.mnuPurchaseDelete.Name = "mnuPurchaseDelete";
            this.mnuPurchaseDelete.Text = "Purchase Delete";
            this.mnuPurchasePrint.CheckOnClick = true;
            this.mnuPurchasePrint.Name = "mnuPurchasePrint";
            this.mnuPurchasePrint.Text = "Purchase Print";
            this.mnuPurchaseReports.CheckOnClick = true;
            this.mnuPurchaseReports.Name = "mnuPurchaseReports";
            this.mnuPurchaseReports.Text = "Purchase Reports";
            this.mnuPurchaseTransfer.CheckOnClick = true;
            this.mnuPurchaseTransfer.Name = "mnuPurchaseTransfer";
            this.mnuPurchaseTransfer.Text = "Purchase Transfer";
            this.mnuPurchaseSearch.CheckOnClick = true;
            this.mnuPurchaseSearch.Name = "mnuPurchaseSearch";
            this.mnuPurchaseSearch.Text = "Purchase Search";
            this.mnuPurchaseControlRoom.CheckOnClick = true;
            this.mnuPurchaseControlRoom.Name = "mnuPurchaseControlRoom";
            this.mnuPurchaseControlRoom.Text = "Purchase Control Room";
            //
            // CNToolStripMenuItem
            //
            this.CNToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuCNNew, this.mnuCNUpdate, this.mnuCNDelete,
            this.mnuCNPrint, this.mnuCNReports, this.mnuCNSearch,
            this.mnuCNAdjust, this.mnuCNControlRoom});
            this.CNToolStripMenuItem.Name = "CNToolStripMenuItem";
            this.CNToolStripMenuItem.Text = "CN";
            this.mnuCNNew.CheckOnClick = true;
            this.mnuCNNew.Name = "mnuCNNew";
            this.mnuCNNew.Text = "CN New";
            this.mnuCNUpdate.CheckOnClick = true;
            this.mnuCNUpdate.Name = "mnuCNUpdate";
            this.mnuCNUpdate.Text = "CN Update";
            this.mnuCNDelete.CheckOnClick = true;
            this.mnuCNDelete.Name = "mnuCNDelete";
            this.mnuCNDelete.Text = "CN Delete";
            this.mnuCNPrint.CheckOnClick = true;
            this.mnuCNPrint.Name = "mnuCNPrint";
            this.mnuCNPrint.Text = "CN Print";
            this.mnuCNReports.CheckOnClick = true;
            this.mnuCNReports.Name = "mnuCNReports";
            this.mnuCNReports.Text = "CN Reports";
            this.mnuCNSearch.CheckOnClick = true;
            this.mnuCNSearch.Name = "mnuCNSearch";
            this.mnuCNSearch.Text = "CN Search";
            this.mnuCNAdjust.CheckOnClick = true;
            this.mnuCNAdjust.Name = "mnuCNAdjust";
            this.mnuCNAdjust.Text = "CN Adjust";
            this.mnuCNControlRoom.CheckOnClick = true;
            this.mnuCNControlRoom.Name = "mnuCNControlRoom";
            this.mnuCNControlRoom.Text = "CN Control Room";
            //
            // DNToolStripMenuItem
            //
            this.DNToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuDNNew, this.mnuDNUpdate, this.mnuDNDelete,
            this.mnuDNPrint, this.mnuDNReports, this.mnuDNSearch,
            this.mnuDNAdjust, this.mnuDNControlRoom});
            this.DNToolStripMenuItem.Name = "DNToolStripMenuItem";
            this.DNToolStripMenuItem.Text = "DN";
            this.mnuDNNew.CheckOnClick = true;
            this.mnuDNNew.Name = "mnuDNNew";
            this.mnuDNNew.Text = "DN New";
            this.mnuDNUpdate.CheckOnClick = true;
            this.mnuDNUpdate.Name = "mnuDNUpdate";
            this.mnuDNUpdate.Text = "DN Update";
            this.mnuDNDelete.CheckOnClick = true;
            this.mnuDNDelete.Name = "mnuDNDelete";
            this.mnuDNDelete.Text = "DN Delete";
            this.mnuDNPrint.CheckOnClick = true;
            this.mnuDNPrint.Name = "mnuDNPrint";
            this.mnuDNPrint.Text = "DN Print";
            this.mnuDNReports.CheckOnClick = true;
            this.mnuDNReports.Name = "mnuDNReports";
            this.mnuDNReports.Text = "DN Reports";
            this.mnuDNSearch.CheckOnClick = true;
            this.mnuDNSearch.Name = "mnuDNSearch";
            this.mnuDNSearch.Text = "DN Search";
            this.mnuDNAdjust.CheckOnClick = true;
            this.mnuDNAdjust.Name = "mnuDNAdjust";
            this.mnuDNAdjust.Text = "DN Adjust";
            this.mnuDNControlRoom.CheckOnClick = true;
            this.mnuDNControlRoom.Name = "mnuDNControlRoom";
            this.mnuDNControlRoom.Text = "DN Control Room";
            //
            // CashBookToolStripMenuItem
            //
            this.CashBookToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuCashBookNew, this.mnuCashBookUpdate, this.mnuCashBookDelete,
            this.mnuCashBookGrid, this.mnuCashBookPrint, this.mnuCashBookSearch,
            this.mnuCashBookRegister, this.mnuCashBookControlRoom});
            this.CashBookToolStripMenuItem.Name = "CashBookToolStripMenuItem";
            this.CashBookToolStripMenuItem.Text = "Cash Book";
            this.mnuCashBookNew.CheckOnClick = true;
            this.mnuCashBookNew.Name = "mnuCashBookNew";
            this.mnuCashBookNew.Text = "Cash Book New";
            this.mnuCashBookUpdate.CheckOnClick = true;
            this.mnuCashBookUpdate.Name = "mnuCashBookUpdate";
            this.mnuCashBookUpdate.Text = "Cash Book Update";
            this.mnuCashBookDelete.CheckOnClick = true;
            this.mnuCashBookDelete.Name = "mnuCashBookDelete";
            this.mnuCashBookDelete.Text = "Cash Book Delete";
            this.mnuCashBookGrid.CheckOnClick = true;
            this.mnuCashBookGrid.Name = "mnuCashBookGrid";
            this.mnuCashBookGrid.Text = "Cash Book Grid";
            this.mnuCashBookPrint.CheckOnClick = true;
            this.mnuCashBookPrint.Name = "mnuCashBookPrint";
            this.mnuCashBookPrint.Text = "Cash Book Print";
            this.mnuCashBookSearch.CheckOnClick = true;
            this.mnuCashBookSearch.Name = "mnuCashBookSearch";
            this.mnuCashBookSearch.Text = "Cash Book Search";
            this.mnuCashBookRegister.CheckOnClick = true;
            this.mnuCashBookRegister.Name = "mnuCashBookRegister";
            this.mnuCashBookRegister.Text = "Cash Book Register";
            this.mnuCashBookControlRoom.CheckOnClick = true;
            this.mnuCashBookControlRoom.Name = "mnuCashBookControlRoom";
            this.mnuCashBookControlRoom.Text = "Cash Book Control Room";
            //
            // OrderBookToolStripMenuItem
            //
            this.OrderBookToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuOrderBookNew, this.mnuOrderBookUpdate, this.mnuOrderBookDelete,
            this.mnuOrderBookPrint, this.mnuOrderBookReports, this.mnuOrderBookSearch,
            this.mnuOrderBookControlRoom});
            this.OrderBookToolStripMenuItem.Name = "OrderBookToolStripMenuItem";
            this.OrderBookToolStripMenuItem.Text = "Order Book";
            this.mnuOrderBookNew.CheckOnClick = true;
            this.mnuOrderBookNew.Name = "mnuOrderBookNew";
            this.mnuOrderBookNew.Text = "Order Book New";
            this.mnuOrderBookUpdate.CheckOnClick = true;
            this.mnuOrderBookUpdate.Name = "mnuOrderBookUpdate";
            this.mnuOrderBookUpdate.Text = "Order Book Update";
            this.mnuOrderBookDelete.CheckOnClick = true;
            this.mnuOrderBookDelete.Name = "mnuOrderBookDelete";
            this.mnuOrderBookDelete.Text = "Order Book Delete";
            this.mnuOrderBookPrint.CheckOnClick = true;
            this.mnuOrderBookPrint.Name = "mnuOrderBookPrint";
            this.mnuOrderBookPrint.Text = "Order Book Print";
            this.mnuOrderBookReports.CheckOnClick = true;
            this.mnuOrderBookReports.Name = "mnuOrderBookReports";
            this.mnuOrderBookReports.Text = "Order Book Reports";
            this.mnuOrderBookSearch.CheckOnClick = true;
            this.mnuOrderBookSearch.Name = "mnuOrderBookSearch";
            this.mnuOrderBookSearch.Text = "Order Book Search";
            this.mnuOrderBookControlRoom.CheckOnClick = true;
            this.mnuOrderBookControlRoom.Name = "mnuOrderBookControlRoom";
            this.mnuOrderBookControlRoom.Text = "Order Book Control Room";
            //
            // AccountToolStripMenuItem
            //
            this.AccountToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuAccountNew, this.mnuAccountUpdate, this.mnuAccountDelete,
            this.mnuAccountGrid, this.mnuAccountSearch, this.mnuAccountControlRoom});
            this.AccountToolStripMenuItem.Name = "AccountToolStripMenuItem";
            this.AccountToolStripMenuItem.Text = "Account";
            this.mnuAccountNew.CheckOnClick = true;
            this.mnuAccountNew.Name = "mnuAccountNew";
            this.mnuAccountNew.Text = "Account New";
            this.mnuAccountUpdate.CheckOnClick = true;
            this.mnuAccountUpdate.Name = "mnuAccountUpdate";
            this.mnuAccountUpdate.Text = "Account Update";
            this.mnuAccountDelete.CheckOnClick = true;
            this.mnuAccountDelete.Name = "mnuAccountDelete";
            this.mnuAccountDelete.Text = "Account Delete";
            this.mnuAccountGrid.CheckOnClick = true;
            this.mnuAccountGrid.Name = "mnuAccountGrid";
            this.mnuAccountGrid.Text = "Account Grid";
            this.mnuAccountSearch.CheckOnClick = true;
            this.mnuAccountSearch.Name = "mnuAccountSearch";
            this.mnuAccountSearch.Text = "Account Search";
            this.mnuAccountControlRoom.CheckOnClick = true;
            this.mnuAccountControlRoom.Name = "mnuAccountControlRoom";
            this.mnuAccountControlRoom.Text = "Account Control Room";
            //
            // AccountOpeningToolStripMenuItem
            //
            this.AccountOpeningToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuAccountOpeningNew, this.mnuAccountOpeningUpdate, this.mnuAccountOpeningDelete,
            this.mnuAccountOpeningHolds});
            this.AccountOpeningToolStripMenuItem.Name = "AccountOpeningToolStripMenuItem";
            this.AccountOpeningToolStripMenuItem.Text = "Account Opening";
            this.mnuAccountOpeningNew.CheckOnClick = true;
            this.mnuAccountOpeningNew.Name = "mnuAccountOpeningNew";
            this.mnuAccountOpeningNew.Text = "Account Opening New";
            this.mnuAccountOpeningUpdate.CheckOnClick = true;
            this.mnuAccountOpeningUpdate.Name = "mnuAccountOpeningUpdate";
            this.mnuAccountOpeningUpdate.Text = "Account Opening Update";
            this.mnuAccountOpeningDelete.CheckOnClick = true;
            this.mnuAccountOpeningDelete.Name = "mnuAccountOpeningDelete";
            this.mnuAccountOpeningDelete.Text = "Account Opening Delete";
            this.mnuAccountOpeningHolds.CheckOnClick = true;
            this.mnuAccountOpeningHolds.Name = "mnuAccountOpeningHolds";
            this.mnuAccountOpeningHolds.Text = "Account Opening Holds";
            //
            // GeneralToolStripMenuItem
            //
            this.GeneralToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuGeneralNew, this.mnuGeneralUpdate, this.mnuGeneralDelete,
            this.mnuGeneralGrid, this.mnuGeneralSearch, this.mnuGeneralControlRoom});
            this.GeneralToolStripMenuItem.Name = "GeneralToolStripMenuItem";
            this.GeneralToolStripMenuItem.Text = "General";
            this.mnuGeneralNew.CheckOnClick = true;
            this.mnuGeneralNew.Name = "mnuGeneralNew";
            this.mnuGeneralNew.Text = "General New";
            this.mnuGeneralUpdate.CheckOnClick = true;
            this.mnuGeneralUpdate.Name = "mnuGeneralUpdate";
            this.mnuGeneralUpdate.Text = "General Update";
            this.mnuGeneralDelete.CheckOnClick = true;
            this.mnuGeneralDelete.Name = "mnuGeneralDelete";
            this.mnuGeneralDelete.Text = "General Delete";
            this.mnuGeneralGrid.CheckOnClick = true;
            this.mnuGeneralGrid.Name = "mnuGeneralGrid";
            this.mnuGeneralGrid.Text = "General Grid";
            this.mnuGeneralSearch.CheckOnClick = true;
            this.mnuGeneralSearch.Name = "mnuGeneralSearch";
            this.mnuGeneralSearch.Text = "General Search";
            this.mnuGeneralControlRoom.CheckOnClick = true;
            this.mnuGeneralControlRoom.Name = "mnuGeneralControlRoom";
            this.mnuGeneralControlRoom.Text = "General Control Room";
            //
            // ProductToolStripMenuItem
            //
            this.ProductToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuProductNew, this.mnuProductUpdate, this.mnuProductDelete,
            this.mnuProductGrid, this.mnuProductSearch, this.mnuProductControlRoom});
            this.ProductToolStripMenuItem.Name = "ProductToolStripMenuItem";
            this.ProductToolStripMenuItem.Text = "Product";
            this.mnuProductNew.CheckOnClick = true;
            this.mnuProductNew.Name = "mnuProductNew";
            this.mnuProductNew.Text = "Product New";
            this.mnuProductUpdate.CheckOnClick = true;
            this.mnuProductUpdate.Name = "mnuProductUpdate";
            this.mnuProductUpdate.Text = "Product Update";
            this.mnuProductDelete.CheckOnClick = true;
            this.mnuProductDelete.Name = "mnuProductDelete";
            this.mnuProductDelete.Text = "Product Delete";
            this.mnuProductGrid.CheckOnClick = true;
            this.mnuProductGrid.Name = "mnuProductGrid";
            this.mnuProductGrid.Text = "Product Grid";
            this.mnuProductSearch.CheckOnClick = true;
            this.mnuProductSearch.Name = "mnuProductSearch";
            this.mnuProductSearch.Text = "Product Search";
            this.mnuProductControlRoom.CheckOnClick = true;
            this.mnuProductControlRoom.Name = "mnuProductControlRoom";
            this.mnuProductControlRoom.Text = "Product Control Room";
            //
            // ProductBatchToolStripMenuItem
            //
            this.ProductBatchToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuProductBatchNew, this.mnuProductBatchUpdate, this.mnuProductBatchDelete});
            this.ProductBatchToolStripMenuItem.Name = "ProductBatchToolStripMenuItem";
            this.ProductBatchToolStripMenuItem.Text = "Product Batch";
            this.mnuProductBatchNew.CheckOnClick = true;
            this.mnuProductBatchNew.Name = "mnuProductBatchNew";
            this.mnuProductBatchNew.Text = "Product Batch New";
            this.mnuProductBatchUpdate.CheckOnClick = true;
            this.mnuProductBatchUpdate.Name = "mnuProductBatchUpdate";
            this.mnuProductBatchUpdate.Text = "Product Batch Update";
            this.mnuProductBatchDelete.CheckOnClick = true;
            this.mnuProductBatchDelete.Name = "mnuProductBatchDelete";
            this.mnuProductBatchDelete.Text = "Product Batch Delete";
            //
            // StockStatementToolStripMenuItem
            //
            this.StockStatementToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuStockStatementNew, this.mnuStockStatementUpdate, this.mnuStockStatementDelete,
            this.mnuStockStatementPrint, this.mnuStockStatementReports, this.mnuStockStatementSearch,
            this.mnuStockStatementControlRoom});
            this.StockStatementToolStripMenuItem.Name = "StockStatementToolStripMenuItem";
            this.StockStatementToolStripMenuItem.Text = "Stock Statement";
            this.mnuStockStatementNew.CheckOnClick = true;
            this.mnuStockStatementNew.Name = "mnuStockStatementNew";
            this.mnuStockStatementNew.Text = "Stock Statement New";
            this.mnuStockStatementUpdate.CheckOnClick = true;
            this.mnuStockStatementUpdate.Name = "mnuStockStatementUpdate";
            this.mnuStockStatementUpdate.Text = "Stock Statement Update";
            this.mnuStockStatementDelete.CheckOnClick = true;
            this.mnuStockStatementDelete.Name = "mnuStockStatementDelete";
            this.mnuStockStatementDelete.Text = "Stock Statement Delete";
            this.mnuStockStatementPrint.CheckOnClick = true;
            this.mnuStockStatementPrint.Name = "mnuStockStatementPrint";
            this.mnuStockStatementPrint.Text = "Stock Statement Print";
            this.mnuStockStatementReports.CheckOnClick = true;
            this.mnuStockStatementReports.Name = "mnuStockStatementReports";
            this.mnuStockStatementReports.Text = "Stock Statement Reports";
            this.mnuStockStatementSearch.CheckOnClick = true;
            this.mnuStockStatementSearch.Name = "mnuStockStatementSearch";
            this.mnuStockStatementSearch.Text = "Stock Statement Search";
            this.mnuStockStatementControlRoom.CheckOnClick = true;
            this.mnuStockStatementControlRoom.Name = "mnuStockStatementControlRoom";
            this.mnuStockStatementControlRoom.Text = "Stock Statement Control Room";
            //
            // GodownToolStripMenuItem
            //
            this.GodownToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuGodown, this.mnuGodownNew, this.mnuGodownUpdate,
            this.mnuGodownDelete});
            this.GodownToolStripMenuItem.Name = "GodownToolStripMenuItem";
            this.GodownToolStripMenuItem.Text = "Godown";
            this.mnuGodown.CheckOnClick = true;
            this.mnuGodown.Name = "mnuGodown";
            this.mnuGodown.Text = "Godown";
            this.mnuGodownNew.CheckOnClick = true;
            this.mnuGodownNew.Name = "mnuGodownNew";
            this.mnuGodownNew.Text = "Godown New";
            this.mnuGodownUpdate.CheckOnClick = true;
            this.mnuGodownUpdate.Name = "mnuGodownUpdate";
            this.mnuGodownUpdate.Text = "Godown Update";
            this.mnuGodownDelete.CheckOnClick = true;
            this.mnuGodownDelete.Name = "mnuGodownDelete";
            this.mnuGodownDelete.Text = "Godown Delete";
            //
            // AdjustmentToolStripMenuItem
            //
            this.AdjustmentToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuAdjustment, this.mnuAdjustmentNew, this.mnuAdjustmentUpdate,
            this.mnuAdjustmentDelete});
            this.AdjustmentToolStripMenuItem.Name = "AdjustmentToolStripMenuItem";
            this.AdjustmentToolStripMenuItem.Text = "Adjustment";
            this.mnuAdjustment.CheckOnClick = true;
            this.mnuAdjustment.Name = "mnuAdjustment";
            this.mnuAdjustment.Text = "Adjustment";
            this.mnuAdjustmentNew.CheckOnClick = true;
            this.mnuAdjustmentNew.Name = "mnuAdjustmentNew";
            this.mnuAdjustmentNew.Text = "Adjustment New";
            this.mnuAdjustmentUpdate.CheckOnClick = true;
            this.mnuAdjustmentUpdate.Name = "mnuAdjustmentUpdate";
            this.mnuAdjustmentUpdate.Text = "Adjustment Update";
            this.mnuAdjustmentDelete.CheckOnClick = true;
            this.mnuAdjustmentDelete.Name = "mnuAdjustmentDelete";
            this.mnuAdjustmentDelete.Text = "Adjustment Delete";
            //
            // LetterHeadToolStripMenuItem
            //
            this.LetterHeadToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuLetterHeadNew, this.mnuLetterHeadUpdate, this.mnuLetterHeadDelete,
            this.mnuLetterHeadGrid, this.mnuLetterHeadPrint, this.mnuLetterHeadSearch,
            this.mnuLetterHeadControlRoom});
            this.LetterHeadToolStripMenuItem.Name = "LetterHeadToolStripMenuItem";
            this.LetterHeadToolStripMenuItem.Text = "Letter Head";
            this.mnuLetterHeadNew.CheckOnClick = true;
            this.mnuLetterHeadNew.Name = "mnuLetterHeadNew";
            this.mnuLetterHeadNew.Text = "Letter Head New";
            this.mnuLetterHeadUpdate.CheckOnClick = true;
            this.mnuLetterHeadUpdate.Name = "mnuLetterHeadUpdate";
            this.mnuLetterHeadUpdate.Text = "Letter Head Update";
            this.mnuLetterHeadDelete.CheckOnClick = true;
            this.mnuLetterHeadDelete.Name = "mnuLetterHeadDelete";
            this.mnuLetterHeadDelete.Text = "Letter Head Delete";
            this.mnuLetterHeadGrid.CheckOnClick = true;
            this.mnuLetterHeadGrid.Name = "mnuLetterHeadGrid";
            this.mnuLetterHeadGrid.Text = "Letter Head Grid";
            this.mnuLetterHeadPrint.CheckOnClick = true;
            this.mnuLetterHeadPrint.Name = "mnuLetterHeadPrint";
            this.mnuLetterHeadPrint.Text = "Letter Head Print";
            this.mnuLetterHeadSearch.CheckOnClick = true;
            this.mnuLetterHeadSearch.Name = "mnuLetterHeadSearch";
            this.mnuLetterHeadSearch.Text = "Letter Head Search";
            this.mnuLetterHeadControlRoom.CheckOnClick = true;
            this.mnuLetterHeadControlRoom.Name = "mnuLetterHeadControlRoom";
            this.mnuLetterHeadControlRoom.Text = "Letter Head Control Room";
            //
            // EmployeeAttendanceToolStripMenuItem
            //
            this.EmployeeAttendanceToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuEmployeeAttendance, this.mnuEmployeeAttendanceNew, this.mnuEmployeeAttendanceUpdate,
            this.mnuEmployeeAttendanceDelete, this.mnuEmployeeAttendanceGrid, this.mnuEmployeeAttendanceSearch});
            this.EmployeeAttendanceToolStripMenuItem.Name = "EmployeeAttendanceToolStripMenuItem";
            this.EmployeeAttendanceToolStripMenuItem.Text = "Employee Attendance";
            this.mnuEmployeeAttendance.CheckOnClick = true;
            this.mnuEmployeeAttendance.Name = "mnuEmployeeAttendance";
            this.mnuEmployeeAttendance.Text = "Employee Attendance";
            this.mnuEmployeeAttendanceNew.CheckOnClick = true;
            this.mnuEmployeeAttendanceNew.Name = "mnuEmployeeAttendanceNew";
            this.mnuEmployeeAttendanceNew.Text = "Employee Attendance New";
            this.mnuEmployeeAttendanceUpdate.CheckOnClick = true;
            this.mnuEmployeeAttendanceUpdate.Name = "mnuEmployeeAttendanceUpdate";
            this.mnuEmployeeAttendanceUpdate.Text = "Employee Attendance Update";
            this.mnuEmployeeAttendanceDelete.CheckOnClick = true;
            this.mnuEmployeeAttendanceDelete.Name = "mnuEmployeeAttendanceDelete";
            this.mnuEmployeeAttendanceDelete.Text = "Employee Attendance Delete";
            this.mnuEmployeeAttendanceGrid.CheckOnClick = true;
            this.mnuEmployeeAttendanceGrid.Name = "mnuEmployeeAttendanceGrid";
            this.mnuEmployeeAttendanceGrid.Text = "Employee Attendance Grid";
            this.mnuEmployeeAttendanceSearch.CheckOnClick = true;
            this.mnuEmployeeAttendanceSearch.Name = "mnuEmployeeAttendanceSearch";
            this.mnuEmployeeAttendanceSearch.Text = "Employee Attendance Search";
            //
            // EmployeeLeaveToolStripMenuItem
            //
            this.EmployeeLeaveToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuEmployeeLeave, this.mnuEmployeeLeaveNew, this.mnuEmployeeLeaveUpdate,
            this.mnuEmployeeLeaveDelete, this.mnuEmployeeLeaveGrid, this.mnuEmployeeLeaveSearch});
            this.EmployeeLeaveToolStripMenuItem.Name = "EmployeeLeaveToolStripMenuItem";
            this.EmployeeLeaveToolStripMenuItem.Text = "Employee Leave";
            this.mnuEmployeeLeave.CheckOnClick = true;
            this.mnuEmployeeLeave.Name = "mnuEmployeeLeave";
            this.mnuEmployeeLeave.Text = "Employee Leave";
            this.mnuEmployeeLeaveNew.CheckOnClick = true;
            this.mnuEmployeeLeaveNew.Name = "mnuEmployeeLeaveNew";
            this.mnuEmployeeLeaveNew.Text = "Employee Leave New";
            this.mnuEmployeeLeaveUpdate.CheckOnClick = true;
            this.mnuEmployeeLeaveUpdate.Name = "mnuEmployeeLeaveUpdate";
            this.mnuEmployeeLeaveUpdate.Text = "Employee Leave Update";
            this.mnuEmployeeLeaveDelete.CheckOnClick = true;
            this.mnuEmployeeLeaveDelete.Name = "mnuEmployeeLeaveDelete";
            this.mnuEmployeeLeaveDelete.Text = "Employee Leave Delete";
            this.mnuEmployeeLeaveGrid.CheckOnClick = true;
            this.mnuEmployeeLeaveGrid.Name = "mnuEmployeeLeaveGrid";
            this.mnuEmployeeLeaveGrid.Text = "Employee Leave Grid";
            this.mnuEmployeeLeaveSearch.CheckOnClick = true;
            this.mnuEmployeeLeaveSearch.Name = "mnuEmployeeLeaveSearch";
            this.mnuEmployeeLeaveSearch.Text = "Employee Leave Search";
            //
            // EmployeeSalaryToolStripMenuItem
            //
            this.EmployeeSalaryToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuEmployeeSalary, this.mnuEmployeeSalaryNew, this.mnuEmployeeSalaryUpdate,
            this.mnuEmployeeSalaryDelete, this.mnuEmployeeSalaryGrid, this.mnuEmployeeSalarySearch});
            this.EmployeeSalaryToolStripMenuItem.Name = "EmployeeSalaryToolStripMenuItem";
            this.EmployeeSalaryToolStripMenuItem.Text = "Employee Salary";
            this.mnuEmployeeSalary.CheckOnClick = true;
            this.mnuEmployeeSalary.Name = "mnuEmployeeSalary";
            this.mnuEmployeeSalary.Text = "Employee Salary";
            this.mnuEmployeeSalaryNew.CheckOnClick = true;
            this.mnuEmployeeSalaryNew.Name = "mnuEmployeeSalaryNew";
            this.mnuEmployeeSalaryNew.Text = "Employee Salary New";
            this.mnuEmployeeSalaryUpdate.CheckOnClick = true;
            this.mnuEmployeeSalaryUpdate.Name = "mnuEmployeeSalaryUpdate";
            this.mnuEmployeeSalaryUpdate.Text = "Employee Salary Update";
            this.mnuEmployeeSalaryDelete.CheckOnClick = true;
            this.mnuEmployeeSalaryDelete.Name = "mnuEmployeeSalaryDelete";
            this.mnuEmployeeSalaryDelete.Text = "Employee Salary Delete";
            this.mnuEmployeeSalaryGrid.CheckOnClick = true;
            this.mnuEmployeeSalaryGrid.Name = "mnuEmployeeSalaryGrid";
            this.mnuEmployeeSalaryGrid.Text = "Employee Salary Grid";
            this.mnuEmployeeSalarySearch.CheckOnClick = true;
            this.mnuEmployeeSalarySearch.Name = "mnuEmployeeSalarySearch";
            this.mnuEmployeeSalarySearch.Text = "Employee Salary Search";
            //
            // EmployeeIncentiveToolStripMenuItem
            //
            this.EmployeeIncentiveToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuEmployeeInsentive, this.mnuEmployeeInsentiveNew, this.mnuEmployeeInsentiveUpdate,
            this.mnuEmployeeInsentiveDelete, this.mnuEmployeeInsentiveGrid, this.mnuEmployeeInsentiveSearch});
            this.EmployeeIncentiveToolStripMenuItem.Name = "EmployeeIncentiveToolStripMenuItem";
            this.EmployeeIncentiveToolStripMenuItem.Text = "Employee Incentive";
            this.mnuEmployeeInsentive.CheckOnClick = true;
            this.mnuEmployeeInsentive.Name = "mnuEmployeeInsentive";
            this.mnuEmployeeInsentive.Text = "Employee Incentive";
            this.mnuEmployeeInsentiveNew.CheckOnClick = true;
            this.mnuEmployeeInsentiveNew.Name = "mnuEmployeeInsentiveNew";
            this.mnuEmployeeInsentiveNew.Text = "Employee Incentive New";
            this.mnuEmployeeInsentiveUpdate.CheckOnClick = true;
            this.mnuEmployeeInsentiveUpdate.Name = "mnuEmployeeInsentiveUpdate";
            this.mnuEmployeeInsentiveUpdate.Text = "Employee Incentive Update";
            this.mnuEmployeeInsentiveDelete.CheckOnClick = true;
            this.mnuEmployeeInsentiveDelete.Name = "mnuEmployeeInsentiveDelete";
            this.mnuEmployeeInsentiveDelete.Text = "Employee Incentive Delete";
            this.mnuEmployeeInsentiveGrid.CheckOnClick = true;
            this.mnuEmployeeInsentiveGrid.Name = "mnuEmployeeInsentiveGrid";
            this.mnuEmployeeInsentiveGrid.Text = "Employee Incentive Grid";
            this.mnuEmployeeInsentiveSearch.CheckOnClick = true;
            this.mnuEmployeeInsentiveSearch.Name = "mnuEmployeeInsentiveSearch";
            this.mnuEmployeeInsentiveSearch.Text = "Employee Incentive Search";
            //
            // OthersToolStripMenuItem
            //
            this.OthersToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mnuSalesControlRoom, this.mnuUserControlRoom, this.mnuBatchClosing,
            this.mnuPrintingMaster, this.mnuVATMaster, this.mnuInterest,
            this.mnuSummary, this.mnuSMSMaster, this.mnuEmailMaster,
            this.mnuSMSPanel, this.mnuImportData, this.mnuBackupOnline,
            this.mnuBackupEmail, this.mnuTrailBalance, this.mnuTradingAc});
            this.OthersToolStripMenuItem.Name = "OthersToolStripMenuItem";
            this.OthersToolStripMenuItem.Text = "Others";
            this.mnuSalesControlRoom.CheckOnClick = true;
            this.mnuSalesControlRoom.Name = "mnuSalesControlRoom";
            this.mnuSalesControlRoom.Text = "Sales Control Room";
            this.mnuUserControlRoom.CheckOnClick = true;
            this.mnuUserControlRoom.Name = "mnuUserControlRoom";
            this.mnuUserControlRoom.Text = "User Control Room";
            this.mnuBatchClosing.CheckOnClick = true;
            this.mnuBatchClosing.Name = "mnuBatchClosing";
            this.mnuBatchClosing.Text = "Batch Closing";
            this.mnuPrintingMaster.CheckOnClick = true;
            this.mnuPrintingMaster.Name = "mnuPrintingMaster";
            this.mnuPrintingMaster.Text = "Printing Master";
            this.mnuVATMaster.CheckOnClick = true;
            this.mnuVATMaster.Name = "mnuVATMaster";
            this.mnuVATMaster.Text = "VAT Master";
            this.mnuInterest.CheckOnClick = true;
            this.mnuInterest.Name = "mnuInterest";
            this.mnuInterest.Text = "Interest";
            this.mnuSummary.CheckOnClick = true;
            this.mnuSummary.Name = "mnuSummary";
            this.mnuSummary.Text = "Summary";
            this.mnuSMSMaster.CheckOnClick = true;
            this.mnuSMSMaster.Name = "mnuSMSMaster";
            this.mnuSMSMaster.Text = "SMS Master";
            this.mnuEmailMaster.CheckOnClick = true;
            this.mnuEmailMaster.Name = "mnuEmailMaster";
            this.mnuEmailMaster.Text = "Email Master";
            this.mnuSMSPanel.CheckOnClick = true;
            this.mnuSMSPanel.Name = "mnuSMSPanel";
            this.mnuSMSPanel.Text = "SMS Panel";
            this.mnuImportData.CheckOnClick = true;
            this.mnuImportData.Name = "mnuImportData";
            this.mnuImportData.Text = "Import Data";
            this.mnuBackupOnline.CheckOnClick = true;
            this.mnuBackupOnline.Name = "mnuBackupOnline";
            this.mnuBackupOnline.Text = "Backup Online";
            this.mnuBackupEmail.CheckOnClick = true;
            this.mnuBackupEmail.Name = "mnuBackupEmail";
            this.mnuBackupEmail.Text = "Backup Email";
            this.mnuTrailBalance.CheckOnClick = true;
            this.mnuTrailBalance.Name = "mnuTrailBalance";
            this.mnuTrailBalance.Text = "Trial Balance";
            this.mnuTradingAc.CheckOnClick = true;
            this.mnuTradingAc.Name = "mnuTradingAc";
            this.mnuTradingAc.Text = "Trading Ac";
            //
            // frmUserRights
            //
            this.ClientSize = new System.Drawing.Size(760, 400);
            this.Controls.Add(this.MenuStrip1);
            this.Name = "frmUserRights";
            this.Text = "User Rights";
            this.Load += new System.EventHandler(this.frmUserRights_Load);
            this.MenuStrip1.ResumeLayout(false);
            this.MenuStrip1.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}

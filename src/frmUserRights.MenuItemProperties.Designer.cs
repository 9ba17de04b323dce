using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace Valrador
{
    public partial class frmUserRights : Form
    {
        internal virtual ToolStripMenuItem mnuGeneralUpdate
        {
            get
            {
                return _mnuGeneralUpdate;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuGeneralUpdate = value;
        }

        internal virtual ToolStripMenuItem mnuGeneralDelete
        {
            get
            {
                return _mnuGeneralDelete;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuGeneralDelete = value;
        }

        internal virtual ToolStripMenuItem mnuGeneralGrid
        {
            get
            {
                return _mnuGeneralGrid;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuGeneralGrid = value;
        }

        internal virtual ToolStripMenuItem mnuGeneralControlRoom
        {
            get
            {
                return _mnuGeneralControlRoom;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuGeneralControlRoom = value;
        }

        internal virtual ToolStripMenuItem mnuUserControlRoom
        {
            get
            {
                return _mnuUserControlRoom;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuUserControlRoom = value;
        }

        internal virtual ToolStripMenuItem mnuGeneralSearch
        {
            get
            {
                return _mnuGeneralSearch;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuGeneralSearch = value;
        }

        internal virtual ToolStripMenuItem mnuBatchClosing
        {
            get
            {
                return _mnuBatchClosing;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuBatchClosing = value;
        }

        internal virtual ToolStripMenuItem mnuCNSearch
        {
            get
            {
                return _mnuCNSearch;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuCNSearch = value;
        }

        internal virtual ToolStripMenuItem mnuCNAdjust
        {
            get
            {
                return _mnuCNAdjust;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuCNAdjust = value;
        }

        internal virtual ToolStripMenuItem mnuDNAdjust
        {
            get
            {
                return _mnuDNAdjust;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuDNAdjust = value;
        }

        internal virtual ToolStripMenuItem mnuLetterHeadGrid
        {
            get
            {
                return _mnuLetterHeadGrid;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuLetterHeadGrid = value;
        }

        internal virtual ToolStripMenuItem mnuPrintingMaster
        {
            get
            {
                return _mnuPrintingMaster;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuPrintingMaster = value;
        }

        internal virtual ToolStripMenuItem mnuVATMaster
        {
            get
            {
                return _mnuVATMaster;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuVATMaster = value;
        }

        internal virtual ToolStripMenuItem mnuInterest
        {
            get
            {
                return _mnuInterest;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuInterest = value;
        }

        internal virtual ToolStripMenuItem mnuAccountOpeningHolds
        {
            get
            {
                return _mnuAccountOpeningHolds;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuAccountOpeningHolds = value;
        }

        internal virtual ToolStripMenuItem mnuSummary
        {
            get
            {
                return _mnuSummary;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuSummary = value;
        }

        internal virtual ToolStripMenuItem mnuSMSMaster
        {
            get
            {
                return _mnuSMSMaster;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuSMSMaster = value;
        }

        internal virtual ToolStripMenuItem mnuEmailMaster
        {
            get
            {
                return _mnuEmailMaster;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmailMaster = value;
        }

        internal virtual ToolStripMenuItem mnuSMSPanel
        {
            get
            {
                return _mnuSMSPanel;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuSMSPanel = value;
        }

        internal virtual ToolStripMenuItem mnuImportData
        {
            get
            {
                return _mnuImportData;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuImportData = value;
        }

        internal virtual ToolStripMenuItem mnuCashBookRegister
        {
            get
            {
                return _mnuCashBookRegister;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuCashBookRegister = value;
        }

        internal virtual ToolStripMenuItem mnuBackupOnline
        {
            get
            {
                return _mnuBackupOnline;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuBackupOnline = value;
        }

        internal virtual ToolStripMenuItem mnuBackupEmail
        {
            get
            {
                return _mnuBackupEmail;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuBackupEmail = value;
        }

        internal virtual ToolStripMenuItem mnuSales3
        {
            get
            {
                return _mnuSales3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuSales3 = value;
        }

        internal virtual ToolStripMenuItem mnuSales3New
        {
            get
            {
                return _mnuSales3New;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuSales3New = value;
        }

        internal virtual ToolStripMenuItem mnuSales3Update
        {
            get
            {
                return _mnuSales3Update;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuSales3Update = value;
        }

        internal virtual ToolStripMenuItem mnuSales3Delete
        {
            get
            {
                return _mnuSales3Delete;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuSales3Delete = value;
        }

        internal virtual ToolStripMenuItem mnuSales3Print
        {
            get
            {
                return _mnuSales3Print;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuSales3Print = value;
        }

        internal virtual ToolStripMenuItem mnuSales3Reports
        {
            get
            {
                return _mnuSales3Reports;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuSales3Reports = value;
        }

        internal virtual ToolStripMenuItem mnuSales3Transfer
        {
            get
            {
                return _mnuSales3Transfer;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuSales3Transfer = value;
        }

        internal virtual ToolStripMenuItem mnuSales3Search
        {
            get
            {
                return _mnuSales3Search;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuSales3Search = value;
        }

        internal virtual ToolStripMenuItem mnuSales3ControlRoom
        {
            get
            {
                return _mnuSales3ControlRoom;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuSales3ControlRoom = value;
        }

        internal virtual ToolStripMenuItem mnuQuotation
        {
            get
            {
                return _mnuQuotation;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuQuotation = value;
        }

        internal virtual ToolStripMenuItem mnuQuotationNew
        {
            get
            {
                return _mnuQuotationNew;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuQuotationNew = value;
        }

        internal virtual ToolStripMenuItem mnuQuotationUpdate
        {
            get
            {
                return _mnuQuotationUpdate;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuQuotationUpdate = value;
        }

        internal virtual ToolStripMenuItem mnuQuotationDelete
        {
            get
            {
                return _mnuQuotationDelete;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuQuotationDelete = value;
        }

        internal virtual ToolStripMenuItem mnuQuotationPrint
        {
            get
            {
                return _mnuQuotationPrint;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuQuotationPrint = value;
        }

        internal virtual ToolStripMenuItem mnuQuotationReports
        {
            get
            {
                return _mnuQuotationReports;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuQuotationReports = value;
        }

        internal virtual ToolStripMenuItem mnuQuotationSearch
        {
            get
            {
                return _mnuQuotationSearch;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuQuotationSearch = value;
        }

        internal virtual ToolStripMenuItem mnuQuotationControlRoom
        {
            get
            {
                return _mnuQuotationControlRoom;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuQuotationControlRoom = value;
        }

        internal virtual ToolStripMenuItem mnuAdjustment
        {
            get
            {
                return _mnuAdjustment;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuAdjustment = value;
        }

        internal virtual ToolStripMenuItem mnuAdjustmentNew
        {
            get
            {
                return _mnuAdjustmentNew;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuAdjustmentNew = value;
        }

        internal virtual ToolStripMenuItem mnuAdjustmentUpdate
        {
            get
            {
                return _mnuAdjustmentUpdate;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuAdjustmentUpdate = value;
        }

        internal virtual ToolStripMenuItem mnuAdjustmentDelete
        {
            get
            {
                return _mnuAdjustmentDelete;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuAdjustmentDelete = value;
        }

        internal virtual ToolStripMenuItem mnuGodown
        {
            get
            {
                return _mnuGodown;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuGodown = value;
        }

        internal virtual ToolStripMenuItem mnuGodownNew
        {
            get
            {
                return _mnuGodownNew;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuGodownNew = value;
        }

        internal virtual ToolStripMenuItem mnuGodownUpdate
        {
            get
            {
                return _mnuGodownUpdate;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuGodownUpdate = value;
        }

        internal virtual ToolStripMenuItem mnuGodownDelete
        {
            get
            {
                return _mnuGodownDelete;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuGodownDelete = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeAttendance
        {
            get
            {
                return _mnuEmployeeAttendance;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeAttendance = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeAttendanceNew
        {
            get
            {
                return _mnuEmployeeAttendanceNew;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeAttendanceNew = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeAttendanceUpdate
        {
            get
            {
                return _mnuEmployeeAttendanceUpdate;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeAttendanceUpdate = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeAttendanceDelete
        {
            get
            {
                return _mnuEmployeeAttendanceDelete;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeAttendanceDelete = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeAttendanceGrid
        {
            get
            {
                return _mnuEmployeeAttendanceGrid;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeAttendanceGrid = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeAttendanceSearch
        {
            get
            {
                return _mnuEmployeeAttendanceSearch;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeAttendanceSearch = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeLeave
        {
            get
            {
                return _mnuEmployeeLeave;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeLeave = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeLeaveNew
        {
            get
            {
                return _mnuEmployeeLeaveNew;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeLeaveNew = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeLeaveUpdate
        {
            get
            {
                return _mnuEmployeeLeaveUpdate;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeLeaveUpdate = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeLeaveDelete
        {
            get
            {
                return _mnuEmployeeLeaveDelete;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeLeaveDelete = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeLeaveGrid
        {
            get
            {
                return _mnuEmployeeLeaveGrid;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeLeaveGrid = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeLeaveSearch
        {
            get
            {
                return _mnuEmployeeLeaveSearch;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeLeaveSearch = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeSalary
        {
            get
            {
                return _mnuEmployeeSalary;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeSalary = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeSalaryNew
        {
            get
            {
                return _mnuEmployeeSalaryNew;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeSalaryNew = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeSalaryUpdate
        {
            get
            {
                return _mnuEmployeeSalaryUpdate;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeSalaryUpdate = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeSalaryDelete
        {
            get
            {
                return _mnuEmployeeSalaryDelete;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeSalaryDelete = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeSalaryGrid
        {
            get
            {
                return _mnuEmployeeSalaryGrid;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeSalaryGrid = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeSalarySearch
        {
            get
            {
                return _mnuEmployeeSalarySearch;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeSalarySearch = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeInsentive
        {
            get
            {
                return _mnuEmployeeInsentive;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeInsentive = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeInsentiveNew
        {
            get
            {
                return _mnuEmployeeInsentiveNew;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeInsentiveNew = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeInsentiveUpdate
        {
            get
            {
                return _mnuEmployeeInsentiveUpdate;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeInsentiveUpdate = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeInsentiveDelete
        {
            get
            {
                return _mnuEmployeeInsentiveDelete;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeInsentiveDelete = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeInsentiveGrid
        {
            get
            {
                return _mnuEmployeeInsentiveGrid;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeInsentiveGrid = value;
        }

        internal virtual ToolStripMenuItem mnuEmployeeInsentiveSearch
        {
            get
            {
                return _mnuEmployeeInsentiveSearch;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuEmployeeInsentiveSearch = value;
        }

        internal virtual ToolStripMenuItem mnuTrailBalance
        {
            get
            {
                return _mnuTrailBalance;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set => _mnuTrailBalance = value;
        }
    }
}

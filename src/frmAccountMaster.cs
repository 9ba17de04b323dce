using Microsoft.VisualBasic;
using System;
using System.Diagnostics;
using System.Windows.Forms;

namespace Valrador
{
    public partial class frmAccountMaster : Form
    {
        private void cmdExcel_Click(object sender, EventArgs e)
        {
            // The timestamp becomes part of the file name, so the format uses dashes instead of
            // colons, which Windows does not allow in file names. "HH" is a 24-hour clock, so
            // exports made twelve hours apart get different names.
            ModFunction.Var1 = Strings.Format(DateAndTime.Now, "dd-MMM-yy HH-mm-ss");
            ModFunction.strQuery = "select Groupp,AccountName,Address1 as [Address],ContactNo1 as [MobileNo],GSTIN,State,StateCode from tblAccountMaster order by AccountName ";
            ModFunction.objDT = ModFunction.getSQLResult(ModFunction.strQuery, false);
            ModFunction.ExcelFileName = (ModConnectivity.AppPath + "\\Export\\Account List on " + ModFunction.Var1) + ".xlsx";
            // ExportToExcelNew reads the target path from ModFunction.ExcelFileName, so that field
            // must be set before this call.
            ModFunction.ExportToExcelNew(ref ModFunction.objDT);
            Interaction.MsgBox("Export successfully.", MsgBoxStyle.OkOnly, null);
            // Process.Start opens the workbook with whatever program is associated with .xlsx
            // files.
            Process.Start(ModFunction.ExcelFileName);
        }

        private void cmdExcel2_Click(object sender, EventArgs e)
        {
            // UpdateAccount runs before the query, so this export of every column sees the table
            // as it is after that update.
            ModFunction.UpdateAccount();
            ModFunction.Var1 = Strings.Format(DateAndTime.Now, "dd-MMM-yy HH-mm-ss");
            ModFunction.strQuery = "select * from tblAccountMaster order by AccountName ";
            ModFunction.objDT = ModFunction.getSQLResult(ModFunction.strQuery, false);
            ModFunction.ExcelFileName = (ModConnectivity.AppPath + "\\Export\\Account List on " + ModFunction.Var1) + ".xlsx";
            ModFunction.ExportToExcelNew(ref ModFunction.objDT);
            Interaction.MsgBox("Export successfully.", MsgBoxStyle.OkOnly, null);
            Process.Start(ModFunction.ExcelFileName);
        }

        // The account list.
        private void frmAccountMaster_Load(object sender, EventArgs e)
        {
            gridView.DataSource = ModFunction.getSQLResult("select * from tblAccountMaster order by AccountName ", false);
        }

        private void gridView_Navigate(object sender, NavigateEventArgs e)
        {
        }
    }
}

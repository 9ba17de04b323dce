Imports System.Reflection
Imports ClosedXML.Excel
Imports Valrador

' The C# forms (AppForms), opened from the main window as a user opens them.
<Collection("Program")>
Public Class CSharpFormsTests
    Implements IDisposable

    ' The main window, once loaded, marks itself shown for the process (MdiShow): as after a restart.
    Public Sub Dispose() Implements IDisposable.Dispose
        MdiShow = False
    End Sub

    ' The main window of the company "Soft1 2026", shown.
    Private Function MainWindow() As MDIForm
        Dim mdi = DefaultForm(Of MDIForm)()
        mdi.Show()
        Return mdi
    End Function

    Private Function Child(Of T As Form)(ByVal mdi As MDIForm) As T
        ' Single fails if the click opened no child of that type or opened more than one.
        Return mdi.MdiChildren.OfType(Of T)().Single()
    End Function

    Private Sub AddAccounts()
        ' Values follow the table's seven columns. The first row has a GSTIN and an empty state
        ' code; the second has no GSTIN and a stored state code of 07.
        ExecuteWithValuesOn(conSoft, "insert into tblAccountMaster values (?,?,?,?,?,?,?)", "Sundry Debtors", "Ram Traders", "12 Mall Road", "9876543210", "09ABCDE1234F1Z5", "Uttar Pradesh", "")
        ExecuteWithValuesOn(conSoft, "insert into tblAccountMaster values (?,?,?,?,?,?,?)", "Sundry Creditors", "Arora Books", "5 Civil Lines", "9811111111", "", "Delhi", "07")
    End Sub

    ' Clicks an export button; Process.Start of the workbook finds no program for .xlsx here.
    Private Function Export(ByVal cmd As Button) As IXLWorksheet
        ' A Win32Exception from opening the written workbook is allowed. Any other exception fails
        ' the test, with its text as the message.
        Dim ex = Record.Exception(Sub() cmd.PerformClick())
        Assert.True(ex Is Nothing OrElse TypeOf ex Is ComponentModel.Win32Exception, "" & ex?.ToString)
        Assert.Equal("Export successfully.", LastMessage())
        ' The file that was just written is read back from ExcelFileName.
        Return New XLWorkbook(ExcelFileName).Worksheet(1)
    End Function

    <Fact>
    Public Sub AccountMasterListsAndExportsTheAccounts()
        FreshCompany()
        AddAccounts()
        Dim mdi = MainWindow()
        mdi.mnuAccountMaster.PerformClick()
        Dim f = Child(Of frmAccountMaster)(mdi)
        ' The grid is bound to a DataTable holding both accounts.
        Assert.Equal(2, CType(f.gridView.DataSource, DataTable).Rows.Count)

        Dim sheet = Export(f.cmdExcel)
        Assert.Equal("MobileNo", sheet.Cell(1, 4).GetString())
        ' Row 1 is the header. Rows 2 and 3 are the accounts sorted by name, so the Delhi account
        ' comes first.
        Assert.Equal("Arora Books", sheet.Cell(2, 2).GetString())
        Assert.Equal("9876543210", sheet.Cell(3, 4).GetString())
        Assert.Equal(3, sheet.LastRowUsed().RowNumber())
    End Sub

    <Fact>
    Public Sub FullExportTakesTheStateCodeFromTheGstin()
        FreshCompany()
        AddAccounts()
        Dim mdi = MainWindow()
        mdi.mnuAccountMaster.PerformClick()
        Dim sheet = Export(Child(Of frmAccountMaster)(mdi).cmdExcel2)
        Assert.Equal("StateCode", sheet.Cell(1, 7).GetString())
        ' The Delhi row keeps its stored 07. The other row has an empty StateCode, so its expected
        ' 09 must come from the first two characters of its GSTIN.
        Assert.Equal("07", sheet.Cell(2, 7).GetString())
        Assert.Equal("09", sheet.Cell(3, 7).GetString())
        ' The derived code is also written back into the table.
        Assert.Equal("09", getSQLResult("select StateCode from tblAccountMaster where AccountName='Ram Traders'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub UserRightsAreTheTemplateOverriddenByTheUsersRow()
        FreshCompany()
        ' Only two rights are stored, both False, for this user. The asserts check that those two
        ' show unchecked while the other rights keep the template's checked value.
        ExecuteWithValuesOn(conSoft, "insert into tblUserRights (UserId, mnuPurchaseDelete, mnuTradingAc) values (?,?,?)", "U0000002", False, False)
        UserIdForRights = "U0000002"
        Dim mdi = MainWindow()
        mdi.mnuUserMaster.PerformClick()
        Dim f = Child(Of frmUserRights)(mdi)
        Assert.False(f.mnuPurchaseDelete.Checked)
        Assert.False(f.mnuTradingAc.Checked)
        Assert.True(f.mnuPurchaseNew.Checked)
        Assert.True(f.mnuEmployeeInsentiveSearch.Checked)
    End Sub

    <Fact>
    Public Sub CreditNotePageLabelTurnsThePage()
        FreshCompany()
        Dim mdi = MainWindow()
        ' The click handler is invoked directly instead of going through the toolbar button.
        TestSupport.Invoke(mdi, "cmdCreditNote_Click", mdi.cmdCreditNote, EventArgs.Empty)
        Dim f = Child(Of frmCreditNoteControl)(mdi)
        Assert.True(f.Panel2.Visible)
        ' OnClick is protected, so it is called by reflection. Each call switches between Panel2
        ' on page 1 and the other page on page 2, and relabels the page to match.
        TestSupport.Invoke(f.lblPage, "OnClick", EventArgs.Empty)
        Assert.False(f.Panel2.Visible)
        Assert.Equal("Page No.2", f.lblPage.Text)
        TestSupport.Invoke(f.lblPage, "OnClick", EventArgs.Empty)
        Assert.True(f.Panel2.Visible)
        Assert.Equal("Page No.1", f.lblPage.Text)
    End Sub
End Class

Imports System.IO
Imports Valrador

' Day Book (frmDaySheetClassWise): the fee receipts of a period, by class and admission, into
' tblReports and the grid, printed, and their totals sent to the administrator by SMS.
<Collection("Program")>
Public Class DayBookTests
    ' A company with two receipts on 10 and 12 April 2026 and one on 20 May, written as fee
    ' collection writes them; the form shown for 10 to 12 April.
    Private Function OpenWithReceipts() As frmDaySheetClassWise
        ' The third receipt, in May, lies outside the 10–12 April period and must not appear.
        FreshCompany()
        Receipt("E0000001", "10-Apr-26", "Ravi Kumar", "V", "Old Admission", 1500)
        Receipt("E0000002", "12-Apr-26", "Sita Devi", "VI", "New Admission", 2200)
        Receipt("E0000003", "20-May-26", "Old Receipt", "V", "Old Admission", 999)
        ' As the main window's Load reads it; Go writes it back into the printed header.
        FirmName = "Green Valley School"
        Dim f = DefaultForm(Of frmDaySheetClassWise)()
        f.Show()
        ' The dates are set after Show, so they override the Today values the form opens with.
        f.DtpDate1.Value = New Date(2026, 4, 10)
        f.dtpDate2.Value = New Date(2026, 4, 12)
        Return f
    End Function

    Private Sub Receipt(ByVal EntryNo As String, ByVal Dated As String, ByVal Name As String, ByVal Class1 As String, ByVal AdmissionStatus As String, ByVal Paid As Double)
        ' The admission number is A plus the entry number without its first letter (E0000001 gives
        ' A0000001). Section A, roll 7 and against Apr are fixed, so every narration ends in "-A 7
        ' (Apr)".
        getSQLResult("Insert into tblFeeCollection (EntryNo,Dated,AdmNo,Name,Class1,Section1,RollNo,Against,Paid,AdmissionStatus) values ('" & EntryNo & "','" & Dated & "','A" & Mid(EntryNo, 2) & "','" & Name & "','" & Class1 & "','A','7','Apr','" & Paid & "','" & AdmissionStatus & "')")
    End Sub

    Private Function Narrations(ByVal f As frmDaySheetClassWise) As String()
        ' Reads the Narration column of the table bound to the grid.
        Return CType(f.gridRegister.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("Narration").ToString).ToArray()
    End Function

    <Fact>
    Public Sub DayBookButtonAndMenuOpenTheFormOnToday()
        FreshCompany()
        Dim main = DefaultForm(Of MDIForm)()
        main.Show()
        main.cmdDayBook.PerformClick()
        Dim f = main.MdiChildren.OfType(Of frmDaySheetClassWise).Single()
        ' Opened from the button, both dates start at today.
        Assert.Equal(Today, f.DtpDate1.Value)
        Assert.Equal(Today, f.dtpDate2.Value)
        Assert.Equal(14, f.cboClass.Items.Count)
        Assert.True(f.cmdSMS.Visible)
        f.Close()
        main.mnuDayBook.PerformClick()
        ' Only one live Day Book may exist after the menu reopens it.
        Assert.Single(main.MdiChildren.OfType(Of frmDaySheetClassWise).Where(Function(c) Not c.IsDisposed))
        main.Close()
        MdiShow = False
    End Sub

    <Fact>
    Public Sub GoListsThePeriodsReceiptsAsCreditsWithTheirTotals()
        Dim f = OpenWithReceipts()
        ' Changed after the form opened, to show that Go writes the current FirmName into the
        ' report header.
        FirmName = "St. Mary's School"
        f.cmdGo.PerformClick()
        ' Only the 10 and 12 April receipts fall in the period. Each narration is entry,
        ' admission, name, class-section, roll and the month in brackets.
        Assert.Equal({"E0000001 A0000001 Ravi Kumar V-A 7 (Apr)", "E0000002 A0000002 Sita Devi VI-A 7 (Apr)"}, Narrations(f))
        Assert.Equal("0.00", f.LnkPayableAmount.Text)
        ' Receipts are credits: 1500 + 2200 = 3700. With no debits the balance is 3700 Cr.
        Assert.Equal("3700.00", f.LnkPaidAmount.Text)
        Assert.Equal("3700.00  Cr", f.LnkBalance.Text)
        ' The header lines are read from the reports database, where Go writes them.
        Dim company = getSQLResultReports("Select FirmName,FH5,FF1 from tblCompany").Rows(0)
        Assert.Equal("St. Mary's School", company("FirmName"))
        Assert.Equal("Period from 10-Apr-26 to 12-Apr-26", company("FH5"))
        Assert.Equal(" (Total Debit Rs. 0.00   Credit Rs. 3700.00   Cr-Dr Rs. 3700.00 )", company("FF1"))

        ' Another period: only its own receipt, the earlier run's rows gone.
        f.DtpDate1.Value = New Date(2026, 5, 1)
        f.dtpDate2.Value = New Date(2026, 5, 31)
        f.cmdGo.PerformClick()
        ' A single row shows that the April rows from the earlier run were cleared.
        Assert.Equal({"E0000003 A0000003 Old Receipt V-A 7 (Apr)"}, Narrations(f))
        ' D1 holds the receipt's own date.
        Assert.Equal(New Date(2026, 5, 20), getSQLResultReports("Select D1 from tblReports").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ClassAndAdmissionFiltersNarrowTheReceipts()
        Dim f = OpenWithReceipts()
        ' Class V keeps only the first receipt; the May one is outside the period.
        f.cboClass.Text = "V"
        f.cmdGo.PerformClick()
        Assert.Equal({"E0000001 A0000001 Ravi Kumar V-A 7 (Apr)"}, Narrations(f))
        f.cboClass.Text = ""
        ' With the class cleared, New Admission keeps only the VI receipt, so the balance is 2200.
        f.rdoNewAdmission.Checked = True
        f.cmdGo.PerformClick()
        Assert.Equal({"E0000002 A0000002 Sita Devi VI-A 7 (Apr)"}, Narrations(f))
        Assert.Equal("2200.00  Cr", f.LnkBalance.Text)
        ' The class VI receipt is a new admission, so combining VI with old students leaves
        ' nothing.
        f.cboClass.Text = "VI"
        f.rdoOldStudent.Checked = True
        f.cmdGo.PerformClick()
        Assert.Empty(Narrations(f))
    End Sub

    <Fact>
    Public Sub PrintWritesTheDayBookWithItsHeaderAsXml()
        Dim f = OpenWithReceipts()
        Dim XmlFile As String = Application.StartupPath & "/Print/CryDaySheet001.xml"
        ' The old XML is deleted first, so a file left by an earlier run cannot pass the test.
        If File.Exists(XmlFile) Then File.Delete(XmlFile)
        f.cmdGo.PerformClick()
        f.cmdPrint.PerformClick()
        ' Print leaves report windows open; they are closed so they do not outlast the test.
        For Each r In Application.OpenForms.OfType(Of frmReport).ToList()
            r.Close()
        Next

        Dim printed As New DataSet
        printed.ReadXml(XmlFile)
        Dim rows = printed.Tables("QryReports").Rows.Cast(Of DataRow).ToList()
        Assert.Equal({"E0000001 A0000001 Ravi Kumar V-A 7 (Apr)", "E0000002 A0000002 Sita Devi VI-A 7 (Apr)"}, rows.Select(Function(r) r("T3").ToString).ToArray())
        ' The amounts come back as stored, without decimals.
        Assert.Equal({"1500", "2200"}, rows.Select(Function(r) r("C2").ToString).ToArray())
        Assert.Equal("Period from 10-Apr-26 to 12-Apr-26", rows(0)("FH5"))
        Assert.Equal("Green Valley School", printed.Tables("QryCompany").Rows(0)("FirmName"))
    End Sub

    <Fact>
    Public Sub SMSSendsThePeriodsTotalsToTheAdminNumber()
        Dim f = OpenWithReceipts()
        getSQLResult("Update tblCompany set FMobileNo2='9876500000'")
        ' Cash book rows on 11 April give a debit of 300 as expense and a credit of 450 as income.
        ' The 1 March row lies outside the period and is left out.
        getSQLResult("Insert into tblCashBook (Dated,Mode,Debit,Credit) values ('11-Apr-26','Cash',300,0), ('11-Apr-26','Cash',0,450), ('01-Mar-26','Cash',70,0)")
        SMSFacility = "True"
        Dim Got = GatewayMessages(1, Sub() f.cmdSMS.PerformClick())
        ' Each captured message is the number, a bar, then the text.
        Assert.Equal("9876500000|Transaction from 10-Apr-26 to 12-Apr-26 " & vbCrLf & vbCrLf & "Fee Collect Rs. 3700.00" & vbCrLf & "Expense Rs. 300.00" & vbCrLf & "Income Rs. 450.00", Got(0))
        Assert.Equal("SMS send successfully", LastMessage())

        ' SMS off, then no admin number: nothing is sent.
        SMSFacility = "False"
        f.cmdSMS.PerformClick()
        ' With SMS off, the form says so and sends nothing.
        Assert.Equal("SMS facility not available", LastMessage())
        getSQLResult("Update tblCompany set FMobileNo2=''")
        f.cmdSMS.PerformClick()
        ' With SMS back on but no admin number, nothing is sent.
        Assert.Equal("Mobile No is not available", LastMessage())
    End Sub

    <Fact>
    Public Sub ExitAsksWhenExitAlertIsOn()
        Dim f = OpenWithReceipts()
        ExitAlert = "True"
        ' Answering No keeps the form open; Yes closes and disposes it.
        MessageAnswer = DialogResult.No
        f.cmdExit.PerformClick()
        Assert.False(f.IsDisposed)
        MessageAnswer = DialogResult.Yes
        f.cmdExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class

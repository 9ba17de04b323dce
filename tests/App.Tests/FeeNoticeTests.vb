Imports System.IO
Imports Valrador

' Fee Notice (frmFeeNotice): each student's dues up to a month, by category, into tblReports, the
' grid and the totals; an SMS reminder; printed through the Crystal stand-in.
<Collection("Program")>
Public Class FeeNoticeTests
    ' Class V: A0000001 (old admission, Rs.100 rebate, dues from Jul) and A0000002 (new admission,
    ' hostel, on Route1 with Rs.50 transport rebate, all months due, Rs.300 previous); class VI:
    ' A0000003, whose status row holds only Jan to Mar, all due. Heads: tuition and computer
    ' monthly, transport monthly, admission fee in Apr.
    Private Function OpenForm() As frmFeeNotice
        FreshCompany()
        getSQLResult("Insert into tblFeeStructure (EntryNo,Class,Session1,Head01,Head02,Head03,Head04) values (1,'V','New Session',1000,200,0,5000),(2,'V','Current Session',900,200,0,0),(3,'VI','New Session',1200,200,0,5000)")
        getSQLResult("Insert into tblAdmission (AdmNo,Name,Father,Class,Section1,RollNo,Address1,MobileNo,HostelFacility,Area,Status,AdmissionStatus,Rebate,RebateHostel,RebateTransport) values " &
                     "('A0000001','Ravi Kumar','Suresh Kumar','V','A','1','Main Road','9876500001','No','','Studying','Old Admission',100,0,0)," &
                     "('A0000002','Sita Devi','Ram Prasad','V','A','2','Station Road','9876500002','Yes','Route1','Studying','New Admission',0,0,50)," &
                     "('A0000003','Mohan Lal','Shyam Lal','VI','B','3','Hill Street','9876500003','No','','Studying','New Admission',0,0,0)")
        getSQLResult("Insert into tblGeneralMaster values ('Route1',500,600)")
        getSQLResult("Insert into tblFeeStatus (AdmNo,Previous,PaidApr,PaidMay,PaidJun,PaidJul,PaidAug,PaidSep,PaidOct,PaidNov,PaidDec,PaidJan,PaidFeb,PaidMar) values " &
                     "('A0000001',0,'Paid','Paid','Paid','Dues','Dues','Dues','Dues','Dues','Dues','Dues','Dues','Dues')," &
                     "('A0000002',300,'Dues','Dues','Dues','Dues','Dues','Dues','Dues','Dues','Dues','Dues','Dues','Dues')")
        getSQLResult("Insert into tblFeeStatus (AdmNo,Previous,PaidApr,PaidMay,PaidJun,PaidJul,PaidAug,PaidSep,PaidOct,PaidNov,PaidDec) values ('A0000003',0,'Paid','Paid','Paid','Paid','Paid','Paid','Paid','Paid','Paid')")
        Dim f = DefaultForm(Of frmFeeNotice)()
        f.Show()
        Return f
    End Function

    Private Sub Go(ByVal f As frmFeeNotice, ByVal Category As String, ByVal Month As String)
        f.cboCategory.Text = Category
        f.cboMonth.Text = Month
        f.cmdGo.PerformClick()
    End Sub

    Private Function Notices() As DataTable
        Return getSQLResultReports("select T1,T4,T7,C1,C2,C3,C4,C8,C9 from tblReports order by T1")
    End Function

    Private Function AdmNos() As String()
        Return Notices().Rows.Cast(Of DataRow).Select(Function(r) r("T1").ToString).ToArray()
    End Function

    <Fact>
    Public Sub OpenFromMainWindowListsTheClasses()
        FreshCompany()
        Dim main = DefaultForm(Of MDIForm)()
        main.Show()
        main.mnuFeeNotice.PerformClick()
        Dim f = main.MdiChildren.OfType(Of frmFeeNotice).Single()

        Assert.Equal(14, f.cboClass.Items.Count)
        Assert.Equal("LKG", f.cboClass.Items(0))
        Assert.Equal("", f.cboClass.Text)
        Assert.Equal(Format(Today, "MMM"), f.cboMonth.Text)
        main.Close()
        MdiShow = False
    End Sub

    <Fact>
    Public Sub ClassWiseShowsEachStudentsNoticeWithCountAndTotal()
        Dim f = OpenForm()
        f.cboClass.Text = "V"
        Go(f, "Class Wise", "Dec")

        Dim n = Notices()
        Assert.Equal(2, n.Rows.Count)
        ' Jul to Dec: (1000 - 100) x 6 and 200 x 6.
        Assert.Equal({"Jul - Dec", "5400", "1200", "0", "0", "6600"}, {n.Rows(0)("T7"), n.Rows(0)("C1"), n.Rows(0)("C2"), n.Rows(0)("C3"), n.Rows(0)("C4"), n.Rows(0)("C9")}.Select(Function(v) v.ToString).ToArray())
        ' Apr to Dec: route (600 - 50) x 9, the Apr admission fee and 300 previous.
        Assert.Equal({"Apr - Dec", "9000", "1800", "4950", "5000", "300", "21050"}, {n.Rows(1)("T7"), n.Rows(1)("C1"), n.Rows(1)("C2"), n.Rows(1)("C3"), n.Rows(1)("C4"), n.Rows(1)("C8"), n.Rows(1)("C9")}.Select(Function(v) v.ToString).ToArray())
        Assert.Equal(2, CType(f.GridNotices.DataSource, DataTable).Rows.Count)
        Assert.Equal("2", f.LnkNoticeCount.Text)
        Assert.Equal("27650.00", f.lnkTotal.Text)
    End Sub

    <Fact>
    Public Sub EachCategoryAndAdmissionOptionPicksItsStudents()
        Dim f = OpenForm()
        Go(f, "Hostel Wise", "Mar")
        Assert.Equal({"A0000002"}, AdmNos())
        Go(f, "Non-Hostel Wise", "Mar")
        Assert.Equal({"A0000001", "A0000003"}, AdmNos())
        Go(f, "Transport Wise", "Mar")
        Assert.Equal({"A0000002"}, AdmNos())
        Go(f, "Non-Transport Wise", "Mar")
        Assert.Equal({"A0000001", "A0000003"}, AdmNos())

        ' Old admissions only, at the Current Session amounts: (900 - 100) x 9 + 200 x 9.
        f.rdoOldAdmission.Checked = True
        Go(f, "Non-Transport Wise", "Mar")
        Assert.Equal({"A0000001"}, AdmNos())
        Assert.Equal(9000.0, Notices().Rows(0)("C9"))
        Assert.Equal("9000.00", f.lnkTotal.Text)
    End Sub

    <Fact>
    Public Sub AdmissionNoWiseGivesOneStudentsNoticeInTheirOwnClass()
        Dim f = OpenForm()
        f.cboClass.Text = "V"
        f.txtAdmNo.Text = "3"
        Go(f, "Admission No Wise", "Mar")

        Assert.Equal("A0000003", f.txtAdmNo.Text)
        Dim n = Notices()
        Assert.Equal(1, n.Rows.Count)
        Assert.Equal({"A0000003", "VI", "Jan - Mar"}, {n.Rows(0)("T1"), n.Rows(0)("T4"), n.Rows(0)("T7")})
        Assert.Equal("4200.00", f.lnkTotal.Text)
        Assert.Equal("1", f.LnkNoticeCount.Text)

        ' Text that is no number finds no student, from Go and from Enter in the box.
        f.txtAdmNo.Text = "x1"
        Go(f, "Admission No Wise", "Mar")
        Assert.Equal(0, Notices().Rows.Count)
        f.txtAdmNo.Text = "x1"
        Invoke(f, "txtAdmNo_KeyDown", f, New KeyEventArgs(Keys.Enter))
        Assert.Equal("A0000000", f.txtAdmNo.Text)
    End Sub

    ' The notice runs from the first month marked due (a student admitted late in the session has
    ' the months before marked paid; a month with no mark is not due) to the chosen month; a chosen month before the first
    ' due one gives no notice.
    <Fact>
    Public Sub NoticeRunsFromTheFirstDueMonthToTheChosenMonth()
        Dim f = OpenForm()
        f.txtAdmNo.Text = "A0000003"
        For Each c In {New With {.Dropped = "", .Against = "Jan - Mar", .Total = 4200.0},
                       New With {.Dropped = "PaidJan", .Against = "Feb - Mar", .Total = 2800.0},
                       New With {.Dropped = "PaidFeb", .Against = "Mar - Mar", .Total = 1400.0}}
            If c.Dropped <> "" Then getSQLResult("Update tblFeeStatus set " & c.Dropped & "=NULL where AdmNo='A0000003'")
            Go(f, "Admission No Wise", "Mar")
            Assert.Equal(c.Against, Notices().Rows(0)("T7"))
            Assert.Equal(c.Total, Notices().Rows(0)("C9"))
        Next
        Go(f, "Admission No Wise", "Feb")
        Assert.Equal(0, Notices().Rows.Count)
        Assert.Equal("0.00", f.lnkTotal.Text)
    End Sub

    <Fact>
    Public Sub TickedSMSTextsEachGuardianTheDueOnce()
        Dim f = OpenForm()
        SMSFacility = "True"
        f.txtAdmNo.Text = "2"
        f.chkSMS.Checked = True
        Dim Got = GatewayMessages(1, Sub() Go(f, "Admission No Wise", "Mar"))
        SMSFacility = ""
        Assert.StartsWith("9876500002|Dear Parents, ", Got(0))
        Assert.Contains("due of your child Sita Devi is Rs.26300.00 month Apr - Mar", Got(0))
        Assert.False(f.chkSMS.Checked)
        Assert.Equal("SMS send successfully.", LastMessage())
    End Sub

    <Fact>
    Public Sub PrintAsksTheFormatAndPrintsTheNoticesWithTheCompany()
        Dim f = OpenForm()
        getSQLResult("Update tblPrinting set PrintNo2='2', PrintNo3='3' where Pages='Fee Notice'")
        Dim XmlFile As String = Application.StartupPath & "/Print/CryFeeNotice002.xml"
        If File.Exists(XmlFile) Then File.Delete(XmlFile)
        f.cboClass.Text = "V"
        Go(f, "Class Wise", "Dec")
        ' The format prompt (InputBox) is a plain form with a text box and OK.
        WhenShown(Of Form)(Sub(box)
                               box.Controls.OfType(Of TextBox).Single().Text = "2"
                               box.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick()
                           End Sub)
        f.cmdPrint.PerformClick()

        Dim printed As New DataSet
        printed.ReadXml(XmlFile)
        Dim rows = printed.Tables("QryReports").Rows.Cast(Of DataRow).ToList()
        Assert.Equal({"A0000001", "A0000002"}, rows.Select(Function(r) r("T1").ToString).OrderBy(Function(s) s).ToArray())
        Assert.All(rows, Sub(r) Assert.Equal("Green Valley School", r("FirmName")))
        Assert.Equal("Tuition Fee", printed.Tables("QryFeeHead").Rows(0)("Head01"))
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Dim f = OpenForm()
        f.cmdExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class

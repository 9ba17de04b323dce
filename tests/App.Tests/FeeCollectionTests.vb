Imports System.IO
Imports Valrador

' Fee Collection (frmFeeCollection): receipts of a student's monthly and other fees, from the fee
' structure of the class, marked paid month by month in tblFeeStatus.
' Heads of a new company: Tuition Monthly, Computer Monthly, Transport (area charge) Monthly,
' Admission Fee Apr, Late Fine Optional.
<Collection("Program")>
Public Class FeeCollectionTests
    Implements IDisposable

    Private Main As MDIForm

    ' A student of class V (old admission) and the class's structure: 1000, 200, -, 500, 50.
    Private Sub Company(Optional ByVal Area As String = "", Optional ByVal Rebate As Double = 0, Optional ByVal RebateTransport As Double = 0, Optional ByVal Hostel As String = "No", Optional ByVal RebateHostel As Double = 0)
        FreshCompany()
        ExecuteWithValuesOn(conSoft, "insert into tblAdmission (AdmNo,Name,Father,Class,Status,AdmissionStatus,TransportFacility,HostelFacility,Area,Rebate,RebateHostel,RebateTransport,MobileNo) values ('A0000001','Ravi Kumar','Mohan Lal','V','Continue','Old Admission','Yes',?,?,?,?,?,'9876543210')", Hostel, Area, Rebate, RebateHostel, RebateTransport)
        getSQLResult("insert into tblFeeStatus (AdmNo) values ('A0000001')")
        getSQLResult("insert into tblFeeStructure (EntryNo,Class,Session1,Head01,Head02,Head04,Head05) values (1,'V','Current Session',1000,200,500,50)")
    End Sub

    ' Opened from the main window, whose Load reads the settings and the financial year.
    Private Function OpenForm() As frmFeeCollection
        Main = DefaultForm(Of MDIForm)()
        Main.Show()
        Main.mnuFeeCollection.PerformClick()
        Return Main.MdiChildren.OfType(Of frmFeeCollection).Single()
    End Function

    Private Sub Key(ByVal f As frmFeeCollection, ByVal Handler As String, ByVal k As Keys)
        Invoke(f, Handler, f, New KeyEventArgs(k))
    End Sub

    ' New receipt, the admission number and Enter, the month range and Enter.
    Private Sub Calculate(ByVal f As frmFeeCollection, ByVal M1 As String, ByVal M2 As String)
        f.cmdNew.PerformClick()
        f.txtAdmNo.Text = "1"
        Key(f, "txtAdmNo_KeyDown", Keys.Enter)
        f.cboM1.Text = M1
        f.cboM2.Text = M2
        Key(f, "cboM2_KeyDown", Keys.Enter)
        f.cboPrev.Text = "No"
    End Sub

    Private Function Status(ByVal Column As String) As String
        Return getSQLResult("select " & Column & " from tblFeeStatus where AdmNo='A0000001'").Rows(0)(0).ToString
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ForgetPending()
        If Main IsNot Nothing Then Main.Close()
        MdiShow = False
    End Sub

    <Fact>
    Public Sub OpenShowsTheHeadsAndTheLastReceipt()
        Company()
        Dim f = OpenForm()
        Assert.Equal("", f.txtEntryNo.Text)
        Calculate(f, "Apr", "Apr")
        f.cmdSave.PerformClick()
        f.cmdExit.PerformClick()

        f = OpenForm()
        Assert.Equal("Tuition Fee", f.lblHead01.Text)
        Assert.Equal("Optional", f.lblPM05.Text)
        Assert.True(f.txtHead05.Visible And Not f.txtHead06.Visible)
        Assert.Equal("E0000001", f.txtEntryNo.Text)
        Assert.Equal("Ravi Kumar", f.cboName.Text)
        Assert.False(f.cmdSave.Enabled)
    End Sub

    <Fact>
    Public Sub FindByPaddedNumberOrByNameAndFatherProposesTheFirstDueMonth()
        Company()
        getSQLResult("Update tblFeeStatus set PaidApr='Paid'")
        Dim f = OpenForm()
        f.cmdNew.PerformClick()
        Assert.Equal("E0000001", f.txtEntryNo.Text)
        f.txtAdmNo.Text = "1"
        Key(f, "txtAdmNo_KeyDown", Keys.Enter)
        Assert.Equal("A0000001", f.txtAdmNo.Text)
        Assert.Equal("Mohan Lal", f.cboFather.Text)
        Assert.Equal("V", f.txtClass.Text)
        Assert.Equal("May", f.cboM1.Text)

        ' A number no student has, or text that is no number, finds no one: the student found
        ' before is cleared.
        For Each Typed In {"99", "x1"}
            f.txtAdmNo.Text = Typed
            Key(f, "txtAdmNo_KeyDown", Keys.Enter)
            Assert.Equal("This Admission No is not registered.", LastMessage())
            Assert.Equal("", f.cboName.Text)
        Next
        f.txtAdmNo.Text = "x1"
        Invoke(f, "txtAdmNo_LostFocus", f, EventArgs.Empty)
        Assert.Equal("", f.cboName.Text)

        f.cmdNew.PerformClick()
        f.cboName.Text = "Ravi Kumar"
        f.cboFather.Text = "Mohan Lal"
        Invoke(f, "cboFather_LostFocus", f, EventArgs.Empty)
        Assert.Equal("A0000001", f.txtAdmNo.Text)
    End Sub

    ' The done criterion: Apr-Jun calculated, saved, marked paid, printed, listed; the same
    ' months refused; deleted with the password, which makes them due again.
    <Fact>
    Public Sub AprToJunIsSavedPrintedListedRefusedAgainAndDeletedWithThePassword()
        Company(Area:="Town")
        Dim f = OpenForm()
        Calculate(f, "Apr", "Jun")
        Assert.Equal("3000", f.txtHead01.Text.Replace(".00", ""))
        Assert.Equal("900", f.txtHead03.Text.Replace(".00", ""))
        Assert.Equal("500.00", f.txtHead04.Text)
        Assert.Equal("0.00", f.txtHead05.Text)
        Assert.Equal("5000.00", f.txtTotal.Text)
        Assert.Equal("5000.00", f.txtPaidAmount.Text)

        f.cmdSave.PerformClick()
        Assert.Equal("Save Successfully.", f.lblMsg.Text)
        ' A second Enter in Remarks after the save inserts nothing.
        Key(f, "txtRemarks_KeyDown", Keys.Enter)
        Dim r = getSQLResult("select EntryNo,AdmNo,M1,M2,Against,Total,Paid,Dues,InWords from tblFeeCollection").Rows
        Assert.Equal(1, r.Count)
        Assert.Equal("Apr - Jun", r(0)("Against"))
        Assert.Equal(5000.0, r(0)("Paid"))
        Assert.Equal("Rupees Five Thousand Only", r(0)("InWords"))
        Assert.Equal({"Paid", "Paid", "Paid", "Dues"}, {Status("PaidApr"), Status("PaidMay"), Status("PaidJun"), Status("PaidJul")})

        Dim Xml = Application.StartupPath & "/Print/CryFeeCollection001.xml"
        If File.Exists(Xml) Then File.Delete(Xml)
        f.cmdPrint.PerformClick()
        Assert.Contains("<Against>Apr - Jun</Against>", File.ReadAllText(Xml))
        Assert.Equal("Y", getSQLResult("select Print from tblFeeCollection").Rows(0)(0))

        f.cmdGrid.PerformClick()
        Dim Grid = CType(f.gridView.DataSource, DataTable)
        Assert.Equal("E0000001", Grid.Rows(0)("EntryNo"))
        f.cmdClose.PerformClick()

        Calculate(f, "Apr", "Apr")
        Assert.Equal("Payment of month has been already received.", LastMessage())
        f.cmdSave.PerformClick()
        Assert.Equal(1, getSQLResult("select EntryNo from tblFeeCollection").Rows.Count)

        f.cmdOut.PerformClick()
        f.cmdFirst.PerformClick()
        WhenShown(Of frmPassword)(Sub(p)
                                      p.txtPassword.Text = "wrong"
                                      p.cmdOK.PerformClick()
                                      p.cmdCancel.PerformClick()
                                  End Sub)
        f.cmdDelete.PerformClick()
        Assert.Equal("Invalid Password", LastMessage())
        Assert.Equal(1, getSQLResult("select EntryNo from tblFeeCollection").Rows.Count)
        Password = "admin"
        WhenShown(Of frmPassword)(Sub(p)
                                      p.txtPassword.Text = "admin"
                                      p.cmdOK.PerformClick()
                                  End Sub)
        f.cmdDelete.PerformClick()
        Assert.Equal(0, getSQLResult("select EntryNo from tblFeeCollection").Rows.Count)
        Assert.Equal({"Dues", "Dues", "Dues"}, {Status("PaidApr"), Status("PaidMay"), Status("PaidJun")})
    End Sub

    <Fact>
    Public Sub AMonthAfterAnUnpaidOneIsRefusedAndNotSaved()
        Company()
        getSQLResult("Update tblFeeStatus set PaidApr='Paid'")
        Dim f = OpenForm()
        Calculate(f, "Jul", "Jul")
        Assert.Equal("Payment of May is not clear.", LastMessage())
        f.cmdSave.PerformClick()
        Assert.Equal(0, getSQLResult("select EntryNo from tblFeeCollection").Rows.Count)
        Assert.Equal("Dues", Status("PaidJul"))
    End Sub

    <Fact>
    Public Sub UpdateChangesTheReceiptDate()
        Company()
        Dim f = OpenForm()
        Calculate(f, "Apr", "Apr")
        f.cmdSave.PerformClick()
        f.dtpDated.Value = New Date(2026, 12, 1)
        f.cmdUpdate.PerformClick()
        Assert.Equal(New Date(2026, 12, 1), getSQLResult("select Dated from tblFeeCollection").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub SearchFirstPreviousNextLastAndPhoto()
        Company()
        Dim Picture As New Bitmap(4, 4)
        Using ms As New MemoryStream
            Picture.Save(ms, Imaging.ImageFormat.Png)
            ExecuteWithValuesOn(conSoft, "Update tblAdmission set Photo1=?", ms.ToArray())
        End Using
        Dim f = OpenForm()
        For Each m In {"Apr", "May", "Jun"}
            Calculate(f, m, m)
            f.cmdSave.PerformClick()
        Next
        f.cmdFirst.PerformClick()
        Assert.Equal("E0000001", f.txtEntryNo.Text)
        f.cmdNext.PerformClick()
        Assert.Equal("May", f.cboM1.Text)
        f.cmdLast.PerformClick()
        Assert.Equal("E0000003", f.txtEntryNo.Text)
        f.cmdPrev.PerformClick()
        Assert.Equal("E0000002", f.txtEntryNo.Text)
        f.txtSearch.Text = "1"
        Key(f, "txtSearch_KeyDown", Keys.Enter)
        Assert.Equal("E0000001", f.txtEntryNo.Text)
        Assert.Equal("Apr", f.cboM1.Text)

        f.cmdPhoto.PerformClick()
        Assert.True(f.PictureBox11.Visible)
        Assert.Equal(4, f.PictureBox11.Image.Width)
        ' A student with no photo, or no student, shows none.
        getSQLResult("Update tblAdmission set Photo1=NULL")
        For Each AdmNo In {"A0000001", "A0000099"}
            f.PictureBox11.Visible = False
            f.txtAdmNo.Text = AdmNo
            f.cmdPhoto.PerformClick()
            Assert.False(f.PictureBox11.Visible)
        Next

        f.txtSearch.Text = "abc"
        Key(f, "txtSearch_KeyDown", Keys.Enter)
        Assert.Equal("E0000000", f.txtSearch.Text)
    End Sub

    ' Pay modes: Monthly times the months, a month head (Apr) only when its month is paid,
    ' Optional only when ticked.
    <Fact>
    Public Sub PayModesMonthlyMonthHeadAndOptional()
        Company()
        getSQLResult("Update tblFeeStatus set PaidApr='Paid'")
        Dim f = OpenForm()
        Calculate(f, "May", "Jun")
        Assert.Equal("2000", f.txtHead01.Text.Replace(".00", ""))
        Assert.Equal("400", f.txtHead02.Text.Replace(".00", ""))
        Assert.Equal("0.00", f.txtHead04.Text)
        Assert.Equal("0.00", f.txtHead05.Text)
        f.chkHead05.Checked = True
        Assert.Equal("50.00", f.txtHead05.Text)
        Assert.Equal("2450.00", f.txtTotal.Text)
        ' A total typed with the decimal point twice is read up to the second one.
        f.txtTotal.Text = "2450..5"
        Key(f, "txtTotal_KeyDown", Keys.Enter)
        Assert.Equal("2450.00", f.txtTotal.Text)
    End Sub

    ' Transport: the area's charge (C1 for an old admission) less the transport rebate, per month;
    ' no area gives nothing. The general rebate comes off the tuition.
    <Fact>
    Public Sub TransportByAreaLessRebatesAndTheTuitionRebate()
        Company(Area:="Town", Rebate:=100, RebateTransport:=50)
        Dim f = OpenForm()
        Calculate(f, "Apr", "May")
        Assert.Equal("500", f.txtHead03.Text.Replace(".00", ""))
        Assert.Equal("1800", f.txtHead01.Text.Replace(".00", ""))

        Company()
        f = OpenForm()
        Calculate(f, "Apr", "Apr")
        Assert.Equal("0.00", f.txtHead03.Text)
    End Sub

    ' Hostel: the head named by HostelHead less the hostel rebate; nothing without the facility.
    <Fact>
    Public Sub HostelHeadLessRebateOrNothingWithoutHostel()
        Company(Hostel:="Yes", RebateHostel:=50)
        getSQLResult("Update tblControl set HostelHead='Head02'")
        Dim f = OpenForm()
        Calculate(f, "Apr", "Apr")
        Assert.Equal("150", f.txtHead02.Text.Replace(".00", ""))
        f.cmdExit.PerformClick()
        Main.Close()

        getSQLResult("Update tblAdmission set HostelFacility='No'")
        f = OpenForm()
        Calculate(f, "Apr", "Apr")
        Assert.Equal("0", f.txtHead02.Text.Replace(".00", ""))
    End Sub

    ' Partial payment leaves dues, which come back as previous dues (back pay) on the next receipt;
    ' the amount in words is the amount paid.
    <Fact>
    Public Sub PartialPaymentDuesComeBackAsPreviousDues()
        Company()
        Dim f = OpenForm()
        Calculate(f, "Apr", "Apr")
        f.CheckBox1.Checked = True
        f.txtPaidAmount.Text = "1000"
        Invoke(f, "txtPaidAmount_LostFocus", f, EventArgs.Empty)
        Assert.Equal("700.00", f.txtDuesAmount.Text)
        f.cmdSave.PerformClick()
        Dim r = getSQLResult("select Paid,Dues,InWords from tblFeeCollection").Rows(0)
        Assert.Equal(700.0, r("Dues"))
        Assert.Equal("Rupees One Thousand Only", r("InWords"))

        Calculate(f, "May", "May")
        Assert.Equal("700.00", f.txtPrevDues.Text)
        f.cboPrev.Text = "Prev"
        Assert.Equal("700.00", f.txtBackPay.Text)
        Assert.Equal("1900.00", f.txtTotal.Text)
    End Sub
End Class

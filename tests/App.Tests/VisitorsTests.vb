Imports Valrador

' Visitors (frmVisitors): the enquiries (tblVisitors), their follow-ups (tblFollowUp) and the
' thank-you SMS. Nothing in the main window opens it: the tests show its default instance.
<Collection("Program")>
Public Class VisitorsTests
    ''' <summary>
    ''' Each test that opens the form through here starts from an empty tblVisitors, so the first
    ''' saved visitor is V00001 and the next V00002.
    ''' </summary>
    Private Function OpenForm() As frmVisitors
        FreshCompany()
        Return Reopen()
    End Function

    ''' <summary>
    ''' Shows the program's default instance rather than a new form, so rows written to the database
    ''' before the call are what the form shows, as OpenShowsTheLastVisitorWithItsDates checks.
    ''' </summary>
    Private Function Reopen() As frmVisitors
        Dim f = DefaultForm(Of frmVisitors)()
        f.Show()
        Return f
    End Function

    ' A visitor entered as the user does: New, the fields, Save (the auto SMS as asked).
    Private Sub Enter(ByVal f As frmVisitors, ByVal Name As String, ByVal Mobile As String, Optional ByVal SMS As Boolean = False)
        ' The box is set before New so that Save either sends the thank-you SMS or leaves SMS as
        ' N; the e-mail is mixed case because a test checks that it is stored in lower case.
        f.chkSMS.Checked = SMS
        f.cmdNew.PerformClick()
        f.txtName.Text = Name
        f.txtAddress.Text = "12 Park Road"
        f.txtMobileNo.Text = Mobile
        f.txtEmail.Text = "Visitor@Mail.com"
        f.txtClass.Text = "V"
        f.cboEnquiryFor.Text = "New Admission"
        f.txtRemarks.Text = "Wants admission"
        f.cmdSubmit.PerformClick()
    End Sub

    ''' <summary>
    ''' Rows(0) throws when no visitor has that Id, which fails the calling test.
    ''' </summary>
    Private Function Visitor(ByVal Id As String) As DataRow
        Return getSQLResult("Select * from tblVisitors where Id='" & Id & "'").Rows(0)
    End Function

    ' The next dates of V00001 and V00002 (the grid's order).
    Private Sub NextDates(ByVal First As String, ByVal Second As String)
        ' The grid lists open visitors by ascending NextDate, so these two dates decide which of
        ' V00001 and V00002 is row 0; dates are written as dd-MMM-yyyy text.
        getSQLResult("Update tblVisitors set NextDate='" & First & "' where Id='V00001'")
        getSQLResult("Update tblVisitors set NextDate='" & Second & "' where Id='V00002'")
    End Sub

    <Fact>
    Public Sub OpenShowsTheLastVisitorWithItsDates()
        FreshCompany()
        ' Inserted directly, bypassing the form, so the open form must load the last Id, V00002,
        ' by itself.
        getSQLResult("Insert into tblVisitors (Id,Dated,Time1,Name,MobileNo,Status,NextDate,SMS) values ('V00001','01-Mar-2026','10:00 AM','Ravi Kumar','9876543210','None','05-Mar-2026','N')")
        getSQLResult("Insert into tblVisitors (Id,Dated,Time1,Name,MobileNo,Status,NextDate,SMS) values ('V00002','02-Mar-2026','11:30 AM','Sita Devi','9123456780','None','09-Mar-2026','N')")
        Dim f = Reopen()

        Assert.Equal("V00002", f.txtId.Text)
        Assert.Equal("Sita Devi", f.txtName.Text)
        Assert.Equal(#3/2/2026#, f.dtpDated.Value)
        Assert.Equal(#3/9/2026#, f.dtpNextDate2.Value)
        ' Save stays disabled while a stored visitor is only being shown, and no message box is
        ' raised on opening.
        Assert.False(f.cmdSubmit.Enabled)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub NewAndSaveStoresTheVisitorUnderTheNextId()
        Dim f = OpenForm()
        ' Lower-case names check the capitalising on save: "sita devi" is stored as "Sita Devi".
        Enter(f, "ravi kumar", "9876543210")
        Enter(f, "sita devi", "9123456780")

        Assert.Equal("V00002", f.txtId.Text)
        Assert.Equal("Save Successfully.", f.lblMsg.Text)
        Dim r = Visitor("V00002")
        Assert.Equal("Sita Devi", r("Name"))
        Assert.Equal("visitor@mail.com", r("EmailId"))
        ' A new visitor is dated today, is due tomorrow and starts with Status None.
        Assert.Equal(Today, r("Dated"))
        Assert.Equal(Today.AddDays(1), r("NextDate"))
        Assert.Equal("None", r("Status"))
        Assert.Equal("N", r("SMS"))
        Assert.False(f.cmdSubmit.Enabled)
    End Sub

    <Fact>
    Public Sub F11InRemarksSavesOnlyWhileSaveIsOpen()
        ' The first F11 saves the new visitor and closes Save; the second finds Save closed and
        ' adds nothing, so the count stays 1.
        Dim f = OpenForm()
        f.chkSMS.Checked = False
        f.cmdNew.PerformClick()
        f.txtName.Text = "Ravi Kumar"
        Invoke(f, "txtRemarks_KeyDown", f.txtRemarks, New KeyEventArgs(Keys.F11))
        Invoke(f, "txtRemarks_KeyDown", f.txtRemarks, New KeyEventArgs(Keys.F11))

        Assert.Equal(1L, getSQLResult("Select count(*) from tblVisitors").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub UpdateChangesTheShownVisitor()
        Dim f = OpenForm()
        Enter(f, "Ravi Kumar", "9876543210")
        ' Update then Submit edits V00001 in place: the count stays 1 instead of a second row
        ' being inserted.
        f.cmdUpdate.PerformClick()
        f.txtAddress.Text = "14 Lake View"
        f.dtpNextDate2.Value = #4/20/2026#
        f.cmdSubmit.PerformClick()

        Assert.Equal("Update Successfully.", f.lblMsg.Text)
        Assert.Equal("14 Lake View", Visitor("V00001")("Address"))
        Assert.Equal(#4/20/2026#, Visitor("V00001")("NextDate"))
        Assert.Equal(1L, getSQLResult("Select count(*) from tblVisitors").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheVisitorAfterAskingAndShowsTheLast()
        Dim f = OpenForm()
        Enter(f, "Ravi Kumar", "9876543210")
        Enter(f, "Sita Devi", "9123456780")
        ' With No the dialog leaves both rows; with Yes V00002 goes and the form falls back to the
        ' last one left, V00001.
        MessageAnswer = DialogResult.No
        f.cmdDelete.PerformClick()
        Assert.Equal(2L, getSQLResult("Select count(*) from tblVisitors").Rows(0)(0))
        MessageAnswer = DialogResult.Yes
        f.cmdDelete.PerformClick()

        Assert.Equal("Do you want to delete the record ?", LastMessage())
        Assert.Equal(0L, getSQLResult("Select count(*) from tblVisitors where Id='V00002'").Rows(0)(0))
        Assert.Equal("V00001", f.txtId.Text)
        Assert.Equal("Ravi Kumar", f.txtName.Text)
    End Sub

    <Fact>
    Public Sub SearchListsTheIdsAndLoadsTheChosenVisitor()
        Dim f = OpenForm()
        Enter(f, "Ravi Kumar", "9876543210")
        Enter(f, "Sita Devi", "9123456780")
        ' Getting focus fills the list with the Ids in descending order; the drop-down it may open
        ' is closed before the check.
        Invoke(f, "cboSearch_GotFocus", f, EventArgs.Empty)
        f.cboSearch.DroppedDown = False
        Assert.Equal({"V00002", "V00001"}, f.cboSearch.Items.Cast(Of String))
        f.cboSearch.SelectedIndex = 1

        Assert.Equal("V00001", f.txtId.Text)
        Assert.Equal("Ravi Kumar", f.txtName.Text)
        Assert.Equal("9876543210", f.txtMobileNo.Text)
    End Sub

    <Fact>
    Public Sub GridListsTheOpenEnquiriesAndAClickedRowLoadsWithItsFollowUps()
        Dim f = OpenForm()
        Enter(f, "Ravi Kumar", "9876543210")
        Enter(f, "Sita Devi", "9123456780")
        Enter(f, "Closed One", "9000000000")
        ' V00002 gets the earlier date, 05-Mar against 10-Mar, so it is row 0; V00003 is closed,
        ' so the grid leaves it out.
        NextDates("10-Mar-2026", "05-Mar-2026")
        getSQLResult("Update tblVisitors set Status='Close' where Id='V00003'")
        getSQLResult("Insert into tblFollowUp (CId,Dated,NextDate,Comments) values ('V00001','01-Mar-2026','05-Mar-2026','Called')")
        f.cmdGrid.PerformClick()

        Assert.True(f.gridView.Visible)
        Dim Listed = CType(f.gridView.DataSource, DataTable)
        Assert.Equal({"Sita Devi", "Ravi Kumar"}, Listed.Rows.Cast(Of DataRow).Select(Function(r) r("Name").ToString))
        ' Moving to row 1, Ravi Kumar, loads him and his one follow-up, "Called".
        f.gridView.CurrentRowIndex = 1
        Assert.Equal("V00001", f.txtId.Text)
        Assert.Equal("Ravi Kumar", f.txtName.Text)
        Assert.Equal("Called", CType(f.DataGridFollowUp.DataSource, DataTable).Rows(0)("Comments"))
        f.cmdClose.PerformClick()
        Assert.False(f.gridView.Visible)
    End Sub

    <Fact>
    Public Sub FollowUpsCountAndCloseDropsTheVisitorFromTheGrid()
        Dim f = OpenForm()
        Enter(f, "Ravi Kumar", "9876543210")
        Enter(f, "Sita Devi", "9123456780")
        NextDates("05-Mar-2026", "10-Mar-2026")
        ' Here V00001 is due 05-Mar and V00002 10-Mar, so row 1 of the grid is V00002.
        f.cmdFollowUp.PerformClick()
        Assert.True(f.PanelFollowUp.Visible)
        f.gridView.CurrentRowIndex = 1
        Assert.Equal("V00002", f.txtId.Text)
        f.dtpFollowUpDate.Value = #3/2/2026#
        f.dtpNextDate.Value = #3/6/2026#
        f.txtComments.Text = "Called, will visit"
        ' The first save stores a follow-up with Status None; the box is empty again afterwards,
        ' which is why the closing save below is refused with a message.
        f.cmdSave.PerformClick()
        ' Closing asks for a comment first.
        f.cboStatus.Text = "Close"
        f.cmdSave.PerformClick()
        Assert.Equal("Please write comments.", LastMessage())
        f.txtComments.Text = "Admitted elsewhere"
        ' After the two saves, Times reads "2", NextDate stays 3/6/2026, the closed visitor leaves
        ' the grid and the status box goes back to None.
        f.cmdSave.PerformClick()

        Dim r = Visitor("V00002")
        Assert.Equal("Close", r("Status"))
        Assert.Equal("2", r("Times"))
        Assert.Equal(#3/6/2026#, r("NextDate"))
        Dim FollowUps = getSQLResult("Select Dated,Comments from tblFollowUp where CId='V00002' order by Id")
        Assert.Equal({"Called, will visit", "Admitted elsewhere"}, FollowUps.Rows.Cast(Of DataRow).Select(Function(x) x("Comments").ToString))
        Assert.Equal(#3/2/2026#, FollowUps.Rows(0)("Dated"))
        Assert.Equal(2, CType(f.DataGridFollowUp.DataSource, DataTable).Rows.Count)
        Assert.Equal({"V00001"}, CType(f.gridView.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(x) x("Id").ToString))
        Assert.Equal("None", f.cboStatus.Text)
    End Sub

    <Fact>
    Public Sub SavingANewVisitorSendsTheThankYouSMS()
        Dim f = OpenForm()
        ' FirmName and FirmCity make up the closing lines of the message; the listener takes
        ' exactly one post, read as "number|text".
        FirmName = "Green Valley School"
        FirmCity = "Jaipur"
        Dim Got = GatewayMessages(1, Sub() Enter(f, "Ravi Kumar", "9876543210", SMS:=True))

        Assert.Equal("9876543210|Dear Ravi Kumar, " & vbCrLf & vbCrLf & "Thank you for visiting " & vbCrLf & vbCrLf & "From" & vbCrLf & "Green Valley School" & vbCrLf & "Jaipur", Got(0))
        Assert.Equal("Y", Visitor("V00001")("SMS"))
        Assert.Equal("SMS send successfully.", f.lblMsg.Text)
    End Sub

    <Fact>
    Public Sub SendPendingSMSSendsEachUnsentVisitorItsOwnMessage()
        Dim f = OpenForm()
        FirmName = "Green Valley School"
        Enter(f, "Ravi Kumar", "9876543210")
        ' "98765" is shorter than ten digits and V00001 is marked Y by hand, so only V00003 and
        ' V00004 are sent, in that order.
        Enter(f, "Amit Jain", "98765", SMS:=False)
        Enter(f, "Sita Devi", "9123456780")
        getSQLResult("Update tblVisitors set SMS='Y' where Id='V00001'")
        Enter(f, "Mohan Lal", "9000000001")
        Dim Got = GatewayMessages(2, Sub() f.cmdSMS.PerformClick())

        ' Only the first line of each text is compared: the greeting with the visitor's own name.
        Assert.Equal({"9123456780|Dear Sita Devi, ", "9000000001|Dear Mohan Lal, "}, Got.Select(Function(m) m.Split(CChar(vbCr))(0)))
        Assert.Equal("Message send successfully", LastMessage())
        ' A number shorter than 10 digits gets no SMS and stays pending.
        Assert.Equal({"N", "Y", "Y"}, {"V00002", "V00003", "V00004"}.Select(Function(i) Visitor(i)("SMS").ToString))
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Dim f = OpenForm()
        ' Exit closes the form for good, so the default instance is disposed.
        f.cmdExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class

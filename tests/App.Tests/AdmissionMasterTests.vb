Imports System.IO
Imports System.Reflection
Imports Valrador

' Admission Master: students entered, found, edited and deleted as the fee forms read them.
<Collection("Program")>
Public Class AdmissionMasterTests
    ''' <summary>
    ''' Each test starts from a fresh company, so admission numbers begin at A0000001 and no rows
    ''' from other tests leak in. Showing the form runs its Load, which fills the class, area and
    ''' other combo lists.
    ''' </summary>
    Private Function OpenForm() As frmAdmissionMaster
        FreshCompany()
        Dim f = DefaultForm(Of frmAdmissionMaster)()
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Follows a user's New-then-Save path. Class V and section A are fixed, so only the name,
    ''' father and admission status differ between calls. Each call takes the next admission number
    ''' the form proposes.
    ''' </summary>
    Private Sub Add(ByVal f As frmAdmissionMaster, ByVal Name As String, ByVal Father As String, Optional ByVal AdmissionStatus As String = "New Admission")
        f.cmdNew.PerformClick()
        f.txtName.Text = Name
        f.txtFather.Text = Father
        f.cboClass.Text = "V"
        f.cboSection.Text = "A"
        f.cboAdmissionStatus.Text = AdmissionStatus
        f.cmdSave.PerformClick()
    End Sub

    <Fact>
    Public Sub MenuAndButtonOpenTheFormAndExitClosesIt()
        FreshCompany()
        Dim main = DefaultForm(Of MDIForm)()
        main.Show()
        main.mnuAdmission.PerformClick()
        ' Single fails if the menu opened no form or opened two.
        Dim f = main.MdiChildren.OfType(Of frmAdmissionMaster).Single()
        ' A new company has 14 classes and the single area Town.
        Assert.Equal(14, f.cboClass.Items.Count)
        Assert.Equal({"Town"}, f.cboArea.Items.Cast(Of String)())
        ' Exit must dispose the form, not hide it, so the toolbar button below has to build a
        ' fresh one.
        f.cmdExit.PerformClick()
        Assert.True(f.IsDisposed)
        main.cmdAdmission.PerformClick()
        ' Disposed children are filtered out, so this counts only live forms and fails if the
        ' button opened a second live copy.
        Assert.Single(main.MdiChildren.OfType(Of frmAdmissionMaster).Where(Function(c) Not c.IsDisposed))
        main.Close()
        ' The main window's load marks it shown for the rest of the run; the login test needs it unshown.
        MdiShow = False
    End Sub

    <Fact>
    Public Sub NewAndSaveEnterANewAndAnOldAdmissionTheFeeFormsFind()
        Dim f = OpenForm()
        Add(f, "Ravi Kumar", "Mohan Lal")
        ' The second student is typed field by field so it can carry a rebate, an area and Old
        ' Admission, which Add never sets.
        f.cmdNew.PerformClick()
        ' New unlocks the fields; the assert after Save checks that they lock again.
        Assert.False(f.txtName.ReadOnly)
        f.txtName.Text = "Sita Devi"
        f.txtFather.Text = "Ram Prasad"
        f.cboClass.Text = "II"
        f.txtRebate.Text = "150"
        f.cboArea.Text = "North"
        f.cboAdmissionStatus.Text = "Old Admission"
        f.cmdSave.PerformClick()
        Assert.True(f.txtName.ReadOnly)
        Assert.Equal("Save Successfully.", f.lblMsg.Text)

        ' The selects of frmFeeCollection (loadName, Save) and frmFeeNotice, as they are written.
        Dim row = getSQLResult("Select * from tblAdmission where AdmNo='A0000001'").Rows(0)
        Assert.Equal("Ravi Kumar", row("Name"))
        Assert.Equal("New Admission", row("AdmissionStatus"))
        ' Status is never typed on the form, yet Save stores Continue for the new student.
        Assert.Equal("Continue", row("Status"))
        ' Saving a student also creates its fee status row, with April still due.
        Assert.Equal("Dues", getSQLResult("Select PaidApr from tblFeeStatus where AdmNo='A0000001'").Rows(0)(0))
        Dim rebate = getSQLResult("select Rebate,Area,RebateHostel,RebateTransport from tblAdmission where AdmNo='A0000002' ").Rows(0)
        ' ToString lets the check pass whatever numeric type the Rebate column returns.
        Assert.Equal("150", rebate(0).ToString)
        Assert.Equal("North", rebate(1))
        ' The notice query keeps only old admissions that have an area and have not left school,
        ' so A0000001 is dropped by its New Admission status alone.
        Dim notice = getSQLResult("select AdmNo,Rebate,Area,Name,father,Address1,Section1,RollNo,MobileNo,HostelFacility,Class,RebateHostel,RebateTransport,Status,MobileNo,AdmissionStatus from tblAdmission where Status<>'Left School'  and Area<>'' and AdmissionStatus='Old Admission' order by Section1,RollNo")
        Assert.Equal("A0000002", notice.Rows.Cast(Of DataRow).Single()(0))
    End Sub

    <Fact>
    Public Sub AdmissionNumberIsAAndSevenDigitsAsTheFeeFormsPadIt()
        Dim f = OpenForm()
        f.cmdNew.PerformClick()
        ' New proposes A followed by seven digits.
        Assert.Equal("A0000001", f.txtAdmNo.Text)
        ' Out abandons the new entry unsaved, so no row holds A0000001.
        f.cmdOut2.PerformClick()
        ' A row written straight to the table at number 9 shows that the next number follows the
        ' highest stored one (9 + 1 = 10, so A0000010), not the count of rows, which would give
        ' A0000002.
        getSQLResult("Insert into tblAdmission (AdmNo,Name) values ('A0000009','Old Student')")
        Add(f, "Ravi Kumar", "Mohan Lal")
        Assert.Equal("A0000010", f.txtAdmNo.Text)
        Assert.Equal(1, getSQLResult("Select * from tblAdmission where AdmNo='A0000010'").Rows.Count)
        ' Search pads the typed 9 to A0000009 and writes the padded number back into the box.
        f.txtSearch.Text = "9"
        f.cmdSearch.PerformClick()
        Assert.Equal("A0000009", f.txtSearch.Text)
        Assert.Equal("Old Student", f.txtName.Text)
    End Sub

    <Fact>
    Public Sub UpdateSavesTheChangedFieldsOfTheShownStudent()
        Dim f = OpenForm()
        Add(f, "Ravi Kumar", "Mohan Lal")
        ' Update unlocks the shown student, so the following Save writes an update instead of an
        ' insert. That is why one row remains and the message differs.
        f.cmdUpdate.PerformClick()
        f.cboClass.Text = "VI"
        f.cboStatus.Text = "Left School"
        f.cboHostel.Text = "Yes"
        f.cmdSave.PerformClick()
        Assert.Equal("Update Successfully.", f.lblMsg.Text)
        Dim t = getSQLResult("Select Class,Status,HostelFacility,Name from tblAdmission")
        Assert.Equal(1, t.Rows.Count)
        ' Name is unchanged, so the update keeps fields that were not edited.
        Assert.Equal({"VI", "Left School", "Yes", "Ravi Kumar"}, t.Rows(0).ItemArray.Select(Function(v) v.ToString))
    End Sub

    <Fact>
    Public Sub OutLeavesNewOrUpdateWithoutSaving()
        Dim f = OpenForm()
        Add(f, "Ravi Kumar", "Mohan Lal")
        f.cmdUpdate.PerformClick()
        f.txtName.Text = "Changed"
        ' Out returns to browsing: New enabled, Save disabled, fields locked.
        f.cmdOut2.PerformClick()
        Assert.True(f.cmdNew.Enabled)
        Assert.False(f.cmdSave.Enabled)
        Assert.True(f.txtName.ReadOnly)
        ' Save is disabled here, so this late click must not store the typed name.
        f.cmdSave.PerformClick()
        Assert.Equal("Ravi Kumar", getSQLResult("Select Name from tblAdmission").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheShownStudentAndShowsTheLast()
        Dim f = OpenForm()
        Add(f, "Ravi Kumar", "Mohan Lal")
        Add(f, "Sita Devi", "Ram Prasad", "Old Admission")
        ' The delete asks for confirmation. Its text is checked, and the row count below shows
        ' that the answer given in tests lets the delete go through.
        f.cmdDelete.PerformClick()
        Assert.Equal("Do you want to delete the record ?", LastMessage())
        Assert.Equal(0L, getSQLResult("Select count(*) from tblAdmission where AdmNo='A0000002'").Rows(0)(0))
        ' After the last student is deleted, the form shows the last one that remains.
        Assert.Equal("A0000001", f.txtAdmNo.Text)
        Assert.Equal("Ravi Kumar", f.txtName.Text)
        ' The number is given again; the new student starts with one fee status row, all months due.
        Add(f, "Gita Rani", "Shyam Lal")
        ' Exactly one row shows that the reused number gets a single fee status row, not one added
        ' beside a row left by the deleted student.
        Assert.Equal(1L, getSQLResult("Select count(*) from tblFeeStatus where AdmNo='A0000002'").Rows(0)(0))
        Assert.Equal("Dues", getSQLResult("Select PaidApr from tblFeeStatus where AdmNo='A0000002'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub GridListsTheStudentsAndAClickedRowLoads()
        Dim f = OpenForm()
        Add(f, "Ravi Kumar", "Mohan Lal")
        Add(f, "Sita Devi", "Ram Prasad")
        f.cmdFirst.PerformClick()
        f.cmdGrid.PerformClick()
        Assert.True(f.gridView.Visible)
        ' Moving the grid's current row to index 1, the second student entered, loads that student
        ' into the fields without another click.
        f.gridView.CurrentRowIndex = 1
        Assert.Equal("Sita Devi", f.txtName.Text)
        ' Close hides the grid again.
        f.cmdClose.PerformClick()
        Assert.False(f.gridView.Visible)
    End Sub

    <Fact>
    Public Sub FirstPreviousNextLastWalkTheSavedNumbersOverGaps()
        Dim f = OpenForm()
        Add(f, "One", "F1")
        Add(f, "Two", "F2")
        Add(f, "Three", "F3")
        ' Prev moves from Three to Two. Deleting Two leaves a gap at A0000002 for the walk below.
        f.cmdPrev.PerformClick()
        f.cmdDelete.PerformClick()
        f.cmdLast.PerformClick()
        Assert.Equal("Three", f.txtName.Text)
        ' Prev skips the missing number and lands on One.
        f.cmdPrev.PerformClick()
        Assert.Equal("One", f.txtName.Text)
        ' At the first record Prev stays where it is.
        f.cmdPrev.PerformClick()
        Assert.Equal("One", f.txtName.Text)
        ' Next skips the gap forward to Three.
        f.cmdNext.PerformClick()
        Assert.Equal("Three", f.txtName.Text)
        f.cmdFirst.PerformClick()
        Assert.Equal("A0000001", f.txtAdmNo.Text)
    End Sub

    <Fact>
    Public Sub SearchLoadsTheStudentOrSaysTheNumberIsNotRegistered()
        Dim f = OpenForm()
        Add(f, "Ravi Kumar", "Mohan Lal")
        Add(f, "Sita Devi", "Ram Prasad")
        ' A full number typed in lower case still finds the student.
        f.txtSearch.Text = "a0000001"
        f.cmdSearch.PerformClick()
        Assert.Equal("Ravi Kumar", f.txtName.Text)
        ' 7 pads to A0000007, which no student has. The message appears and the shown student
        ' stays loaded.
        f.txtSearch.Text = "7"
        f.cmdSearch.PerformClick()
        Assert.Equal("This Admission No is not registered.", LastMessage())
        Assert.Equal("Ravi Kumar", f.txtName.Text)
    End Sub

    <Fact>
    Public Sub NameThenFatherLookUpLoadsThatStudent()
        Dim f = OpenForm()
        Add(f, "Ravi Kumar", "Mohan Lal")
        Add(f, "Ravi Kumar", "Hari Ram")
        Add(f, "Sita Devi", "Ram Prasad")
        ' Setting Text does not raise the private GotFocus handlers, so they are invoked directly.
        ' The name list holds each name once: the two rows with the same name appear as one entry.
        Invoke(f, "cboName_GotFocus", f, EventArgs.Empty)
        Assert.Equal({"Ravi Kumar", "Sita Devi"}, f.cboName.Items.Cast(Of String))
        f.cboName.Text = "Ravi Kumar"
        Invoke(f, "cboFather_GotFocus", f, EventArgs.Empty)
        ' The fathers of the chosen name come back sorted. Index 1 is therefore Mohan Lal, father
        ' of the first student, and selecting him loads A0000001.
        Assert.Equal({"Hari Ram", "Mohan Lal"}, f.cboFather.Items.Cast(Of String))
        f.cboFather.SelectedIndex = 1
        Assert.Equal("A0000001", f.txtAdmNo.Text)
    End Sub

    <Fact>
    Public Sub BrowsedPhotoIsSavedInPhoto1AndShownAgain()
        Dim f = OpenForm()
        ' The picture is 40 by 50, so a height of 50 later shows that this image, and not another,
        ' came back.
        Dim picture = Path.Combine(Path.GetTempPath(), "admission-photo.png")
        Using b As New Bitmap(40, 50)
            b.Save(picture, Imaging.ImageFormat.Png)
        End Using
        Add(f, "Ravi Kumar", "Mohan Lal")
        f.cmdUpdate.PerformClick()
        ' The user types the file's name in the open dialog and presses Open. The dialog starts in an
        ' empty folder (Mono's dialog can deadlock on Open while it draws a folder's pictures), and
        ' one still open after a few tries is closed, so that the test fails instead of waiting.
        f.OpenFileDialog1.InitialDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "admission-dialog")).FullName
        Dim dialogType = GetType(FileDialog)
        ' The timer ticks on the UI thread every 100 ms while the modal dialog runs its own
        ' message loop, so the handler can reach the dialog while cmdBrowse is still blocked.
        Dim answer As New Windows.Forms.Timer With {.Interval = 100}
        Dim tries = 0
        AddHandler answer.Tick, Sub()
                                    ' The dialog's name box and Open button are private fields of
                                    ' FileDialog, read by reflection.
                                    Dim box = CType(dialogType.GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f.OpenFileDialog1), ComboBox)
                                    ' Ticks before the dialog is on screen do nothing and are not
                                    ' counted.
                                    If box.FindForm() Is Nothing OrElse Not box.FindForm().Visible Then Exit Sub
                                    tries += 1
                                    ' After 20 visible ticks, about two seconds, the dialog is
                                    ' closed so Browse returns and the asserts fail.
                                    If tries > 20 Then box.FindForm().Close() : Exit Sub
                                    box.Text = picture
                                    CType(dialogType.GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f.OpenFileDialog1), Button).PerformClick()
                                End Sub
        ' The timer must run before Browse, because Browse does not return until the dialog
        ' closes. It is stopped afterwards so it cannot act on a later dialog.
        answer.Start()
        f.cmdBrowse.PerformClick()
        answer.Stop()
        Assert.True(f.PictureBox11.Visible)
        f.cmdSave.PerformClick()
        ' The stored bytes equal the file's bytes, so the photo is saved exactly as read from
        ' disk.
        Assert.Equal(File.ReadAllBytes(picture), getSQLResult("SELECT Photo1 FROM tblAdmission WHERE AdmNo='A0000001'").Rows(0)(0))

        Add(f, "Sita Devi", "Ram Prasad")
        ' The new student has no photo, so the box is hidden.
        Assert.False(f.PictureBox11.Visible)
        f.cmdFirst.PerformClick()
        ' Photo reloads Photo1 of the shown first student; the 50-pixel height identifies the
        ' browsed picture.
        f.cmdPhoto.PerformClick()
        Assert.True(f.PictureBox11.Visible)
        Assert.Equal(50, f.PictureBox11.Image.Height)
    End Sub
End Class

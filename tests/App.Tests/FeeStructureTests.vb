Imports Valrador

' Fee Structure (frmFeeStructure): each class's amounts per session under the heads of tblFeeHead.
<Collection("Program")>
Public Class FeeStructureTests
    ' The form's default instance shown, as the main window's Fee Structure item shows it.
    Private Function OpenForm() As frmFeeStructure
        ' Callers run FreshCompany and any AddEntry calls before this, because the form reads
        ' tblFeeStructure when it is shown: with only entry 4 present, it opens showing entry 4.
        Dim f = DefaultForm(Of frmFeeStructure)()
        f.Show()
        Return f
    End Function

    Private Sub AddEntry(ByVal EntryNo As Integer, ByVal Class1 As String, ByVal Tuition As Double)
        ' The SQL is built by concatenation, with Head02 fixed at 300 and the session fixed at
        ' Current Session, so entries differ only in number, class and tuition; the other heads
        ' are not given.
        getSQLResult("Insert into tblFeeStructure (EntryNo,Class,Session1,Head01,Head02) values (" & EntryNo & ",'" & Class1 & "','Current Session'," & Tuition & ",300)")
    End Sub

    ''' <summary>
    ''' Only fills the boxes, as text; the caller clicks New or Update first and Save afterwards. An
    ''' empty Computer box is saved as 0, which is why a reopened form shows 0.00 for it.
    ''' </summary>
    Private Sub Enter(ByVal f As frmFeeStructure, ByVal Class1 As String, ByVal Tuition As String, ByVal Computer As String)
        f.cboSession1.Text = "Current Session"
        f.cboClass.Text = Class1
        f.txtHead01.Text = Tuition
        f.txtHead02.Text = Computer
    End Sub

    <Fact>
    Public Sub OpenFromMainWindowShowsNamedHeadsWithPayModes()
        FreshCompany()
        Dim main = DefaultForm(Of MDIForm)()
        main.Show()
        main.mnuFeeStructure.PerformClick()
        Dim f = main.MdiChildren.OfType(Of frmFeeStructure).Single()

        ' In a fresh company, Head01 is labelled Tuition Fee and paid Monthly, and Head05 is
        ' Optional. Boxes up to Head05 show, Head06 and its label stay hidden, and Save stays off
        ' until New or Update is clicked.
        Assert.Equal("Tuition Fee", f.lblHead01.Text)
        Assert.Equal("Monthly", f.lblPM01.Text)
        Assert.Equal("Optional", f.lblPM05.Text)
        Assert.True(f.txtHead01.Visible And f.lblPM01.Visible And f.txtHead05.Visible)
        Assert.False(f.txtHead06.Visible Or f.lblHead06.Visible)
        Assert.False(f.cmdSave.Enabled)
        ' The main window's Load marks it shown; a later login test reads that global.
        main.Close()
        MdiShow = False
    End Sub

    <Fact>
    Public Sub NewGivesNextEntryNo()
        FreshCompany()
        AddEntry(4, "V", 1200)
        Dim f = OpenForm()
        Assert.Equal("4", f.txtEntryNo.Text)
        ' New offers one more than the entry shown, 4 + 1 = 5, with empty heads. While that entry
        ' is pending, Save is on and New and Delete are off.
        f.cmdNew.PerformClick()

        Assert.Equal("5", f.txtEntryNo.Text)
        Assert.Equal("", f.txtHead01.Text)
        Assert.True(f.cmdSave.Enabled)
        Assert.False(f.cmdNew.Enabled Or f.cmdDelete.Enabled)
    End Sub

    <Fact>
    Public Sub SaveTwoClassesShowsThemAgainAfterReopening()
        FreshCompany()
        Dim f = OpenForm()
        ' Each save is preceded by New. The second entry leaves Computer empty, so that head is
        ' read back as 0.00.
        f.cmdNew.PerformClick()
        Enter(f, "V", "1200", "300")
        f.cmdSave.PerformClick()
        f.cmdNew.PerformClick()
        Enter(f, "VI", "1400", "")
        f.cmdSave.PerformClick()
        Assert.Equal("Save Successfully.", f.lblMsg.Text)
        f.cmdExit.PerformClick()
        Assert.True(f.IsDisposed)

        ' After Exit disposed the first instance, a new one opens on the last entry, 2 for VI,
        ' with its amounts shown to two places.
        f = OpenForm()
        Assert.Equal("2", f.txtEntryNo.Text)
        Assert.Equal("VI", f.cboClass.Text)
        Assert.Equal("1400.00", f.txtHead01.Text)
        Assert.Equal("0.00", f.txtHead02.Text)
        ' What fee collection reads for an old admission of class V.
        Dim v = getSQLResult("select Head01,Head02 from tblFeeStructure where Class='V' and Session1='Current Session'")
        Assert.Equal(1200.0, v.Rows(0)(0))
        Assert.Equal(300.0, v.Rows(0)(1))
        ' count(*) comes back as a Long, hence 2L.
        Assert.Equal(2L, getSQLResult("select count(*) from tblFeeStructure").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub UpdateChangesTheShownEntry()
        FreshCompany()
        AddEntry(1, "V", 1200)
        AddEntry(2, "VI", 1400)
        Dim f = OpenForm()
        ' Update edits the entry the form opened on, entry 2, the last one. Both its new tuition
        ' and its new session are saved, and entry 1 keeps 1200.
        f.cmdUpdate.PerformClick()
        f.txtHead01.Text = "1450"
        f.cboSession1.Text = "New Session"
        f.cmdSave.PerformClick()

        Assert.Equal("Update Successfully.", f.lblMsg.Text)
        Dim rows = getSQLResult("select EntryNo,Session1,Head01 from tblFeeStructure order by EntryNo")
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal(1200.0, rows.Rows(0)("Head01"))
        Assert.Equal("New Session", rows.Rows(1)("Session1"))
        Assert.Equal(1450.0, rows.Rows(1)("Head01"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheShownEntry()
        FreshCompany()
        AddEntry(1, "V", 1200)
        AddEntry(2, "VI", 1400)
        Dim f = OpenForm()
        ' The delete question is asked, entry 2 is removed, and the form falls back to showing
        ' entry 1, the only one left.
        f.cmdDelete.PerformClick()
        Assert.Equal("Do you want to delete the record ?", LastMessage())
        Assert.Equal(0L, getSQLResult("select count(*) from tblFeeStructure where EntryNo=2").Rows(0)(0))
        Assert.Equal("1", f.txtEntryNo.Text)
        Assert.Equal("V", f.cboClass.Text)
    End Sub

    <Fact>
    Public Sub GridListsEntriesAndClickLoadsOne()
        FreshCompany()
        AddEntry(1, "V", 1200)
        AddEntry(2, "VI", 1400)
        Dim f = OpenForm()
        ' While the grid is shown, Close is the form's Cancel button. Closing the grid hides it
        ' and gives that role back to Exit.
        f.cmdGrid.PerformClick()
        Assert.True(f.gridView.Visible)
        Assert.Equal(2, CType(f.gridView.DataSource, DataTable).Rows.Count)
        Assert.Same(f.cmdClose, f.CancelButton)

        ' The index is moved to 1 and back so that it really changes, and row 0's entry (1, with
        ' 1200.00) is loaded into the boxes.
        f.gridView.CurrentRowIndex = 1
        f.gridView.CurrentRowIndex = 0
        Assert.Equal("1", f.txtEntryNo.Text)
        Assert.Equal("1200.00", f.txtHead01.Text)
        f.cmdClose.PerformClick()
        Assert.False(f.gridView.Visible)
        Assert.Same(f.cmdExit, f.CancelButton)
    End Sub

    <Fact>
    Public Sub PickFromListLoadsThatEntry()
        FreshCompany()
        AddEntry(1, "V", 1200)
        AddEntry(2, "VI", 1400)
        Dim f = OpenForm()
        ' The list is filled by the focus handler, called here by name. It holds entry numbers
        ' newest first, so index 1 is entry 1.
        Invoke(f, "cboUpdate_GotFocus", f.cboUpdate, EventArgs.Empty)
        Assert.Equal({"2", "1"}, f.cboUpdate.Items.Cast(Of String)().ToArray())

        f.cboUpdate.SelectedIndex = 1
        Assert.Equal("1", f.txtEntryNo.Text)
        Assert.Equal("V", f.cboClass.Text)
        Assert.Equal("1200.00", f.txtHead01.Text)
    End Sub

    <Fact>
    Public Sub OutLeavesAPendingNewUnsaved()
        FreshCompany()
        Dim f = OpenForm()
        ' Out after New drops the pending entry. Nothing is written, Save goes off and New,
        ' Update, Delete and Grid come back on.
        f.cmdNew.PerformClick()
        f.cmdOut2.PerformClick()

        Assert.True(f.cmdNew.Enabled And f.cmdUpdate.Enabled And f.cmdDelete.Enabled And f.cmdGrid.Enabled)
        Assert.False(f.cmdSave.Enabled)
        Assert.Equal(0L, getSQLResult("select count(*) from tblFeeStructure").Rows(0)(0))
    End Sub
End Class

Namespace Valrador
Partial Class MDIForm
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' MdiShow is set first so that closing frmActivation from this window leaves frmLogin's
    ''' opacity alone, since its FormClosed handler touches frmLogin only while MdiShow is False.
    ''' </summary>
    Private Sub MDIForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MdiShow = True
        dtpToday.Value = Today
        ' The financial year of the year code: 1 April to 31 March.
        dtpFYear1.Value = New Date(Val(Mid(FYear, 1, 4)), 4, 1)
        ' The year is read from the first four characters of FYear through Val, so a FYear
        ' starting with year Y gives the range 1 April Y to 31 March Y+1.
        dtpFYear2.Value = New Date(Val(Mid(FYear, 1, 4)) + 1, 3, 31)
        ' LoadSettings must run before the firm link is filled, because it is what sets FirmName
        ' from tblCompany.
        LoadSettings()
        lnkFirm.Text = FirmName
        lnkTime.Text = Format(Now, "dd-MMM-yy hh:mm tt")
        ' The trial: the software is not registered and not in educational mode.
        If RNo = "" And Mode <> "Educational" Then
            ' ExpiryDays is a Long and is shown as its plain number of days.
            lblDays.Text = ExpiryDays
            PanelExpire.Visible = True
        End If
    End Sub

    ' The company's name and settings into the globals the forms read.
    Private Sub LoadSettings()
        ' Only the first row of tblCompany is read, and when the table is empty the firm globals
        ' keep whatever they held before.
        mytable = getSQLResult("Select * from tblCompany", False)
        If mytable.Rows.Count > 0 Then
            FirmName = mytable.Rows(0).Item("FirmName").ToString
            FAddress1 = mytable.Rows(0).Item("FAddress1").ToString
            FirmCity = mytable.Rows(0).Item("FCity").ToString
        End If
        ' Every tblControl value is stored as text through ToString, so flags such as ExitAlert
        ' are later compared with the string "True".
        mytable = getSQLResult("Select * from tblControl", False)
        If mytable.Rows.Count > 0 Then
            ExitAlert = mytable.Rows(0).Item("ExitAlert").ToString
            FeeCollectionReadOnly = mytable.Rows(0).Item("FeeCollectionReadOnly").ToString
            HostelHead = mytable.Rows(0).Item("HostelHead").ToString
            FeeDuesMiscHead = mytable.Rows(0).Item("FeeDuesMiscHead").ToString
            FeeDuesMiscAuto = mytable.Rows(0).Item("FeeDuesMiscAuto").ToString
            PreviousAuto = mytable.Rows(0).Item("PreviousAuto").ToString
            SMSFacility = mytable.Rows(0).Item("SMSFacility").ToString
            SMSURL = mytable.Rows(0).Item("SMSURL").ToString
            SMSHindi = mytable.Rows(0).Item("SMSHindi").ToString
            SMSTypeNo = mytable.Rows(0).Item("SMSTypeNo").ToString
            SMSCredit = mytable.Rows(0).Item("SMSCredit").ToString
        End If
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        ' Hiding the panel lasts only until the next load of this window, since MDIForm_Load shows
        ' it again while the trial conditions hold.
        PanelExpire.Visible = False
    End Sub

    Private Sub cmdActivationNow_Click(sender As Object, e As EventArgs) Handles cmdActivationNow.Click
        ' The activation form opens modally, so this window waits until it closes.
        frmActivation.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Any ExitAlert other than the exact text "True", including an empty value from a missing
        ' tblControl row, exits without asking.
        If ExitAlert = "True" Then
            ' MsgExitWindow gives no return value; it leaves the user's choice in the global
            ' Answer, which is read on the next line.
            MsgExitWindow()
            If Answer <> DialogResult.Yes Then Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' MdiChildren returns an array of the children, so closing each one inside the loop does
        ' not disturb the iteration.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    Private Sub mnuFeeStructure_Click(sender As Object, e As EventArgs) Handles mnuFeeStructure.Click
        ' Passing the default form instance means a second click shows and activates the same
        ' window rather than opening another.
        ShowChild(frmFeeStructure)
    End Sub

    Private Sub mnuFeeNotice_Click(sender As Object, e As EventArgs) Handles mnuFeeNotice.Click
        ShowChild(frmFeeNotice)
    End Sub

    ''' <summary>
    ''' One handler serves both the menu item and the toolbar button, so the two always open the
    ''' same form.
    ''' </summary>
    Private Sub mnuAdmission_Click(sender As Object, e As EventArgs) Handles mnuAdmission.Click, cmdAdmission.Click
        ShowChild(frmAdmissionMaster)
    End Sub

    Private Sub mnuDayBook_Click(sender As Object, e As EventArgs) Handles mnuDayBook.Click, cmdDayBook.Click
        ShowChild(frmDaySheetClassWise)
    End Sub

    Private Sub mnuFeeCollection_Click(sender As Object, e As EventArgs) Handles mnuFeeCollection.Click, cmdFeeCollection.Click
        ShowChild(frmFeeCollection)
    End Sub

    Private Sub mnuAccountMaster_Click(sender As Object, e As EventArgs) Handles mnuAccountMaster.Click
        ShowCSharpForm("frmAccountMaster")
    End Sub

    Private Sub mnuUserMaster_Click(sender As Object, e As EventArgs) Handles mnuUserMaster.Click, cmdUser.Click
        ShowCSharpForm("frmUserRights")
    End Sub

    Private Sub cmdCreditNote_Click(sender As Object, e As EventArgs) Handles cmdCreditNote.Click
        ShowCSharpForm("frmCreditNoteControl")
    End Sub

    ' Opens a form as a child of this window.
    Private Sub ShowChild(ByVal ChildForm As Form)
        ' MdiParent must be set before Show, or the form would open as a separate top-level
        ' window.
        ChildForm.MdiParent = Me
        ChildForm.Show()
        ' Activate brings an already open child to the front when Show has nothing left to do.
        ChildForm.Activate()
    End Sub

    ' The C# forms are in their own assembly (AppForms), which references this one.
    Private Sub ShowCSharpForm(ByVal FormName As String)
        ' The form is found by its name prefixed with "Valrador.", and each call creates a new
        ' instance; a name missing from the AppForms assembly makes GetType return Nothing, and
        ' CreateInstance then throws.
        ShowChild(Activator.CreateInstance(Reflection.Assembly.Load("AppForms").GetType("Valrador." & FormName)))
    End Sub
End Class
End Namespace

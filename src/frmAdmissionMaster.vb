Imports System.Data.OleDb
Imports System.IO
Namespace Valrador
''' <summary>
''' One student's admission record is shown at a time and keyed by AdmNo; New or Update opens the
''' fields, Save writes them through Fields and Values, and Out or a successful save locks them
''' again.
''' </summary>
Public Class frmAdmissionMaster
#Region "Variable Definition"
    ''' <summary>
    ''' Holds the last number found by AutoCode, NextCode or PrevCode as text, and is "" when the
    ''' query found none.
    ''' </summary>
    Dim FoundAdmNo As String
    ''' <summary>
    ''' flagInsert and flagUpdate decide what Save does; New or Update set them, and a successful
    ''' Submit or Out clears them.
    ''' </summary>
    Dim flagInsert As Boolean = False
    Dim flagUpdate As Boolean = False
    ''' <summary>
    ''' Picture bytes taken from the loaded row or the browsed file and kept until Submit saves
    ''' them; Nothing is stored as DBNull.
    ''' </summary>
    Dim Photo1 As Byte()
    ' The student's columns after AdmNo, in the order Values gives them.
    Const Fields As String = "AdmNo2,Dated,Name,Father,Mother,DOB,Age,Sex,Class,Section1,RollNo,Address1,Address2,MobileNo,WhatsAppNo,Category,Religion,Caste,FOccupation,MOccupation,AadhaarNo,BPLNo,BSAdmissionNo,SecurityMoney,PreviousSchool,Rebate,RebateHostel,RebateTransport,HostelFacility,TransportFacility,Area,Status,AdmissionStatus,Photo1"
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Form Load"
    Private Sub frmAdmissionMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Classes come in tblClass Id order rather than alphabetically.
        FillCombo(cboClass, conSoft, "select Class from tblClass  order by Id", "Class", "")
        FillCombo(cboArea, conSoft, "select Name from tblGeneralMaster order by Name", "Name", "")
        ' The form opens on the highest admission number; with no students it is "",
        ' loadindividual finds no row, and the fields stay blank.
        MaxCode()
        loadindividual("select * from tblAdmission where AdmNo=?", txtAdmNo.Text)
        ' The record stays view-only until New or Update enables Save.
        cmdSave.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        lblMsg.Text = ""
    End Sub
#End Region

#Region "Fields"
    ''' <summary>
    ''' WriteAllow and ClearText both work from these lists; txtAdmNo is not in them, so the shown
    ''' number is neither cleared nor opened for typing.
    ''' </summary>
    Private Function Boxes() As TextBox()
        Return New TextBox() {txtAdmNo2, txtName, txtFather, txtMother, txtAge, txtRollNo, txtAddress1, txtAddress2, txtMobileNo, txtWhatsAppNo, txtCaste, txtAadhaarNo, txtBPLNo, txtBSAdmissionNo, txtSecurityMoney, txtPreviousSchool, txtRebate, txtRebateHostel, txtRebateTransport}
    End Function

    Private Function Combos() As ComboBox()
        Return New ComboBox() {cboSex, cboClass, cboSection, cboCategory, cboReligion, cboFOccupation, cboMOccupation, cboHostel, cboTransport, cboArea, cboStatus, cboAdmissionStatus}
    End Function

    ' The student's fields open for typing (New, Update) or closed again (Save, Out).
    Private Sub WriteAllow(ByVal Allow As Boolean)
        For Each t In Boxes()
            t.ReadOnly = Not Allow
        Next
        For Each c In Combos()
            c.Enabled = Allow
        Next
        ' Date pickers have no ReadOnly, so they are disabled instead.
        dtpDated.Enabled = Allow
        dtpDOB.Enabled = Allow
    End Sub

    Private Sub ClearText()
        For Each t In Boxes()
            t.Text = ""
        Next
        For Each c In Combos()
            c.Text = ""
        Next
        ' Photo1 is cleared as well, so a student without a photo never keeps the previous
        ' student's bytes.
        Photo1 = Nothing
        PictureBox11.Image = Nothing
        PictureBox11.Visible = False
    End Sub

    ' The values of Fields, in order.
    Private Function Values() As Object()
        ' Amounts go through Val, so a blank box saves 0; dates drop their time part; CObj gives
        ' the If a common Object type, so a missing photo binds as DBNull.
        Return New Object() {txtAdmNo2.Text, dtpDated.Value.Date, txtName.Text, txtFather.Text, txtMother.Text, dtpDOB.Value.Date, txtAge.Text, cboSex.Text, cboClass.Text, cboSection.Text, txtRollNo.Text, txtAddress1.Text, txtAddress2.Text, txtMobileNo.Text, txtWhatsAppNo.Text, cboCategory.Text, cboReligion.Text, txtCaste.Text, cboFOccupation.Text, cboMOccupation.Text, txtAadhaarNo.Text, txtBPLNo.Text, txtBSAdmissionNo.Text, Val(txtSecurityMoney.Text), txtPreviousSchool.Text, Val(txtRebate.Text), Val(txtRebateHostel.Text), Val(txtRebateTransport.Text), cboHostel.Text, cboTransport.Text, cboArea.Text, cboStatus.Text, cboAdmissionStatus.Text, If(Photo1 Is Nothing, DBNull.Value, CObj(Photo1))}
    End Function

    ' The rows of a query whose values are given as parameters (? in the SQL, in order).
    Private Function Rows(ByVal strsql As String, ByVal ParamArray Values() As Object) As DataTable
        ' Parameter names serve only to keep them distinct; OleDb matches each ? to the values by
        ' their order.
        Dim dbSqlCommand As New OleDbCommand(strsql, conSoft)
        For i As Integer = 0 To Values.Length - 1
            dbSqlCommand.Parameters.AddWithValue("@p" & i, Values(i))
        Next
        Dim Table As New DataTable
        Dim dbSqlAdapter As New OleDbDataAdapter(dbSqlCommand)
        dbSqlAdapter.Fill(Table)
        dbSqlAdapter.Dispose()
        Return Table
    End Function
#End Region

#Region "AutoCode"
    ' The next admission number: "A" and seven digits, as the fee forms pad a typed number.
    Private Function AutoCode() As String
        ' The highest number is taken as text; since every number is "A" plus seven zero-padded
        ' digits, text order and numeric order agree.
        FoundAdmNo = getSQLResult("Select max(AdmNo) from tblAdmission", False).Rows(0)(0).ToString
        If FoundAdmNo = "" Then
            txtAdmNo.Text = "A0000001"
        Else
            ' From "A0000041", Mid from the second character gives "0000041", which is 41, so the
            ' next number is "A0000042".
            txtAdmNo.Text = "A" & Format(CInt(Mid(FoundAdmNo, 2, FoundAdmNo.Length)) + 1, "0000000")
        End If
        ' The number is also left in txtAdmNo, which Submit reads as the key to insert.
        Return txtAdmNo.Text
    End Function
#End Region

#Region "First Prev Next Last"
    Private Sub MaxCode()
        ' An empty table yields "", and the following load then finds no row.
        txtAdmNo.Text = getSQLResult("Select max(AdmNo) from tblAdmission", False).Rows(0)(0).ToString
    End Sub

    Private Sub MinCode()
        txtAdmNo.Text = getSQLResult("Select min(AdmNo) from tblAdmission", False).Rows(0)(0).ToString
    End Sub

    ' The number next to the one shown, over the numbers saved; the shown one at either end.
    Private Sub NextCode()
        ' With A0000003, A0000005 and A0000009 saved and A0000005 shown, this gives A0000009; past
        ' the last number the minimum is Null, which gives "", and the number shown stays.
        FoundAdmNo = Rows("Select min(AdmNo) from tblAdmission where AdmNo>?", txtAdmNo.Text).Rows(0)(0).ToString
        If FoundAdmNo <> "" Then txtAdmNo.Text = FoundAdmNo
    End Sub

    Private Sub PrevCode()
        ' This mirrors NextCode: the largest number below the one shown, or the shown one kept
        ' when there is none.
        FoundAdmNo = Rows("Select max(AdmNo) from tblAdmission where AdmNo<?", txtAdmNo.Text).Rows(0)(0).ToString
        If FoundAdmNo <> "" Then txtAdmNo.Text = FoundAdmNo
    End Sub

    Private Sub cmdFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        lblMsg.Text = ""
        MinCode()
        ' Each move only sets txtAdmNo; the record is then loaded by that number.
        loadindividual("select * from tblAdmission where AdmNo=?", txtAdmNo.Text)
    End Sub

    Private Sub cmdPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrev.Click
        lblMsg.Text = ""
        PrevCode()
        loadindividual("select * from tblAdmission where AdmNo=?", txtAdmNo.Text)
    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        lblMsg.Text = ""
        NextCode()
        loadindividual("select * from tblAdmission where AdmNo=?", txtAdmNo.Text)
    End Sub

    Private Sub cmdLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        lblMsg.Text = ""
        MaxCode()
        loadindividual("select * from tblAdmission where AdmNo=?", txtAdmNo.Text)
    End Sub
#End Region

#Region "Submit"
    Private Sub Submit()
        Try
            If flagInsert Then
                ' The number is taken again at save time, so the insert uses max+1 at that moment,
                ' which may differ from the one New showed.
                AutoCode()
                ' One ? is written per name in Fields plus one for AdmNo, which makes 35
                ' placeholders.
                strQuery = "insert into tblAdmission (AdmNo," & Fields & ") values (" & String.Join(",", Enumerable.Repeat("?", Split(Fields, ",").Length + 1)) & ")"
                ' AdmNo goes first, then Values, matching the column list (AdmNo, Fields).
                ExecuteWithValuesOn(conSoft, strQuery, New Object() {txtAdmNo.Text}.Concat(Values()).ToArray())
                ' The new student's fee status, every month due, which fee collection marks paid.
                ExecuteWithValuesOn(conSoft, "insert into tblFeeStatus (AdmNo) values (?)", txtAdmNo.Text)
            Else
                ' Replace turns "AdmNo2,Dated,…,Photo1" into "AdmNo2=?,Dated=?,…,Photo1", and the
                ' appended "=?" closes the last field before the WHERE.
                strQuery = "update tblAdmission set " & Replace(Fields, ",", "=?,") & "=? where AdmNo=?"
                ' The AdmNo shown is added last, for the WHERE placeholder.
                ExecuteWithValuesOn(conSoft, strQuery, Values().Concat(New Object() {txtAdmNo.Text}).ToArray())
            End If

            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSave.Enabled = False
            ' Fields lock again only after the statement succeeds; the Catch skips all of this.
            WriteAllow(False)

            gridView.Visible = False
            cmdClose.Visible = False

            If flagInsert Then
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            Else
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            End If
            ' The flags are cleared only on success, so after an error the form stays in edit mode
            ' and Save can be tried again.
            flagInsert = False
            flagUpdate = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "LoadIndividual"
    Private Sub loadindividual(ByVal strsql As String, ByVal ParamArray Values() As Object)
        Try
            ' The ParamArray is passed on as an array, so Rows receives the same values in the
            ' same order.
            Dim Table As DataTable = Rows(strsql, Values)
            ' Clearing first means a number with no row leaves blank fields and keeps only the
            ' number shown.
            ClearText()
            If Table.Rows.Count > 0 Then
                Dim Row As DataRow = Table.Rows(0)
                txtAdmNo.Text = Row("AdmNo").ToString()
                txtAdmNo2.Text = Row("AdmNo2").ToString()
                ' ClearText does not touch the pickers, so a Null Dated or DOB leaves the picker
                ' at the value it held before.
                If Not IsDBNull(Row("Dated")) Then dtpDated.Value = Row("Dated")
                txtName.Text = Row("Name").ToString()
                txtFather.Text = Row("Father").ToString()
                txtMother.Text = Row("Mother").ToString()
                If Not IsDBNull(Row("DOB")) Then dtpDOB.Value = Row("DOB")
                txtAge.Text = Row("Age").ToString()
                cboSex.Text = Row("Sex").ToString()
                cboClass.Text = Row("Class").ToString()
                cboSection.Text = Row("Section1").ToString()
                txtRollNo.Text = Row("RollNo").ToString()
                txtAddress1.Text = Row("Address1").ToString()
                txtAddress2.Text = Row("Address2").ToString()
                txtMobileNo.Text = Row("MobileNo").ToString()
                txtWhatsAppNo.Text = Row("WhatsAppNo").ToString()
                cboCategory.Text = Row("Category").ToString()
                cboReligion.Text = Row("Religion").ToString()
                txtCaste.Text = Row("Caste").ToString()
                cboFOccupation.Text = Row("FOccupation").ToString()
                cboMOccupation.Text = Row("MOccupation").ToString()
                txtAadhaarNo.Text = Row("AadhaarNo").ToString()
                txtBPLNo.Text = Row("BPLNo").ToString()
                txtBSAdmissionNo.Text = Row("BSAdmissionNo").ToString()
                txtSecurityMoney.Text = Row("SecurityMoney").ToString()
                txtPreviousSchool.Text = Row("PreviousSchool").ToString()
                txtRebate.Text = Row("Rebate").ToString()
                txtRebateHostel.Text = Row("RebateHostel").ToString()
                txtRebateTransport.Text = Row("RebateTransport").ToString()
                cboHostel.Text = Row("HostelFacility").ToString()
                cboTransport.Text = Row("TransportFacility").ToString()
                cboArea.Text = Row("Area").ToString()
                cboStatus.Text = Row("Status").ToString()
                cboAdmissionStatus.Text = Row("AdmissionStatus").ToString()
                ' The bytes are only held here; the picture appears when cmdPhoto is pressed.
                If Not IsDBNull(Row("Photo1")) Then Photo1 = Row("Photo1")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "New"
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        ' With these buttons off, Save or Out are the only ways back to the read-only state.
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSave.Enabled = True

        ClearText()
        ' The number is shown only as a preview; Submit takes it again.
        AutoCode()
        dtpDated.Value = Today
        ' These defaults are saved unless they are changed before Save.
        cboStatus.Text = "Continue"
        cboAdmissionStatus.Text = "New Admission"
        cboHostel.Text = "No"
        cboTransport.Text = "No"
        flagInsert = True
        WriteAllow(True)
        lblMsg.Text = ""
        txtName.Focus()
    End Sub
#End Region

#Region "Update"
    Private Sub CmdUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        ' flagInsert is cleared so Submit updates the record under the number shown instead of
        ' inserting.
        flagUpdate = True
        flagInsert = False

        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSave.Enabled = True
        WriteAllow(True)
        lblMsg.Text = ""
        txtName.Focus()
    End Sub
#End Region

#Region "Save"
    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' Save reached without New or Update, with both flags False, writes nothing.
        If flagUpdate Or flagInsert Then
            Submit()
        Else
            MsgBox("Invalid Update")
        End If
    End Sub
#End Region

#Region "Delete"
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            Dim msg As Object
            ' The Object result is compared with vbNo, whose value equals DialogResult.No.
            msg = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If msg = vbNo Then Exit Sub
            ' The student's tblFeeStatus row is removed too, since Submit creates the two
            ' together.
            ExecuteWithValuesOn(conSoft, "Delete * from tblAdmission where AdmNo=?", txtAdmNo.Text)
            ExecuteWithValuesOn(conSoft, "Delete * from tblFeeStatus where AdmNo=?", txtAdmNo.Text)
            ' After deleting, the form moves to the highest remaining number.
            MaxCode()
            loadindividual("select * from tblAdmission where AdmNo=?", txtAdmNo.Text)
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Out"
    Private Sub cmdOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        ' Out is only acted on while in edit mode; the typed values stay on screen unsaved until
        ' the next record is loaded.
        If cmdSave.Enabled = True Then
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSave.Enabled = False
            WriteAllow(False)
            flagInsert = False
            flagUpdate = False
        End If
    End Sub
#End Region

#Region "Exit"
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        ' The form is disposed right after closing.
        Me.Dispose()
    End Sub
#End Region

#Region "All Grid"
    Private Sub fillgrid()
        Try
            ' The result goes into the shared mytable, which other forms also overwrite.
            mytable = getSQLResult("select AdmNo,Name,Father,Class,Section1,RollNo,MobileNo,AdmissionStatus,Status from tblAdmission order by AdmNo", False)
            gridView.DataSource = mytable
            ' Nine widths, one for each selected column in select order.
            Dim w() As Integer = {80, 170, 170, 60, 60, 60, 100, 110, 100}
            SetGridColWidth(mytable, gridView, w, "Jordan")
            gridView.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GridClick()
        ' Clicks on an empty grid do nothing.
        If gridView.VisibleRowCount > 0 Then
            ' Column 0 is AdmNo from fillgrid's select, so moving the current cell reloads the
            ' form with that row's student.
            loadindividual("select * from tblAdmission where AdmNo=?", gridView.Item(gridView.CurrentRowIndex, 0).ToString)
        End If
    End Sub

    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        lblMsg.Text = ""
        ' While the grid shows, Esc hides it instead of closing the form; cmdClose_Click gives Esc
        ' back to cmdExit.
        Me.CancelButton = cmdClose
        fillgrid()
        gridView.Focus()
    End Sub

    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        gridView.Visible = False
        cmdClose.Visible = False
        Me.CancelButton = cmdExit
    End Sub
#End Region

#Region "Search"
    ' A number typed without the "A" is padded as the fee forms pad it: "12" is "A0000012".
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        lblMsg.Text = ""
        If txtSearch.Text = "" Then
            MsgBox("Please enter Admission No.")
            Exit Sub
        End If
        Try
            txtSearch.Text = UCase(txtSearch.Text)
            ' "12" becomes "A0000012"; text that neither starts with A nor is a number makes CInt
            ' throw, and the Catch shows the message.
            If Mid(txtSearch.Text, 1, 1) <> "A" Then txtSearch.Text = "A" & Format(CInt(txtSearch.Text), "0000000")
            ' A count of 0 means the number is not saved.
            If Rows("select count(*) from tblAdmission where AdmNo=?", txtSearch.Text).Rows(0)(0) = 0 Then
                MsgBox("This Admission No is not registered.")
            Else
                loadindividual("select * from tblAdmission where AdmNo=?", txtSearch.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        ' Enter runs the search with the key event passed as its EventArgs.
        If e.KeyCode = Keys.Enter Then cmdSearch_Click(Me, e)
    End Sub
#End Region

#Region "Name Father"
    Private Sub cboName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboName.GotFocus
        ' The list is refilled on every focus, so newly saved names appear.
        FillCombo(cboName, conSoft, "select distinct Name from tblAdmission  order by Name", "Name", "")
        cboName.DroppedDown = True
    End Sub

    ' Fathers of the name chosen in cboName.
    Private Sub cboFather_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFather.GotFocus
        cboFather.Items.Clear()
        ' The name is bound as a parameter, so names with quotes work too.
        For Each Row As DataRow In Rows("select Father from tblAdmission where Name=? order by Father", cboName.Text).Rows
            cboFather.Items.Add(Row("Father").ToString)
        Next
        cboFather.DroppedDown = True
    End Sub

    Private Sub cboFather_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFather.SelectedIndexChanged
        lblMsg.Text = ""
        ' Name and father together pick the student; when several rows match, loadindividual shows
        ' the first.
        loadindividual("select * from tblAdmission where Name=? and Father=?", cboName.Text, cboFather.Text)
    End Sub
#End Region

#Region "Photo"
    ' The saved photo of the student shown.
    Private Sub cmdPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPhoto.Click
        ' With no bytes loaded or browsed there is nothing to show, only the message.
        If Photo1 Is Nothing Then
            lblMsg.Text = "No photo."
            Exit Sub
        End If
        PictureBox11.SizeMode = PictureBoxSizeMode.StretchImage
        ' The bytes are decoded into a bitmap through a memory stream over them, and the box
        ' stretches it to its size.
        PictureBox11.Image = New Bitmap(New MemoryStream(Photo1))
        PictureBox11.Visible = True
    End Sub

    ' A picture file into the box; it is saved in Photo1 with the student.
    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Pictures|*.jpg;*.jpeg;*.png;*.bmp;*.gif|All files|*.*"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The whole file is read into Photo1; it reaches the database only when Save runs in New
        ' or Update mode.
        Photo1 = File.ReadAllBytes(OpenFileDialog1.FileName)
        ' The display step of cmdPhoto is reused to show the chosen picture at once.
        cmdPhoto_Click(Me, e)
    End Sub
#End Region

End Class
End Namespace

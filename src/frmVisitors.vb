Imports System.Data.OleDb
Namespace Valrador
''' <summary>
''' Windows form for recording visitors in tblVisitors. Its text boxes and date pickers hold one
''' visitor at a time, and the follow-up panel adds rows to tblFollowUp for whichever visitor's Id
''' is in txtId.
''' </summary>
Public Class frmVisitors
#Region "Variable Definition"
    Dim rowcounter As Integer
    Dim LastId, ContactNo As String
    Dim dbSqlCommand As OleDbCommand
    ''' <summary>
    ''' True while a New entry is being made, so Submit inserts instead of updating. It stays True
    ''' after a save until Update, a grid selection or the next form load sets it back to False.
    ''' </summary>
    Dim flagInsert As Boolean = False
    ''' <summary>
    ''' Set by the Update button and cleared after each submit; CmdSubmit_Click refuses to save
    ''' unless this or flagInsert is set.
    ''' </summary>
    Dim flagUpdate As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id, GroupId As String
    ''' <summary>
    ''' Filled by cmdSMS_Click with every visitor whose SMS column is still 'N'.
    ''' </summary>
    Dim PendingVisitors As DataTable
#End Region

#Region "Form Load"
    ''' <summary>
    ''' Shows the visitor with the highest Id on opening: MaxCode writes that Id into txtId, then
    ''' loadindividual reads it back. With an empty table, txtId becomes "" and the fields are
    ''' cleared.
    ''' </summary>
    Private Sub frmVisitors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MaxCode()
        loadindividual("select * from tblVisitors where Id='" & txtId.Text & "'")
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        lblMsg.Text = ""
    End Sub
#End Region

#Region "AutoCode"
    ''' <summary>
    ''' Puts the next visitor Id into txtId by adding one to the numeric part of the current
    ''' maximum. For example, "V00012" gives Mid from position 2 = "00012", which becomes 12 + 1 =
    ''' 13, formatted as "00013", so the new Id is "V00013". Callers read txtId rather than the
    ''' return value, which is not set on the empty-table branch.
    ''' </summary>
    Private Function AutoCode() As String


        strQuery = "Select max(Id) from tblVisitors "
        Dim mytable As New DataSet
        Dim dbSqlCommand As New OleDbCommand(strQuery, conSoft)
        Dim myDataAdapter As New OleDbDataAdapter(dbSqlCommand)
        myDataAdapter.Fill(mytable)
        ' max(Id) comes back as DBNull when tblVisitors has no rows; that case becomes "" so the
        ' first Id can be started below.
        LastId = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
        If LastId = "" Then
            txtId.Text = "V00001"
            Exit Function
        End If
        ' Drops the one-letter prefix; the rest must parse as a number or CDbl throws.
        Dim k As String = Mid(LastId, 2, LastId.Length)
        LastId = CDbl(k) + 1
        k = Format(CInt(LastId), "00000")
        txtId.Text = "V" & k


        myDataAdapter.Dispose()
        mytable.Dispose()
        dbSqlCommand.Dispose()

        Return txtId.Text
    End Function
#End Region

#Region "MaxCode"
    ''' <summary>
    ''' Writes the largest existing Id into txtId, or "" if there are no rows, so the caller can
    ''' load the most recent visitor.
    ''' </summary>
    Private Function MaxCode() As String

        strQuery = "Select max(Id) from tblVisitors "
        Dim mytable As New DataSet
        Dim dbSqlCommand As New OleDbCommand(strQuery, conSoft)
        Dim myDataAdapter As New OleDbDataAdapter(dbSqlCommand)
        myDataAdapter.Fill(mytable)
        txtId.Text = IIf(IsDBNull(dbSqlCommand.ExecuteScalar), "", dbSqlCommand.ExecuteScalar)
        myDataAdapter.Dispose()
        mytable.Dispose()
        dbSqlCommand.Dispose()

        Return txtId.Text
    End Function
#End Region

#Region "SqlText"
    ''' <summary>
    ''' Doubles each single quote so typed text can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function
#End Region

#Region "Submit"
    ''' <summary>
    ''' Saves the form to tblVisitors: an insert when flagInsert is set, otherwise an update of the
    ''' row whose Id is in txtId. On success, the buttons go back to browse mode and the grid is
    ''' hidden.
    ''' </summary>
    Private Sub Submit()

        Try
            If flagInsert Then
                ' The Id is worked out again from the current maximum just before inserting, so
                ' the saved Id may differ from the one shown when New was pressed.
                AutoCode()
                ' A new row starts with an empty Times, Status 'None' and SMS 'N'. These are the
                ' values that fillgrid's Status filter and cmdSMS_Click's SMS filter select on.
                strQuery = "insert into tblVisitors(Id,Dated,Time1,Name,Address,MobileNo,EmailId,Class1,EnquiryFor,Remarks,Times,Status,NextDate,SMS) values( '" & txtId.Text & "','" & dtpDated.Text & "','" & SqlText(txtTime.Text) & "','" & SqlText(txtName.Text) & "','" & SqlText(txtAddress.Text) & "','" & SqlText(txtMobileNo.Text) & "','" & SqlText(txtEmail.Text) & "','" & SqlText(txtClass.Text) & "','" & SqlText(cboEnquiryFor.Text) & "','" & SqlText(txtRemarks.Text) & "','','None','" & dtpNextDate2.Text & "','N')"
            ElseIf Not flagInsert Then
                ' Dated, Times, Status and SMS are left untouched by an edit; Status and Times
                ' change only through follow-ups, and SMS only through sending.
                strQuery = "update tblVisitors set Time1='" & SqlText(txtTime.Text) & "',Name='" & SqlText(txtName.Text) & "',Address='" & SqlText(txtAddress.Text) & "',MobileNo='" & SqlText(txtMobileNo.Text) & "',EmailId='" & SqlText(txtEmail.Text) & "',Class1='" & SqlText(txtClass.Text) & "',EnquiryFor='" & SqlText(cboEnquiryFor.Text) & "',Remarks='" & SqlText(txtRemarks.Text) & "',NextDate='" & dtpNextDate2.Text & "' where Id='" & txtId.Text & "'  "
            End If

            getSQLResult(strQuery, False)

            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdExit.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False

            gridView.Visible = False
            cmdClose.Visible = False

            If flagInsert Then
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            Else
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Grid Click"
    ''' <summary>
    ''' Loads the visitor on the grid's current row, together with its follow-up history. Column 8
    ''' is Id because fillgrid selects it as the ninth column, so changing that select list means
    ''' changing this index.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim k As Integer
            k = gridView.CurrentRowIndex
            rowcounter = k
            strQuery = "select * from tblVisitors where Id ='" & gridView.Item(k, 8) & "'"
            loadindividual(strQuery)
            fillgridFollowUp()
            flagInsert = False
        End If
    End Sub
#End Region

#Region "SendSMS"
    ''' <summary>
    ''' Sends a thank-you SMS to the visitor now shown on the form. Numbers shorter than 10
    ''' characters are skipped without a message. The row is marked SMS='Y' only after SendSMS has
    ''' been called.
    ''' </summary>
    Private Sub SMS()
        If My.Computer.Network.IsAvailable Then
            ' The number, name and Id all come from the form controls, so a visitor must be loaded
            ' into them before this runs.
            SMSMobileNo = txtMobileNo.Text
            SMSMessage = "Dear " & txtName.Text & ", " & vbCrLf & vbCrLf & "Thank you for visiting " & vbCrLf & vbCrLf & "From" & vbCrLf & FirmName & vbCrLf & FirmCity
            If SMSMobileNo.Length >= 10 Then
                SMSPages = "Visitors"
                SMSAuthentication()
                SendSMS()
                Call getSQLResult("Update tblVisitors set SMS='Y' where Id='" & txtId.Text & "'", False)
                lblMsg.Text = "SMS send successfully."
            End If

        Else
            MsgBox("Internet is not connected.")
        End If

    End Sub
#End Region

#Region "Fill Grid"
    ''' <summary>
    ''' Lists visitors whose Status is still 'None', soonest NextDate first, as the pending
    ''' follow-up list.
    ''' </summary>
    Private Sub fillgrid()

        Try
            strQuery = "select NextDate,Name,MobileNo,EnquiryFor,Class1,Remarks,Dated,Time1,Id from tblVisitors where Status='None' order by NextDate "
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            ' One width per selected column, in select order: nine columns, nine widths.
            Dim w() As Integer = {70, 150, 100, 150, 100, 200, 70, 70, 100}
            SetGridColWidth(mytable, gridView, w, "Jordan")
            gridView.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Shows the follow-ups of the visitor in txtId, newest first by follow-up Id.
    ''' </summary>
    Private Sub fillgridFollowUp()

        Try
            strQuery = "select Dated,NextDate,Comments from tblFollowUp where CId='" & txtId.Text & "'  order by Id desc"
            mytable = getSQLResult(strQuery, False)
            DataGridFollowUp.DataSource = mytable
            Dim w() As Integer = {100, 100, 300}
            SetGridColWidth(mytable, DataGridFollowUp, w, "Jordan")
            DataGridFollowUp.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
#End Region

#Region "Delete"
    ''' <summary>
    ''' Deletes the visitor in txtId after a Yes/No prompt, then shows the highest remaining Id, or
    ''' blank fields if none are left.
    ''' </summary>
    Private Sub delete()
        Try
            Dim msg As Object
            msg = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' The dialog result is compared with vbNo, which has the same value as
            ' DialogResult.No.
            If msg = vbNo Then Exit Sub
            strQuery = "Delete * from tblVisitors where Id='" & txtId.Text & "'"
            getSQLResult(strQuery, False)
            MaxCode()
            loadindividual("select * from tblVisitors where Id='" & txtId.Text & "'")
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "LoadIndividual"
    ''' <summary>
    ''' Fills the form from the first row returned by strsql. When no row matches, the text fields
    ''' are blanked but txtId and both date pickers keep their values. Any error is shown in a
    ''' message box instead of being thrown.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim dsVisitors As New System.Data.DataSet
            Dim Row As DataRow
            dsVisitors.Clear()
            Dim dbSqlAdapter As New OleDbDataAdapter(strsql, conSoft)
            dbSqlAdapter.Fill(dsVisitors, "tblVisitors")
            If dsVisitors.Tables("tblVisitors").Rows.Count > 0 Then
                Row = dsVisitors.Tables("tblVisitors").Rows(0)
                txtId.Text = Row("Id").ToString()
                ' The dates go in as values: Mono's picker reads Text only in its own custom format.
                dtpDated.Value = Row("Dated")
                txtTime.Text = Row("Time1").ToString()
                txtName.Text = Row("Name").ToString()
                txtAddress.Text = Row("Address").ToString()
                txtMobileNo.Text = Row("MobileNo").ToString()
                txtEmail.Text = Row("EmailId").ToString()
                txtClass.Text = Row("Class1").ToString()
                cboEnquiryFor.Text = Row("EnquiryFor").ToString()
                txtRemarks.Text = Row("Remarks").ToString()
                dtpNextDate2.Value = Row("NextDate")
                dbSqlAdapter.Dispose()
                dsVisitors.Dispose()
            Else
                txtTime.Text = ""
                txtName.Text = ""
                txtAddress.Text = ""
                txtMobileNo.Text = ""
                txtEmail.Text = ""
                txtClass.Text = ""
                cboEnquiryFor.Text = ""
                txtRemarks.Text = ""
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

#End Region

#Region "New"
    ''' <summary>
    ''' Starts a new entry. Only Submit stays enabled, a provisional Id is shown, the visit date is
    ''' set to today, the next follow-up is set for tomorrow, and the time is set to now, e.g.
    ''' "02:05 PM".
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True

        AutoCode()
        dtpDated.Value = Today
        dtpNextDate2.Value = DateAdd(DateInterval.Day, 1, dtpDated.Value)
        flagInsert = True
        txtTime.Text = Format(Now, "hh:mm tt")
        txtName.Text = ""
        txtAddress.Text = ""
        txtMobileNo.Text = ""
        txtEmail.Text = ""
        txtClass.Text = ""
        cboEnquiryFor.Text = ""
        txtRemarks.Text = ""
        lblMsg.Text = ""
        txtName.Focus()
    End Sub
#End Region

#Region "Save"
    ''' <summary>
    ''' Normalises the email to lower case and the name to proper case before saving. The SMS is
    ''' sent only for new visitors, and only when chkSMS is ticked.
    ''' </summary>
    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        If flagUpdate Or flagInsert Then
            txtEmail.Text = LCase(txtEmail.Text)
            txtName.Text = StrConv(txtName.Text, VbStrConv.ProperCase, 3)
            Submit()
            ' flagInsert is read after Submit, which leaves it unchanged, so this still tells an
            ' insert from an update.
            If flagInsert Then
                If chkSMS.Checked = True Then SMS()
            End If
            flagUpdate = False
        Else
            MsgBox("Invalid Update")
            Exit Sub
        End If
    End Sub
#End Region

#Region "Exit"
    ''' <summary>
    ''' Closes the form and then releases its resources.
    ''' </summary>
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
#End Region

#Region "Delete"
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        delete()
    End Sub
#End Region

#Region "Update"
    ''' <summary>
    ''' Switches to edit mode for the visitor already loaded; nothing is reloaded, so the current
    ''' field values are what Submit will write.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        flagUpdate = True
        flagInsert = False

        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSubmit.Enabled = True
        lblMsg.Text = ""
        txtName.Focus()
    End Sub
#End Region

#Region "All Grid"
#Region "Grid"
    ''' <summary>
    ''' Shows the pending list and makes Escape hide it again through cmdClose.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click


        gridView.Visible = True
        cmdClose.Visible = True
        lblMsg.Text = ""
        Me.CancelButton = cmdClose
        fillgrid()
        gridView.Focus()

    End Sub
#End Region

#Region "Grid Click"
    ''' <summary>
    ''' Both a click and a change of current cell load the selected visitor, so moving through the
    ''' grid with the keyboard also updates the form.
    ''' </summary>
    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub
#End Region

#Region "Cell Changed"
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub
#End Region

#Region "Close"
    ''' <summary>
    ''' Hides every grid and the follow-up panel, and makes Escape close the form again.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        gridView.Visible = False
        cmdClose.Visible = False
        DataGridFollowUp.Visible = False
        PanelFollowUp.Visible = False
        Me.CancelButton = cmdExit

    End Sub
#End Region

#End Region

#Region "Out"
    ''' <summary>
    ''' Cancels a New or Update by restoring the browse buttons only; the fields and flags keep
    ''' whatever they held.
    ''' </summary>
    Private Sub cmdOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click

        If cmdSubmit.Enabled = True Then
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSubmit.Enabled = False
        End If
    End Sub
#End Region

#Region "Combo Search"
    ''' <summary>
    ''' Reloads the Id list every time the box gains focus, newest Id first, so visitors added since
    ''' the last visit appear.
    ''' </summary>
    Private Sub cboSearch_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSearch.GotFocus
        FillCombo(cboSearch, conSoft, "select Id from tblVisitors  order by Id desc ", "Id", "")
        cboSearch.DroppedDown = True
    End Sub
    Private Sub cboSearch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSearch.SelectedIndexChanged
        loadindividual("Select * from tblVisitors where Id='" & SqlText(cboSearch.Text) & "' ")
    End Sub
#End Region

#Region "cboEnquiryFor"
    Private Sub cboEnquiryFor_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEnquiryFor.GotFocus
        cboEnquiryFor.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter moves forward; Left, rather than Up as in the other fields, moves back to Class.
    ''' </summary>
    Private Sub cboEnquiryFor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboEnquiryFor.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtRemarks.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            txtClass.Focus()
        End If
    End Sub
#End Region

#Region "Remarks"
    Private Sub txtRemarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRemarks.KeyDown
        ' F11 saves from the last field. PerformClick does nothing while cmdSubmit is disabled.
        If e.KeyCode = Keys.F11 Then cmdSubmit.PerformClick()
    End Sub
#End Region

#Region "SendSMS"
    ''' <summary>
    ''' Sends the SMS for every visitor still marked SMS='N', in Id order. Each visitor is loaded
    ''' into the form first because SMS() reads the controls, so afterwards the form shows the last
    ''' pending visitor. The closing message is shown however many were actually sent.
    ''' </summary>
    Private Sub cmdSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSMS.Click
        If My.Computer.Network.IsAvailable Then

        Else
            MsgBox("Internet is not connected.")
            Exit Sub
        End If
        PendingVisitors = getSQLResult("Select * from tblVisitors where SMS='N' order by Id ", False)
        Dim i As Integer
        For i = 0 To PendingVisitors.Rows.Count - 1
            ' Column 0 of "select *" is taken as the Id, which depends on the column order of
            ' tblVisitors.
            txtId.Text = PendingVisitors.Rows(i)(0)
            loadindividual("select * from tblVisitors where Id='" & txtId.Text & "'")
            SMS()
        Next i
        MsgBox("Message send successfully")
    End Sub
#End Region

#Region "txtName"
    ''' <summary>
    ''' Both Enter and Up apply proper case to the name before leaving the field, matching what
    ''' CmdSubmit_Click does on save.
    ''' </summary>
    Private Sub txtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtName.KeyDown

        If e.KeyCode = Keys.Enter Then
            txtName.Text = StrConv(txtName.Text, VbStrConv.ProperCase, 3)
            txtAddress.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtName.Text = StrConv(txtName.Text, VbStrConv.ProperCase, 3)
            dtpDated.Focus()
        End If

    End Sub
#End Region

#Region "Dated"
    Private Sub dtpDated_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpDated.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtName.Focus()
        End If
    End Sub
#End Region

#Region "Txt"
    Private Sub txtAddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddress.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtMobileNo.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtName.Focus()
        End If
    End Sub

    Private Sub txtMobileNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMobileNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtEmail.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtAddress.Focus()
        End If
    End Sub

    Private Sub txtEmail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEmail.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtClass.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtMobileNo.Focus()
        End If
    End Sub

    Private Sub txtClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClass.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboEnquiryFor.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtEmail.Focus()
        End If
    End Sub


#End Region

#Region "Save"
    ''' <summary>
    ''' Records a follow-up for the visitor in txtId, then copies the outcome back onto tblVisitors.
    ''' Any status other than "None" requires a comment.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If cboStatus.Text <> "None" And txtComments.Text = "" Then
            MsgBox("Please write comments.")
            txtComments.Focus()

        Else
            strQuery = "insert into tblFollowUp(CId,Dated,NextDate,Comments) values( '" & txtId.Text & "','" & dtpFollowUpDate.Text & "','" & dtpNextDate.Text & "','" & SqlText(txtComments.Text) & "')"
            getSQLResult(strQuery, False)

            ' Times is the total number of follow-ups for this visitor after the insert; e.g. a
            ' third follow-up stores '3'.
            mytable = getSQLResult("Select Count(*) from tblFollowUp where CId='" & txtId.Text & "'", False)
            Dim Times As String = mytable.Rows(0)(0).ToString

            ' Setting a status other than 'None' takes the visitor off fillgrid's pending list;
            ' NextDate is replaced with the follow-up's next date.
            getSQLResult("Update tblVisitors set NextDate='" & dtpNextDate.Text & "',Times='" & Times & "',Status='" & SqlText(cboStatus.Text) & "' where Id='" & txtId.Text & "'", False)
            fillgridFollowUp()
            fillgrid()
            txtComments.Text = ""
            cboStatus.Text = "None"
            lblMsg.Text = "Save successfully."
        End If

    End Sub
#End Region

#Region "Follow Up"
    ''' <summary>
    ''' Opens the follow-up panel beside the pending list. Choosing a row in the list loads that
    ''' visitor, whose Id the Save button then uses.
    ''' </summary>
    Private Sub cmdFollowUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFollowUp.Click
        PanelFollowUp.Visible = True
        cmdClose.Visible = True
        DataGridFollowUp.Visible = True
        gridView.Visible = True
        Me.CancelButton = cmdClose
        fillgrid()
    End Sub
#End Region

#Region "cboStatus"
    Private Sub cboStatus_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStatus.GotFocus
        cboStatus.DroppedDown = True
    End Sub
#End Region

End Class
End Namespace

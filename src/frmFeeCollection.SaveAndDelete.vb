Imports System.Data.OleDb
Namespace Valrador
Partial Public Class frmFeeCollection
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marks the receipt as deleted instead of removing it: DeleteMode becomes 'Y' and DateTime1
    ''' gets the time of deletion. Answering No leaves the row unchanged. The row is matched on both
    ''' EntryNo and AdmissionStatus because AutoCode numbers entries separately for each admission
    ''' status, so the same EntryNo can occur once per status. Any database error is only shown in a
    ''' message box.
    ''' </summary>
    Private Sub DeleteMode()
        Dim a As DialogResult
        Dim DeletedAt As String
        Try
            a = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If a = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' Assigning Now to a String converts it with the current culture's date format, and
            ' that text goes into the SQL literal as it is.
            DeletedAt = Now
            strQuery = "update tblFeeCollection set DeleteMode='Y',DateTime1='" & DeletedAt & "' where EntryNo=? and AdmissionStatus=? "
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' OleDb binds parameters by position and ignores their names, so these two must be
            ' added in the same order as the ? marks in the query.
            dbSqlCommand.Parameters.AddWithValue("@EntryNo", txtEntryNo.Text & "")
            dbSqlCommand.Parameters.AddWithValue("@AdmissionStatus", AdmissionStatus & "")
            dbSqlCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs an action query on conSoft, binding each value in order to the next ? in the query.
    ''' Because OleDb parameters are positional, the number and order of values must match the
    ''' placeholders exactly. The command is disposed by Using. The connection is not opened here,
    ''' so conSoft must already be open.
    ''' </summary>
    Private Sub ExecuteWithValues(ByVal query As String, ByVal ParamArray values() As Object)
        Using cmd As New OleDbCommand(query, conSoft)
            cmd.CommandType = CommandType.Text
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub
    ''' <summary>
    ''' Sets AdmissionStatus from the radio buttons and shows the highest EntryNo for that status.
    ''' When the status has no rows, Max returns NULL, its ToString is an empty string, and the box
    ''' is left empty.
    ''' </summary>
    Private Sub MaxCode()
        If rdoNewAdmission.Checked = True Then
            AdmissionStatus = "New Admission"
        Else
            AdmissionStatus = "Old Admission"
        End If
        mytable = getSQLResult("Select max(EntryNo) from tblFeeCollection where AdmissionStatus='" & AdmissionStatus & "'", False)
        txtEntryNo.Text = mytable.Rows(0)(0).ToString
    End Sub
    ''' <summary>
    ''' Builds the next entry number for the current AdmissionStatus as "E" followed by seven
    ''' digits. It reads AdmissionStatus but does not set it. Because every number has the same
    ''' width and zero padding, the text Max returns is also the numerically largest.
    ''' </summary>
    Private Function AutoCode() As String
        Dim Rec As String
        Dim mypk As String
        Dim pk1 As String
        strQuery = "Select max(EntryNo) from tblFeeCollection where AdmissionStatus='" & AdmissionStatus & "' "
        Dim da As OleDb.OleDbDataAdapter
        Dim cmd As OleDb.OleDbCommand
        Dim ds As New DataSet
        cmd = New OleDb.OleDbCommand(strQuery, conSoft)
        da = New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds)
        ' A NULL maximum, which Max returns when this status has no rows yet, becomes "" so that
        ' numbering starts at E0000001.
        Rec = IIf(IsDBNull(cmd.ExecuteScalar()), "", cmd.ExecuteScalar())
        If Rec = "" Then
            txtEntryNo.Text = "E0000001"
        Else
            Dim NextNumber As String
            mypk = Rec
            ' Drops the leading "E". For example, "E0000041" becomes "0000041".
            pk1 = Mid(mypk, 2, mypk.Length)
            ' Adding a String and an Integer converts the text to a number, so "0000041" + 1 gives
            ' 42.
            NextNumber = pk1 + 1
            ' Pads back to seven digits, so 42 becomes "0000042" and the box shows "E0000042".
            pk1 = Format(CInt(NextNumber), "0000000")
            txtEntryNo.Text = "E" & pk1
        End If
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        Return txtEntryNo.Text
    End Function
    ''' <summary>
    ''' Takes the next serial number over the whole table, with no filter on admission status. For
    ''' example, a maximum of 57 gives 58, and an empty table gives 1.
    ''' </summary>
    Private Function AutoCodeSL1() As String
        Dim Rec As String
        strQuery = "Select max(Sl1) from tblFeeCollection "
        Dim da As OleDb.OleDbDataAdapter
        Dim cmd As OleDb.OleDbCommand
        Dim ds As New DataSet
        cmd = New OleDb.OleDbCommand(strQuery, conSoft)
        da = New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds)
        Rec = IIf(IsDBNull(cmd.ExecuteScalar()), "", cmd.ExecuteScalar())
        If Rec = "" Then
            txtSl1.Text = "1"
        Else
            txtSl1.Text = Val(Rec) + 1
        End If
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        Return txtSl1.Text
    End Function
    ''' <summary>
    ''' Validates, marks the fee status as paid, and builds the Against description. The receipt row
    ''' is inserted only when flagInsert is True, and UpdatePaidMonth runs only when it is False.
    ''' The whole sequence is skipped while flagExit is True. Errors are shown in a message box, and
    ''' any steps already done stay done.
    ''' </summary>
    Private Sub Save()
        Try
            If txtSl1.Text = "" Then
                MsgBox("Please enter Serail No.")
                txtSl1.Focus()
                Exit Sub
            End If
            If flagExit = False Then
                ' A zero total only shows a warning. The save still goes ahead.
                If Val(txtTotal.Text) = 0 Then
                    MsgBox("Please verify")
                End If
            End If
            If flagExit = False Then
                UpdateFullPaid()
                If flagInsert = False Then
                    UpdatePaidMonth()
                End If
                ' Against lists what this receipt covers. For example, cboPrev "Prev" with months
                ' Apr to Jun gives "Prev, Apr - Jun". "No" and blank entries are left out.
                If cboPrev.Text <> "" And cboPrev.Text <> "No" Then
                    Against = cboPrev.Text
                End If
                If cboAnnual.Text <> "" And cboAnnual.Text <> "No" Then
                    If Against = "" Then
                        Against = Against + cboAnnual.Text
                    Else
                        Against = Against + ", " & cboAnnual.Text
                    End If
                End If
                If cboM1.Text <> "No" And cboM1.Text <> "" Then
                    If Against = "" Then
                        Against = cboM1.Text & " - " & cboM2.Text
                    Else
                        Against = Against & ", " & cboM1.Text & " - " & cboM2.Text
                    End If
                End If
                If cboEx1.Text <> "" And cboEx1.Text <> "No" Then
                    Against = Against & ", " & cboEx1.Text
                End If
                If cboEx2.Text <> "" And cboEx2.Text <> "No" Then
                    Against = Against & ", " & cboEx2.Text
                End If
                If cboEx3.Text <> "" And cboEx3.Text <> "No" Then
                    Against = Against & ", " & cboEx3.Text
                End If
                ' An empty service charge is saved as "0.00".
                If ServiceCharge = "" Then
                    ServiceCharge = "0.00"
                End If
                If flagInsert = True Then
                    ' The entry number is worked out again just before the insert, so the row gets
                    ' the current maximum plus one and the number shown on screen is replaced.
                    AutoCode()
                    ' The query lists 90 columns and has 89 placeholders, because SMS is written
                    ' as the literal 'N'. Each group of ten ? marks matches a line of values in
                    ' the call below, so a new column must be added at the same position in both.
                    strQuery = "insert into tblFeeCollection(UIdNew,UNameNew,EntryNo,Sl1,Sl2,Dated,AdmNo,Name,Father,Class1,Section1,RollNo,Category,M1,M2,Prev,Ann,Exa1,Exa2,Exa3,Against,FHead01,FHead02,FHead03,FHead04,FHead05,FHead06,FHead07,FHead08,FHead09,FHead10,FHead11,FHead12,FHead13,FHead14,FHead15,FHead16,FHead17,FHead18,FHead19,FHead20,FHead21,FHead22,FHead23,FHead24,FHead25,FHead26,FHead27,FHead28,FHead29,FHead30,BackPay,Paid,Dues,Total,Inwords,Remarks,Heading01,Heading02,Heading03,Heading04,Heading05,Heading06,Heading07,Heading08,Heading09,Heading10,Heading11,Heading12,Heading13,Heading14,Heading15,Heading16,Heading17,Heading18,Heading19,Heading20,Heading21,Heading22,Heading23,Heading24,Heading25,Heading26,Heading27,Heading28,Heading29,Heading30,ServiceCharge,SMS,AdmissionStatus) values(" &
                        "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?," &
                        "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," &
                        "?,?,?,?,?,?," &
                        "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," & "?,?,?,?,?,?,?,?,?,?," &
                        "?,'N',?)"
                    ' Values are bound in column order. The label texts are stored in the Heading
                    ' columns, so each receipt keeps the names its fee heads had when it was
                    ' saved.
                    ExecuteWithValues(strQuery,
                        UserId & "", UserName & "", txtEntryNo.Text, txtSl1.Text, txtSl2.Text, dtpDated.Text, txtAdmNo.Text, cboName.Text, cboFather.Text, txtClass.Text,
                        txtSection.Text, txtRoll.Text, cboCategory.Text, cboM1.Text, cboM2.Text, cboPrev.Text, cboAnnual.Text, cboEx1.Text, cboEx2.Text, cboEx3.Text,
                        Against & "",
                        txtHead01.Text, txtHead02.Text, txtHead03.Text, txtHead04.Text, txtHead05.Text, txtHead06.Text, txtHead07.Text, txtHead08.Text, txtHead09.Text, txtHead10.Text,
                        txtHead11.Text, txtHead12.Text, txtHead13.Text, txtHead14.Text, txtHead15.Text, txtHead16.Text, txtHead17.Text, txtHead18.Text, txtHead19.Text, txtHead20.Text,
                        txtHead21.Text, txtHead22.Text, txtHead23.Text, txtHead24.Text, txtHead25.Text, txtHead26.Text, txtHead27.Text, txtHead28.Text, txtHead29.Text, txtHead30.Text,
                        txtBackPay.Text, txtPaidAmount.Text, txtDuesAmount.Text, txtTotal.Text, InWords & "", txtRemarks.Text,
                        lblHead01.Text, lblHead02.Text, lblHead03.Text, lblHead04.Text, lblHead05.Text, lblHead06.Text, lblHead07.Text, lblHead08.Text, lblHead09.Text, lblHead10.Text,
                        lblHead11.Text, lblHead12.Text, lblHead13.Text, lblHead14.Text, lblHead15.Text, lblHead16.Text, lblHead17.Text, lblHead18.Text, lblHead19.Text, lblHead20.Text,
                        lblHead21.Text, lblHead22.Text, lblHead23.Text, lblHead24.Text, lblHead25.Text, lblHead26.Text, lblHead27.Text, lblHead28.Text, lblHead29.Text, lblHead30.Text,
                        ServiceCharge & "", AdmissionStatus & "")
                    ' Texts are sent only for new receipts, and only when the setting holds the
                    ' string "True". The SMS flag is set to 'Y' after SMS returns, including when
                    ' it only showed the no-internet message.
                    If SMSFacility = "True" Then
                        SMS()
                        ExecuteWithValues("Update tblFeeCollection set SMS='Y' where EntryNo=? and AdmissionStatus=?", txtEntryNo.Text, AdmissionStatus & "")
                    End If
                End If
                ' After a save, New, Delete, Grid and Print are enabled and Save is disabled until
                ' the next edit.
                cmdNew.Enabled = True
                cboM1.TabStop = False
                cmdDelete.Enabled = True
                cmdExit.Enabled = True
                cmdGrid.Enabled = True
                cmdSave.Enabled = False
                gridView.Visible = False
                cmdClose.Visible = False
                cmdPrint.Enabled = True
                CheckBox1.Checked = False
                If flagInsert = True Then
                    lblMsg.Text = "Save Successfully."
                    cmdNew.Focus()
                Else
                    lblMsg.Text = "Update Successfully."
                    cmdUpdate.Focus()
                End If
                ' This runs after both branches, so focus always ends on cmdNew.
                cmdNew.Focus()
                ' The receipt is written: a second Enter in Remarks must not insert it again.
                flagInsert = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Needs a network connection. When SMSURL is filled after SMSAuthentication, the message is
    ''' sent through SendSMS. Otherwise one demo credit is used, if any remain. For example, a
    ''' credit of "5" becomes 4, is saved, and SMSDemo is set. With a credit of 0, nothing is sent
    ''' and no message is shown.
    ''' </summary>
    Private Sub SMS()
        If My.Computer.Network.IsAvailable = True Then
            CurrentBalance()
            SMSPages = "Fee Collection"
            SMSAuthentication()
            If SMSURL <> "" Then
                If SMSHindi = "True" Then
                    SMSMessage = "प्रिय अभिभावक, आपके बच्चे " & cboName.Text & " के खाते में राशि " & txtPaidAmount.Text & " रुपए जमा कर दिया गया है धन्यवाद " & FirmName & " " & FirmCity
                Else
                    If SMSTypeNo = "2" Then
                        SMSMessage = "Dear Parents, Thanks for deposit Rs." & txtPaidAmount.Text & " in your child A/c " & cboName.Text & " from " & FirmName & " " & FirmCity
                    Else
                        SMSMessage = "Dear Parents, Thanks for deposit Rs." & txtPaidAmount.Text & " in your child A/c " & cboName.Text & " from " & FirmName & " " & FirmCity
                    End If
                End If
                SendSMS()
            Else
                If Val(SMSCredit) > 0 Then
                    SMSCredit = Val(SMSCredit) - 1
                    SMSMessage = "Dear Parents, Thanks for deposit Rs." & txtPaidAmount.Text & " in your child A/c " & cboName.Text & " from " & FirmName & " " & FirmCity
                    ' This update has no WHERE clause, so it writes the credit to every row of
                    ' tblControl.
                    getSQLResult("Update tblControl set SMSCredit='" & SMSCredit & "'", False)
                    SMSDemo = "True"
                    SendSMS()
                End If
            End If
        Else
            MsgBox("SMS could not be sent due to Internet is not connected.")
        End If
    End Sub
    ''' <summary>
    ''' Sets Paid&lt;suffix&gt; columns in tblFeeStatus for this admission number. Each column name
    ''' is built from combo text, so the combo values must match the column suffixes. The month run
    ''' starts at cboM1 and covers MonthCount months in the order Apr to Mar. For example, "Nov"
    ''' with a MonthCount of "3" marks PaidNov, PaidDec and PaidJan. A MonthCount of 0 or blank
    ''' marks no months.
    ''' </summary>
    Private Sub UpdateFullPaid()
        Dim mon As Integer
        Dim Months As String
        Dim i As Integer
        If cboM1.Text <> "No" And cboM1.Text <> "" Then
            mon = Val(MonthCount)
            Months = cboM1.Text
            For i = 0 To mon - 1
                If i <> 0 Then
                    ' Each GoTo stops after the first match. Without it, the chained Ifs would
                    ' advance several months in one pass, for example Apr to May and then on to
                    ' Jun.
                    If Months = "Apr" Then Months = "May" : GoTo lab
                    If Months = "May" Then Months = "Jun" : GoTo lab
                    If Months = "Jun" Then Months = "Jul" : GoTo lab
                    If Months = "Jul" Then Months = "Aug" : GoTo lab
                    If Months = "Aug" Then Months = "Sep" : GoTo lab
                    If Months = "Sep" Then Months = "Oct" : GoTo lab
                    If Months = "Oct" Then Months = "Nov" : GoTo lab
                    If Months = "Nov" Then Months = "Dec" : GoTo lab
                    If Months = "Dec" Then Months = "Jan" : GoTo lab
                    If Months = "Jan" Then Months = "Feb" : GoTo lab
                    If Months = "Feb" Then Months = "Mar" : GoTo lab
lab:
                End If
                ExecuteWithValues("Update tblFeeStatus set Paid" & Months & "='Paid' where AdmNo=? ", txtAdmNo.Text)
            Next
        End If
        If cboEx1.Text <> "" And cboEx1.Text <> "No" Then
            ExecuteWithValues("Update tblFeeStatus set Paid" & cboEx1.Text & "='Paid' where AdmNo=? ", txtAdmNo.Text)
        End If
        If cboEx2.Text <> "" And cboEx2.Text <> "No" Then
            ExecuteWithValues("Update tblFeeStatus set Paid" & cboEx2.Text & "='Paid' where AdmNo=? ", txtAdmNo.Text)
        End If
        If cboEx3.Text <> "" And cboEx3.Text <> "No" Then
            ExecuteWithValues("Update tblFeeStatus set Paid" & cboEx3.Text & "='Paid' where AdmNo=? ", txtAdmNo.Text)
        End If
        If cboAnnual.Text <> "" And cboAnnual.Text <> "No" Then
            ExecuteWithValues("Update tblFeeStatus set Paid" & cboAnnual.Text & "='Paid' where AdmNo=? ", txtAdmNo.Text)
        End If
        ' The previous balance is marked paid only when the amount entered equals the whole
        ' PrevBal. For example, 400 against 400 marks it, but 300 does not.
        If cboPrev.Text = "Prev" Then
            If Val(txtPrevious.Text) = Val(PrevBal) Then
                ExecuteWithValues("Update tblFeeStatus set Paid" & cboPrev.Text & "='Paid' where AdmNo=? ", txtAdmNo.Text)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads the receipt whose EntryNo is in the first column of the selected grid row. flagInsert
    ''' is cleared so that a later Save treats it as an existing receipt. The query matches on
    ''' EntryNo alone, and loadindividual uses the first row returned.
    ''' </summary>
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim n As Integer = gridView.CurrentRowIndex
            rowcounter = n
            strQuery = "select * from tblFeeCollection where EntryNo ='" & gridView.Item(n, 0) & "'"
            loadindividual(strQuery)
            flagInsert = False
        End If
    End Sub
    ''' <summary>
    ''' Shows the receipts newest first. Descending text order matches numeric order because entry
    ''' numbers are zero-padded. Widths are given in column order, and the settings are applied only
    ''' when rows exist.
    ''' </summary>
    Private Sub fillgrid()
        Try
            strQuery = "select EntryNo,Dated,Against,AdmNo,Name,Class1,Section1,RollNo,BackPay,Total,Paid,Dues,Remarks from tblFeeCollection  order by EntryNo desc"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            If mytable.Rows.Count > 0 Then
                Dim colwidth() As Integer = {80, 80, 120, 80, 150, 80, 80, 50, 80, 80, 80, 80, 200, 100, 100, 200, 200,
                    100, 100, 100, 100, 100, 100, 100, 100, 100,
                    100, 100, 100, 100, 100, 100, 100, 100, 100,
                    100, 100, 100, 100, 100, 100, 100, 100, 100}
                SetGridColWidth(mytable, gridView, colwidth, "Ralridex")
                gridView.ReadOnly = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the receipt for good, unlike DeleteMode. UpdatePaidMonth runs while the row still
    ''' exists. MaxCode then moves to the highest remaining entry number for this status.
    ''' loadindividual shows that receipt, or clears the form when none is left.
    ''' </summary>
    Private Sub delete()
        Dim a As DialogResult
        Try
            a = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If a = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            UpdatePaidMonth()
            ExecuteWithValues("Delete * from tblFeeCollection where EntryNo=?   and AdmissionStatus=?", txtEntryNo.Text, AdmissionStatus & "")
            MaxCode()
            loadindividual("SELECT * FROM tblFeeCollection  where EntryNo='" & txtEntryNo.Text & "' and AdmissionStatus='" & AdmissionStatus & "'")
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
End Namespace

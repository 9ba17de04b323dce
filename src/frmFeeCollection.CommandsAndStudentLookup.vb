' Handles the command buttons and student lookup of a fee collection form, with all state shared
' through form-level fields and controls. Entering an admission number runs loadName, which copies
' the first tblAdmission row into the form and into flags such as StudentStatus and
' AdmissionStatus, and later queries filter on those values. Picking a month in cboM1 or cboM2
' sets PaidColumn and reads that column from tblFeeStatus into txtPaidStatus, which the Enter
' handlers check before moving on. CmdNew_Click sets flagInsert, which CmdSave_Click requires, and
' cmdOut_Click turns back on the buttons that CmdNew_Click turned off. UpdatePaidMonth writes
' 'Dues' into tblFeeStatus for the months and items named in M1, M2, Exa1 to Exa3, Ann and Prev.
Imports System.Data.OleDb
Namespace Valrador
Partial Public Class frmFeeCollection
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Asks loadPaidMonth for the month and item columns of the entry in txtEntryNo, matched on
    ''' AdmissionStatus as well, then marks each named column of tblFeeStatus as 'Dues' for the
    ''' admission number in txtAdmNo.
    ''' </summary>
    Private Sub UpdatePaidMonth()
        loadPaidMonth("Select M1,m2,EXA1,EXA2,EXA3,Ann,Prev,AdmNo from tblFeeCollection Where EntryNo='" & Replace(txtEntryNo.Text, "'", "''") & "' and AdmissionStatus='" & Replace(AdmissionStatus, "'", "''") & "' ")
        Dim intI As Integer
        ' The month range is processed only when M1 is neither "No" nor empty; M2 is read without
        ' its own check.
        If M1 <> "No" And M1 <> "" Then
            Mon1 = M1
            ' Months are numbered in Apr-to-Mar order, Apr = 1 and Mar = 12. A value matching none
            ' of these leaves FromMonthNo as it was before this call.
            If Mon1 = "Apr" Then
                FromMonthNo = "1"
            ElseIf Mon1 = "May" Then
                FromMonthNo = "2"
            ElseIf Mon1 = "Jun" Then
                FromMonthNo = "3"
            ElseIf Mon1 = "Jul" Then
                FromMonthNo = "4"
            ElseIf Mon1 = "Aug" Then
                FromMonthNo = "5"
            ElseIf Mon1 = "Sep" Then
                FromMonthNo = "6"
            ElseIf Mon1 = "Oct" Then
                FromMonthNo = "7"
            ElseIf Mon1 = "Nov" Then
                FromMonthNo = "8"
            ElseIf Mon1 = "Dec" Then
                FromMonthNo = "9"
            ElseIf Mon1 = "Jan" Then
                FromMonthNo = "10"
            ElseIf Mon1 = "Feb" Then
                FromMonthNo = "11"
            ElseIf Mon1 = "Mar" Then
                FromMonthNo = "12"
            End If

            ' Mon1 is reused for the second month, and ToMonthNo is mapped with the same
            ' numbering. An unmatched M2 keeps the earlier ToMonthNo.
            Mon1 = M2
            If Mon1 = "Apr" Then
                ToMonthNo = "1"
            ElseIf Mon1 = "May" Then
                ToMonthNo = "2"
            ElseIf Mon1 = "Jun" Then
                ToMonthNo = "3"
            ElseIf Mon1 = "Jul" Then
                ToMonthNo = "4"
            ElseIf Mon1 = "Aug" Then
                ToMonthNo = "5"
            ElseIf Mon1 = "Sep" Then
                ToMonthNo = "6"
            ElseIf Mon1 = "Oct" Then
                ToMonthNo = "7"
            ElseIf Mon1 = "Nov" Then
                ToMonthNo = "8"
            ElseIf Mon1 = "Dec" Then
                ToMonthNo = "9"
            ElseIf Mon1 = "Jan" Then
                ToMonthNo = "10"
            ElseIf Mon1 = "Feb" Then
                ToMonthNo = "11"
            ElseIf Mon1 = "Mar" Then
                ToMonthNo = "12"
            End If
            ' Inclusive count of months. Example: M1 "Jun" (3) and M2 "Sep" (6) give 6 - 3 + 1 =
            ' 4. If M2 comes before M1 in this order, the count is zero or negative and the loop
            ' below does not run.
            MonthCount = Val(ToMonthNo - Val(FromMonthNo)) + 1
            Dim intM As Integer, TempM1 As String
            intM = Val(MonthCount)
            TempM1 = M1
            ' Index 0 uses M1 itself. Each later pass steps TempM1 to the next month, so the "Jun"
            ' to "Sep" example visits Jun, Jul, Aug and Sep. Mar has no successor, but a count of
            ' at most 12 starting from Apr ends on Mar.
            For intI = 0 To intM - 1
                If intI <> 0 Then
                    If TempM1 = "Apr" Then
                        TempM1 = "May"
                    ElseIf TempM1 = "May" Then
                        TempM1 = "Jun"
                    ElseIf TempM1 = "Jun" Then
                        TempM1 = "Jul"
                    ElseIf TempM1 = "Jul" Then
                        TempM1 = "Aug"
                    ElseIf TempM1 = "Aug" Then
                        TempM1 = "Sep"
                    ElseIf TempM1 = "Sep" Then
                        TempM1 = "Oct"
                    ElseIf TempM1 = "Oct" Then
                        TempM1 = "Nov"
                    ElseIf TempM1 = "Nov" Then
                        TempM1 = "Dec"
                    ElseIf TempM1 = "Dec" Then
                        TempM1 = "Jan"
                    ElseIf TempM1 = "Jan" Then
                        TempM1 = "Feb"
                    ElseIf TempM1 = "Feb" Then
                        TempM1 = "Mar"
                    End If
                End If
                ' The column name is "Paid" plus the month text, for example PaidJul. The month
                ' must therefore match a tblFeeStatus column name exactly.
                getSQLResult("Update tblFeeStatus set Paid" & TempM1 & "='Dues' where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "' ", False)
            Next intI
        End If
        ' Each remaining item works the same way: a value that is neither empty nor "No" becomes
        ' the column suffix, as in "Paid" & Exa1.
        If Exa1 <> "" And Exa1 <> "No" Then
            getSQLResult("Update tblFeeStatus set Paid" & Exa1 & "='Dues' where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "' ", False)
        End If
        If Exa2 <> "" And Exa2 <> "No" Then
            getSQLResult("Update tblFeeStatus set Paid" & Exa2 & "='Dues' where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "' ", False)
        End If
        If Exa3 <> "" And Exa3 <> "No" Then
            getSQLResult("Update tblFeeStatus set Paid" & Exa3 & "='Dues' where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "' ", False)
        End If
        If Ann <> "" And Ann <> "No" Then
            getSQLResult("Update tblFeeStatus set Paid" & Ann & "='Dues' where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "' ", False)
        End If
        If Prev <> "" And Prev <> "No" Then
            getSQLResult("Update tblFeeStatus set Paid" & Prev & "='Dues' where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "' ", False)
        End If
    End Sub
    ''' <summary>
    ''' Resets every student, month and fee-head input, all 30 head amounts and check boxes, and
    ''' AdmissionStatus. Errors are shown in a message box and not raised.
    ''' </summary>
    Private Sub ClearText()
        Try
            cboFather.Text = ""
            txtClass.Text = ""
            txtSection.Text = ""
            txtRoll.Text = ""
            cboM1.Text = ""
            cboM2.Text = ""
            cboPrev.Text = ""
            cboEx1.Text = ""
            cboEx2.Text = ""
            cboEx3.Text = ""
            cboAnnual.Text = ""
            txtSl1.Text = ""
            txtSl2.Text = ""
            txtAdmNo.Text = ""
            cboName.Text = ""
            cboCategory.Text = ""
            txtHead01.Text = ""
            txtHead02.Text = ""
            txtHead03.Text = ""
            txtHead04.Text = ""
            txtHead05.Text = ""
            txtHead06.Text = ""
            txtHead07.Text = ""
            txtHead08.Text = ""
            txtHead09.Text = ""
            txtHead10.Text = ""
            txtHead11.Text = ""
            txtHead12.Text = ""
            txtHead13.Text = ""
            txtHead14.Text = ""
            txtHead15.Text = ""
            txtHead16.Text = ""
            txtHead17.Text = ""
            txtHead18.Text = ""
            txtHead19.Text = ""
            txtHead20.Text = ""
            txtHead21.Text = ""
            txtHead22.Text = ""
            txtHead23.Text = ""
            txtHead24.Text = ""
            txtHead25.Text = ""
            txtHead26.Text = ""
            txtHead27.Text = ""
            txtHead28.Text = ""
            txtHead29.Text = ""
            txtHead30.Text = ""
            txtPrevious.Text = ""
            txtFeeMiscDues.Text = ""
            txtBackPay.Text = ""
            txtPaidAmount.Text = ""
            txtDuesAmount.Text = ""
            txtTotal.Text = ""
            txtRemarks.Text = ""
            ' AdmissionStatus is not a control but is part of the WHERE clause in UpdatePaidMonth
            ' and CmdUpdate_Click, so clearing it here keeps a stale value out of later queries.
            AdmissionStatus = ""
            chkHead01.Checked = False
            chkHead02.Checked = False
            chkHead03.Checked = False
            chkHead04.Checked = False
            chkHead05.Checked = False
            chkHead06.Checked = False
            chkHead07.Checked = False
            chkHead08.Checked = False
            chkHead09.Checked = False
            chkHead10.Checked = False
            chkHead11.Checked = False
            chkHead12.Checked = False
            chkHead13.Checked = False
            chkHead14.Checked = False
            chkHead15.Checked = False
            chkHead16.Checked = False
            chkHead17.Checked = False
            chkHead18.Checked = False
            chkHead19.Checked = False
            chkHead20.Checked = False
            chkHead21.Checked = False
            chkHead22.Checked = False
            chkHead23.Checked = False
            chkHead24.Checked = False
            chkHead25.Checked = False
            chkHead26.Checked = False
            chkHead27.Checked = False
            chkHead28.Checked = False
            chkHead29.Checked = False
            chkHead30.Checked = False
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Clears only the 30 head amounts, leaving student details and month choices in place.
    ''' cboM2_KeyDown uses it when the month range is dropped.
    ''' </summary>
    Private Sub ClearText2()
        txtHead01.Text = ""
        txtHead02.Text = ""
        txtHead03.Text = ""
        txtHead04.Text = ""
        txtHead05.Text = ""
        txtHead06.Text = ""
        txtHead07.Text = ""
        txtHead08.Text = ""
        txtHead09.Text = ""
        txtHead10.Text = ""
        txtHead11.Text = ""
        txtHead12.Text = ""
        txtHead13.Text = ""
        txtHead14.Text = ""
        txtHead15.Text = ""
        txtHead16.Text = ""
        txtHead17.Text = ""
        txtHead18.Text = ""
        txtHead19.Text = ""
        txtHead20.Text = ""
        txtHead21.Text = ""
        txtHead22.Text = ""
        txtHead23.Text = ""
        txtHead24.Text = ""
        txtHead25.Text = ""
        txtHead26.Text = ""
        txtHead27.Text = ""
        txtHead28.Text = ""
        txtHead29.Text = ""
        txtHead30.Text = ""
    End Sub
    ''' <summary>
    ''' Runs the given query and fills the student fields and shared flags from its first row. When
    ''' no row matches, the same fields are blanked, so callers test cboName.Text to see whether the
    ''' student was found.
    ''' </summary>
    Private Sub loadName(ByVal strsql As String)
        Try
            Dim ds As System.Data.DataSet
            Dim da As System.Data.OleDb.OleDbDataAdapter
            Dim dRow As System.Data.DataRow
            ds = New DataSet
            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblAdmission")
            ' Only the first matching row is used. The form fields and the shared flags (StudentStatus,
            ' TransportAllow, HostelFacility, SMSMobileNo, AdmissionStatus) are all taken from it.
            If ds.Tables("tblAdmission").Rows.Count > 0 Then
                dRow = ds.Tables("tblAdmission").Rows(0)
                StudentStatus = dRow("Status").ToString()
                txtAdmNo.Text = dRow("AdmNo").ToString()
                cboName.Text = dRow("Name").ToString()
                cboFather.Text = dRow("Father").ToString()
                txtClass.Text = dRow("Class").ToString()
                txtSection.Text = dRow("Section1").ToString()
                txtRoll.Text = dRow("RollNo").ToString()
                TransportAllow = dRow("TransportFacility").ToString()
                HostelFacility = dRow("HostelFacility").ToString()
                SMSMobileNo = dRow("MobileNo").ToString()
                AdmissionStatus = dRow("AdmissionStatus").ToString()
                da.Dispose()
                ds.Dispose()
            Else
                StudentStatus = ""
                txtAdmNo.Text = ""
                cboName.Text = ""
                cboFather.Text = ""
                txtClass.Text = ""
                txtSection.Text = ""
                txtRoll.Text = ""
                TransportAllow = ""
                HostelFacility = ""
                SMSMobileNo = ""
                AdmissionStatus = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Switches the form into entry mode: only Save stays enabled, and the inputs are cleared
    ''' before AutoCode and AutoCodeSL1 run.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSave.Enabled = True
        cmdPrint.Enabled = False
        CheckBox1.Checked = False
        ClearText()
        AutoCode()
        AutoCodeSL1()
        ' CmdSave_Click refuses to save unless this flag is True.
        flagInsert = True
        WriteAllow()

        ' dtpDated is set to today only when dtpToday falls inside the financial-year range of
        ' MDIForm.dtpFYear1 and dtpFYear2. Otherwise it keeps its current value.
        If (MDIForm.dtpFYear1.Value > dtpToday.Value) Or (MDIForm.dtpFYear2.Value < dtpToday.Value) Then
        Else
            dtpDated.Value = Today
        End If
        lblMsg.Text = ""

        PrevBal = "0"
        Against = ""
        txtAdmNo.Focus()
    End Sub

    ''' <summary>
    ''' Before Save runs, the student row is read again from txtAdmNo, so the shared flags match the
    ''' number in the box even if it was edited after the first lookup.
    ''' </summary>
    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If flagInsert = True Then
            loadName("Select * from tblAdmission where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'")
            Save()
            WriteStop()
        Else
            MsgBox("Invalid Submit")
        End If
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' The default button is No, so pressing Enter on the prompt cancels the delete.
        Answer = MessageBox.Show("Have you Password ?", "PATH", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If Answer = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' ShowDialog is modal, so FlagBatch is read only after the password dialog closes. The
        ' delete runs only if FlagBatch is then True.
        frmPassword.ShowDialog()
        Against = ""
        If FlagBatch = True Then
            delete()
        End If
    End Sub

    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        ' Only the Dated column is changed, on the row matching both txtEntryNo and
        ' AdmissionStatus. The date is written as the picker's display text.
        getSQLResult("Update tblFeeCollection set Dated='" & dtpDated.Text & "' where EntryNo='" & Replace(txtEntryNo.Text, "'", "''") & "' and AdmissionStatus='" & Replace(AdmissionStatus, "'", "''") & "'", False)
        lblMsg.Text = "Update successfully."
    End Sub

    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        ' While the grid is shown, Esc triggers cmdClose. cmdClose_Click hands Esc back to
        ' cmdExit.
        Me.CancelButton = Me.cmdClose
        lblMsg.Text = ""
        fillgrid()
        gridView.Focus()
    End Sub

    Private Sub gridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub

    ''' <summary>
    ''' Moving through the grid with the keyboard changes the current cell, so GridClick also runs
    ''' when the selection moves without a mouse click.
    ''' </summary>
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.CancelButton = Me.cmdExit
        gridView.Visible = False
        cmdClose.Visible = False
    End Sub

    ''' <summary>
    ''' On Enter, looks up the typed admission number, warns about closed or free accounts, and then
    ''' loads previous and miscellaneous dues.
    ''' </summary>
    Private Sub txtAdmNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' With no number typed, Enter moves to the name box instead of searching.
            If txtAdmNo.Text = "" Then
                cboName.Focus()
                Exit Sub
            End If
            ' Only an upper-case "A" as the first character counts as already formatted. Anything
            ' else goes through Val and padding, so "12ab" becomes "A0000012".
            AdmNoPrefix = Mid(txtAdmNo.Text, 1, 1)
            If AdmNoPrefix = "A" Then
                loadName("Select * from tblAdmission where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'")
            Else
                ' A bare number is padded into the stored format, for example "125" becomes
                ' "A0000125". Text that is not numeric counts as 0, which no admission has.
                txtAdmNo.Text = "A" & Format(Val(txtAdmNo.Text), "0000000")
                loadName("Select * from tblAdmission where AdmNo='" & txtAdmNo.Text & "'")
            End If
            ' A non-empty name is how a successful loadName is detected.
            If cboName.Text <> "" Then
                ' A closed account stops here, before TotalPrevious and FeeDuesMisc run, so the
                ' dues boxes keep whatever they held before.
                If StudentStatus = "Left School" Then
                    MsgBox("A/c of This Candidate has been closed.")
                    Exit Sub
                ElseIf StudentStatus = "Free Candidate" Then
                    MsgBox("This is Free Candidate.")
                End If
                ' Free candidates skip MonthStatus and go straight to the previous-dues box.
                ' Everyone else goes to the end-month box.
                If StudentStatus = "Free Candidate" Then
                    cboPrev.Focus()
                Else
                    MonthStatus()
                    cboM2.Focus()
                End If
            Else
                MsgBox("This Admission No is not registered.")
                Exit Sub
            End If
            ' txtPrevDues is filled only after TotalPrevious and FeeDuesMisc have both run.
            TotalPrevious()
            FeeDuesMisc()
            txtPrevDues.Text = PreviousDues
        End If
    End Sub

    Private Sub cmdOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut.Click
        ' Restores the browse-mode buttons that CmdNew_Click turned off. It does nothing when Save
        ' is already disabled.
        If cmdSave.Enabled = True Then
            cmdNew.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSave.Enabled = False
            cmdPrint.Enabled = True
        End If
    End Sub

    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        cmdOut_Click(Me, e)
        ' Entry numbers are listed in descending order, so the highest ones appear first in the
        ' opened drop-down.
        FillCombo(cboUpdate, conSoft, "select EntryNo from tblFeeCollection  order by EntryNo desc ", "EntryNo", "")
        cboUpdate.DroppedDown = True
    End Sub

    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        ' Choosing an entry loads the matching tblFeeCollection row through loadindividual.
        loadindividual("Select * from tblFeeCollection where EntryNo='" & Replace(cboUpdate.Text, "'", "''") & "' ")
    End Sub

    Private Sub txtTotal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTotal.KeyDown
        nonNumberEntered = False
        ' Top-row digits, keypad digits, Backspace and the keypad decimal key are allowed. Any
        ' other key, including the main-keyboard period, sets nonNumberEntered so that KeyPress
        ' discards its character.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    If e.KeyCode <> Keys.Decimal Then
                        nonNumberEntered = True
                    End If
                End If
            End If
        End If

        ' Enter is itself flagged as a non-number, but its work happens here in KeyDown and does
        ' not depend on KeyPress.
        If e.KeyCode = Keys.Enter Then
            If txtTotal.Text <> "" Then
                ' Example: "150" becomes "150.00". Val reads text such as "1..2" up to the second
                ' point, as 1.
                txtTotal.Text = Format(Val(txtTotal.Text), "0.00")
            Else
                txtTotal.Text = "0.00"
            End If
            txtRemarks.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtAdmNo.Focus()
        End If
    End Sub
    ''' <summary>
    ''' KeyDown always fires before KeyPress for the same key, so the flag set there decides whether
    ''' this character is dropped.
    ''' </summary>
    Private Sub txtTotal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTotal.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtRemarks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRemarks.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the remarks box saves directly, the same as clicking Save, so the
            ' flagInsert check still applies.
            CmdSave_Click(Me, e)
        ElseIf e.KeyCode = Keys.Up Then
            txtTotal.Focus()
        End If
    End Sub
    Private Sub cboCategory_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.GotFocus
        cboCategory.DroppedDown = True
    End Sub
    Private Sub cboCategory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCategory.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' LoadGeneralFee runs only for the exact text "New Admission"; focus moves to cboM1 in
            ' every case.
            If cboCategory.Text = "New Admission" Then
                LoadGeneralFee()
            End If
            cboM1.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            txtAdmNo.Focus()
        End If
    End Sub
    Private Sub LoadGeneralFee()
    End Sub
    Private Sub cboM1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboM1.GotFocus
        cboM1.DroppedDown = True
    End Sub
    Private Sub cboM2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboM2.GotFocus
        cboM2.DroppedDown = True
    End Sub
    Private Sub cboM1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboM1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' A start month of "No" or empty skips the month range and goes to the previous-dues
            ' box.
            If cboM1.Text <> "No" And cboM1.Text <> "" Then
                ' txtPaidStatus holds the Paid<Month> value that loadDues read for the chosen
                ' month. "Y" blocks moving on and keeps focus here.
                If txtPaidStatus.Text <> "Y" Then
                    If cboM1.Text <> "No" And cboM1.Text <> "" Then
                        cboM2.Focus()
                    Else
                        cboPrev.Focus()
                    End If
                Else
                    MsgBox("No Dues of This Month.")
                End If
            Else
                cboPrev.Focus()
            End If
        ElseIf e.KeyCode = Keys.Left Then
            txtAdmNo.Focus()
        End If
    End Sub
    Private Sub cboM2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboM2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter is blocked when the chosen month already reads "Y" in tblFeeStatus.
            If txtPaidStatus.Text <> "Y" Then
                If cboM2.Text <> "No" And cboM2.Text <> "" Then
                    MonthlyFee()
                Else
                    ' An end month of "No" or empty drops the whole range and clears the head
                    ' amounts, so no monthly fees remain on the form.
                    cboM1.Text = ""
                    cboM2.Text = ""
                    ClearText2()
                End If
                ' Focus moves to cboPrev only when flagExit is False at this point.
                If flagExit = False Then
                    cboPrev.Focus()
                End If
            Else
                MsgBox("No Dues of this month.")
            End If
        ElseIf e.KeyCode = Keys.Left Then
            txtAdmNo.Focus()
        ElseIf e.KeyCode = Keys.F11 Then
            CmdSave_Click(Me, e)
            chkPreview.Checked = False
            cmdPrint_Click(Me, e)
            CmdNew_Click(Me, e)

        End If
    End Sub

    Private Sub cboM2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboM2.SelectedIndexChanged
        If cboM2.Text <> "No" And cboM2.Text <> "" Then
            ' PaidColumn must be set before loadDues, because loadDues reads the column named by
            ' it.
            PaidColumn = "Paid" & cboM2.Text
            loadDues("Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'")
        Else
            ' Choosing "No" sets the status to "N", so the Enter check in cboM2_KeyDown lets the
            ' user continue.
            txtPaidStatus.Text = "N"
        End If
    End Sub

    Private Sub loadDues(ByVal strsql As String)
        Try
            Dim ds As System.Data.DataSet
            Dim da As System.Data.OleDb.OleDbDataAdapter
            Dim dRow As System.Data.DataRow
            ds = New DataSet
            ds.Clear()
            da = New OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblFeeStatus")
            ' Only the first tblFeeStatus row for the admission number is used. With no row the
            ' status is blanked, which the Enter handlers treat as not paid.
            If ds.Tables("tblFeeStatus").Rows.Count > 0 Then
                dRow = ds.Tables("tblFeeStatus").Rows(0)
                ' If PaidColumn names a column the table lacks, the exception is caught below and
                ' txtPaidStatus keeps its earlier value.
                txtPaidStatus.Text = dRow(PaidColumn).ToString()
                da.Dispose()
                ds.Dispose()
            Else
                txtPaidStatus.Text = ""
            End If
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub cboM1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboM1.SelectedIndexChanged
        ' Unlike cboM2, choosing "No" here does not reset txtPaidStatus, so the value read for the
        ' last month chosen stays in place.
        If cboM1.Text <> "No" And cboM1.Text <> "" Then
            PaidColumn = "Paid" & cboM1.Text
            loadDues("Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'")
        End If
    End Sub

End Class
End Namespace

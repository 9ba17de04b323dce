' Handles keyboard navigation, optional fee choices, running totals and receipt printing on the
' fee collection form. Enter generally moves focus forward, and Up or Left move it back; on the
' exam combos, the Left target depends on which earlier combos hold a real choice. Picking an
' annual or exam fee sets the shared PaidColumn from the choice, then calls loadDues with the
' student's tblFeestatus query. After that, txtPaidStatus decides whether Enter may move on.
' Amount boxes call Total on Enter or when they lose focus, and printing runs through
' cmdPrint_Click, which fixes PrintNo before Print binds the data to one of three layouts.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb

Namespace Valrador
Partial Public Class frmFeeCollection
    Inherits System.Windows.Forms.Form

#Region "Total Monthly Fee"
    Private Sub TotalMonthlyFee()
    End Sub

#End Region

    ''' <summary>
    ''' Enter moves from the first serial box to the second, which in turn hands focus on to the
    ''' admission number.
    ''' </summary>
    Private Sub txtSl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSl1.KeyDown
        If e.KeyCode = Keys.Enter Then txtSl2.Focus()
    End Sub

    ''' <summary>
    ''' Up returns to txtSl1, so both serial boxes can be revisited without the mouse.
    ''' </summary>
    Private Sub txtSl2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSl2.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAdmNo.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtSl1.Focus()
        End If
    End Sub

#Region "Printing"
    ''' <summary>
    ''' Reads the company, this entry's collection rows and the fee heads into one DataSet, marks
    ''' the entry printed, binds the data to the layout chosen by PrintNo, and prints it. The
    ''' preview window is shown only when chkPreview is checked.
    ''' </summary>
    Private Sub Print()
        Dim da1 As OleDbDataAdapter
        Dim da2 As OleDbDataAdapter
        Try
            Dim objReport001 As New CryFeeCollection001
            Dim objReport002 As New CryFeeCollection002
            Dim objReport003 As New CryFeeCollection003

            Dim frm As New frmReport
            ' Text from the form has its single quotes doubled before it goes into SQL, so an
            ' entry number typed as 12'A is sent as '12''A'.
            strQuery = "SELECT * FROM tblCompany"
            strQuery1 = "SELECT * fROM tblCompany, tblFeeCollection  where  EntryNo='" & Replace(txtEntryNo.Text, "'", "''") & "' and AdmissionStatus='" & AdmissionStatus & "'"
            strQuery2 = "SELECT * fROM tblCompany, tblFeeHead "
            ' All three result sets land in the same DataSet under the names QryCompany,
            ' QryFeeCollection and QryFeeHead. The collection and fee head queries list tblCompany
            ' beside the other table with no join condition, so each of their rows is paired with
            ' each company row.
            Dim data1 As DataSet = New DataSet
            daCompany = New OleDbDataAdapter(strQuery, conSoft)
            daCompany.Fill(data1, "QryCompany")
            daCompany.Dispose()
            da1 = New OleDbDataAdapter(strQuery1, conSoft)
            da1.Fill(data1, "QryFeeCollection")
            da1.Dispose()
            da2 = New OleDbDataAdapter(strQuery2, conSoft)
            da2.Fill(data1, "QryFeeHead")
            da2.Dispose()
            data1.Dispose()
            ' The entry is marked printed after the data is read but before any layout is bound.
            ' The mark therefore stays set even if binding or printing later throws into the
            ' Catch.
            getSQLResult("Update tblFeeCollection set Print='Y' where EntryNo='" & Replace(txtEntryNo.Text, "'", "''") & "' and AdmissionStatus='" & AdmissionStatus & "'", False)

            ' Only "3" and "2" choose those layouts. Any other value, "1" or an unmatched reply
            ' such as "9", falls to layout 001.
            If PrintNo = "3" Then
                objReport003.Database.Tables(0).SetDataSource(data1)
                frm.CRV1.ReportSource = objReport003
            ElseIf PrintNo = "2" Then
                objReport002.Database.Tables(0).SetDataSource(data1)
                frm.CRV1.ReportSource = objReport002
            Else
                objReport001.Database.Tables(0).SetDataSource(data1)
                frm.CRV1.ReportSource = objReport001
            End If

            ' With preview on, the window is shown before PrintReport and stays open. With preview
            ' off, it is never shown and is disposed below.
            frm.CRV1.RefreshReport()
            If chkPreview.Checked = True Then frm.Show()
            frm.CRV1.PrintReport()
            ' The layouts left unbound, and without a preview the window and its layout too, are
            ' released, so each print does not keep three report jobs open.
            For Each objReport As ReportDocument In New ReportDocument() {objReport001, objReport002, objReport003}
                If chkPreview.Checked = False OrElse objReport IsNot frm.CRV1.ReportSource Then objReport.Dispose()
            Next
            If chkPreview.Checked = False Then frm.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Pages is set and LoadPrintingSetting is called before PrintNo1 to PrintNo3 are read.
    ''' Example: PrintNo1 "1", PrintNo2 "2" and PrintNo3 "" give the prompt "Please enter Print
    ''' Format No 1, 2". With PrintNo2 empty, no prompt appears and PrintNo1 is used.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Pages = "Fee Collection"
        DF = ""
        LoadPrintingSetting()
        If PrintNo2 = "" Then
            PrintNo = PrintNo1
        Else
            Var1 = PrintNo1 & ", " & PrintNo2
            If PrintNo3 <> "" Then Var1 = Var1 & ", " & PrintNo3
            ' InputBox returns an empty string both when the user cancels and when they confirm a
            ' blank reply. Either case falls back to PrintNo1.
            Var2 = InputBox("Please enter Print Format No " & Var1)
            If Var2 = "" Then
                PrintNo = PrintNo1
            Else
                PrintNo = Var2
            End If
        End If
        ' The reply is upper-cased before Print compares it with "2" and "3". Digits are unchanged
        ' by this, and any reply that is not one of them uses layout 001.
        PrintNo = UCase(PrintNo)
        Print()
    End Sub
#End Region

#Region "Annual and Exam Fees"
    ''' <summary>
    ''' Opening the drop-down on focus shows the choices as soon as keyboard navigation arrives. The
    ''' three exam combos below do the same.
    ''' </summary>
    Private Sub cboAnnual_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAnnual.GotFocus
        cboAnnual.DroppedDown = True
    End Sub
    Private Sub cboEx1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEx1.GotFocus
        cboEx1.DroppedDown = True
    End Sub

    Private Sub cboEx2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEx2.GotFocus
        cboEx2.DroppedDown = True
    End Sub

    Private Sub cboEx3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEx3.GotFocus
        cboEx3.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter recalculates and moves to cboEx1 only while txtPaidStatus is not "Y". Otherwise a
    ''' message appears and focus stays put. Left goes back to cboPrev.
    ''' </summary>
    Private Sub cboAnnual_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAnnual.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtPaidStatus.Text <> "Y" Then
                ' Every Enter path in these combos calls TotalMonthlyFee before Total.
                TotalMonthlyFee()
                Total()
                cboEx1.Focus()
            Else
                MsgBox("No Dues of Annual Development of this Candidate.")
            End If
        ElseIf e.KeyCode = Keys.Left Then
            cboPrev.Focus()
        End If
    End Sub
    ''' <summary>
    ''' A choice of "No" on Enter skips cboEx2 and cboEx3 and goes straight to txtHead01. Any other
    ''' choice continues to cboEx2.
    ''' </summary>
    Private Sub cboEx1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboEx1.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtPaidStatus.Text <> "Y" Then
                If cboEx1.Text = "No" Then
                    TotalMonthlyFee()
                    Total()
                    txtHead01.Focus()
                Else
                    TotalMonthlyFee()
                    Total()
                    cboEx2.Focus()
                End If
            Else
                MsgBox("No Dues 1st Terminal Examination Fee.")
            End If
        ElseIf e.KeyCode = Keys.Left Then
            ' Left walks back to the nearest earlier combo whose text is neither "No" nor empty,
            ' trying cboAnnual, cboPrev and cboM2 in turn, then falling back to cboM1. Example:
            ' with cboAnnual "No" and cboPrev "Prev", focus lands on cboPrev.
            If cboAnnual.Text <> "No" And cboAnnual.Text <> "" Then
                cboAnnual.Focus()
            ElseIf cboPrev.Text <> "No" And cboPrev.Text <> "" Then
                cboPrev.Focus()
            ElseIf cboM2.Text <> "No" And cboM2.Text <> "" Then
                cboM2.Focus()
            Else
                cboM1.Focus()
            End If
        End If
    End Sub

    Private Sub cboEx2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboEx2.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtPaidStatus.Text <> "Y" Then
                ' As in cboEx1, "No" ends the exam choices and jumps to txtHead01, while any other
                ' choice continues to cboEx3.
                If cboEx2.Text = "No" Then
                    TotalMonthlyFee()
                    Total()
                    txtHead01.Focus()
                Else
                    TotalMonthlyFee()
                    Total()
                    cboEx3.Focus()
                End If
            Else
                MsgBox("No Dues 2nd Terminal Examination Fee.")
            End If
        ElseIf e.KeyCode = Keys.Left Then
            ' This chain tries cboEx1, cboAnnual and cboM2, then cboM1; cboPrev is not checked.
            ' Example: with cboEx1 and cboAnnual both "No" and cboM2 empty, focus goes to cboM1.
            If cboEx1.Text <> "No" And cboEx1.Text <> "" Then
                cboEx1.Focus()
            ElseIf cboAnnual.Text <> "No" And cboAnnual.Text <> "" Then
                cboAnnual.Focus()
            ElseIf cboM2.Text <> "No" And cboM2.Text <> "" Then
                cboM2.Focus()
            Else
                cboM1.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' On Enter, when not paid, focus always goes to txtHead01. Left tries cboEx2, cboEx1,
    ''' cboAnnual and cboM2 in that order, then cboM1.
    ''' </summary>
    Private Sub cboEx3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboEx3.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtPaidStatus.Text <> "Y" Then
                TotalMonthlyFee()
                Total()
                txtHead01.Focus()
            Else
                MsgBox("No Dues Annual Examination Fee.")
            End If
        ElseIf e.KeyCode = Keys.Left Then
            If cboEx2.Text <> "No" And cboEx2.Text <> "" Then
                cboEx2.Focus()
            ElseIf cboEx1.Text <> "No" And cboEx1.Text <> "" Then
                cboEx1.Focus()
            ElseIf cboAnnual.Text <> "No" And cboAnnual.Text <> "" Then
                cboAnnual.Focus()
            ElseIf cboM2.Text <> "No" And cboM2.Text <> "" Then
                cboM2.Focus()
            Else
                cboM1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any choice other than "No" reloads dues for the admission number in txtAdmNo. "No" sets
    ''' txtPaidStatus to "N" directly, which the Enter handlers accept as not paid.
    ''' </summary>
    Private Sub cboAnnual_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAnnual.SelectedIndexChanged
        If cboAnnual.Text <> "No" Then
            ' PaidColumn is built from the chosen text: a choice "T" gives "PaidT". It is assigned
            ' before loadDues is called, so it already holds the current choice during that call.
            PaidColumn = "Paid" & cboAnnual.Text
            loadDues("Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'")
        Else
            txtPaidStatus.Text = "N"
        End If
    End Sub
    ''' <summary>
    ''' Works like cboAnnual, with the exam choice supplying the PaidColumn suffix. All four combos
    ''' write the same PaidColumn, so it holds whichever combo changed last.
    ''' </summary>
    Private Sub cboEx1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEx1.SelectedIndexChanged
        If cboEx1.Text <> "No" Then
            PaidColumn = "Paid" & cboEx1.Text
            loadDues("Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'")
        Else
            txtPaidStatus.Text = "N"
        End If
    End Sub

    Private Sub cboEx2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEx2.SelectedIndexChanged
        If cboEx2.Text <> "No" Then
            PaidColumn = "Paid" & cboEx2.Text
            loadDues("Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'")
        Else
            txtPaidStatus.Text = "N"
        End If
    End Sub
    Private Sub cboEx3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEx3.SelectedIndexChanged
        If cboEx3.Text <> "No" Then
            PaidColumn = "Paid" & cboEx3.Text
            loadDues("Select * from tblFeestatus where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'")
        Else
            txtPaidStatus.Text = "N"
        End If
    End Sub
#End Region

#Region "Previous Dues"
    Private Sub cboPrev_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrev.GotFocus
        cboPrev.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter goes to txtRemarks. For Left, free candidates reach cboPrev directly from txtAdmNo and
    ''' so return there, while everyone else returns to cboM2.
    ''' </summary>
    Private Sub cboPrev_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboPrev.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtRemarks.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            If StudentStatus = "Free Candidate" Then
                txtAdmNo.Focus()
            Else
                cboM2.Focus()
            End If
        ElseIf e.KeyCode = Keys.F11 Then
            ' F11 saves, prints and starts a new entry in that order, so the print reads
            ' tblFeeCollection only after the save has run. Unchecking preview first makes Print
            ' dispose its window and layouts instead of showing them.
            CmdSave_Click(Me, e)
            chkPreview.Checked = False
            cmdPrint_Click(Me, e)
            CmdNew_Click(Me, e)
        End If
    End Sub

    Private Sub cboPrev_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrev.LostFocus
        ' An empty or "No" choice zeroes txtPrevious. "Prev" with txtPrevDues "0.00" reverts to
        ' "No"; the check compares exact text, so a value written as "0" is not caught.
        If cboPrev.Text = "" Or cboPrev.Text = "No" Then txtPrevious.Text = "0.00"
        If cboPrev.Text = "Prev" And txtPrevDues.Text = "0.00" Then cboPrev.Text = "No"
    End Sub
    Private Sub cboPrev_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrev.SelectedIndexChanged
        ' Any text other than "No", including empty text, copies txtPrevDues into txtBackPay. "No"
        ' zeroes it, and Total runs either way.
        If cboPrev.Text <> "No" Then
            txtBackPay.Text = txtPrevDues.Text
        Else
            txtBackPay.Text = "0.00"
        End If
        Total()
    End Sub
#End Region

#Region "Admission Number"
    Private Sub txtAdmNo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAdmNo.LostFocus
        ' Nothing happens when the box is left empty, so tabbing through a blank admission number
        ' triggers no lookup.
        If txtAdmNo.Text <> "" Then
            If txtAdmNo.Text = "" Then
                MsgBox("Please enter Admission No.")
            Else
                ' Text whose first character is an upper-case "A" is used as a full admission
                ' number. Otherwise the text is read as a number and padded to seven digits, e.g.
                ' "42" becomes "A0000042". Non-numeric text such as "a12" counts as 0, which no
                ' admission has.
                AdmNoPrefix = Mid(txtAdmNo.Text, 1, 1)
                If AdmNoPrefix = "A" Then
                    loadName("Select * from tblAdmission where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'")
                Else
                    txtAdmNo.Text = "A" & Format(Val(txtAdmNo.Text), "0000000")
                    loadName("Select * from tblAdmission where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "'")
                End If
                ' After the lookup, an empty cboName ends the handler with focus wherever it went.
                ' Left School also stops here. Free Candidate skips month entry for cboPrev, and
                ' every other status calls MonthStatus before moving to cboM2.
                If cboName.Text <> "" Then
                    If StudentStatus = "Left School" Then
                        Exit Sub
                    ElseIf StudentStatus = "Free Candidate" Then
                        cboPrev.Focus()
                    Else
                        MonthStatus()
                        cboM2.Focus()
                    End If
                Else
                    Exit Sub
                End If
            End If
        End If
    End Sub
#End Region

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Checking the box unlocks txtPaidAmount for typing. Unchecking it locks the box again but
        ' keeps whatever amount was entered.
        If CheckBox1.Checked = True Then
            txtPaidAmount.ReadOnly = False
        Else
            txtPaidAmount.ReadOnly = True
        End If
    End Sub


    Private Sub cboName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboName.GotFocus
        ' The list is refilled from tblAdmission each time the box gains focus, so admissions
        ' saved since the last visit appear without reopening the form.
        FillCombo(cboName, conSoft, "select Name from tblAdmission  order by Name", "Name", "")
        cboName.DroppedDown = True
    End Sub
    Private Sub cboName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboName.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboFather.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            txtAdmNo.Focus()
        End If
    End Sub
    Private Sub cboFather_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFather.GotFocus
        ' The father list is narrowed to the name currently in cboName, so the name has to be
        ' chosen first for the list to be useful.
        FillCombo(cboFather, conSoft, "select Father from tblAdmission where Name='" & Replace(cboName.Text, "'", "''") & "' order by Father", "Father", "")
        cboFather.DroppedDown = True
    End Sub
    Private Sub cboFather_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboFather.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter sends focus back to txtAdmNo. Its own LostFocus lookup then runs once focus
            ' moves on from there.
            txtAdmNo.Focus()
        ElseIf e.KeyCode = Keys.Left Then
            cboName.Focus()
        End If
    End Sub
    Private Sub cboFather_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFather.LostFocus
        ' LostFocus and SelectedIndexChanged both run the same name-and-father lookup. Picking a
        ' father and then leaving the box therefore calls loadName twice.
        loadName("Select * from tblAdmission  where Name='" & Replace(cboName.Text, "'", "''") & "' and Father='" & Replace(cboFather.Text, "'", "''") & "' ")
    End Sub

    Private Sub cboFather_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboFather.SelectedIndexChanged
        loadName("Select * from tblAdmission  where Name='" & Replace(cboName.Text, "'", "''") & "' and Father='" & Replace(cboFather.Text, "'", "''") & "' ")
    End Sub

#Region "Total"
    Private Sub txtHead01_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead01.LostFocus
        ' Each of the thirty head boxes calls Total on losing focus. The total follows an edit
        ' whether the user leaves by Enter, Tab or the mouse.
        Total()
    End Sub
    Private Sub txtHead02_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead02.LostFocus
        Total()
    End Sub
    Private Sub txtHead03_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead03.LostFocus
        Total()
    End Sub
    Private Sub txtHead04_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead04.LostFocus
        Total()
    End Sub
    Private Sub txtHead05_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead05.LostFocus
        Total()
    End Sub
    Private Sub txtHead06_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead06.LostFocus
        Total()
    End Sub
    Private Sub txtHead07_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead07.LostFocus
        Total()
    End Sub
    Private Sub txtHead08_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead08.LostFocus
        Total()
    End Sub
    Private Sub txtHead09_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead09.LostFocus
        Total()
    End Sub
    Private Sub txtHead10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead10.LostFocus
        Total()
    End Sub
    Private Sub txtHead11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead11.LostFocus
        Total()
    End Sub
    Private Sub txtHead12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead12.LostFocus
        Total()
    End Sub
    Private Sub txtHead13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead13.LostFocus
        Total()
    End Sub
    Private Sub txtHead14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead14.LostFocus
        Total()
    End Sub
    Private Sub txtHead15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead15.LostFocus
        Total()
    End Sub
    Private Sub txtHead16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead16.LostFocus
        Total()
    End Sub
    Private Sub txtHead17_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead17.LostFocus
        Total()
    End Sub
    Private Sub txtHead18_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead18.LostFocus
        Total()
    End Sub
    Private Sub txtHead19_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead19.LostFocus
        Total()
    End Sub
    Private Sub txtHead20_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead20.LostFocus
        Total()
    End Sub
    Private Sub txtHead21_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead21.LostFocus
        Total()
    End Sub
    Private Sub txtHead22_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead22.LostFocus
        Total()
    End Sub
    Private Sub txtHead23_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead23.LostFocus
        Total()
    End Sub
    Private Sub txtHead24_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead24.LostFocus
        Total()
    End Sub
    Private Sub txtHead25_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead25.LostFocus
        Total()
    End Sub
    Private Sub txtHead26_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead26.LostFocus
        Total()
    End Sub
    Private Sub txtHead27_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead27.LostFocus
        Total()
    End Sub
    Private Sub txtHead28_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead28.LostFocus
        Total()
    End Sub
    Private Sub txtHead29_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead29.LostFocus
        Total()
    End Sub
    Private Sub txtHead30_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHead30.LostFocus
        Total()
    End Sub
#End Region

#Region "BackPay"
    Private Sub txtBackPay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBackPay.KeyDown
        ' Enter recalculates and jumps to txtRemarks. The LostFocus handler below then runs Total
        ' once more as focus leaves.
        If e.KeyCode = Keys.Enter Then
            Total()
            txtRemarks.Focus()
        End If
    End Sub
    Private Sub txtBackPay_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBackPay.LostFocus
        Total()
    End Sub
#End Region

    Private Sub txtPaidAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPaidAmount.LostFocus
        ' Total runs again whenever txtPaidAmount loses focus, which matters mainly when CheckBox1
        ' has made it editable.
        Total()
    End Sub

#Region "Tab"
    Private Sub txtHead01_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead01.KeyDown
        ' Enter recalculates before moving to the next head box, and Up moves back one box. From
        ' the first head, Up returns to cboM2 rather than to the exam combos.
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead02.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            cboM2.Focus()
        End If
    End Sub
    Private Sub txtHead02_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead02.KeyDown
        ' The same Enter and Up pattern repeats down the head boxes, each pointing at its
        ' neighbours.
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead03.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead01.Focus()
        End If
    End Sub
    Private Sub txtHead03_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead03.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead04.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead02.Focus()
        End If
    End Sub
    Private Sub txtHead04_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead04.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead05.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead03.Focus()
        End If
    End Sub
    Private Sub txtHead05_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead05.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead06.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead04.Focus()
        End If
    End Sub
    Private Sub txtHead06_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead06.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead07.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead05.Focus()
        End If
    End Sub

#End Region

End Class
End Namespace

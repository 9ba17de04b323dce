' Builds a fee-collection day sheet for a date range in a scratch report table, optionally
' filtered by admission status and class, then shows, prints or texts a summary of it. Go clears
' tblReports, fill copies each matching fee row into it as a credit line and stores a totals
' caption in tblCompany, fillgrid binds the sorted rows to the grid, and Total sums them into the
' three link labels. Print reads the same tblReports rows joined with tblCompany, so it reflects
' the last Go. The names mytable, strQuery, Where and Var1–Var5 are shared across methods, so each
' method overwrites what the previous one left in them.
Namespace Valrador
Public Class frmDaySheetClassWise
    Dim rowcounter As Integer
    Dim dbSqlCommand As System.Data.OleDb.OleDbCommand
    Dim flagInsert As Boolean = False
    Dim nonNumberEntered As Boolean = False
    Dim flagCrAmount As Boolean = False
    Dim flagDrAmount As Boolean = False
    Dim FlagcomboInvNo As Boolean = False
    Dim daCompany As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Adapters used only by Print, one for each table it loads.
    ''' </summary>
    Dim report1, report2 As OleDb.OleDbDataAdapter
    Dim FullPaid As String

    Dim DuplicateValue, Var As String
    Dim AcGroup, DrAmt, CrAmt, AccountNo, AccountName, InvNo, Dated, DrAmount, CrAmount, NetPaybleAmount, TransactionMode As String
    Dim PurNo, Disc, Catagory, PayMode, AInvNo, Narration, BankCharges, AdjustBankNo, AdjustInBank, ChqNo, Dr, Cr As String

    Private Sub frmDaySheetClassWise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The class list is ordered by Id, and clearing the text means no class filter applies
        ' until the user picks one.
        FillCombo(cboClass, conSoft, "select Class from tblClass  order by Id", "Class", "")
        cboClass.Text = ""
        LnkBalance.Text = ""
        LnkPaidAmount.Text = ""
        LnkPayableAmount.Text = ""
        ' Setting Value throws ArgumentOutOfRangeException if today falls before the MinDate set
        ' on both pickers in the designer.
        DtpDate1.Value = Today
        dtpDate2.Value = Today
        cboClass.Focus()
    End Sub

    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        Try
            ' Clearing first makes every later sum over tblReports cover only this run's rows;
            ' otherwise rows from earlier runs would be totalled and printed again.
            getSQLResultReports("Delete from tblReports", False)
            fill()
            fillgrid()
            ' fill and fillgrid catch their own errors, so this update still runs if they fail.
            ' Concatenating with "" turns a Nothing into an empty string, and the period text uses
            ' the pickers' displayed format.
            ExecuteWithValuesOn(conSoftReports, "Update tblCompany set FirmName=?,FAddress1=?,FH5=?", FirmName & "", FAddress1 & "", "Period from " & DtpDate1.Text & " to " & dtpDate2.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' ExitAlert is compared with the string "True"; only then is the confirmation shown and
        ' Answer checked.
        If ExitAlert = "True" Then
            MsgExitWindow()
            If Answer = Windows.Forms.DialogResult.Yes Then
                Me.Close()
                Me.Dispose()
            End If
        Else
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub CashInHand()
        Try
            ' Sums cash-mode book entries dated before the period start: debits go to Var3 and
            ' credits to Var4.
            mytable = getSQLResult("select Sum(Debit),Sum(Credit) from tblCashBook where Mode ='Cash' and Dated < # " + DtpDate1.Text + "#", False)
            Var3 = Format(CDec(Val(mytable.Rows(0).Item(0).ToString)), "0.00")
            Var4 = Format(CDec(Val(mytable.Rows(0).Item(1).ToString)), "0.00")

            ' Fee collections before the period count as cash received, so they are added to the
            ' credits.
            mytable = getSQLResult("select Sum(Paid) from tblFeeCollection where Dated < # " + DtpDate1.Text + "# ", False)
            Var4 = Format(CDec(Val(Var4) + Val(mytable.Rows(0).Item(0).ToString)), "0.00")

            Var5 = Val(Var4) - Val(Var3)
            ' Example: credits 500 and debits 200 give 300, posted as Cr 300. Credits 100 and
            ' debits 250 give -150, and Mid from position 2 strips the minus sign to post Dr 150.
            If Val(Var5) > 0 Then
                Dr = "0"
                Cr = Var5
            Else
                Dr = Mid(Var5, 2, Var5.Length)
                Cr = "0"
            End If
            ' A zero opening balance inserts no row.
            If Val(Var5) <> 0 Then
                strQuery = "Insert into tblReports(T1,T3, D1, C1,C2,T5) values('','Opening Balance (Cash In Hand)','" & DtpDate1.Text & "','" & Dr & "','" & Cr & "','Cash')"
                getSQLResultReports(strQuery, False)
            End If
            mytable = getSQLResultReports("select Sum(C1),Sum(C2) from tblReports where T5='CASH'", False)
            LnkPayableAmount.Text = Format(CDec(Val(mytable.Rows(0).Item(0).ToString)), "0.00")
            LnkPaidAmount.Text = Format(CDec(Val(mytable.Rows(0).Item(1).ToString)), "0.00")
            ''''Closing Balance
            Var1 = Val(LnkPaidAmount.Text) - Val(LnkPayableAmount.Text)
            If Val(Var1) < 0 Then
                Var1 = Mid(Var1, 2, Var1.Length) & " Dr"
            Else
                Var1 = Var1 & " Cr "
            End If
            Var1 = "Closing Balance (Cash In Hand) " & Var1
            ' T1 is '' for the opening row and 'z' for the closing row, so sorting by T1 puts them
            ' before and after the 'Fee Coll' rows.
            strQuery = "Insert into tblReports(T1,T3,D1,C1,C2,T5) values('z','" & Var1 & "','" & DtpDate1.Text & "','0','0','Cash')"
            getSQLResultReports(strQuery, False)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub fill()
        Dim TransactionMode As String

        Try
            ' Where starts with " and" because it is appended after the date conditions.
            If rdoAll.Checked = True Then
                Where = ""
            ElseIf rdoNewAdmission.Checked = True Then
                Where = " and AdmissionStatus='New Admission'"
            Else
                Where = " and AdmissionStatus='Old Admission'"
            End If
            If cboClass.Text <> "" Then
                ' Doubling single quotes keeps class names that contain apostrophes valid inside
                ' the SQL literal.
                Where = Where & " and Class1='" & Replace(cboClass.Text, "'", "''") & "'"
            End If
            ' The dates go in as the pickers' text between # delimiters, so the displayed format
            ' is what the database must parse.
            strQuery = "Select EntryNo,Dated,AdmNo,Name,Class1,Section1,RollNo,Against,Paid from tblFeeCollection where Dated >= # " & DtpDate1.Text & " #  and Dated <= # " & dtpDate2.Text & " # " & Where & " order by EntryNo"
            mytable = getSQLResult(strQuery, False)
            ''''''''''''Receipt'''''''''''''''
            For i = 0 To mytable.Rows.Count - 1
                Dated = Format(CDate(mytable.Rows(i).Item(1).ToString), "dd-MMM-yyyy")
                ' Example: entry 12, admission 345, name Ravi, class V, section A, roll 7 gives
                ' "12 345 Ravi V-A 7", plus " (Against)" when Against is non-empty.
                Narration = mytable.Rows(i).Item(0).ToString & " " & mytable.Rows(i).Item(2).ToString & " " & mytable.Rows(i).Item(3).ToString & " " & mytable.Rows(i).Item(4).ToString & "-" & mytable.Rows(i).Item(5).ToString & " " & mytable.Rows(i).Item(6).ToString
                Var2 = mytable.Rows(i).Item(7).ToString
                If Var2 <> "" Then
                    Narration = Narration & " (" & Var2 & ")"
                End If
                ' Every fee row is recorded as a cash credit with a zero debit.
                CrAmount = Format(CDec(Val(mytable.Rows(i).Item(8).ToString)), "0.00")
                DrAmount = "0.00"
                TransactionMode = "Cash"
                strQuery = "Insert into tblReports(T1,D1,T3,C1,C2,T5) values('Fee Coll','" & Dated & "','" & Replace(Narration, "'", "''") & "','" & DrAmount & "','" & CrAmount & "','" & TransactionMode & "')"
                getSQLResultReports(strQuery, False)
            Next
            ''''''''''''Receipt'''''''''''''''
            mytable = getSQLResultReports("Select Sum(C1),Sum(C2) from tblReports", False)
            Var1 = Format(CDec(Val(mytable.Rows(0).Item(0).ToString)), "0.00")
            Var2 = Format(CDec(Val(mytable.Rows(0).Item(1).ToString)), "0.00")
            Var3 = Format(CDec(Val(Var2) - Val(Var1)), "0.00")
            Var1 = " (Total Debit Rs. " & Var1 & "   Credit Rs. " & Var2 & "   Cr-Dr Rs. " & Var3 & " )"
            getSQLResultReports("Update tblCompany set FF1='" & Var1 & "'", False)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub fillgrid()
        Try
            ' Columns are renamed for display and sorted the same way as Print's query, so the
            ' grid and the printout list rows in the same order.
            strQuery = "Select T5 as [Mode],T1 as [RefNo],D1 as [Dated],T3 as [Narration], C1 as [Debit],C2 as [Credit] from tblReports order by T5,T1,T6,T3"
            Dim dtGrid As DataTable = getSQLResultReports(strQuery, False)
            gridRegister.DataSource = dtGrid
            ' One width per selected column, in select order.
            Dim ColWidth() As Integer = {80, 85, 80, 350, 75, 75}
            SetGridColWidth(dtGrid, gridRegister, ColWidth, "Rohan")
            gridRegister.ReadOnly = True
            gridRegister.Visible = True
            ' Runs after binding so the labels total the rows just shown.
            Total()
            LnkPayableAmount.Visible = True
            LnkPaidAmount.Visible = True
            LnkBalance.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Total()
        Try
            '''''''''''''''''Gross Balance''''''''''''''''''''
            mytable = getSQLResultReports("select Sum(C1),Sum(C2) from tblReports ", False)
            LnkPayableAmount.Text = Format(CDec(Val(mytable.Rows(0).Item(0).ToString)), "0.00")
            LnkPaidAmount.Text = Format(CDec(Val(mytable.Rows(0).Item(1).ToString)), "0.00")
            LnkBalance.Text = Format(CDec(Val(LnkPayableAmount.Text) - Val(LnkPaidAmount.Text)), "0.00")
            Dim A As String
            A = Mid(LnkBalance.Text, 1, 1)
            If A = "-" Then
                A = LnkBalance.Text
                LnkBalance.Text = Mid(A, 2, A.Length)
                LnkBalance.Text = LnkBalance.Text & "  Cr"
            Else
                LnkBalance.Text = LnkBalance.Text & "  Dr"
            End If
            LnkBalance.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Print()
    End Sub


    Private Sub Print()
        Try
            Dim cryRptDocument As New CryDaySheet001
            Dim frmReportDr As New frmReport
            Dim DsReports As DataSet
            ' This is a cross join: each report row is paired with each company row, which carries
            ' the firm details, period and FF1 caption written by Go.
            strQuery1 = "SELECT * FROM tblCompany, tblReports order by T5,T1,T6,T3"
            strQuery2 = "SELECT * FROM tblCompany"
            DsReports = New DataSet
            report1 = New OleDb.OleDbDataAdapter(strQuery1, conSoftReports)
            report1.Fill(DsReports, "QryReports")
            report1.Dispose()
            report2 = New OleDb.OleDbDataAdapter(strQuery2, conSoftReports)
            report2.Fill(DsReports, "QryCompany")
            report2.Dispose()
            DsReports.Dispose()
            ' Only the report's first table receives the dataset.
            cryRptDocument.Database.Tables(0).SetDataSource(DsReports)
            frmReportDr.CRV1.ReportSource = cryRptDocument
            frmReportDr.CRV1.RefreshReport()
            frmReportDr.Show()
            ' The viewer is shown first, then the report is sent to the printer.
            frmReportDr.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSMS.Click
        Dim FeeCollection, Expense, Income, Newsubject As String

        ' Unlike fill, the queries below embed the pickers' Value, so the dates use the default
        ' date-to-string conversion.
        Newsubject = "Transaction from " & DtpDate1.Text & " to " & dtpDate2.Text & " "
        mytable = getSQLResult("Select FMobileNo2 from tblCompany", False)
        ' With no company row, SMSMobileNo keeps whatever value it already held.
        If mytable.Rows.Count > 0 Then
            SMSMobileNo = mytable.Rows(0).Item(0).ToString
        End If
        SMSAllNumbers = True
        If SMSMobileNo = "" Then
            MsgBox("Mobile No is not available")
            Exit Sub
        End If
        mytable = getSQLResult("Select Sum(Paid) from tblFeeCollection where Dated >= # " & DtpDate1.Value & " #  and Dated <= # " & dtpDate2.Value & " # ", False)
        FeeCollection = "Fee Collect Rs. " & Format(CDec(Val(mytable.Rows(0).Item(0).ToString)), "0.00")

        ' Expense and income sum cash-book debits and credits across all modes, since there is no
        ' Mode filter.
        mytable = getSQLResult("Select Sum(Debit) from tblCashBook where Dated >= # " & DtpDate1.Value & " #  and Dated <= # " & dtpDate2.Value & " # ", False)
        Expense = "Expense Rs. " & Format(CDec(Val(mytable.Rows(0).Item(0).ToString)), "0.00")

        mytable = getSQLResult("Select Sum(Credit) from tblCashBook where Dated >= # " & DtpDate1.Value & " #  and Dated <= # " & dtpDate2.Value & " # ", False)
        Income = "Income Rs. " & Format(CDec(Val(mytable.Rows(0).Item(0).ToString)), "0.00")
        SMSMessage = Newsubject & vbCrLf & vbCrLf & FeeCollection & vbCrLf & Expense & vbCrLf & Income
        ' A message is sent only when SMSFacility is "True", the network is available and SMSURL
        ' is non-empty after SMSAuthentication. An empty URL ends silently.
        If SMSFacility = "True" Then
            SMSPages = "Information"
            SMSAuthentication()
            If My.Computer.Network.IsAvailable = True Then
                If SMSURL <> "" Then
                    SendSMS()
                    MsgBox("SMS send successfully")
                End If
            Else
                MsgBox("Internet is not connected.")
            End If
        Else
            MsgBox("SMS facility not available")
        End If
    End Sub

    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        ' The list drops open on every focus, including the Focus call at the end of load.
        cboClass.DroppedDown = True
    End Sub
End Class
End Namespace

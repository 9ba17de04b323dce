' Validates and prices one month's fee payment for the admission number and class on the form,
' reading and writing shared form fields rather than taking parameters or returning a value. The
' selected month is first checked against tblFeeStatus: it is refused if already paid, or if any
' earlier month of the April-to-March year is still marked 'Dues'. After MonthAllow runs, the
' per-head amounts for the class are loaded from tblFeeStructure into Head01 to Head30 and then
' adjusted in a fixed order: transport, hostel, miscellaneous dues, and finally the general rebate
' on Head01. FeeCalculation and Total then run on the adjusted values, and flagExit reports
' whether the checks refused the month.
Namespace Valrador
Partial Public Class frmFeeCollection
    Inherits System.Windows.Forms.Form

#Region " Fee Collection Monthly Fee - Calculation & Other programs related to monthly payment of Fee "

#Region " MonthlyFee "

    ''' <summary>
    ''' Runs top to bottom with early Exit Sub at every refusal, so nothing past the month checks
    ''' runs unless they all pass. The order matters: Head values are first overwritten from the fee
    ''' structure, then adjusted step by step. FeeCalculation and Total therefore only ever see the
    ''' final adjusted values. Each database lookup builds SQL text directly, doubling single quotes
    ''' in the values it inserts so they stay inside their quoted literals.
    ''' </summary>
    Private Sub MonthlyFee()


        ' Area and Rebate are local and hold raw text from tblAdmission. RebateHostel and
        ' RebateTransport, filled from the same row further down, are form fields, so their values
        ' outlive this call.
        Dim Area As String
        Dim Rebate As String
        ' An empty month in either combo box makes the method return silently, with no message and
        ' no change to flagExit. cboM2 is only tested for emptiness here and is not read anywhere
        ' else in this method.
        If cboM1.Text = "" Then Exit Sub
        If cboM2.Text = "" Then Exit Sub
        ' The missing-field exits here and below show a message but leave flagExit as it was. Only
        ' the paid/dues refusals set it to True.
        If txtAdmNo.Text = "" Then
            MsgBox("Please enter Admission No.")
            txtAdmNo.Focus()
            Exit Sub
        End If
        ' Focus goes back to the admission number rather than the class box. The class appears to
        ' come from the admission lookup rather than from typing.
        If txtClass.Text = "" Then
            MsgBox("Class of this Candidate is not available.")
            txtAdmNo.Focus()
            Exit Sub
        End If

        ' The month text is joined into the column name, so cboM1 must hold a suffix that matches
        ' a column. For example, "Apr" gives PaidApr. Any other text yields a query against a
        ' column that does not exist.
        Dim PaidQuery As String
        PaidQuery = ("select count(Paid" & cboM1.Text & ") from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and Paid" & cboM1.Text & "=" & "'Paid' ")
        ' A true result from isidexist means the month is already marked 'Paid', so collection is
        ' refused.
        If isidexist(PaidQuery) Then
            MsgBox("Payment of month has been already received.")
            cboM1.Focus()
            ' flagExit is set to True on each refusal from the status checks and reset to False
            ' only after a complete calculation further down. Callers can use it to tell a refused
            ' month from a priced one.
            flagExit = True
            Exit Sub
        End If

        ' Mon1 is a form field, not a local, so the selected month stays available to other
        ' methods after this one returns.
        Mon1 = cboM1.Text
        ' The year runs April to March. Each branch checks every earlier month from April on,
        ' stopping at the first one still marked 'Dues'. "Apr" has no branch because nothing comes
        ' before it. Any text not listed here also skips these checks. Only the value 'Dues' blocks;
        ' any other value in an earlier Paid column lets the selected month through.
        If Mon1 = "May" Then
            ' For example, if Mon1 is "May" and PaidApr for this admission number is 'Dues',
            ' isidexist reports a match. The message names April, focus returns to the month box,
            ' and the payment stops before any fee is loaded.
            If isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidApr=" & "'Dues' ") Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
        ElseIf Mon1 = "Jun" Then
            ' Each later branch repeats the previous branch's checks in the same order and adds
            ' the month just before it. As a result, the earliest unpaid month is the one
            ' reported.
            If isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidApr=" & "'Dues' ") Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidMay=" & "'Dues' ") Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
        ElseIf Mon1 = "Jul" Then
            ' For "Jul" there are three checks, April, May and June, and only the first month
            ' still in 'Dues' is reported.
            If isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidApr=" & "'Dues' ") Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidMay=" & "'Dues' ") Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJun=" & "'Dues' ") Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
        ElseIf Mon1 = "Aug" Then
            If isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidApr=" & "'Dues' ") Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidMay=" & "'Dues' ") Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJun=" & "'Dues' ") Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJul=" & "'Dues' ") Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
        ElseIf Mon1 = "Sep" Then
            If isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidApr=" & "'Dues' ") Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidMay=" & "'Dues' ") Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJun=" & "'Dues' ") Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJul=" & "'Dues' ") Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidAug=" & "'Dues' ") Then
                MsgBox("Payment of Aug is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
        ElseIf Mon1 = "Oct" Then
            ' October requires April through September to be clear, checked in that order, six
            ' queries in the worst case.
            If isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidApr=" & "'Dues' ") Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidMay=" & "'Dues' ") Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJun=" & "'Dues' ") Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJul=" & "'Dues' ") Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidAug=" & "'Dues' ") Then
                MsgBox("Payment of Aug is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidSep) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidSep=" & "'Dues' ") Then
                MsgBox("Payment of Sep is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
        ElseIf Mon1 = "Nov" Then
            If isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidApr=" & "'Dues' ") Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidMay=" & "'Dues' ") Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJun=" & "'Dues' ") Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJul=" & "'Dues' ") Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidAug=" & "'Dues' ") Then
                MsgBox("Payment of Aug is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidSep) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidSep=" & "'Dues' ") Then
                MsgBox("Payment of Sep is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidOct) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidOct=" & "'Dues' ") Then
                MsgBox("Payment of Oct is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
        ElseIf Mon1 = "Dec" Then
            If isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidApr=" & "'Dues' ") Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidMay=" & "'Dues' ") Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJun=" & "'Dues' ") Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJul=" & "'Dues' ") Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidAug=" & "'Dues' ") Then
                MsgBox("Payment of Aug is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidSep) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidSep=" & "'Dues' ") Then
                MsgBox("Payment of Sep is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidOct) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidOct=" & "'Dues' ") Then
                MsgBox("Payment of Oct is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidNov) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidNov=" & "'Dues' ") Then
                MsgBox("Payment of Nov is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
        ElseIf Mon1 = "Jan" Then
            If isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidApr=" & "'Dues' ") Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidMay=" & "'Dues' ") Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJun=" & "'Dues' ") Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJul=" & "'Dues' ") Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidAug=" & "'Dues' ") Then
                MsgBox("Payment of Aug is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidSep) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidSep=" & "'Dues' ") Then
                MsgBox("Payment of Sep is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidOct) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidOct=" & "'Dues' ") Then
                MsgBox("Payment of Oct is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidNov) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidNov=" & "'Dues' ") Then
                MsgBox("Payment of Nov is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidDec) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidDec=" & "'Dues' ") Then
                MsgBox("Payment of Dec is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
        ElseIf Mon1 = "Feb" Then
            If isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidApr=" & "'Dues' ") Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidMay=" & "'Dues' ") Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJun=" & "'Dues' ") Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJul=" & "'Dues' ") Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidAug=" & "'Dues' ") Then
                MsgBox("Payment of Aug is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidSep) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidSep=" & "'Dues' ") Then
                MsgBox("Payment of Sep is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidOct) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidOct=" & "'Dues' ") Then
                MsgBox("Payment of Oct is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidNov) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidNov=" & "'Dues' ") Then
                MsgBox("Payment of Nov is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidDec) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidDec=" & "'Dues' ") Then
                MsgBox("Payment of Dec is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJan) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJan=" & "'Dues' ") Then
                MsgBox("Payment of Jan is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
        ElseIf Mon1 = "Mar" Then
            ' March is the last month of the year and makes the most queries: eleven, April
            ' through February. Every check costs a database round trip, so a March payment with
            ' nothing due runs eleven counts before pricing.
            If isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidApr=" & "'Dues' ") Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidMay=" & "'Dues' ") Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJun=" & "'Dues' ") Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJul=" & "'Dues' ") Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidAug=" & "'Dues' ") Then
                MsgBox("Payment of Aug is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidSep) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidSep=" & "'Dues' ") Then
                MsgBox("Payment of Sep is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidOct) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidOct=" & "'Dues' ") Then
                MsgBox("Payment of Oct is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidNov) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidNov=" & "'Dues' ") Then
                MsgBox("Payment of Nov is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidDec) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidDec=" & "'Dues' ") Then
                MsgBox("Payment of Dec is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidJan) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidJan=" & "'Dues' ") Then
                MsgBox("Payment of Jan is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If isidexist("select count(PaidFeb) from tblFeeStatus where  AdmNo = '" & Replace(txtAdmNo.Text, "'", "''") & "' " & " and PaidFeb=" & "'Dues' ") Then
                MsgBox("Payment of Feb is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
        End If
        ' MonthAllow is called only after the selected month has passed every status check and
        ' before any fee figures are loaded. It runs even if the fee-structure lookup below then
        ' finds nothing.
        MonthAllow()

        ' AdmissionStatus chooses which fee-structure row to use. Exactly "Old Admission" reads
        ' the 'Current Session' row; any other value, including empty, reads the 'New Session'
        ' row. The same choice later picks column C1 or C2 for transport.
        If AdmissionStatus = "Old Admission" Then
            mytable1 = getSQLResult("select Head01,Head02,Head03,Head04,Head05,Head06,Head07,Head08,Head09,Head10,Head11,Head12,Head13,Head14,Head15,Head16,Head17,Head18,Head19,Head20,Head21,Head22,Head23,Head24,Head25,Head26,Head27,Head28,Head29,Head30 from tblFeeStructure where Class='" & Replace(txtClass.Text, "'", "''") & "' and Session1='Current Session' ", False)
        Else
            mytable1 = getSQLResult("select Head01,Head02,Head03,Head04,Head05,Head06,Head07,Head08,Head09,Head10,Head11,Head12,Head13,Head14,Head15,Head16,Head17,Head18,Head19,Head20,Head21,Head22,Head23,Head24,Head25,Head26,Head27,Head28,Head29,Head30 from tblFeeStructure where Class='" & Replace(txtClass.Text, "'", "''") & "' and Session1='New Session' ", False)
        End If
        ' With no fee-structure row for the class, the method shows a message and skips the rest.
        ' Head01 to Head30 then keep whatever values they held from before this call.
        If mytable1.Rows.Count > 0 Then
            ' Only the first returned row is used. The thirty head values are copied by position,
            ' so the column order in the select must stay Head01 to Head30. A database null
            ' becomes an empty string here, which Val later reads as 0.
            Head01 = mytable1.Rows(0).Item(0).ToString
            Head02 = mytable1.Rows(0).Item(1).ToString
            Head03 = mytable1.Rows(0).Item(2).ToString
            Head04 = mytable1.Rows(0).Item(3).ToString
            Head05 = mytable1.Rows(0).Item(4).ToString
            Head06 = mytable1.Rows(0).Item(5).ToString
            Head07 = mytable1.Rows(0).Item(6).ToString
            Head08 = mytable1.Rows(0).Item(7).ToString
            Head09 = mytable1.Rows(0).Item(8).ToString
            Head10 = mytable1.Rows(0).Item(9).ToString
            Head11 = mytable1.Rows(0).Item(10).ToString
            Head12 = mytable1.Rows(0).Item(11).ToString
            Head13 = mytable1.Rows(0).Item(12).ToString
            Head14 = mytable1.Rows(0).Item(13).ToString
            Head15 = mytable1.Rows(0).Item(14).ToString
            Head16 = mytable1.Rows(0).Item(15).ToString
            Head17 = mytable1.Rows(0).Item(16).ToString
            Head18 = mytable1.Rows(0).Item(17).ToString
            Head19 = mytable1.Rows(0).Item(18).ToString
            Head20 = mytable1.Rows(0).Item(19).ToString
            Head21 = mytable1.Rows(0).Item(20).ToString
            Head22 = mytable1.Rows(0).Item(21).ToString
            Head23 = mytable1.Rows(0).Item(22).ToString
            Head24 = mytable1.Rows(0).Item(23).ToString
            Head25 = mytable1.Rows(0).Item(24).ToString
            Head26 = mytable1.Rows(0).Item(25).ToString
            Head27 = mytable1.Rows(0).Item(26).ToString
            Head28 = mytable1.Rows(0).Item(27).ToString
            Head29 = mytable1.Rows(0).Item(28).ToString
            Head30 = mytable1.Rows(0).Item(29).ToString

            ' mytable1 is reused for the admission lookup after the fee-structure values have been
            ' copied out, so the earlier table is no longer needed. Row 0 is read without a count
            ' check, so an admission record for this number is expected to exist.
            mytable1 = getSQLResult("select Rebate,Area,RebateHostel,RebateTransport from tblAdmission where AdmNo='" & Replace(txtAdmNo.Text, "'", "''") & "' ", False)

            ' All four values stay as text. Each is converted with Val only where it is
            ' subtracted, so empty or non-numeric text counts as 0.
            Rebate = mytable1.Rows(0).Item(0).ToString
            Area = mytable1.Rows(0).Item(1).ToString
            RebateHostel = mytable1.Rows(0).Item(2).ToString
            RebateTransport = mytable1.Rows(0).Item(3).ToString

            ' Head03 is overwritten on every path through this block, so any Head03 amount from
            ' the fee structure is discarded. It becomes either the area's transport charge less
            ' RebateTransport, or "0.00" when there is no area or no matching entry in
            ' tblGeneralMaster.
            If Area <> "" Then
                ' Old admissions take the area charge from column C1 and all others from C2,
                ' following the same AdmissionStatus test used for the session choice above.
                If AdmissionStatus = "Old Admission" Then
                    mytable1 = getSQLResult("select C1 from tblGeneralMaster where Name='" & Replace(Area, "'", "''") & "' ", False)
                    If mytable1.Rows.Count > 0 Then
                        ' For example, C1 = "800" and RebateTransport = "100" give Head03 = 800 -
                        ' 100 = 700. Nothing stops the result going below zero if the rebate
                        ' exceeds the charge.
                        Head03 = (Val(mytable1.Rows(0).Item(0).ToString) - Val(RebateTransport))
                    Else
                        ' An area name with no entry in tblGeneralMaster is treated the same as
                        ' having no area: no transport charge.
                        Head03 = "0.00"
                    End If
                Else
                    mytable1 = getSQLResult("select C2 from tblGeneralMaster where Name='" & Replace(Area, "'", "''") & "' ", False)
                    If mytable1.Rows.Count > 0 Then
                        Head03 = (Val(mytable1.Rows(0).Item(0).ToString) - Val(RebateTransport))
                    Else
                        Head03 = "0.00"
                    End If
                End If
            Else
                Head03 = "0.00"
            End If

            ' HostelHead names the one head that carries the hostel charge. Only Head01 to Head15
            ' are matched, so a setting of Head16 or higher falls through with no hostel
            ' adjustment. If it names Head03, the rebate reduces the transport amount just
            ' computed, because this step runs after the transport block.
            If HostelHead <> "" And HostelHead <> "None" Then
                If HostelHead = "Head01" Then
                    ' For example, Head01 = "5000" and RebateHostel = "500" give 4500. Head01 is
                    ' reduced again further down by the general rebate.
                    Head01 = Val(Head01) - Val(RebateHostel)
                    ' A HostelFacility of "No" zeroes the hostel head after the rebate, so the
                    ' rebate has no effect then. Any other value, including empty, keeps the
                    ' reduced amount.
                    If HostelFacility = "No" Then
                        Head01 = "0.00"
                    End If
                ElseIf HostelHead = "Head02" Then
                    Head02 = Val(Head02) - Val(RebateHostel)
                    If HostelFacility = "No" Then
                        Head02 = "0.00"
                    End If
                ElseIf HostelHead = "Head03" Then
                    Head03 = Val(Head03) - Val(RebateHostel)
                    If HostelFacility = "No" Then
                        Head03 = "0.00"
                    End If
                ElseIf HostelHead = "Head04" Then
                    Head04 = Val(Head04) - Val(RebateHostel)
                    If HostelFacility = "No" Then
                        Head04 = "0.00"
                    End If
                ElseIf HostelHead = "Head05" Then
                    Head05 = Val(Head05) - Val(RebateHostel)
                    If HostelFacility = "No" Then
                        Head05 = "0.00"
                    End If
                ElseIf HostelHead = "Head06" Then
                    Head06 = Val(Head06) - Val(RebateHostel)
                    If HostelFacility = "No" Then
                        Head06 = "0.00"
                    End If
                ElseIf HostelHead = "Head07" Then
                    Head07 = Val(Head07) - Val(RebateHostel)
                    If HostelFacility = "No" Then
                        Head07 = "0.00"
                    End If
                ElseIf HostelHead = "Head08" Then
                    Head08 = Val(Head08) - Val(RebateHostel)
                    If HostelFacility = "No" Then
                        Head08 = "0.00"
                    End If
                ElseIf HostelHead = "Head09" Then
                    Head09 = Val(Head09) - Val(RebateHostel)
                    If HostelFacility = "No" Then
                        Head09 = "0.00"
                    End If
                ElseIf HostelHead = "Head10" Then
                    Head10 = Val(Head10) - Val(RebateHostel)
                    If HostelFacility = "No" Then
                        Head10 = "0.00"
                    End If
                ElseIf HostelHead = "Head11" Then
                    Head11 = Val(Head11) - Val(RebateHostel)
                    If HostelFacility = "No" Then
                        Head11 = "0.00"
                    End If
                ElseIf HostelHead = "Head12" Then
                    Head12 = Val(Head12) - Val(RebateHostel)
                    If HostelFacility = "No" Then
                        Head12 = "0.00"
                    End If
                ElseIf HostelHead = "Head13" Then
                    Head13 = Val(Head13) - Val(RebateHostel)
                    If HostelFacility = "No" Then
                        Head13 = "0.00"
                    End If
                ElseIf HostelHead = "Head14" Then
                    Head14 = Val(Head14) - Val(RebateHostel)
                    If HostelFacility = "No" Then
                        Head14 = "0.00"
                    End If
                ElseIf HostelHead = "Head15" Then
                    Head15 = Val(Head15) - Val(RebateHostel)
                    If HostelFacility = "No" Then
                        Head15 = "0.00"
                    End If
                End If
            End If


            ' FeeDuesMiscHead routes the text of txtFeeMiscDues into one head, and only Head01 to
            ' Head15 are recognised. FeeDuesMiscAuto is compared as the text "True". When it
            ' matches, the dues go straight into that head's text box and the Head variable is
            ' left as it is. Otherwise, the Head variable is replaced by the dues text, dropping
            ' the fee-structure amount and any hostel or transport adjustment made to that head
            ' above.
            If FeeDuesMiscHead <> "" And FeeDuesMiscHead <> "None" Then
                If FeeDuesMiscHead = "Head01" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead01.Text = Me.txtFeeMiscDues.Text
                    Else
                        ' Assigning rather than adding means, for example, Head01 = "4500" and
                        ' dues of "300" leave Head01 = "300".
                        Head01 = Me.txtFeeMiscDues.Text
                    End If
                ElseIf FeeDuesMiscHead = "Head02" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead02.Text = Me.txtFeeMiscDues.Text
                    Else
                        Head02 = Me.txtFeeMiscDues.Text
                    End If
                ElseIf FeeDuesMiscHead = "Head03" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead03.Text = Me.txtFeeMiscDues.Text
                    Else
                        Head03 = Me.txtFeeMiscDues.Text
                    End If
                ElseIf FeeDuesMiscHead = "Head04" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead04.Text = Me.txtFeeMiscDues.Text
                    Else
                        Head04 = Me.txtFeeMiscDues.Text
                    End If
                ElseIf FeeDuesMiscHead = "Head05" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead05.Text = txtFeeMiscDues.Text
                    Else
                        Head05 = Me.txtFeeMiscDues.Text
                    End If
                ElseIf FeeDuesMiscHead = "Head06" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead06.Text = Me.txtFeeMiscDues.Text
                    Else
                        Head06 = Me.txtFeeMiscDues.Text
                    End If
                ElseIf FeeDuesMiscHead = "Head07" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead07.Text = Me.txtFeeMiscDues.Text
                    Else
                        Head07 = Me.txtFeeMiscDues.Text
                    End If
                ElseIf FeeDuesMiscHead = "Head08" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead08.Text = Me.txtFeeMiscDues.Text
                    Else
                        Head08 = Me.txtFeeMiscDues.Text
                    End If
                ElseIf FeeDuesMiscHead = "Head09" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead09.Text = Me.txtFeeMiscDues.Text
                    Else
                        Head09 = Me.txtFeeMiscDues.Text
                    End If
                ElseIf FeeDuesMiscHead = "Head10" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead10.Text = Me.txtFeeMiscDues.Text
                    Else
                        Head10 = Me.txtFeeMiscDues.Text
                    End If
                ElseIf FeeDuesMiscHead = "Head11" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead11.Text = Me.txtFeeMiscDues.Text
                    Else
                        Head11 = Me.txtFeeMiscDues.Text
                    End If
                ElseIf FeeDuesMiscHead = "Head12" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead12.Text = Me.txtFeeMiscDues.Text
                    Else
                        Head12 = Me.txtFeeMiscDues.Text
                    End If
                ElseIf FeeDuesMiscHead = "Head13" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead13.Text = Me.txtFeeMiscDues.Text
                    Else
                        Head13 = Me.txtFeeMiscDues.Text
                    End If
                ElseIf FeeDuesMiscHead = "Head14" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead14.Text = Me.txtFeeMiscDues.Text
                    Else
                        Head14 = Me.txtFeeMiscDues.Text
                    End If
                ElseIf FeeDuesMiscHead = "Head15" Then
                    If FeeDuesMiscAuto = "True" Then
                        txtHead15.Text = Me.txtFeeMiscDues.Text
                    Else
                        Head15 = Me.txtFeeMiscDues.Text
                    End If
                End If
            End If

            ' The general rebate is applied last and only to Head01. Whatever Head01 holds at this
            ' point is reduced, including an amount already reduced by the hostel rebate, or dues
            ' text placed there above. For example, "1200" with Rebate "200" becomes 1000.
            Head01 = (Val(Head01) - Val(Rebate))

            ' FeeCalculation runs before Total, and both only see the Head values after every
            ' adjustment above.
            FeeCalculation()
            Total()

            ' flagExit is cleared only here, after a full calculation. The missing-structure
            ' branch below leaves it unchanged.
            flagExit = False
        Else
            ' Shown when the class has no fee-structure row for the chosen session. No amounts are
            ' recalculated in that case.
            MsgBox("Fee structure is not available for class - " & txtClass.Text)
        End If

    End Sub

#End Region

#End Region 'Fee Collection End

End Class
End Namespace

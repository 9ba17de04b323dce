Namespace Valrador
Partial Public Class frmFeeCollection
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds the first month, in April-to-March order, whose fee-status column holds 'Dues' for the
    ''' admission number in txtAdmNo, and writes that month's short name into both cboM1 and cboM2.
    ''' Each branch passes a count query to isidexist, and the first one that returns True sets the
    ''' boxes and exits, so later months are never queried. If no month is due, both boxes keep
    ''' whatever text they already had.
    ''' </summary>
    Private Sub MonthStatus()
        ' Doubling single quotes stops a value such as 12'A from closing the SQL string literal
        ' early; it becomes 12''A inside the quoted query text.
        Dim admNo As String = txtAdmNo.Text.Replace("'", "''")
        ' Branch order alone decides the result when several months are due: April wins over every
        ' later month.
        If isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & admNo & "'  and PaidApr='Dues' ") = True Then
            cboM1.Text = "Apr"
            cboM2.Text = "Apr"
            Exit Sub

        ElseIf isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & admNo & "'  and PaidMay='Dues' ") = True Then
            cboM1.Text = "May"
            cboM2.Text = "May"
            Exit Sub
        ElseIf isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & admNo & "'  and PaidJun='Dues' ") = True Then
            cboM1.Text = "Jun"
            cboM2.Text = "Jun"
            Exit Sub
        ElseIf isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & admNo & "'  and PaidJul='Dues' ") = True Then
            cboM1.Text = "Jul"
            cboM2.Text = "Jul"
            Exit Sub
        ElseIf isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & admNo & "'  and PaidAug='Dues' ") = True Then
            cboM1.Text = "Aug"
            cboM2.Text = "Aug"
            Exit Sub
        ElseIf isidexist("select count(PaidSep) from tblFeeStatus where  AdmNo = '" & admNo & "'  and PaidSep='Dues' ") = True Then
            cboM1.Text = "Sep"
            cboM2.Text = "Sep"
            Exit Sub
        ElseIf isidexist("select count(PaidOct) from tblFeeStatus where  AdmNo = '" & admNo & "'  and PaidOct='Dues' ") = True Then
            cboM1.Text = "Oct"
            cboM2.Text = "Oct"
            Exit Sub
        ElseIf isidexist("select count(PaidNov) from tblFeeStatus where  AdmNo = '" & admNo & "'  and PaidNov='Dues' ") = True Then
            cboM1.Text = "Nov"
            cboM2.Text = "Nov"
            Exit Sub
        ElseIf isidexist("select count(PaidDec) from tblFeeStatus where  AdmNo = '" & admNo & "'  and PaidDec='Dues' ") = True Then
            cboM1.Text = "Dec"
            cboM2.Text = "Dec"
            Exit Sub
        ElseIf isidexist("select count(PaidJan) from tblFeeStatus where  AdmNo = '" & admNo & "'  and PaidJan='Dues' ") = True Then
            cboM1.Text = "Jan"
            cboM2.Text = "Jan"
            Exit Sub
        ElseIf isidexist("select count(PaidFeb) from tblFeeStatus where  AdmNo = '" & admNo & "'  and PaidFeb='Dues' ") = True Then
            cboM1.Text = "Feb"
            cboM2.Text = "Feb"
            Exit Sub
        ElseIf isidexist("select count(PaidMar) from tblFeeStatus where  AdmNo = '" & admNo & "'  and PaidMar='Dues' ") = True Then
            cboM1.Text = "Mar"
            cboM2.Text = "Mar"
            Exit Sub
        End If

    End Sub

End Class
End Namespace

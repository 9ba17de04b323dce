' Works out a student's outstanding balance for one configurable fee head and shows it in
' txtFeeMiscDues. It totals the student's dues from tblFeeDues, totals what was collected under
' the chosen head's column in tblFeeCollection, and formats the difference. The chosen head comes
' from FeeDuesMiscHead. Results pass through the shared fields mytable, Var1 and Var2, so each
' query overwrites what an earlier one left there.
Namespace Valrador
Partial Public Class frmFeeCollection
    Inherits System.Windows.Forms.Form

    Private Sub FeeDuesMisc()
        ' When no head is set, either blank or "None", all work is skipped and txtFeeMiscDues
        ' keeps its current text.
        If (FeeDuesMiscHead <> "" And FeeDuesMiscHead <> "None") Then
            ' Doubling single quotes stops an admission number such as O'Neil from ending the SQL
            ' string literal early, since it becomes O''Neil.
            Dim admNo As String = txtAdmNo.Text.Replace("'", "''")
            mytable = getSQLResult("Select Sum(Amount) from tblFeeDues where AdmNo='" & admNo & "'", False)
            ' An aggregate Sum query returns one row with one column, so Rows(0).Item(0) is read
            ' directly. The total is kept as text for Val to parse below.
            Var1 = mytable.Rows(0).Item(0).ToString()

            ' Each HeadNN value selects the matching FHeadNN column, from Head01 through Head15.
            ' If the head matches none of them, Var2 is not assigned in this call and keeps
            ' whatever value it already held.
            If (FeeDuesMiscHead = "Head01") Then
                mytable = getSQLResult("Select Sum(FHead01) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            If (FeeDuesMiscHead = "Head02") Then
                mytable = getSQLResult("Select Sum(FHead02) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            If (FeeDuesMiscHead = "Head03") Then
                mytable = getSQLResult("Select Sum(FHead03) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            If (FeeDuesMiscHead = "Head04") Then
                mytable = getSQLResult("Select Sum(FHead04) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            If (FeeDuesMiscHead = "Head05") Then
                mytable = getSQLResult("Select Sum(FHead05) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            If (FeeDuesMiscHead = "Head06") Then
                mytable = getSQLResult("Select Sum(FHead06) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            If (FeeDuesMiscHead = "Head07") Then
                mytable = getSQLResult("Select Sum(FHead07) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            If (FeeDuesMiscHead = "Head08") Then
                mytable = getSQLResult("Select Sum(FHead08) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            If (FeeDuesMiscHead = "Head09") Then
                mytable = getSQLResult("Select Sum(FHead09) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            If (FeeDuesMiscHead = "Head10") Then
                mytable = getSQLResult("Select Sum(FHead10) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            If (FeeDuesMiscHead = "Head11") Then
                mytable = getSQLResult("Select Sum(FHead11) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            If (FeeDuesMiscHead = "Head12") Then
                mytable = getSQLResult("Select Sum(FHead12) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            If (FeeDuesMiscHead = "Head13") Then
                mytable = getSQLResult("Select Sum(FHead13) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            If (FeeDuesMiscHead = "Head14") Then
                mytable = getSQLResult("Select Sum(FHead14) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            If (FeeDuesMiscHead = "Head15") Then
                mytable = getSQLResult("Select Sum(FHead15) from tblFeeCollection where AdmNo='" & admNo & "'", False)
                Var2 = mytable.Rows(0).Item(0).ToString()
            End If
            ' Val turns the two text totals into numbers before subtracting. For example, dues of
            ' 1500 and collections of 1200.5 give 299.5, shown as "299.50". A negative result
            ' means more was collected under this head than the student's total dues.
            txtFeeMiscDues.Text = Format(CDec(Val(Var1) - Val(Var2)), "0.00")
        End If
    End Sub

End Class
End Namespace

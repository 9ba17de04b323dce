' Builds the totals for a fee notice from form-level string fields. TotalPreviousAndMisc queries
' the fee tables for one AdmNo. It turns earlier balances into BackPay and puts the outstanding
' misc dues into the single head that FeeDuesMiscHead names. TotalNew normalizes FHead01 to
' FHead30 and BackPay to two-decimal strings, sums them into Total and PayAmount, then
' proper-cases InWords after NumToWord runs. Both methods share these fields, so TotalNew picks up
' whatever TotalPreviousAndMisc left behind when they are called in that order.
Namespace Valrador
Partial Public Class frmFeeNotice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field is treated as text. An empty string becomes "0.00", and anything else goes
    ''' through CDec and is reformatted, so "1200" becomes "1200.00" and "50.5" becomes "50.50". A
    ''' non-numeric value such as "abc" makes CDec throw here, before any total is built.
    ''' </summary>
    Private Sub TotalNew()
        If FHead01 = "" Then
            FHead01 = "0.00"
        Else
            FHead01 = Format(CDec(FHead01), "0.00")
        End If
        If FHead02 = "" Then
            FHead02 = "0.00"
        Else
            FHead02 = Format(CDec(FHead02), "0.00")
        End If
        If FHead03 = "" Then
            FHead03 = "0.00"
        Else
            FHead03 = Format(CDec(FHead03), "0.00")
        End If
        If FHead04 = "" Then
            FHead04 = "0.00"
        Else
            FHead04 = Format(CDec(FHead04), "0.00")
        End If
        If FHead05 = "" Then
            FHead05 = "0.00"
        Else
            FHead05 = Format(CDec(FHead05), "0.00")
        End If
        If FHead06 = "" Then
            FHead06 = "0.00"
        Else
            FHead06 = Format(CDec(FHead06), "0.00")
        End If
        If FHead07 = "" Then
            FHead07 = "0.00"
        Else
            FHead07 = Format(CDec(FHead07), "0.00")
        End If
        If FHead08 = "" Then
            FHead08 = "0.00"
        Else
            FHead08 = Format(CDec(FHead08), "0.00")
        End If
        If FHead09 = "" Then
            FHead09 = "0.00"
        Else
            FHead09 = Format(CDec(FHead09), "0.00")
        End If
        If FHead10 = "" Then
            FHead10 = "0.00"
        Else
            FHead10 = Format(CDec(FHead10), "0.00")
        End If
        If FHead11 = "" Then
            FHead11 = "0.00"
        Else
            FHead11 = Format(CDec(FHead11), "0.00")
        End If
        If FHead12 = "" Then
            FHead12 = "0.00"
        Else
            FHead12 = Format(CDec(FHead12), "0.00")
        End If
        If FHead13 = "" Then
            FHead13 = "0.00"
        Else
            FHead13 = Format(CDec(FHead13), "0.00")
        End If

        If FHead14 = "" Then
            FHead14 = "0.00"
        Else
            FHead14 = Format(CDec(FHead14), "0.00")
        End If

        If FHead15 = "" Then
            FHead15 = "0.00"
        Else
            FHead15 = Format(CDec(FHead15), "0.00")
        End If
        If FHead16 = "" Then
            FHead16 = "0.00"
        Else
            FHead16 = Format(CDec(FHead16), "0.00")
        End If
        If FHead17 = "" Then
            FHead17 = "0.00"
        Else
            FHead17 = Format(CDec(FHead17), "0.00")
        End If
        If FHead18 = "" Then
            FHead18 = "0.00"
        Else
            FHead18 = Format(CDec(FHead18), "0.00")
        End If
        If FHead19 = "" Then
            FHead19 = "0.00"
        Else
            FHead19 = Format(CDec(FHead19), "0.00")
        End If
        If FHead20 = "" Then
            FHead20 = "0.00"
        Else
            FHead20 = Format(CDec(FHead20), "0.00")
        End If
        If FHead21 = "" Then
            FHead21 = "0.00"
        Else
            FHead21 = Format(CDec(FHead21), "0.00")
        End If
        If FHead22 = "" Then
            FHead22 = "0.00"
        Else
            FHead22 = Format(CDec(FHead22), "0.00")
        End If
        If FHead23 = "" Then
            FHead23 = "0.00"
        Else
            FHead23 = Format(CDec(FHead23), "0.00")
        End If
        If FHead24 = "" Then
            FHead24 = "0.00"
        Else
            FHead24 = Format(CDec(FHead24), "0.00")
        End If
        If FHead25 = "" Then
            FHead25 = "0.00"
        Else
            FHead25 = Format(CDec(FHead25), "0.00")
        End If
        If FHead26 = "" Then
            FHead26 = "0.00"
        Else
            FHead26 = Format(CDec(FHead26), "0.00")
        End If
        If FHead27 = "" Then
            FHead27 = "0.00"
        Else
            FHead27 = Format(CDec(FHead27), "0.00")
        End If
        If FHead28 = "" Then
            FHead28 = "0.00"
        Else
            FHead28 = Format(CDec(FHead28), "0.00")
        End If
        If FHead29 = "" Then
            FHead29 = "0.00"
        Else
            FHead29 = Format(CDec(FHead29), "0.00")
        End If
        If FHead30 = "" Then
            FHead30 = "0.00"
        Else
            FHead30 = Format(CDec(FHead30), "0.00")
        End If
        ' BackPay gets the same normalization so that it can join the head amounts in the sum.
        ' TotalPreviousAndMisc leaves it as an unformatted difference.
        If BackPay = "" Then
            BackPay = "0.00"
        Else
            BackPay = Format(CDec(BackPay), "0.00")
        End If
        ' Val reads each normalized string as a number, so the heads and BackPay are added rather
        ' than concatenated, and the result is formatted back to two decimals. With FHead01
        ' "1200.00", BackPay "50.50" and every other field "0.00", Total becomes "1250.50".
        Total = Format(CDec(Val(FHead01) + Val(FHead02) + Val(FHead03) + Val(FHead04) + Val(FHead05) + Val(FHead06) + Val(FHead07) + Val(FHead08) + Val(FHead09) + Val(FHead10) + Val(FHead11) + Val(FHead12) + Val(FHead13) + Val(FHead14) + Val(FHead15) + Val(FHead16) + Val(FHead17) + Val(FHead18) + Val(FHead19) + Val(FHead20) + Val(FHead21) + Val(FHead22) + Val(FHead23) + Val(FHead24) + Val(FHead25) + Val(FHead26) + Val(FHead27) + Val(FHead28) + Val(FHead29) + Val(FHead30) + Val(BackPay)), "0.00")
        ' PayAmount takes the same two-decimal string as Total and is set before NumToWord is
        ' called.
        PayAmount = Total
        NumToWord()
        ' ProperCase capitalizes the first letter of each word in InWords and lowercases the rest;
        ' the third argument is the locale ID for the conversion.
        InWords = StrConv(InWords, VbStrConv.ProperCase, 3)
        If Total = "" Then
            Total = "0.00"
        End If
    End Sub
    ''' <summary>
    ''' Works out carried-over amounts for the AdmNo from three tables. The values it stores in
    ''' BackPay and the chosen FHead field are plain numeric results, not two-decimal strings.
    ''' </summary>
    Private Sub TotalPreviousAndMisc()
        ' Each single quote is doubled, so an AdmNo like A'12 becomes A''12 and stays inside the
        ' quoted literal in every query below.
        Dim safeAdmNo As String = Replace(AdmNo, "'", "''")
        strQuery = "select Sum(Previous) from tblFeeStatus  where AdmNo='" & safeAdmNo & "'"
        mytable = getSQLResult(strQuery, False)
        Dim PreviousSum As String
        Dim DuesSum As String
        ' An aggregate without GROUP BY always returns one row, so Rows(0) exists even when
        ' nothing matches. SUM over no rows is NULL, DBNull.ToString gives an empty string, and
        ' Val turns that into 0, so a missing record yields "0.00".
        PreviousSum = Format(CDec(Val(mytable.Rows(0)(0).ToString)), "0.00")
        ' One query returns both sums: column 0 holds Sum(Dues) and column 1 holds Sum(BackPay).
        mytable = getSQLResult("select Sum(Dues),Sum(BackPay) from tblFeeCollection  where AdmNo='" & safeAdmNo & "'", False)
        DuesSum = Format(CDec(Val(mytable.Rows(0)(0).ToString)), "0.00")
        BackPay = Format(CDec(Val(mytable.Rows(0)(1).ToString)), "0.00")
        ' BackPay is overwritten with Previous plus Dues minus the BackPay already collected. For
        ' example, 500 + 200 − 300 gives 400. The result goes negative when more was collected
        ' than owed.
        BackPay = Val(PreviousSum) + Val(DuesSum) - Val(BackPay)
        ' Var1 holds the total dues Amount as text. It is empty when no dues rows exist, which Val
        ' reads as 0 in the branch below.
        mytable = getSQLResult("Select Sum(Amount) from tblFeeDues where AdmNo='" & safeAdmNo & "'", False)
        Var1 = mytable.Rows(0)(0).ToString
        ' FeeDuesMiscHead selects at most one of Head01 to Head15. The collected sum of that
        ' column is subtracted from Var1 and stored in the matching FHead field, so dues of 1500
        ' with 1000 collected leave 500. Any other value, Head16 to Head30 included, leaves every
        ' head unchanged.
        If FeeDuesMiscHead = "Head01" Then
            mytable = getSQLResult("Select Sum(FHead01) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead01 = Val(Var1) - Val(Var2)
        End If
        If FeeDuesMiscHead = "Head02" Then
            mytable = getSQLResult("Select Sum(FHead02) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead02 = Val(Var1) - Val(Var2)
        End If
        If FeeDuesMiscHead = "Head03" Then
            mytable = getSQLResult("Select Sum(FHead03) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead03 = Val(Var1) - Val(Var2)
        End If
        If FeeDuesMiscHead = "Head04" Then
            mytable = getSQLResult("Select Sum(FHead04) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead04 = Val(Var1) - Val(Var2)
        End If
        If FeeDuesMiscHead = "Head05" Then
            mytable = getSQLResult("Select Sum(FHead05) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead05 = Val(Var1) - Val(Var2)
        End If
        If FeeDuesMiscHead = "Head06" Then
            mytable = getSQLResult("Select Sum(FHead06) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead06 = Val(Var1) - Val(Var2)
        End If
        If FeeDuesMiscHead = "Head07" Then
            mytable = getSQLResult("Select Sum(FHead07) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead07 = Val(Var1) - Val(Var2)
        End If
        If FeeDuesMiscHead = "Head08" Then
            mytable = getSQLResult("Select Sum(FHead08) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead08 = Val(Var1) - Val(Var2)
        End If
        If FeeDuesMiscHead = "Head09" Then
            mytable = getSQLResult("Select Sum(FHead09) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead09 = Val(Var1) - Val(Var2)
        End If
        If FeeDuesMiscHead = "Head10" Then
            mytable = getSQLResult("Select Sum(FHead10) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead10 = Val(Var1) - Val(Var2)
        End If
        If FeeDuesMiscHead = "Head11" Then
            mytable = getSQLResult("Select Sum(FHead11) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead11 = Val(Var1) - Val(Var2)
        End If
        If FeeDuesMiscHead = "Head12" Then
            mytable = getSQLResult("Select Sum(FHead12) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead12 = Val(Var1) - Val(Var2)
        End If
        If FeeDuesMiscHead = "Head13" Then
            mytable = getSQLResult("Select Sum(FHead13) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead13 = Val(Var1) - Val(Var2)
        End If
        If FeeDuesMiscHead = "Head14" Then
            mytable = getSQLResult("Select Sum(FHead14) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead14 = Val(Var1) - Val(Var2)
        End If
        If FeeDuesMiscHead = "Head15" Then
            mytable = getSQLResult("Select Sum(FHead15) from tblFeeCollection where AdmNo='" & safeAdmNo & "'", False)
            Var2 = mytable.Rows(0)(0).ToString
            FHead15 = Val(Var1) - Val(Var2)
        End If

    End Sub

End Class
End Namespace

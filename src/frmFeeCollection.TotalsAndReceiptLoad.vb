' Computes a fee receipt's totals from thirty fee-head boxes plus back pay, loads a saved receipt
' into the form, works out a student's carried-forward dues, and reads the M1, M2, Exa1–Exa3, Ann
' and Prev status values for a student. Both loaders run their query through an OleDbDataAdapter
' on the shared conSoft connection and use only the first row returned. loadindividual fills the
' controls, sets CheckBox1 from the stored dues and then calls Total, so the partial-payment mode
' decides whether the paid amount is kept or replaced. TotalPrevious may write into txtBackPay,
' which Total then adds into the receipt total. Results also go to form-level values such as
' PayAmount, InWords, PreviousDues, AdmissionStatus and the status fields.
Imports System.Data.OleDb
Namespace Valrador
Partial Public Class frmFeeCollection
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Rebuilds the total, paid and dues boxes from the current head values. It also leaves every
    ''' head box in two-decimal form, so callers can rely on the boxes holding formatted numbers
    ''' afterwards.
    ''' </summary>
    Private Sub Total()
        'Calculates Sum Of Fee Heads and Displayes
        'Formats Empty Strings to [0.00] Before Calculation
        If txtHead01.Text = "" Then : txtHead01.Text = "0.00" : Else : txtHead01.Text = (Format(CDec(txtHead01.Text), "0.00")) : End If
        If txtHead02.Text = "" Then : txtHead02.Text = "0.00" : Else : txtHead02.Text = (Format(CDec(txtHead02.Text), "0.00")) : End If
        If txtHead03.Text = "" Then : txtHead03.Text = "0.00" : Else : txtHead03.Text = (Format(CDec(txtHead03.Text), "0.00")) : End If
        If txtHead04.Text = "" Then : txtHead04.Text = "0.00" : Else : txtHead04.Text = (Format(CDec(txtHead04.Text), "0.00")) : End If
        If txtHead05.Text = "" Then : txtHead05.Text = "0.00" : Else : txtHead05.Text = (Format(CDec(txtHead05.Text), "0.00")) : End If
        If txtHead06.Text = "" Then : txtHead06.Text = "0.00" : Else : txtHead06.Text = (Format(CDec(txtHead06.Text), "0.00")) : End If
        If txtHead07.Text = "" Then : txtHead07.Text = "0.00" : Else : txtHead07.Text = (Format(CDec(txtHead07.Text), "0.00")) : End If
        If txtHead08.Text = "" Then : txtHead08.Text = "0.00" : Else : txtHead08.Text = (Format(CDec(txtHead08.Text), "0.00")) : End If
        If txtHead09.Text = "" Then : txtHead09.Text = "0.00" : Else : txtHead09.Text = (Format(CDec(txtHead09.Text), "0.00")) : End If
        If txtHead10.Text = "" Then : txtHead10.Text = "0.00" : Else : txtHead10.Text = (Format(CDec(txtHead10.Text), "0.00")) : End If
        If txtHead11.Text = "" Then : txtHead11.Text = "0.00" : Else : txtHead11.Text = (Format(CDec(txtHead11.Text), "0.00")) : End If
        If txtHead12.Text = "" Then : txtHead12.Text = "0.00" : Else : txtHead12.Text = (Format(CDec(txtHead12.Text), "0.00")) : End If
        If txtHead13.Text = "" Then : txtHead13.Text = "0.00" : Else : txtHead13.Text = (Format(CDec(txtHead13.Text), "0.00")) : End If
        If txtHead14.Text = "" Then : txtHead14.Text = "0.00" : Else : txtHead14.Text = (Format(CDec(txtHead14.Text), "0.00")) : End If
        If txtHead15.Text = "" Then : txtHead15.Text = "0.00" : Else : txtHead15.Text = (Format(CDec(txtHead15.Text), "0.00")) : End If
        If txtHead16.Text = "" Then : txtHead16.Text = "0.00" : Else : txtHead16.Text = (Format(CDec(txtHead16.Text), "0.00")) : End If
        If txtHead17.Text = "" Then : txtHead17.Text = "0.00" : Else : txtHead17.Text = (Format(CDec(txtHead17.Text), "0.00")) : End If
        If txtHead18.Text = "" Then : txtHead18.Text = "0.00" : Else : txtHead18.Text = (Format(CDec(txtHead18.Text), "0.00")) : End If
        If txtHead19.Text = "" Then : txtHead19.Text = "0.00" : Else : txtHead19.Text = (Format(CDec(txtHead19.Text), "0.00")) : End If
        If txtHead20.Text = "" Then : txtHead20.Text = "0.00" : Else : txtHead20.Text = (Format(CDec(txtHead20.Text), "0.00")) : End If
        If txtHead21.Text = "" Then : txtHead21.Text = "0.00" : Else : txtHead21.Text = (Format(CDec(txtHead21.Text), "0.00")) : End If
        If txtHead22.Text = "" Then : txtHead22.Text = "0.00" : Else : txtHead22.Text = (Format(CDec(txtHead22.Text), "0.00")) : End If
        If txtHead23.Text = "" Then : txtHead23.Text = "0.00" : Else : txtHead23.Text = (Format(CDec(txtHead23.Text), "0.00")) : End If
        If txtHead24.Text = "" Then : txtHead24.Text = "0.00" : Else : txtHead24.Text = (Format(CDec(txtHead24.Text), "0.00")) : End If
        If txtHead25.Text = "" Then : txtHead25.Text = "0.00" : Else : txtHead25.Text = (Format(CDec(txtHead25.Text), "0.00")) : End If
        If txtHead26.Text = "" Then : txtHead26.Text = "0.00" : Else : txtHead26.Text = (Format(CDec(txtHead26.Text), "0.00")) : End If
        If txtHead27.Text = "" Then : txtHead27.Text = "0.00" : Else : txtHead27.Text = (Format(CDec(txtHead27.Text), "0.00")) : End If
        If txtHead28.Text = "" Then : txtHead28.Text = "0.00" : Else : txtHead28.Text = (Format(CDec(txtHead28.Text), "0.00")) : End If
        If txtHead29.Text = "" Then : txtHead29.Text = "0.00" : Else : txtHead29.Text = (Format(CDec(txtHead29.Text), "0.00")) : End If
        If txtHead30.Text = "" Then : txtHead30.Text = "0.00" : Else : txtHead30.Text = (Format(CDec(txtHead30.Text), "0.00")) : End If
        If txtBackPay.Text = "" Then : txtBackPay.Text = "0.00" : Else : txtBackPay.Text = (Format(CDec(txtBackPay.Text), "0.00")) : End If
        ' Val reads the normalised text, so with head 01 at 1500.00, head 02 at 250.50, the rest
        ' 0.00 and back pay 100.00, the total comes out as 1850.50.
        txtTotal.Text = Format(CDec((Val(txtHead01.Text) + Val(txtHead02.Text) + Val(txtHead03.Text) + Val(txtHead04.Text) + Val(txtHead05.Text) + Val(txtHead06.Text) + Val(txtHead07.Text) + Val(txtHead08.Text) + Val(txtHead09.Text) + Val(txtHead10.Text) + Val(txtHead11.Text) + Val(txtHead12.Text) + Val(txtHead13.Text) + Val(txtHead14.Text) + Val(txtHead15.Text) + Val(txtHead16.Text) + Val(txtHead17.Text) + Val(txtHead18.Text) + Val(txtHead19.Text) + Val(txtHead20.Text) + Val(txtHead21.Text) + Val(txtHead22.Text) + Val(txtHead23.Text) + Val(txtHead24.Text) + Val(txtHead25.Text) + Val(txtHead26.Text) + Val(txtHead27.Text) + Val(txtHead28.Text) + Val(txtHead29.Text) + Val(txtHead30.Text) + Val(txtBackPay.Text))), "0.00")

        ' CheckBox1 marks a partial payment. Unchecked, the paid box simply mirrors the total;
        ' checked, whatever the user entered in it is kept.
        If CheckBox1.Checked = False Then
            txtPaidAmount.Text = txtTotal.Text 'PUTS TOTALAMOUNT IN PAIDAMOUNT IF NO PARTIAL PAYMENT
        End If
        ' Dues are worked out after the paid box is settled. A total of 1850.50 with 1000 paid
        ' gives 850.50; with the box unchecked, dues are always 0.00.
        txtDuesAmount.Text = Format(CDec(Val(txtTotal.Text) - Val(txtPaidAmount.Text)), "0.00")
        ' PayAmount takes the text as it stands, so in partial mode it keeps the user's own
        ' formatting, such as 1000 rather than 1000.00. It is set before NumToWord is called.
        If CheckBox1.Checked = False Then
            PayAmount = txtTotal.Text
        Else
            PayAmount = txtPaidAmount.Text
        End If
        NumToWord()
        ' InWords is converted to proper case after NumToWord has run.
        InWords = StrConv(InWords, vbProperCase, 3)
        If txtTotal.Text = "" Then txtTotal.Text = "0.00"
    End Sub
    ''' <summary>
    ''' Loads one saved receipt, selected by the caller's query, into the form. If nothing matches,
    ''' the form is cleared instead.
    ''' </summary>
    Private Sub loadindividual(ByVal strQuery As String)
        'SUB SELECTS FEE COLLECTION DETAIL
        Try
            Dim dsnewindividual As New DataSet
            Dim drow As DataRow
            dsnewindividual.Clear()
            ' The adapter opens and closes conSoft itself as needed, and the rows go into a fresh
            ' DataSet each call.
            Dim daindividual As New OleDbDataAdapter(strQuery, conSoft)
            daindividual.Fill(dsnewindividual, "tblFeeCollection")
            ' Only the first row is used, so a query matching several receipts shows just one.
            If dsnewindividual.Tables("tblFeeCollection").Rows.Count > 0 Then
                drow = dsnewindividual.Tables("tblFeeCollection").Rows(0)
                txtEntryNo.Text = drow.Item("EntryNo").ToString()
                ' Mono's DateTimePicker reads Text only in its own "dd-MMM-yy" format, so the stored date
                ' (with its time) is given as a Date.
                dtpDated.Value = drow.Item("Dated")
                txtAdmNo.Text = drow.Item("AdmNo").ToString()
                txtClass.Text = drow.Item("Class1").ToString()
                txtSection.Text = drow.Item("Section1").ToString()
                txtRoll.Text = drow.Item("RollNo").ToString()
                txtSl1.Text = drow.Item("SL1").ToString()
                txtSl2.Text = drow.Item("SL2").ToString()
                cboName.Text = drow.Item("Name").ToString()
                cboFather.Text = drow.Item("Father").ToString()
                cboCategory.Text = drow.Item("Category").ToString()
                cboM1.Text = drow.Item("M1").ToString()
                cboM2.Text = drow.Item("M2").ToString()
                cboPrev.Text = drow.Item("Prev").ToString()
                cboAnnual.Text = drow.Item("Ann").ToString()
                txtHead01.Text = drow.Item("FHead01").ToString()
                txtHead02.Text = drow.Item("FHead02").ToString()
                txtHead03.Text = drow.Item("FHead03").ToString()
                txtHead04.Text = drow.Item("FHead04").ToString()
                txtHead05.Text = drow.Item("FHead05").ToString()
                txtHead06.Text = drow.Item("FHead06").ToString()
                txtHead07.Text = drow.Item("FHead07").ToString()
                txtHead08.Text = drow.Item("FHead08").ToString()
                txtHead09.Text = drow.Item("FHead09").ToString()
                txtHead10.Text = drow.Item("FHead10").ToString()
                txtHead11.Text = drow.Item("FHead11").ToString()
                txtHead12.Text = drow.Item("FHead12").ToString()
                txtHead13.Text = drow.Item("FHead13").ToString()
                txtHead14.Text = drow.Item("FHead14").ToString()
                txtHead15.Text = drow.Item("FHead15").ToString()
                txtHead16.Text = drow.Item("FHead16").ToString()
                txtHead17.Text = drow.Item("FHead17").ToString()
                txtHead18.Text = drow.Item("FHead18").ToString()
                txtHead19.Text = drow.Item("FHead19").ToString()
                txtHead20.Text = drow.Item("FHead20").ToString()
                txtHead21.Text = drow.Item("FHead21").ToString()
                txtHead22.Text = drow.Item("FHead22").ToString()
                txtHead23.Text = drow.Item("FHead23").ToString()
                txtHead24.Text = drow.Item("FHead24").ToString()
                txtHead25.Text = drow.Item("FHead25").ToString()
                txtHead26.Text = drow.Item("FHead26").ToString()
                txtHead27.Text = drow.Item("FHead27").ToString()
                txtHead28.Text = drow.Item("FHead28").ToString()
                txtHead29.Text = drow.Item("FHead29").ToString()
                txtHead30.Text = drow.Item("FHead30").ToString()
                txtBackPay.Text = drow.Item("BackPay").ToString()
                txtTotal.Text = drow.Item("Total").ToString()
                txtPaidAmount.Text = drow.Item("Paid").ToString()
                txtDuesAmount.Text = drow.Item("Dues").ToString()
                ' The checkbox is set before Total runs. Otherwise Total would overwrite the
                ' stored paid amount with the total. For example, a stored total of 2000 with 1500
                ' paid and 500 dues checks the box, so 1500 survives the recalculation.
                If Val(txtDuesAmount.Text) <> 0 Then
                    CheckBox1.Checked = True
                Else
                    CheckBox1.Checked = False
                End If
                txtRemarks.Text = drow.Item("Remarks").ToString()
                AdmissionStatus = drow.Item("AdmissionStatus").ToString()
                ' Total recomputes the total and dues from the loaded heads. The stored Total and
                ' Dues values are therefore replaced rather than trusted.
                Call Total()
                daindividual.Dispose()
                dsnewindividual.Dispose()
            Else
                ' No match resets the form through ClearText.
                ClearText()
            End If
        Catch
            ' Any failure, whether from the query or from a value the controls reject, is reported
            ' in a message box. Controls filled before the failure keep their new values.
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Works out the carried-forward amount for the admission number in txtAdmNo. Single quotes in
    ''' that number are doubled so it stays a valid SQL literal.
    ''' </summary>
    Private Sub TotalPrevious()
        'CALCULATES PREVIOUS DUES 
        'PREVIOUS DUES =TOTALDUES  OF PREVIOUS YEARS
        'TOTAL DUES OF PREVIOUS YEARS =DUES OFF  PREVIOUS YEARS +BACKPAY OF PREVIOUS YEARS

        mytable = getSQLResult("select Sum(Previous)  from tblFeeStatus  where AdmNo='" & txtAdmNo.Text.Replace("'", "''") & "'", False)
        ' A student with no rows gives a null sum, which ToString turns into empty text and Val
        ' turns into 0.
        Dim myPrevious As String = Val(mytable.Rows(0).Item(0).ToString)
        ' Both sums come from one query over all of the student's collection rows.
        mytable = getSQLResult("select Sum(Dues),Sum(BackPay) from tblFeeCollection  where AdmNo='" & txtAdmNo.Text.Replace("'", "''") & "'", False)
        Dim AddedDues As String = Val(mytable.Rows(0).Item(0).ToString)
        Dim AddedBackPay As String = Val(mytable.Rows(0).Item(1).ToString)

        ' The string myPrevious is converted to a number by the addition. A Previous sum of 1200,
        ' Dues of 300 and BackPay of 500 give 1200 + 300 − 500 = 1000.00.
        PreviousDues = Format(CDec(Val(myPrevious + Val(AddedDues)) - Val(AddedBackPay)), "0.00")
        ' PreviousAuto is compared as text, so only the exact string True copies the result into
        ' the back-pay box. Total must then run to include it in the receipt.
        If PreviousAuto = "True" Then
            txtBackPay.Text = PreviousDues
        End If
    End Sub
    ''' <summary>
    ''' Reads the status values for one student from the caller's query into form-level fields, and
    ''' sets txtAdmNo from the same row.
    ''' </summary>
    Private Sub loadPaidMonth(ByVal strsql As String)
        'This Sub load selected fee heads from tblfeestatus
        Try
            Dim dspaidmonth As New DataSet
            Dim drow As DataRow
            dspaidmonth.Clear()
            Dim daPaidMonth As New OleDbDataAdapter(strsql, conSoft)
            ' The DataSet table is labelled tblFeeCollection whatever table the query actually
            ' reads. The label only names the in-memory result.
            daPaidMonth.Fill(dspaidmonth, "tblFeeCollection")
            If dspaidmonth.Tables("tblFeeCollection").Rows.Count > 0 Then
                drow = dspaidmonth.Tables("tblFeeCollection").Rows(0)
                M1 = drow.Item("M1").ToString
                M2 = drow.Item("M2").ToString
                Exa1 = drow.Item("Exa1").ToString
                Exa2 = drow.Item("Exa2").ToString
                Exa3 = drow.Item("Exa3").ToString
                Ann = drow.Item("Ann").ToString
                Prev = drow.Item("Prev").ToString
                txtAdmNo.Text = drow.Item("AdmNo").ToString

                daPaidMonth.Dispose()
                dspaidmonth.Dispose()
            Else
                ' With no matching row, every field and the admission box are blanked, so no
                ' values are left over from an earlier student.
                M1 = "" : M2 = "" : Exa1 = "" : Exa2 = "" : Exa3 = "" : Ann = "" : Prev = "" : txtAdmNo.Text = ""
            End If
        Catch
            ' On an error, the message is shown and the fields keep whatever values they had
            ' before.
            MsgBox(Err.Description)
        End Try
    End Sub
End Class
End Namespace

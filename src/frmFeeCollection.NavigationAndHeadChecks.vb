Namespace Valrador
Partial Public Class frmFeeCollection
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Enter recomputes the total and then moves focus down to the next head box, while Up moves
    ''' back one box, so a row of amounts can be typed without the mouse. The handlers through
    ''' txtHead21 repeat this pattern, each linked to its neighbours by number.
    ''' </summary>
    Private Sub txtHead07_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead07.KeyDown
        ' Total runs before the focus moves, so the figure just typed into this box is counted
        ' before the cashier leaves it.
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead08.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead06.Focus()
        End If
    End Sub
    Private Sub txtHead08_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead08.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead09.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead07.Focus()
        End If
    End Sub
    Private Sub txtHead09_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead09.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead10.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead08.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the boxes above: Enter moves to txtHead11, Up moves back to txtHead09.
    ''' </summary>
    Private Sub txtHead10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead10.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead11.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead09.Focus()
        End If
    End Sub

    Private Sub txtHead11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead11.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead12.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead10.Focus()
        End If
    End Sub
    Private Sub txtHead12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead12.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead13.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead11.Focus()
        End If
    End Sub
    Private Sub txtHead13_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead13.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead14.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead12.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Each handler names its neighbours directly, so inserting or renumbering a head box means
    ''' editing the handlers on both sides of it.
    ''' </summary>
    Private Sub txtHead14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead14.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead15.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead13.Focus()
        End If
    End Sub
    Private Sub txtHead15_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead15.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead16.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead14.Focus()
        End If
    End Sub
    Private Sub txtHead16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead16.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead17.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead15.Focus()
        End If
    End Sub
    Private Sub txtHead17_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead17.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead18.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead16.Focus()
        End If
    End Sub
    Private Sub txtHead18_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead18.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead19.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead17.Focus()
        End If
    End Sub
    Private Sub txtHead19_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead19.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead20.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead18.Focus()
        End If
    End Sub
    Private Sub txtHead20_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead20.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead21.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead19.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Last handler in this Enter chain; Enter passes focus to txtHead22, which has no KeyDown
    ''' handler here.
    ''' </summary>
    Private Sub txtHead21_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHead21.KeyDown
        If e.KeyCode = Keys.Enter Then
            Total()
            txtHead22.Focus()
        ElseIf e.KeyCode = Keys.Up Then
            txtHead20.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Looks up a receipt either by its full entry number ("E0000041") or by its bare number
    ''' ("41"), restricted to the admission type chosen by the radio buttons.
    ''' </summary>
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        lblMsg.Text = ""
        ' An empty box stops the search with a message and leaves the shown record as it was.
        If txtSearch.Text = "" Then
            MsgBox("Please enter Receipt No.")
        Else
            Dim Prefix As String
            ' Upper-casing first means "e0000041" is also recognised by the prefix test below.
            txtSearch.Text = UCase(txtSearch.Text)
            Prefix = Mid(txtSearch.Text, 1, 1)
            ' The same radio-to-status mapping appears in MinCode, NextCode and PrevCode; every
            ' query in this file filters on AdmissionStatus, so a record of the other admission
            ' type is never found.
            If rdoNewAdmission.Checked = True Then
                AdmissionStatus = "New Admission"
            Else
                AdmissionStatus = "Old Admission"
            End If
            ' Text that already starts with E is searched exactly as typed, with no padding, so
            ' "E41" only matches a stored EntryNo of exactly "E41".
            If Prefix = "E" Then
                ' Single quotes are doubled because this branch puts free user text into the SQL
                ' string.
                loadindividual("Select * from tblFeeCollection where EntryNo='" & Replace(txtSearch.Text, "'", "''") & "' and AdmissionStatus='" & AdmissionStatus & "'")
            Else
                ' Val takes the leading number, so "41" becomes "0000041" and then "E0000041";
                ' text with no leading digits becomes "E0000000". The result holds only digits and
                ' E, so no quote escaping is needed in the query that follows.
                txtSearch.Text = Format(Val(txtSearch.Text), "0000000")
                txtSearch.Text = "E" & txtSearch.Text
                loadindividual("Select * from tblFeeCollection where EntryNo='" & txtSearch.Text & "' and AdmissionStatus='" & AdmissionStatus & "' ")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Puts the lowest EntryNo of the chosen admission type into txtEntryNo and sets
    ''' AdmissionStatus; cmdFirst then builds its query from both.
    ''' </summary>
    Private Sub MinCode()
        If rdoNewAdmission.Checked = True Then
            AdmissionStatus = "New Admission"
        Else
            AdmissionStatus = "Old Admission"
        End If

        ' EntryNo is compared as text, so MIN picks the first entry in string order; with every
        ' number padded to seven digits, string order and number order agree.
        mytable = getSQLResult("Select min(EntryNo) from tblFeeCollection where AdmissionStatus='" & AdmissionStatus & "'", False)
        ' An aggregate query with no GROUP BY returns exactly one row, so Rows(0) exists even when
        ' no entry matches.
        txtEntryNo.Text = mytable.Rows(0).Item(0).ToString
    End Sub
    ''' <summary>
    ''' Moves txtEntryNo forward by one entry number unless it already equals the highest stored
    ''' number of the chosen admission type. cmdNext ignores the returned value and reads txtEntryNo
    ''' instead.
    ''' </summary>
    Private Function NextCode() As String
        If rdoNewAdmission.Checked = True Then
            AdmissionStatus = "New Admission"
        Else
            AdmissionStatus = "Old Admission"
        End If
        ' MAX over the same AdmissionStatus filter that cmdNext_Click uses, so the stop point and
        ' the record loaded afterwards come from the same subset.
        strQuery = "Select max(EntryNo) from tblFeeCollection where AdmissionStatus='" & AdmissionStatus & "'"

        Dim dsLocal As New DataSet
        Dim cmdLocal As OleDb.OleDbCommand = New OleDb.OleDbCommand(strQuery, conSoft)
        Dim adpLocal As New OleDb.OleDbDataAdapter(cmdLocal)
        adpLocal.Fill(dsLocal)

        Dim strMax As String
        Dim t As String

        ' A DBNull result (no entries of this type) becomes an empty string, so the comparison
        ' below works on a String.
        strMax = IIf(IsDBNull(cmdLocal.ExecuteScalar()), "", cmdLocal.ExecuteScalar())
        ' At the last entry txtEntryNo is left unchanged and the same record is loaded again.
        If strMax <> txtEntryNo.Text Then
            ' Drops the leading E: "E0000041" gives "0000041".
            t = Mid(txtEntryNo.Text, 2, txtEntryNo.TextLength)
            ' The next number is worked out by arithmetic, not read from the table: "0000041" + 1
            ' gives 42, so with a gap in the numbering cmdNext asks for a number that has no row.
            t = t + 1
            ' Pads back to seven digits, 42 becomes "0000042", so the E-prefixed text keeps the
            ' fixed width the MIN/MAX string comparisons depend on.
            t = Format(CInt(t), "0000000")
            txtEntryNo.Text = "E" & t
        End If

        adpLocal.Dispose()
        dsLocal.Dispose()
        cmdLocal.Dispose()

        Return t

    End Function
    ''' <summary>
    ''' Mirror of NextCode: steps txtEntryNo back by one unless it already equals the lowest stored
    ''' entry number of the chosen type.
    ''' </summary>
    Private Function PrevCode() As String
        If rdoNewAdmission.Checked = True Then
            AdmissionStatus = "New Admission"
        Else
            AdmissionStatus = "Old Admission"
        End If
        strQuery = "Select min(EntryNo) from tblFeeCollection where AdmissionStatus='" & AdmissionStatus & "'"

        Dim dsLocal As New DataSet
        Dim cmdLocal As OleDb.OleDbCommand = New OleDb.OleDbCommand(strQuery, conSoft)
        Dim adpLocal As New OleDb.OleDbDataAdapter(cmdLocal)
        adpLocal.Fill(dsLocal)

        Dim strMin As String
        Dim t As String
        strMin = IIf(IsDBNull(cmdLocal.ExecuteScalar()), "", cmdLocal.ExecuteScalar())
        ' At the first entry the text stays as it is, so Prev does not go below the minimum.
        If strMin <> txtEntryNo.Text Then
            t = Mid(txtEntryNo.Text, 2, txtEntryNo.TextLength)
            ' "E0000042" becomes 42 - 1 = 41 and then "E0000041"; as in NextCode, the lower
            ' neighbour is computed rather than looked up.
            t = t - 1
            t = Format(CInt(t), "0000000")
            txtEntryNo.Text = "E" & t
        End If

        adpLocal.Dispose()
        dsLocal.Dispose()
        cmdLocal.Dispose()
        Return t
    End Function

    ''' <summary>
    ''' Each navigation button clears the message label, updates txtEntryNo and AdmissionStatus, and
    ''' only then builds the SELECT from them, so the helper must run before the query string is
    ''' built.
    ''' </summary>
    Private Sub cmdFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFirst.Click
        lblMsg.Text = ""
        MinCode()
        strQuery = "select * from tblFeeCollection where EntryNo='" & txtEntryNo.Text & "' and AdmissionStatus='" & AdmissionStatus & "'"
        loadindividual(strQuery)
    End Sub
    ''' <summary>
    ''' Uses PrevCode only for its side effect on txtEntryNo; its return value is discarded.
    ''' </summary>
    Private Sub cmdPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrev.Click
        lblMsg.Text = ""
        PrevCode()
        loadindividual("select * from tblFeeCollection where EntryNo='" & txtEntryNo.Text & "' and AdmissionStatus='" & AdmissionStatus & "'")
    End Sub
    ''' <summary>
    ''' Uses NextCode only for its side effect on txtEntryNo; its return value is discarded.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        lblMsg.Text = ""
        NextCode()
        loadindividual("select * from tblFeeCollection where EntryNo='" & txtEntryNo.Text & "' and AdmissionStatus='" & AdmissionStatus & "'")
    End Sub
    ''' <summary>
    ''' The query reads txtEntryNo and AdmissionStatus after MaxCode returns, so whatever MaxCode
    ''' leaves in them decides which record is loaded.
    ''' </summary>
    Private Sub cmdLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLast.Click
        lblMsg.Text = ""
        MaxCode()
        loadindividual("select * from tblFeeCollection where EntryNo='" & txtEntryNo.Text & "' and AdmissionStatus='" & AdmissionStatus & "'")
    End Sub
    ''' <summary>
    ''' Enter in the search box runs the same search as the button; the key arguments are passed on
    ''' as plain EventArgs, which the click handler ignores.
    ''' </summary>
    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdSearch_Click(Me, e)
        End If
    End Sub
    ''' <summary>
    ''' Loads the stored photo of the admission number shown in txtAdmNo and displays it stretched
    ''' in PictureBox11, reusing the shared conSoft connection.
    ''' </summary>
    Private Sub cmdPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPhoto.Click

        dbSqlCommand = New OleDb.OleDbCommand
        ' The OleDb provider binds "?" placeholders by position, so the "@AdmNo" name given below
        ' has no effect on matching.
        dbSqlCommand.CommandText = "SELECT Photo1 FROM tblAdmission WHERE AdmNo = ?"
        dbSqlCommand.Parameters.AddWithValue("@AdmNo", txtAdmNo.Text)
        dbSqlCommand.Connection = conSoft

        ' The reader holds conSoft until Close at the end of this method.
        Dim dbReader As OleDb.OleDbDataReader = dbSqlCommand.ExecuteReader
        ' A student with no row or no stored photo shows nothing.
        If dbReader.Read() AndAlso Not IsDBNull(dbReader("Photo1")) Then

            ' Calling GetBytes with a Nothing buffer returns the field's total byte length without
            ' copying anything.
            Dim imageLength As Long = dbReader.GetBytes(0, 0, Nothing, 0, 0)
            Dim imageBuffer(imageLength) As Byte
            ' The second call copies the whole image into the buffer from offset zero.
            dbReader.GetBytes(0, 0, imageBuffer, 0, imageLength)

            ' Create data stream To hold results And Set seek point To zero
            Dim dataStream As New IO.MemoryStream(imageBuffer)
            ' Create bitmap from stream and display
            Dim bitPhoto As New Bitmap(dataStream)
            ' Visible is set only when a photo was read, so a student without one leaves the box
            ' as it was.
            PictureBox11.BackgroundImageLayout = ImageLayout.Stretch
            PictureBox11.Image = bitPhoto
            PictureBox11.Visible = True
        End If
        dbReader.Close()
    End Sub

    ''' <summary>
    ''' Ticking a head box copies the amount held in Head01 into its text box, while clearing it
    ''' writes "0.00"; all thirty check boxes follow this pattern, each with its own field and text
    ''' box.
    ''' </summary>
    Private Sub chkHead01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead01.CheckedChanged
        If chkHead01.Checked = True Then
            txtHead01.Text = Head01
        Else
            ' "0.00" rather than an empty string keeps the box numeric for the total that follows.
            txtHead01.Text = "0.00"
        End If
        ' Total runs after every tick or untick, so the sum follows the check boxes without a key
        ' press.
        Total()
    End Sub
    Private Sub chkHead02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead02.CheckedChanged
        If chkHead02.Checked = True Then
            txtHead02.Text = Head02
        Else
            txtHead02.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead03_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead03.CheckedChanged
        If chkHead03.Checked = True Then
            txtHead03.Text = Head03
        Else
            txtHead03.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead04_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead04.CheckedChanged
        If chkHead04.Checked = True Then
            txtHead04.Text = Head04
        Else
            txtHead04.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead05_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead05.CheckedChanged
        If chkHead05.Checked = True Then
            txtHead05.Text = Head05
        Else
            txtHead05.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead06_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead06.CheckedChanged
        If chkHead06.Checked = True Then
            txtHead06.Text = Head06
        Else
            txtHead06.Text = "0.00"
        End If
        Total()
    End Sub
    ''' <summary>
    ''' From txtHead07 on, the amount boxes these check boxes fill also take part in the Enter/Up
    ''' navigation chain above.
    ''' </summary>
    Private Sub chkHead07_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead07.CheckedChanged
        If chkHead07.Checked = True Then
            txtHead07.Text = Head07
        Else
            txtHead07.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead08_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead08.CheckedChanged
        If chkHead08.Checked = True Then
            txtHead08.Text = Head08
        Else
            txtHead08.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead09_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead09.CheckedChanged
        If chkHead09.Checked = True Then
            txtHead09.Text = Head09
        Else
            txtHead09.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead10.CheckedChanged
        If chkHead10.Checked = True Then
            txtHead10.Text = Head10
        Else
            txtHead10.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead11.CheckedChanged
        If chkHead11.Checked = True Then
            txtHead11.Text = Head11
        Else
            txtHead11.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead12.CheckedChanged
        If chkHead12.Checked = True Then
            txtHead12.Text = Head12
        Else
            txtHead12.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead13.CheckedChanged
        If chkHead13.Checked = True Then
            txtHead13.Text = Head13
        Else
            txtHead13.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead14.CheckedChanged
        If chkHead14.Checked = True Then
            txtHead14.Text = Head14
        Else
            txtHead14.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead15.CheckedChanged
        If chkHead15.Checked = True Then
            txtHead15.Text = Head15
        Else
            txtHead15.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead16.CheckedChanged
        If chkHead16.Checked = True Then
            txtHead16.Text = Head16
        Else
            txtHead16.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead17.CheckedChanged
        If chkHead17.Checked = True Then
            txtHead17.Text = Head17
        Else
            txtHead17.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead18.CheckedChanged
        If chkHead18.Checked = True Then
            txtHead18.Text = Head18
        Else
            txtHead18.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead19.CheckedChanged
        If chkHead19.Checked = True Then
            txtHead19.Text = Head19
        Else
            txtHead19.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead20.CheckedChanged
        If chkHead20.Checked = True Then
            txtHead20.Text = Head20
        Else
            txtHead20.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead21.CheckedChanged
        If chkHead21.Checked = True Then
            txtHead21.Text = Head21
        Else
            txtHead21.Text = "0.00"
        End If
        Total()
    End Sub
    ''' <summary>
    ''' From head 22 on, the amount boxes have no KeyDown handler here, so these heads reach Total
    ''' only through their check boxes.
    ''' </summary>
    Private Sub chkHead22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead22.CheckedChanged
        If chkHead22.Checked = True Then
            txtHead22.Text = Head22
        Else
            txtHead22.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead23.CheckedChanged
        If chkHead23.Checked = True Then
            txtHead23.Text = Head23
        Else
            txtHead23.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead24.CheckedChanged
        If chkHead24.Checked = True Then
            txtHead24.Text = Head24
        Else
            txtHead24.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead25.CheckedChanged
        If chkHead25.Checked = True Then
            txtHead25.Text = Head25
        Else
            txtHead25.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead26.CheckedChanged
        If chkHead26.Checked = True Then
            txtHead26.Text = Head26
        Else
            txtHead26.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead27.CheckedChanged
        If chkHead27.Checked = True Then
            txtHead27.Text = Head27
        Else
            txtHead27.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead28.CheckedChanged
        If chkHead28.Checked = True Then
            txtHead28.Text = Head28
        Else
            txtHead28.Text = "0.00"
        End If
        Total()
    End Sub
    Private Sub chkHead29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead29.CheckedChanged
        If chkHead29.Checked = True Then
            txtHead29.Text = Head29
        Else
            txtHead29.Text = "0.00"
        End If
        Total()
    End Sub
    ''' <summary>
    ''' The last head box, with the same copy-or-zero rule and recompute as the others.
    ''' </summary>
    Private Sub chkHead30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHead30.CheckedChanged
        If chkHead30.Checked = True Then
            txtHead30.Text = Head30
        Else
            txtHead30.Text = "0.00"
        End If
        Total()
    End Sub


End Class
End Namespace

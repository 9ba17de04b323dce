' Sets up the fee collection form on load by reading one row of head definitions from tblFeeHead
' and letting that row decide which fee inputs appear and which accept typing. LoadHead copies
' thirty head names and thirty pay-mode values into numbered label pairs, and the text of those
' labels is the state the other routines share. ShowNamedHeads reads the labels to decide what is
' visible, and WriteAllow reads the pay-mode labels together with FeeCollectionReadOnly to decide
' what is editable. The Load handler runs the three in that order, then prepares the entry number,
' fetches the record for it and resets buttons, grid and date pickers.
Imports System.Data.OleDb
Namespace Valrador
Partial Public Class frmFeeCollection
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form first loads. Head setup is finished before MaxCode and
    ''' loadindividual run. The save button, insert flag, grid and date resets come after every
    ''' loader, so they are the final values whatever the loaders set.
    ''' </summary>
    Private Sub frmFeeCollection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'On Form Load
        LoadHead("SELECT * FROM tblFeeHead")
        ' ShowNamedHeads and WriteAllow read the label text that LoadHead has just written, so they must
        ' run after it. Called earlier, they would act on whatever text the labels held before
        ' loading.
        ShowNamedHeads()
        ' ShowNamedHeads and WriteAllow read only label text and set different properties (Visible
        ' versus ReadOnly and BackColor), so their order relative to each other does not change
        ' the result.
        WriteAllow()
        MaxCode()
        ' The query is built from txtEntryNo as it stands after MaxCode returns, together with
        ' AdmissionStatus, and a row must match both conditions. Replace doubles every single
        ' quote so the value stays inside its SQL string literal. For example, an entry typed as
        ' 12'A is sent as 12''A, which the database reads back as 12'A.
        loadindividual("SELECT * FROM tblFeeCollection  where EntryNo='" & Replace(txtEntryNo.Text, "'", "''") & "' and AdmissionStatus='" & Replace(AdmissionStatus, "'", "''") & "'")
        ' The form opens with saving disabled and flagInsert false, so nothing is treated as a
        ' pending insert until later code changes these two.
        cmdSave.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        ' With TabStop off, cboUpdate is skipped by the Tab key but can still be reached with the
        ' mouse.
        cboUpdate.TabStop = False
        ' Today carries the current date with a midnight time, so dtpToday starts on the date
        ' alone.
        dtpToday.Value = Today
        ' Stops dtpDated from offering any date earlier than dtpFYear1 on MDIForm. If dtpDated
        ' already holds an earlier date, the picker moves its Value up to the new minimum. A
        ' minimum later than dtpDated.MaxDate raises an exception here, outside any Try.
        dtpDated.MinDate = MDIForm.dtpFYear1.Value
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' Runs the caller's query as given and copies the first returned row's Head01 to Head30 and
    ''' PayMode01 to PayMode30 columns into the lblHead and lblPM labels with the same numbers. Any
    ''' further rows are ignored. The DataSet table is named tblFeeHead by the Fill call whatever
    ''' the query selects, so only the column names have to match.
    ''' </summary>
    Private Sub LoadHead(ByVal strsql As String)
        Try
            Dim DA As OleDbDataAdapter
            Dim DR As DataRow
            Dim Dataset As New DataSet
            Dataset.Clear()
            ' The adapter uses the shared connection conSoft. Fill opens the connection for the
            ' read if it is closed and closes it again afterwards, and leaves it open if it was
            ' already open.
            DA = New OleDbDataAdapter(strsql, conSoft)
            ' The DataSet is created new on every call, so the table holds only the rows from this
            ' query.
            DA.Fill(Dataset, "tblFeeHead")

            If Dataset.Tables("tblFeeHead").Rows.Count > 0 Then
                ' If the query lacks any of the sixty named columns, that lookup throws. The catch
                ' then shows the message, and every label after the failing one keeps its previous
                ' text.
                DR = Dataset.Tables("tblFeeHead").Rows(0)
                ' A database null becomes an empty string through ToString, and ShowNamedHeads treats
                ' that as an unused head and leaves it hidden.
                lblHead01.Text = DR("Head01").ToString
                lblHead02.Text = DR("Head02").ToString
                lblHead03.Text = DR("Head03").ToString
                lblHead04.Text = DR("Head04").ToString
                lblHead05.Text = DR("Head05").ToString
                lblHead06.Text = DR("Head06").ToString
                lblHead07.Text = DR("Head07").ToString
                lblHead08.Text = DR("Head08").ToString
                lblHead09.Text = DR("Head09").ToString
                lblHead10.Text = DR("Head10").ToString
                lblHead11.Text = DR("Head11").ToString
                lblHead12.Text = DR("Head12").ToString
                lblHead13.Text = DR("Head13").ToString
                lblHead14.Text = DR("Head14").ToString
                lblHead15.Text = DR("Head15").ToString
                lblHead16.Text = DR("Head16").ToString
                lblHead17.Text = DR("Head17").ToString
                lblHead18.Text = DR("Head18").ToString
                lblHead19.Text = DR("Head19").ToString
                lblHead20.Text = DR("Head20").ToString
                lblHead21.Text = DR("Head21").ToString
                lblHead22.Text = DR("Head22").ToString
                lblHead23.Text = DR("Head23").ToString
                lblHead24.Text = DR("Head24").ToString
                lblHead25.Text = DR("Head25").ToString
                lblHead26.Text = DR("Head26").ToString
                lblHead27.Text = DR("Head27").ToString
                lblHead28.Text = DR("Head28").ToString
                lblHead29.Text = DR("Head29").ToString
                lblHead30.Text = DR("Head30").ToString

                ' ShowNamedHeads and WriteAllow test these pay-mode labels only for the exact text
                ' Optional. Any other value counts as not optional.
                lblPM01.Text = DR("PayMode01").ToString
                lblPM02.Text = DR("PayMode02").ToString
                lblPM03.Text = DR("PayMode03").ToString
                lblPM04.Text = DR("PayMode04").ToString
                lblPM05.Text = DR("PayMode05").ToString
                lblPM06.Text = DR("PayMode06").ToString
                lblPM07.Text = DR("PayMode07").ToString
                lblPM08.Text = DR("PayMode08").ToString
                lblPM09.Text = DR("PayMode09").ToString
                lblPM10.Text = DR("PayMode10").ToString

                lblPM11.Text = DR("PayMode11").ToString
                lblPM12.Text = DR("PayMode12").ToString
                lblPM13.Text = DR("PayMode13").ToString
                lblPM14.Text = DR("PayMode14").ToString
                lblPM15.Text = DR("PayMode15").ToString
                lblPM16.Text = DR("PayMode16").ToString
                lblPM17.Text = DR("PayMode17").ToString
                lblPM18.Text = DR("PayMode18").ToString
                lblPM19.Text = DR("PayMode19").ToString
                lblPM20.Text = DR("PayMode20").ToString

                lblPM21.Text = DR("PayMode21").ToString
                lblPM22.Text = DR("PayMode22").ToString
                lblPM23.Text = DR("PayMode23").ToString
                lblPM24.Text = DR("PayMode24").ToString
                lblPM25.Text = DR("PayMode25").ToString
                lblPM26.Text = DR("PayMode26").ToString
                lblPM27.Text = DR("PayMode27").ToString
                lblPM28.Text = DR("PayMode28").ToString
                lblPM29.Text = DR("PayMode29").ToString
                lblPM30.Text = DR("PayMode30").ToString


                DA.Dispose()
                Dataset.Dispose()
            Else
                ' With no head row, every label is blanked. ShowNamedHeads then finds no names and
                ' no Optional pay modes and turns nothing on, and WriteAllow can unlock heads only
                ' through FeeCollectionReadOnly.
                lblHead01.Text = ""
                lblHead02.Text = ""
                lblHead03.Text = ""
                lblHead04.Text = ""
                lblHead05.Text = ""
                lblHead06.Text = ""
                lblHead07.Text = ""
                lblHead08.Text = ""
                lblHead09.Text = ""
                lblHead10.Text = ""
                lblHead11.Text = ""
                lblHead12.Text = ""
                lblHead13.Text = ""
                lblHead14.Text = ""
                lblHead15.Text = ""
                lblHead16.Text = ""
                lblHead17.Text = ""
                lblHead18.Text = ""
                lblHead19.Text = ""
                lblHead20.Text = ""
                lblHead21.Text = ""
                lblHead22.Text = ""
                lblHead23.Text = ""
                lblHead24.Text = ""
                lblHead25.Text = ""
                lblHead26.Text = ""
                lblHead27.Text = ""
                lblHead28.Text = ""
                lblHead29.Text = ""
                lblHead30.Text = ""

                lblPM01.Text = ""
                lblPM02.Text = ""
                lblPM03.Text = ""
                lblPM04.Text = ""
                lblPM05.Text = ""
                lblPM06.Text = ""
                lblPM07.Text = ""
                lblPM08.Text = ""
                lblPM09.Text = ""
                lblPM10.Text = ""

                lblPM11.Text = ""
                lblPM12.Text = ""
                lblPM13.Text = ""
                lblPM14.Text = ""
                lblPM15.Text = ""
                lblPM16.Text = ""
                lblPM17.Text = ""
                lblPM18.Text = ""
                lblPM19.Text = ""
                lblPM20.Text = ""

                lblPM21.Text = ""
                lblPM22.Text = ""
                lblPM23.Text = ""
                lblPM24.Text = ""
                lblPM25.Text = ""
                lblPM26.Text = ""
                lblPM27.Text = ""
                lblPM28.Text = ""
                lblPM29.Text = ""
                lblPM30.Text = ""

            End If

        Catch ex As Exception
            ' Inside a Catch, Err.Description holds the caught exception's message. A failed query
            ' or connection therefore shows one message box, and the Load handler goes on with
            ' whatever label text was set before the failure.
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' For each of the thirty heads, shows the name label and its txtHead box when the name is not
    ''' empty, and the chkHead box when the pay mode reads Optional. It only ever sets Visible to
    ''' True, so a head that fails its test keeps the visibility it already had.
    ''' </summary>
    Private Sub ShowNamedHeads()
        ' A name made only of spaces is not equal to the empty string, so it still makes the head
        ' visible.
        If lblHead01.Text <> "" Then
            lblHead01.Visible = True
            txtHead01.Visible = True
        End If
        If lblHead02.Text <> "" Then
            lblHead02.Visible = True
            txtHead02.Visible = True
        End If
        If lblHead03.Text <> "" Then
            lblHead03.Visible = True
            txtHead03.Visible = True
        End If
        If lblHead04.Text <> "" Then
            lblHead04.Visible = True
            txtHead04.Visible = True
        End If
        If lblHead05.Text <> "" Then
            lblHead05.Visible = True
            txtHead05.Visible = True
        End If
        If lblHead06.Text <> "" Then
            lblHead06.Visible = True
            txtHead06.Visible = True
        End If
        If lblHead07.Text <> "" Then
            lblHead07.Visible = True
            txtHead07.Visible = True
        End If
        If lblHead08.Text <> "" Then
            lblHead08.Visible = True
            txtHead08.Visible = True
        End If
        If lblHead09.Text <> "" Then
            lblHead09.Visible = True
            txtHead09.Visible = True
        End If
        If lblHead10.Text <> "" Then
            lblHead10.Visible = True
            txtHead10.Visible = True
        End If

        If lblHead11.Text <> "" Then
            lblHead11.Visible = True
            txtHead11.Visible = True
        End If
        If lblHead12.Text <> "" Then
            lblHead12.Visible = True
            txtHead12.Visible = True
        End If
        If lblHead13.Text <> "" Then
            lblHead13.Visible = True
            txtHead13.Visible = True
        End If
        If lblHead14.Text <> "" Then
            lblHead14.Visible = True
            txtHead14.Visible = True
        End If
        If lblHead15.Text <> "" Then
            lblHead15.Visible = True
            txtHead15.Visible = True
        End If
        If lblHead16.Text <> "" Then
            lblHead16.Visible = True
            txtHead16.Visible = True
        End If
        If lblHead17.Text <> "" Then
            lblHead17.Visible = True
            txtHead17.Visible = True
        End If
        If lblHead18.Text <> "" Then
            lblHead18.Visible = True
            txtHead18.Visible = True
        End If
        If lblHead19.Text <> "" Then
            lblHead19.Visible = True
            txtHead19.Visible = True
        End If
        If lblHead20.Text <> "" Then
            lblHead20.Visible = True
            txtHead20.Visible = True
        End If

        If lblHead21.Text <> "" Then
            lblHead21.Visible = True
            txtHead21.Visible = True
        End If
        If lblHead22.Text <> "" Then
            lblHead22.Visible = True
            txtHead22.Visible = True
        End If
        If lblHead23.Text <> "" Then
            lblHead23.Visible = True
            txtHead23.Visible = True
        End If
        If lblHead24.Text <> "" Then
            lblHead24.Visible = True
            txtHead24.Visible = True
        End If
        If lblHead25.Text <> "" Then
            lblHead25.Visible = True
            txtHead25.Visible = True
        End If
        If lblHead26.Text <> "" Then
            lblHead26.Visible = True
            txtHead26.Visible = True
        End If
        If lblHead27.Text <> "" Then
            lblHead27.Visible = True
            txtHead27.Visible = True
        End If
        If lblHead28.Text <> "" Then
            lblHead28.Visible = True
            txtHead28.Visible = True
        End If
        If lblHead29.Text <> "" Then
            lblHead29.Visible = True
            txtHead29.Visible = True
        End If
        If lblHead30.Text <> "" Then
            lblHead30.Visible = True
            txtHead30.Visible = True
        End If

        'Check box part
        If lblPM01.Text = "Optional" Then chkHead01.Visible = True
        ' The check box test does not depend on the name test above. For example, with Head05
        ' empty and PayMode05 Optional, chkHead05 becomes visible while lblHead05 and txtHead05
        ' keep their prior visibility.
        If lblPM02.Text = "Optional" Then chkHead02.Visible = True
        If lblPM03.Text = "Optional" Then chkHead03.Visible = True
        If lblPM04.Text = "Optional" Then chkHead04.Visible = True
        If lblPM05.Text = "Optional" Then chkHead05.Visible = True
        If lblPM06.Text = "Optional" Then chkHead06.Visible = True
        If lblPM07.Text = "Optional" Then chkHead07.Visible = True
        If lblPM08.Text = "Optional" Then chkHead08.Visible = True
        If lblPM09.Text = "Optional" Then chkHead09.Visible = True
        If lblPM10.Text = "Optional" Then chkHead10.Visible = True


        If lblPM11.Text = "Optional" Then chkHead11.Visible = True
        If lblPM12.Text = "Optional" Then chkHead12.Visible = True
        If lblPM13.Text = "Optional" Then chkHead13.Visible = True
        If lblPM14.Text = "Optional" Then chkHead14.Visible = True
        If lblPM15.Text = "Optional" Then chkHead15.Visible = True
        If lblPM16.Text = "Optional" Then chkHead16.Visible = True
        If lblPM17.Text = "Optional" Then chkHead17.Visible = True
        If lblPM18.Text = "Optional" Then chkHead18.Visible = True
        If lblPM19.Text = "Optional" Then chkHead19.Visible = True
        If lblPM20.Text = "Optional" Then chkHead20.Visible = True

        If lblPM21.Text = "Optional" Then chkHead21.Visible = True
        If lblPM22.Text = "Optional" Then chkHead22.Visible = True
        If lblPM23.Text = "Optional" Then chkHead23.Visible = True
        If lblPM24.Text = "Optional" Then chkHead24.Visible = True
        If lblPM25.Text = "Optional" Then chkHead25.Visible = True
        If lblPM26.Text = "Optional" Then chkHead26.Visible = True
        If lblPM27.Text = "Optional" Then chkHead27.Visible = True
        If lblPM28.Text = "Optional" Then chkHead28.Visible = True
        If lblPM29.Text = "Optional" Then chkHead29.Visible = True
        If lblPM30.Text = "Optional" Then chkHead30.Visible = True


    End Sub

    ''' <summary>
    ''' Unlocks a head's txtHead box and paints it white when its pay mode is Optional or
    ''' FeeCollectionReadOnly holds the text False. When FeeCollectionReadOnly is False, all thirty
    ''' boxes are unlocked, including hidden ones. Like ShowNamedHeads, this routine only unlocks,
    ''' so a box that fails both tests keeps its existing ReadOnly state and colour.
    ''' </summary>
    Private Sub WriteAllow()
        ' FeeCollectionReadOnly is compared as a string, so only the exact text False lifts the
        ' lock for every head. With True, or any other text, head 1 becomes editable only if
        ' PayMode01 reads Optional.
        If lblPM01.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead01.ReadOnly = False
            txtHead01.BackColor = Color.White
        End If
        If lblPM02.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead02.ReadOnly = False
            txtHead02.BackColor = Color.White
        End If
        If lblPM03.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead03.ReadOnly = False
            txtHead03.BackColor = Color.White
        End If
        If lblPM04.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead04.ReadOnly = False
            txtHead04.BackColor = Color.White
        End If
        If lblPM05.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead05.ReadOnly = False
            txtHead05.BackColor = Color.White
        End If
        If lblPM06.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead06.ReadOnly = False
            txtHead06.BackColor = Color.White
        End If
        If lblPM07.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead07.ReadOnly = False
            txtHead07.BackColor = Color.White
        End If
        If lblPM08.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead08.ReadOnly = False
            txtHead08.BackColor = Color.White
        End If
        If lblPM09.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead09.ReadOnly = False
            txtHead09.BackColor = Color.White
        End If
        If lblPM10.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead10.ReadOnly = False
            txtHead10.BackColor = Color.White
        End If
        If lblPM11.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead11.ReadOnly = False
            txtHead11.BackColor = Color.White
        End If
        If lblPM12.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead12.ReadOnly = False
            txtHead12.BackColor = Color.White
        End If
        If lblPM13.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead13.ReadOnly = False
            txtHead13.BackColor = Color.White
        End If
        If lblPM14.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead14.ReadOnly = False
            txtHead14.BackColor = Color.White
        End If
        If lblPM15.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead15.ReadOnly = False
            txtHead15.BackColor = Color.White
        End If
        If lblPM16.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead16.ReadOnly = False
            txtHead16.BackColor = Color.White
        End If
        If lblPM17.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead17.ReadOnly = False
            txtHead17.BackColor = Color.White
        End If
        If lblPM18.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead18.ReadOnly = False
            txtHead18.BackColor = Color.White
        End If
        If lblPM19.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead19.ReadOnly = False
            txtHead19.BackColor = Color.White
        End If
        If lblPM20.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead20.ReadOnly = False
            txtHead20.BackColor = Color.White
        End If
        If lblPM21.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead21.ReadOnly = False
            txtHead21.BackColor = Color.White
        End If
        If lblPM22.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead22.ReadOnly = False
            txtHead22.BackColor = Color.White
        End If
        If lblPM23.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead23.ReadOnly = False
            txtHead23.BackColor = Color.White
        End If
        If lblPM24.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead24.ReadOnly = False
            txtHead24.BackColor = Color.White
        End If
        If lblPM25.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead25.ReadOnly = False
            txtHead25.BackColor = Color.White
        End If
        If lblPM26.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead26.ReadOnly = False
            txtHead26.BackColor = Color.White
        End If
        If lblPM27.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead27.ReadOnly = False
            txtHead27.BackColor = Color.White
        End If
        If lblPM28.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead28.ReadOnly = False
            txtHead28.BackColor = Color.White
        End If
        If lblPM29.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead29.ReadOnly = False
            txtHead29.BackColor = Color.White
        End If
        If lblPM30.Text = "Optional" Or FeeCollectionReadOnly = "False" Then
            txtHead30.ReadOnly = False
            txtHead30.BackColor = Color.White
        End If

        ' These inputs are opened on every call: dtpDated, the four combo boxes, txtAdmNo, txtSl1,
        ' txtSl2 and txtBackPay. This does not depend on the pay modes or on
        ' FeeCollectionReadOnly.
        dtpDated.Enabled = True
        cboName.Enabled = True
        cboFather.Enabled = True
        cboM2.Enabled = True
        cboPrev.Enabled = True
        txtAdmNo.ReadOnly = False
        txtSl1.ReadOnly = False
        txtSl2.ReadOnly = False
        txtBackPay.ReadOnly = False

    End Sub

End Class
End Namespace

Namespace Valrador
Partial Public Class frmFeeStructure
    Inherits System.Windows.Forms.Form

#Region "Variable Definition"
    Dim flagInsert As Boolean = False
#End Region

#Region "Form Load"
    Private Sub frmFeeStructure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadHead("SELECT * FROM tblFeeHead")
        ShowNamedHeads()
        ' The last entry is shown.
        loadindividual("select * from tblFeeStructure order by EntryNo desc")
        cmdSave.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        lblMsg.Text = ""
    End Sub
#End Region

#Region "AutoCode"
    Private Function AutoCode() As String
        mytable = getSQLResult("Select max(EntryNo) from tblFeeStructure", False)
        txtEntryNo.Text = Val(mytable.Rows(0)(0).ToString) + 1
        Return txtEntryNo.Text
    End Function
#End Region

#Region "Save"
    Private Sub Save()
        Try
            If flagInsert Then
                AutoCode()
                strQuery = "insert into tblFeeStructure(Class,Session1,Head01,Head02,Head03,Head04,Head05,Head06,Head07,Head08,Head09,Head10,Head11,Head12,Head13,Head14,Head15,Head16,Head17,Head18,Head19,Head20,Head21,Head22,Head23,Head24,Head25,Head26,Head27,Head28,Head29,Head30,EntryNo) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
            Else
                strQuery = "update tblFeeStructure set Class=?,Session1=?,Head01=?,Head02=?,Head03=?,Head04=?,Head05=?,Head06=?,Head07=?,Head08=?,Head09=?,Head10=?,Head11=?,Head12=?,Head13=?,Head14=?,Head15=?,Head16=?,Head17=?,Head18=?,Head19=?,Head20=?,Head21=?,Head22=?,Head23=?,Head24=?,Head25=?,Head26=?,Head27=?,Head28=?,Head29=?,Head30=? where EntryNo=?"
            End If
            ' Both statements take the same values: class, session, the thirty amounts, entry no.
            ExecuteWithValuesOn(conSoft, strQuery, cboClass.Text, cboSession1.Text,
                Val(txtHead01.Text), Val(txtHead02.Text), Val(txtHead03.Text), Val(txtHead04.Text), Val(txtHead05.Text), Val(txtHead06.Text),
                Val(txtHead07.Text), Val(txtHead08.Text), Val(txtHead09.Text), Val(txtHead10.Text), Val(txtHead11.Text), Val(txtHead12.Text),
                Val(txtHead13.Text), Val(txtHead14.Text), Val(txtHead15.Text), Val(txtHead16.Text), Val(txtHead17.Text), Val(txtHead18.Text),
                Val(txtHead19.Text), Val(txtHead20.Text), Val(txtHead21.Text), Val(txtHead22.Text), Val(txtHead23.Text), Val(txtHead24.Text),
                Val(txtHead25.Text), Val(txtHead26.Text), Val(txtHead27.Text), Val(txtHead28.Text), Val(txtHead29.Text), Val(txtHead30.Text),
                Val(txtEntryNo.Text))

            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSave.Enabled = False

            gridView.Visible = False
            cmdClose.Visible = False

            If flagInsert Then
                lblMsg.Text = "Save Successfully."
                cmdNew.Focus()
            Else
                lblMsg.Text = "Update Successfully."
                cmdUpdate.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Delete"
    Private Sub delete()
        Try
            Dim msg As Object
            msg = MessageBox.Show("Do you want to delete the record ?", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If msg = vbNo Then Exit Sub
            ExecuteWithValuesOn(conSoft, "Delete * from tblFeeStructure where EntryNo=?", Val(txtEntryNo.Text))
            loadindividual("select * from tblFeeStructure order by EntryNo desc")
            lblMsg.Text = "Delete successfully."
            cmdDelete.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Fill Grid"
    Private Sub fillgrid()
        Try
            strQuery = "select * from tblFeeStructure order by EntryNo"
            mytable = getSQLResult(strQuery, False)
            gridView.DataSource = mytable
            Dim w() As Integer = {60, 80, 120}
            SetGridColWidth(mytable, gridView, w, "Jordan")
            gridView.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Grid Click"
    Private Sub GridClick()
        If gridView.VisibleRowCount > 0 Then
            Dim k As Integer = gridView.CurrentRowIndex
            loadindividual("select * from tblFeeStructure where EntryNo=" & Val(gridView.Item(k, 0)))
            flagInsert = False
        End If
    End Sub
#End Region

#Region "Combo Search"
    Private Sub cboUpdate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUpdate.SelectedIndexChanged
        loadindividual("select * from tblFeeStructure where EntryNo=" & Val(cboUpdate.Text))
    End Sub
#End Region

    Private Sub NotNull()
        ' Each of the thirty heads gets the same rule. An empty box becomes "0.00", and anything
        ' else is parsed with CDec and rewritten with two decimals, so "7" becomes "7.00" and
        ' "1250.5" becomes "1250.50". Parsing and formatting both follow the current culture's
        ' decimal separator. Text that is not a number makes CDec throw. The heads before it are
        ' already reformatted and the ones after it are left as they were. Called from
        ' loadindividual, the Catch there shows the message.
        If txtHead01.Text = "" Then
            txtHead01.Text = "0.00"
        Else
            txtHead01.Text = Format(CDec(txtHead01.Text), "0.00")
        End If

        If txtHead02.Text = "" Then
            txtHead02.Text = "0.00"
        Else
            txtHead02.Text = Format(CDec(txtHead02.Text), "0.00")
        End If

        If txtHead03.Text = "" Then
            txtHead03.Text = "0.00"
        Else
            txtHead03.Text = Format(CDec(txtHead03.Text), "0.00")
        End If

        If txtHead04.Text = "" Then
            txtHead04.Text = "0.00"
        Else
            txtHead04.Text = Format(CDec(txtHead04.Text), "0.00")
        End If

        If txtHead05.Text = "" Then
            txtHead05.Text = "0.00"
        Else
            txtHead05.Text = Format(CDec(txtHead05.Text), "0.00")
        End If

        If txtHead06.Text = "" Then
            txtHead06.Text = "0.00"
        Else
            txtHead06.Text = Format(CDec(txtHead06.Text), "0.00")
        End If

        If txtHead07.Text = "" Then
            txtHead07.Text = "0.00"
        Else
            txtHead07.Text = Format(CDec(txtHead07.Text), "0.00")
        End If

        If txtHead08.Text = "" Then
            txtHead08.Text = "0.00"
        Else
            txtHead08.Text = Format(CDec(txtHead08.Text), "0.00")
        End If

        If txtHead09.Text = "" Then
            txtHead09.Text = "0.00"
        Else
            txtHead09.Text = Format(CDec(txtHead09.Text), "0.00")
        End If

        If txtHead10.Text = "" Then
            txtHead10.Text = "0.00"
        Else
            txtHead10.Text = Format(CDec(txtHead10.Text), "0.00")
        End If

        If txtHead11.Text = "" Then
            txtHead11.Text = "0.00"
        Else
            txtHead11.Text = Format(CDec(txtHead11.Text), "0.00")
        End If

        If txtHead12.Text = "" Then
            txtHead12.Text = "0.00"
        Else
            txtHead12.Text = Format(CDec(txtHead12.Text), "0.00")
        End If

        If txtHead13.Text = "" Then
            txtHead13.Text = "0.00"
        Else
            txtHead13.Text = Format(CDec(txtHead13.Text), "0.00")
        End If

        If txtHead14.Text = "" Then
            txtHead14.Text = "0.00"
        Else
            txtHead14.Text = Format(CDec(txtHead14.Text), "0.00")
        End If

        If txtHead15.Text = "" Then
            txtHead15.Text = "0.00"
        Else
            txtHead15.Text = Format(CDec(txtHead15.Text), "0.00")
        End If

        If txtHead16.Text = "" Then
            txtHead16.Text = "0.00"
        Else
            txtHead16.Text = Format(CDec(txtHead16.Text), "0.00")
        End If

        If txtHead17.Text = "" Then
            txtHead17.Text = "0.00"
        Else
            txtHead17.Text = Format(CDec(txtHead17.Text), "0.00")
        End If

        If txtHead18.Text = "" Then
            txtHead18.Text = "0.00"
        Else
            txtHead18.Text = Format(CDec(txtHead18.Text), "0.00")
        End If

        If txtHead19.Text = "" Then
            txtHead19.Text = "0.00"
        Else
            txtHead19.Text = Format(CDec(txtHead19.Text), "0.00")
        End If

        If txtHead20.Text = "" Then
            txtHead20.Text = "0.00"
        Else
            txtHead20.Text = Format(CDec(txtHead20.Text), "0.00")
        End If

        If txtHead21.Text = "" Then
            txtHead21.Text = "0.00"
        Else
            txtHead21.Text = Format(CDec(txtHead21.Text), "0.00")
        End If

        If txtHead22.Text = "" Then
            txtHead22.Text = "0.00"
        Else
            txtHead22.Text = Format(CDec(txtHead22.Text), "0.00")
        End If

        If txtHead23.Text = "" Then
            txtHead23.Text = "0.00"
        Else
            txtHead23.Text = Format(CDec(txtHead23.Text), "0.00")
        End If

        If txtHead24.Text = "" Then
            txtHead24.Text = "0.00"
        Else
            txtHead24.Text = Format(CDec(txtHead24.Text), "0.00")
        End If

        If txtHead25.Text = "" Then
            txtHead25.Text = "0.00"
        Else
            txtHead25.Text = Format(CDec(txtHead25.Text), "0.00")
        End If

        If txtHead26.Text = "" Then
            txtHead26.Text = "0.00"
        Else
            txtHead26.Text = Format(CDec(txtHead26.Text), "0.00")
        End If

        If txtHead27.Text = "" Then
            txtHead27.Text = "0.00"
        Else
            txtHead27.Text = Format(CDec(txtHead27.Text), "0.00")
        End If

        If txtHead28.Text = "" Then
            txtHead28.Text = "0.00"
        Else
            txtHead28.Text = Format(CDec(txtHead28.Text), "0.00")
        End If

        If txtHead29.Text = "" Then
            txtHead29.Text = "0.00"
        Else
            txtHead29.Text = Format(CDec(txtHead29.Text), "0.00")
        End If

        If txtHead30.Text = "" Then
            txtHead30.Text = "0.00"
        Else
            txtHead30.Text = Format(CDec(txtHead30.Text), "0.00")
        End If
    End Sub


    ''' <summary>
    ''' Loads the fee amounts of one saved entry from the query strsql. Only the first returned row
    ''' is used, and any further rows are ignored. Column names Head01 to Head30 map one to one onto
    ''' txtHead01 to txtHead30.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try
            Dim dsFeeStructure As New System.Data.DataSet
            dsFeeStructure.Clear()
            Dim oleDapFeeStructure As System.Data.OleDb.OleDbDataAdapter

            oleDapFeeStructure = New System.Data.OleDb.OleDbDataAdapter(strsql, conSoft)
            oleDapFeeStructure.Fill(dsFeeStructure, "tblFeeStructure")

            If (dsFeeStructure.Tables("tblFeeStructure").Rows.Count > 0) Then
                Dim dRow As System.Data.DataRow = dsFeeStructure.Tables("tblFeeStructure").Rows(0)
                txtEntryNo.Text = dRow.Item("EntryNo").ToString
                cboClass.Text = dRow.Item("Class").ToString
                cboSession1.Text = dRow.Item("Session1").ToString

                txtHead01.Text = dRow.Item("Head01").ToString
                txtHead02.Text = dRow.Item("Head02").ToString
                txtHead03.Text = dRow.Item("Head03").ToString
                txtHead04.Text = dRow.Item("Head04").ToString
                txtHead05.Text = dRow.Item("Head05").ToString
                txtHead06.Text = dRow.Item("Head06").ToString
                txtHead07.Text = dRow.Item("Head07").ToString
                txtHead08.Text = dRow.Item("Head08").ToString
                txtHead09.Text = dRow.Item("Head09").ToString
                txtHead10.Text = dRow.Item("Head10").ToString
                txtHead11.Text = dRow.Item("Head11").ToString
                txtHead12.Text = dRow.Item("Head12").ToString
                txtHead13.Text = dRow.Item("Head13").ToString
                txtHead14.Text = dRow.Item("Head14").ToString
                txtHead15.Text = dRow.Item("Head15").ToString
                txtHead16.Text = dRow.Item("Head16").ToString
                txtHead17.Text = dRow.Item("Head17").ToString
                txtHead18.Text = dRow.Item("Head18").ToString
                txtHead19.Text = dRow.Item("Head19").ToString
                txtHead20.Text = dRow.Item("Head20").ToString
                txtHead21.Text = dRow.Item("Head21").ToString
                txtHead22.Text = dRow.Item("Head22").ToString
                txtHead23.Text = dRow.Item("Head23").ToString
                txtHead24.Text = dRow.Item("Head24").ToString
                txtHead25.Text = dRow.Item("Head25").ToString
                txtHead26.Text = dRow.Item("Head26").ToString
                txtHead27.Text = dRow.Item("Head27").ToString
                txtHead28.Text = dRow.Item("Head28").ToString
                txtHead29.Text = dRow.Item("Head29").ToString
                txtHead30.Text = dRow.Item("Head30").ToString

                ' The amounts are normalised right after loading: a database null comes back from
                ' DBNull.ToString as an empty string and is shown as "0.00". A stored 12.5 is
                ' shown as "12.50".
                Call NotNull()

                oleDapFeeStructure.Dispose()
                dsFeeStructure.Dispose()
            Else
                ' When no row matches, the entry number and amount boxes are cleared. ClearText
                ' does not touch cboClass or cboSession1, so they keep what was there before.
                Call ClearText()
            End If
        Catch
            ' Any failure from the query, the fill or CDec inside NotNull ends here. The message
            ' is shown and the boxes keep whatever was written before the error.
            MsgBox(Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' Loads the heading names and their payment modes, which label the thirty amount boxes. Index
    ''' n of this row belongs to txtHeadn. The labels here and the amounts from loadindividual come
    ''' from different tables, tblFeeHead and tblFeeStructure.
    ''' </summary>
    Private Sub LoadHead(ByVal strsql As String)
        Try
            Dim dsFeeHead As New System.Data.DataSet
            dsFeeHead.Clear()
            Dim daFeeHead As System.Data.OleDb.OleDbDataAdapter

            daFeeHead = New System.Data.OleDb.OleDbDataAdapter(strsql, conSoft)
            daFeeHead.Fill(dsFeeHead, "tblFeeHead")

            If (dsFeeHead.Tables("tblFeeHead").Rows.Count > 0) Then
                Dim dRow As System.Data.DataRow = dsFeeHead.Tables("tblFeeHead").Rows(0)
                lblHead01.Text = dRow.Item("Head01").ToString
                lblHead02.Text = dRow.Item("Head02").ToString
                lblHead03.Text = dRow.Item("Head03").ToString
                lblHead04.Text = dRow.Item("Head04").ToString
                lblHead05.Text = dRow.Item("Head05").ToString
                lblHead06.Text = dRow.Item("Head06").ToString
                lblHead07.Text = dRow.Item("Head07").ToString
                lblHead08.Text = dRow.Item("Head08").ToString
                lblHead09.Text = dRow.Item("Head09").ToString
                lblHead10.Text = dRow.Item("Head10").ToString

                lblHead11.Text = dRow.Item("Head11").ToString
                lblHead12.Text = dRow.Item("Head12").ToString
                lblHead13.Text = dRow.Item("Head13").ToString
                lblHead14.Text = dRow.Item("Head14").ToString
                lblHead15.Text = dRow.Item("Head15").ToString
                lblHead16.Text = dRow.Item("Head16").ToString
                lblHead17.Text = dRow.Item("Head17").ToString
                lblHead18.Text = dRow.Item("Head18").ToString
                lblHead19.Text = dRow.Item("Head19").ToString
                lblHead20.Text = dRow.Item("Head20").ToString

                lblHead21.Text = dRow.Item("Head21").ToString
                lblHead22.Text = dRow.Item("Head22").ToString
                lblHead23.Text = dRow.Item("Head23").ToString
                lblHead24.Text = dRow.Item("Head24").ToString
                lblHead25.Text = dRow.Item("Head25").ToString
                lblHead26.Text = dRow.Item("Head26").ToString
                lblHead27.Text = dRow.Item("Head27").ToString
                lblHead28.Text = dRow.Item("Head28").ToString
                lblHead29.Text = dRow.Item("Head29").ToString
                lblHead30.Text = dRow.Item("Head30").ToString


                lblPM01.Text = dRow.Item("PayMode01").ToString
                lblPM02.Text = dRow.Item("PayMode02").ToString
                lblPM03.Text = dRow.Item("PayMode03").ToString
                lblPM04.Text = dRow.Item("PayMode04").ToString
                lblPM05.Text = dRow.Item("PayMode05").ToString
                lblPM06.Text = dRow.Item("PayMode06").ToString
                lblPM07.Text = dRow.Item("PayMode07").ToString
                lblPM08.Text = dRow.Item("PayMode08").ToString
                lblPM09.Text = dRow.Item("PayMode09").ToString
                lblPM10.Text = dRow.Item("PayMode10").ToString

                lblPM11.Text = dRow.Item("PayMode11").ToString
                lblPM12.Text = dRow.Item("PayMode12").ToString
                lblPM13.Text = dRow.Item("PayMode13").ToString
                lblPM14.Text = dRow.Item("PayMode14").ToString
                lblPM15.Text = dRow.Item("PayMode15").ToString
                lblPM16.Text = dRow.Item("PayMode16").ToString
                lblPM17.Text = dRow.Item("PayMode17").ToString
                lblPM18.Text = dRow.Item("PayMode18").ToString
                lblPM19.Text = dRow.Item("PayMode19").ToString
                lblPM20.Text = dRow.Item("PayMode20").ToString

                lblPM21.Text = dRow.Item("PayMode21").ToString
                lblPM22.Text = dRow.Item("PayMode22").ToString
                lblPM23.Text = dRow.Item("PayMode23").ToString
                lblPM24.Text = dRow.Item("PayMode24").ToString
                lblPM25.Text = dRow.Item("PayMode25").ToString
                lblPM26.Text = dRow.Item("PayMode26").ToString
                lblPM27.Text = dRow.Item("PayMode27").ToString
                lblPM28.Text = dRow.Item("PayMode28").ToString
                lblPM29.Text = dRow.Item("PayMode29").ToString
                lblPM30.Text = dRow.Item("PayMode30").ToString

                daFeeHead.Dispose()
                dsFeeHead.Dispose()
            Else
                ' With no heading row every label is blanked. A later call to ShowNamedHeads then finds
                ' no head to show.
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
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' This only ever sets Visible to True; nothing here hides a control. A head shown by an
    ''' earlier call stays shown even if its label is blank now. Run it after LoadHead, because it
    ''' reads the label text that LoadHead writes.
    ''' </summary>
    Private Sub ShowNamedHeads()
        If lblHead01.Text <> "" Then
            lblHead01.Visible = True
            lblPM01.Visible = True
            txtHead01.Visible = True
        End If
        If lblHead02.Text <> "" Then
            lblHead02.Visible = True
            lblPM02.Visible = True
            txtHead02.Visible = True
        End If
        If lblHead04.Text <> "" Then
            lblHead04.Visible = True
            lblPM04.Visible = True
            txtHead04.Visible = True
        End If
        If lblHead05.Text <> "" Then
            lblHead05.Visible = True
            lblPM05.Visible = True
            txtHead05.Visible = True
        End If
        If lblHead06.Text <> "" Then
            lblHead06.Visible = True
            lblPM06.Visible = True
            txtHead06.Visible = True
        End If
        If lblHead07.Text <> "" Then
            lblHead07.Visible = True
            lblPM07.Visible = True
            txtHead07.Visible = True
        End If
        If lblHead08.Text <> "" Then
            lblHead08.Visible = True
            lblPM08.Visible = True
            txtHead08.Visible = True
        End If
        If lblHead09.Text <> "" Then
            lblHead09.Visible = True
            lblPM09.Visible = True
            txtHead09.Visible = True
        End If
        If lblHead10.Text <> "" Then
            lblHead10.Visible = True
            lblPM10.Visible = True
            txtHead10.Visible = True
        End If

        If lblHead11.Text <> "" Then
            lblHead11.Visible = True
            lblPM11.Visible = True
            txtHead11.Visible = True
        End If
        If lblHead12.Text <> "" Then
            lblHead12.Visible = True
            lblPM12.Visible = True
            txtHead12.Visible = True
        End If
        If lblHead13.Text <> "" Then
            lblHead13.Visible = True
            lblPM13.Visible = True
            txtHead13.Visible = True
        End If
        If lblHead14.Text <> "" Then
            lblHead14.Visible = True
            lblPM14.Visible = True
            txtHead14.Visible = True
        End If
        If lblHead15.Text <> "" Then
            lblHead15.Visible = True
            lblPM15.Visible = True
            txtHead15.Visible = True
        End If
        If lblHead16.Text <> "" Then
            lblHead16.Visible = True
            lblPM16.Visible = True
            txtHead16.Visible = True
        End If
        If lblHead17.Text <> "" Then
            lblHead17.Visible = True
            lblPM17.Visible = True
            txtHead17.Visible = True
        End If
        If lblHead18.Text <> "" Then
            lblHead18.Visible = True
            lblPM18.Visible = True
            txtHead18.Visible = True
        End If
        If lblHead19.Text <> "" Then
            lblHead19.Visible = True
            lblPM19.Visible = True
            txtHead19.Visible = True
        End If
        If lblHead20.Text <> "" Then
            lblHead20.Visible = True
            lblPM20.Visible = True
            txtHead20.Visible = True
        End If

        If lblHead21.Text <> "" Then
            lblHead21.Visible = True
            lblPM21.Visible = True
            txtHead21.Visible = True
        End If
        If lblHead22.Text <> "" Then
            lblHead22.Visible = True
            lblPM22.Visible = True
            txtHead22.Visible = True
        End If
        If lblHead23.Text <> "" Then
            lblHead23.Visible = True
            lblPM23.Visible = True
            txtHead23.Visible = True
        End If
        If lblHead24.Text <> "" Then
            lblHead24.Visible = True
            lblPM24.Visible = True
            txtHead24.Visible = True
        End If
        If lblHead25.Text <> "" Then
            lblHead25.Visible = True
            lblPM25.Visible = True
            txtHead25.Visible = True
        End If
        If lblHead26.Text <> "" Then
            lblHead26.Visible = True
            lblPM26.Visible = True
            txtHead26.Visible = True
        End If
        If lblHead27.Text <> "" Then
            lblHead27.Visible = True
            lblPM27.Visible = True
            txtHead27.Visible = True
        End If
        If lblHead28.Text <> "" Then
            lblHead28.Visible = True
            lblPM28.Visible = True
            txtHead28.Visible = True
        End If
        If lblHead29.Text <> "" Then
            lblHead29.Visible = True
            lblPM29.Visible = True
            txtHead29.Visible = True
        End If
        If lblHead30.Text <> "" Then
            lblHead30.Visible = True
            lblPM30.Visible = True
            txtHead30.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Clears only the entry number and the thirty amounts; the heading and payment mode labels
    ''' stay. The boxes are left empty rather than "0.00" until NotNull runs.
    ''' </summary>
    Private Sub ClearText()
        Try
            txtEntryNo.Text = ""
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
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' New and Update use the same lock: every action except Save is disabled until cmdOut2_Click
    ''' re-enables them. The user cannot start a second entry or delete while one is pending.
    ''' </summary>
    Private Sub CmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSave.Enabled = True
        ClearText()
        ' AutoCode runs after ClearText, which blanks txtEntryNo. Anything AutoCode writes into
        ' the cleared boxes is therefore not wiped again.
        AutoCode()
        ' A new entry starts with this session text. The focus moves to the session box so it can
        ' be changed first.
        cboSession1.Text = "Old Session"
        ' flagInsert True marks the pending save as a new entry. CmdUpdate_Click sets it False for
        ' the same Save button.
        flagInsert = True
        lblMsg.Text = ""
        cboSession1.Focus()
    End Sub


    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Save()
    End Sub
    ''' <summary>
    ''' Dispose follows Close, so the form instance cannot be shown again after Exit.
    ''' </summary>
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        delete()
    End Sub

    ''' <summary>
    ''' Unlike New, nothing is cleared or reloaded here. The values already on screen are what Save
    ''' will work with.
    ''' </summary>
    Private Sub CmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        flagInsert = False
        cmdNew.Enabled = False
        cmdUpdate.Enabled = False
        cmdDelete.Enabled = False
        cmdGrid.Enabled = False
        cmdSave.Enabled = True
        lblMsg.Text = ""
    End Sub

    ''' <summary>
    ''' While the grid is open, Esc is bound to cmdClose, so it hides the grid instead of exiting
    ''' the form. cmdClose_Click gives Esc back to cmdExit.
    ''' </summary>
    Private Sub cmdGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrid.Click
        gridView.Visible = True
        cmdClose.Visible = True
        Me.CancelButton = cmdClose
        lblMsg.Text = ""
        ' The grid is refilled each time it is opened, so entries saved since the last view are
        ' listed.
        Call fillgrid()
        gridView.Focus()
    End Sub

    ''' <summary>
    ''' Clicking a cell and moving the current cell both go to GridClick. Keyboard navigation
    ''' therefore selects an entry the same way a mouse click does.
    ''' </summary>
    Private Sub gridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.Click
        GridClick()
    End Sub
    Private Sub gridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridView.CurrentCellChanged
        GridClick()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.CancelButton = cmdExit
        gridView.Visible = False
        cmdClose.Visible = False
    End Sub

    ''' <summary>
    ''' Restores the normal button set only while a New or Update is pending, which is when Save is
    ''' enabled. Otherwise the current button state is left as it is.
    ''' </summary>
    Private Sub cmdOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut2.Click
        If cmdSave.Enabled Then
            cmdNew.Enabled = True
            cmdUpdate.Enabled = True
            cmdDelete.Enabled = True
            cmdGrid.Enabled = True
            cmdSave.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The list is rebuilt on every focus, so entry numbers saved during this session appear.
    ''' Descending order puts the highest EntryNo first, and the list drops open straight away.
    ''' </summary>
    Private Sub cboUpdate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUpdate.GotFocus
        Call FillCombo(cboUpdate, conSoft, "select EntryNo from tblFeeStructure  order by EntryNo desc ", "EntryNo", "")
        cboUpdate.DroppedDown = True
    End Sub

End Class
End Namespace

' Command handlers for the fee notice form rebuild a list of notices and print it. The Go button
' first checks the month, the class or admission number, and the network when SMS is ticked. It
' then empties tblReports, loads the pay mode labels into PM01 to PM30 and runs FeeNotice.
' Fillgrid and Count then read tblReports back to fill the grid and the totals. The Print button
' picks a format number from the print settings or from the user, and Print binds the company,
' report and fee head rows to one of three report layouts.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Namespace Valrador
Partial Public Class frmFeeNotice
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Hold the two cross-join queries that Print builds for the report and fee head tables.
    ''' </summary>
    Dim strQuery1 As String
    Dim strQuery2 As String

    ''' <summary>
    ''' First character of the upper-cased admission number, set by the Go button and by Enter in
    ''' the admission box.
    ''' </summary>
    Dim AdmNoPrefix As String

    Friend WithEvents GridNotices As System.Windows.Forms.DataGrid

    ''' <summary>
    ''' Reads tblReports back sorted by class, section and roll, renaming the columns to grid
    ''' headers, and shows it read-only; any error appears in a message box.
    ''' </summary>
    Private Sub Fillgrid()
        Try
            Dim DTable As DataTable = getSQLResultReports("Select T1 as[AdmNo],T2 as [Name],T4 as [Class],T5 as [Sec],N1 as [Roll],T7 as [Against],C9 as [Total] from tblReports Order by T4,T5,N1")
            GridNotices.DataSource = DTable
            ' Widths are listed in the query's column order, so admission number and name come
            ' first; the entries after the first five are all 100.
            Dim ColWidth() As Integer = {80, 280, 80, 60, 60, _
                100, 100, 100, 100, 100, _
                100, 100, 100, 100, 100, _
                100, 100, 100, 100, 100, _
                100, 100, 100, 100, 100, _
                100, 100, 100, 100, 100, _
                100, 100, 100, 100, 100, _
                100, 100, 100, 100, 100}
            SetGridColWidth(DTable, GridNotices, ColWidth, "Alex")
            GridNotices.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Has no error handler, so a failed query here surfaces through the Go button.
    ''' </summary>
    Private Sub Count()
        strQuery = "select count(*) from tblReports"
        mytable = getSQLResultReports(strQuery)
        LnkNoticeCount.Text = mytable.Rows(0).Item(0)
        LnkNoticeCount.Visible = True

        mytable = getSQLResultReports("Select Sum(C9) from tblReports")
        ' Sum over an empty table gives a null, whose text is empty, so Val makes it 0 and the
        ' link shows 0.00; a sum of 1234.5 shows as 1234.50.
        lnkTotal.Text = Format(CDec(Val(mytable.Rows(0).Item(0).ToString)), "0.00")
        lnkTotal.Visible = True

    End Sub

    ''' <summary>
    ''' Fills one dataset with three tables: company rows alone, and report rows and fee head rows
    ''' each paired with every company row.
    ''' </summary>
    Private Sub Print()
        Try
            Dim objRpt As New CryFeeNotice001
            Dim objRpt1 As New CryFeeNotice002
            Dim objRpt2 As New CryFeeNotice003
            Dim objVW As New frmReport

            strQuery = "SELECT * FROM tblCompany"
            strQuery1 = "SELECT * fROM tblCompany, tblReports "
            strQuery2 = "SELECT * fROM tblCompany, tblFeeHead "
            Dim ds As New DataSet

            daCompany = New OleDbDataAdapter(strQuery, conSoftReports)
            daCompany.Fill(ds, "QryCompany")
            daCompany.Dispose()


            Dim daReports As New OleDbDataAdapter(strQuery1, conSoftReports)
            daReports.Fill(ds, "QryReports")
            daReports.Dispose()

            Dim daFeeHead As New OleDbDataAdapter(strQuery2, conSoftReports)
            daFeeHead.Fill(ds, "QryFeeHead")
            daFeeHead.Dispose()
            ds.Dispose()
            ' Format "3" picks the third layout and "2" the second; "1", a blank or any other
            ' entry falls to the first.
            If PrintNo = "3" Then
                objRpt2.Database.Tables(0).SetDataSource(ds)
                objVW.CRV1.ReportSource = objRpt2
            ElseIf PrintNo = "2" Then
                objRpt1.Database.Tables(0).SetDataSource(ds)
                objVW.CRV1.ReportSource = objRpt1
            Else
                objRpt.Database.Tables(0).SetDataSource(ds)
                objVW.CRV1.ReportSource = objRpt
            End If

            objVW.CRV1.RefreshReport()
            If chkPreview.Checked = True Then objVW.Show()
            ' The report prints whether or not the preview window was shown.
            objVW.CRV1.PrintReport()
            ' The layouts left unbound, and without a preview the window and its layout too, are
            ' released, so each print does not keep three report jobs open.
            For Each objReport As ReportDocument In New ReportDocument() {objRpt, objRpt1, objRpt2}
                If chkPreview.Checked = False OrElse objReport IsNot objVW.CRV1.ReportSource Then objReport.Dispose()
            Next
            If chkPreview.Checked = False Then objVW.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the PayMode01 to PayMode30 columns of the first row returned into PM01 to PM30; when
    ''' no row comes back, all thirty become empty strings, so no labels from an earlier run remain.
    ''' </summary>
    Private Sub LoadHead(ByVal strsql As String)
        Try
            Dim ds As New DataSet
            ds.Clear()
            Dim reportda As New OleDbDataAdapter(strsql, conSoft)
            reportda.Fill(ds, "tblFeeHead")
            Dim dr As DataRow
            ' Any rows after the first are ignored.
            If ds.Tables("tblFeeHead").Rows.Count > 0 Then
                dr = ds.Tables("tblFeeHead").Rows(0)
                PM01 = dr.Item("PayMode01").ToString
                PM02 = dr.Item("PayMode02").ToString
                PM03 = dr.Item("PayMode03").ToString
                PM04 = dr.Item("PayMode04").ToString
                PM05 = dr.Item("PayMode05").ToString
                PM06 = dr.Item("PayMode06").ToString
                PM07 = dr.Item("PayMode07").ToString
                PM08 = dr.Item("PayMode08").ToString
                PM09 = dr.Item("PayMode09").ToString
                PM10 = dr.Item("PayMode10").ToString
                PM11 = dr.Item("PayMode11").ToString
                PM12 = dr.Item("PayMode12").ToString
                PM13 = dr.Item("PayMode13").ToString
                PM14 = dr.Item("PayMode14").ToString
                PM15 = dr.Item("PayMode15").ToString
                PM16 = dr.Item("PayMode16").ToString
                PM17 = dr.Item("PayMode17").ToString
                PM18 = dr.Item("PayMode18").ToString
                PM19 = dr.Item("PayMode19").ToString
                PM20 = dr.Item("PayMode20").ToString
                PM21 = dr.Item("PayMode21").ToString
                PM22 = dr.Item("PayMode22").ToString
                PM23 = dr.Item("PayMode23").ToString
                PM24 = dr.Item("PayMode24").ToString
                PM25 = dr.Item("PayMode25").ToString
                PM26 = dr.Item("PayMode26").ToString
                PM27 = dr.Item("PayMode27").ToString
                PM28 = dr.Item("PayMode28").ToString
                PM29 = dr.Item("PayMode29").ToString
                PM30 = dr.Item("PayMode30").ToString

                reportda.Dispose()
                ds.Dispose()

            Else
                PM01 = ""
                PM02 = ""
                PM03 = ""
                PM04 = ""
                PM05 = ""
                PM06 = ""
                PM07 = ""
                PM08 = ""
                PM09 = ""
                PM10 = ""
                PM11 = ""
                PM12 = ""
                PM13 = ""
                PM14 = ""
                PM15 = ""
                PM16 = ""
                PM17 = ""
                PM18 = ""
                PM19 = ""
                PM20 = ""
                PM21 = ""
                PM22 = ""
                PM23 = ""
                PM24 = ""
                PM25 = ""
                PM26 = ""
                PM27 = ""
                PM28 = ""
                PM29 = ""
                PM30 = ""
            End If
        Catch
            ' On a failure the PM fields keep whatever values they held before.
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Checks run before anything is deleted, so a rejected request leaves the previous notices in
    ''' place.
    ''' </summary>
    Private Sub cmdGo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        If cboMonth.Text = "" Then
            MsgBox("Please select Month")
            cboMonth.Focus()
            Exit Sub
        End If
        ' Categories other than these two need neither a class nor an admission number.
        If cboCategory.Text = "Class Wise" Then
            If cboClass.Text = "" Then
                MsgBox("Please select Class")
                cboClass.Focus()
                Exit Sub
            End If
        ElseIf cboCategory.Text = "Admission No Wise" Then
            If txtAdmNo.Text = "" Then
                MsgBox("Please enter Admission No.")
                txtAdmNo.Focus()
                Exit Sub
            End If
            txtAdmNo.Text = UCase(txtAdmNo.Text)
            AdmNoPrefix = Mid(txtAdmNo.Text, 1, 1)
            ' Input that already starts with "A" is kept as typed.
            If AdmNoPrefix = "A" Then
            Else
                ' Numeric input is padded to seven digits behind an "A", so 45 becomes A0000045.
                ' Text that is not a number counts as 0, which no admission has.
                txtAdmNo.Text = "A" & Format(Val(txtAdmNo.Text), "0000000")
            End If
        End If
        ' SMS needs a connection; when there is none, the run stops before tblReports is cleared.
        If chkSMS.Checked = True Then
            If My.Computer.Network.IsAvailable = False Then
                MsgBox("Internet is not connected.")
                Exit Sub
            End If
        End If
        ' Emptying tblReports first makes the grid and count show only this run's notices.
        getSQLResultReports("Delete from tblReports")
        ' Pay mode labels are loaded before FeeNotice runs so the PM fields are already set.
        LoadHead("SELECT * FROM tblFeeHead")
        FeeNotice()
        Fillgrid()
        Count()
        ' Unticking SMS means the next Go sends nothing unless the box is ticked again.
        If chkSMS.Checked = True Then
            chkSMS.Checked = False
            MsgBox("SMS send successfully.")
        End If
    End Sub

    ''' <summary>
    ''' Uses the first format from the settings when no second one exists; otherwise the user is
    ''' asked, with the prompt listing the choices, such as "1, 2, 3".
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Pages = "Fee Notice"
        DF = ""
        LoadPrintingSetting()
        If PrintNo2 = "" Then
            PrintNo = PrintNo1
        Else
            Var1 = PrintNo1 & ", " & PrintNo2
            If PrintNo3 <> "" Then
                Var1 = Var1 + ", " & PrintNo3
            End If
            Var2 = InputBox("Please enter Print Format No " & Var1, "")
            ' An empty answer, which Cancel also gives, falls back to the first format.
            If Var2 = "" Then
                PrintNo = PrintNo1
            Else
                PrintNo = Var2
            End If
        End If
        ' Print compares only against "2" and "3"; anything else selects the first layout.
        PrintNo = UCase(PrintNo)
        Print()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opening the list on focus lets the user pick with the keyboard at once.
    ''' </summary>
    Private Sub cboClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.GotFocus
        cboClass.DroppedDown = True
    End Sub
    Private Sub cboMonth_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMonth.GotFocus
        cboMonth.DroppedDown = True
    End Sub

    Private Sub cboClass_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClass.SelectedIndexChanged
    End Sub

    Private Sub cboCategory_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCategory.GotFocus
        cboCategory.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Enter normalises the admission number and then runs Go.
    ''' </summary>
    Private Sub txtAdmNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAdmNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtAdmNo.Text = UCase(txtAdmNo.Text)
            AdmNoPrefix = Mid(txtAdmNo.Text, 1, 1)
            ' An empty box is left empty so Go shows its prompt instead of searching for A0000000.
            If AdmNoPrefix = "A" OrElse AdmNoPrefix = "" Then
            Else
                txtAdmNo.Text = "A" & Format(Val(txtAdmNo.Text), "0000000")
            End If
            cmdGo_Click(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' Adapter for the company query in Print.
    ''' </summary>
    Dim daCompany As OleDb.OleDbDataAdapter

    ''' <summary>
    ''' Pay mode labels from tblFeeHead, set by LoadHead before each run of FeeNotice.
    ''' </summary>
    Dim PM01 As String
    Dim PM02 As String
    Dim PM03 As String
    Dim PM04 As String
    Dim PM05 As String
    Dim PM06 As String
    Dim PM07 As String
    Dim PM08 As String
    Dim PM09 As String
    Dim PM10 As String
    Dim PM11 As String
    Dim PM12 As String
    Dim PM13 As String
    Dim PM14 As String
    Dim PM15 As String
    Dim PM16 As String
    Dim PM17 As String
    Dim PM18 As String
    Dim PM19 As String
    Dim PM20 As String
    Dim PM21 As String
    Dim PM22 As String
    Dim PM23 As String
    Dim PM24 As String
    Dim PM25 As String
    Dim PM26 As String
    Dim PM27 As String
    Dim PM28 As String
    Dim PM29 As String
    Dim PM30 As String
End Class
End Namespace

Imports System.Data.OleDb
Namespace Valrador
''' <summary>
''' The module's public fields are shared between forms: a caller sets inputs such as Pages, DF,
''' PayAmount or ExcelFileName and then calls the routine that reads them, and results such as
''' PrintNo1..PrintNo3, InWords or Answer are left in globals for the caller to read.
''' </summary>
Public Module ModFunction
    Public UserId, UserName, UserCategory, Password, HighSecurityPassword, SecurityAlert As String
    Public SoftCode, YearCode, FYear, RNo, Mode, SoftwareValidity As String
    Public ExpiryDays As Long
    Public MBId, CPUId, HDDId As String
    Public MdiShow As Boolean
    Public ExitAlert As String
    ''' <summary>
    ''' Set by MsgExitWindow and read by the caller right after, so it holds only the latest answer.
    ''' </summary>
    Public Answer As DialogResult
    ''' <summary>
    ''' A scratch table that is shared and overwritten by whichever form queries next, for example
    ''' MDIForm.LoadSettings and frmAdmissionMaster.fillgrid.
    ''' </summary>
    Public mytable As DataTable
    Public objDT As DataTable
    Public strQuery, strQuery1, strQuery2 As String
    Public Var1, Var2, Var3, Var4, Var5 As String
    Public Where, Sec, VarMonth As String
    Public FirmName, FirmCity, FAddress1 As String
    Public FeeCollectionReadOnly, HostelHead, FeeDuesMiscHead, FeeDuesMiscAuto, PreviousAuto As String
    Public PayAmount As Double
    Public InWords As String
    Public Pages, DF, PrintNo, PrintNo1, PrintNo2, PrintNo3 As String
    Public FlagBatch As Boolean
    Public SMSFacility, SMSURL, SMSMessage, SMSMobileNo, SMSPages, SMSHindi, SMSCredit, SMSDemo, SMSTypeNo As String
    Public SMSAllNumbers As Boolean
    Public UserIdForRights As String
    Public ExcelFileName As String

    Public Function getSQLResult(ByVal strSQL As String, Optional ByVal Quiet As Boolean = False) As DataTable
        ' Queries the company-year connection; on an error the message is shown unless Quiet is
        ' set, and an empty table comes back instead of an exception.
        Return getSQLResultOn(conSoft, strSQL, Quiet)
    End Function

    ' The caller's query is a "select count(...)"; True when that count is above 0.
    Public Function isidexist(ByVal strSQL As String) As Boolean
        Dim dt As DataTable = getSQLResult(strSQL, False)
        ' A failed query returns an empty table and a non-numeric first cell gives 0 through Val,
        ' so both cases yield False rather than an error.
        Return dt.Rows.Count > 0 AndAlso Val(dt.Rows(0).Item(0).ToString) > 0
    End Function

    ' Fills a combo's list with one column of a query.
    Public Sub FillCombo(ByVal cbo As ComboBox, ByVal con As OleDbConnection, ByVal strSQL As String, ByVal Field As String, ByVal FirstItem As String)
        cbo.Items.Clear()
        ' An empty FirstItem adds nothing; otherwise that item sits at index 0 above the queried
        ' values.
        If FirstItem <> "" Then cbo.Items.Add(FirstItem)
        ' Field must name a column of the result; when the query fails the table has no rows, and
        ' the combo keeps only FirstItem.
        For Each row As DataRow In getSQLResultOn(con, strSQL, False).Rows
            cbo.Items.Add(row.Item(Field).ToString)
        Next
    End Sub

    ' Sets the grid's column widths, in column order, through a table style named StyleName.
    Public Sub SetGridColWidth(ByVal Table As DataTable, ByVal Grid As DataGrid, ByVal Widths() As Integer, ByVal StyleName As String)
        Dim ts As New DataGridTableStyle
        ' The DataGrid applies a table style only when its MappingName equals the bound table's
        ' TableName, and each column style only when its name matches a column.
        ts.MappingName = Table.TableName
        For i As Integer = 0 To Table.Columns.Count - 1
            Dim col As New DataGridTextBoxColumn
            col.MappingName = Table.Columns(i).ColumnName
            col.HeaderText = Table.Columns(i).ColumnName
            ' Columns beyond the Widths array keep the grid's default width; for example, nine
            ' widths for a nine-column table sets every column.
            If i <= UBound(Widths) Then col.Width = Widths(i)
            ts.GridColumnStyles.Add(col)
        Next
        ' The old styles are cleared first, so a second call replaces the layout instead of adding
        ' to it.
        Grid.TableStyles.Clear()
        Grid.TableStyles.Add(ts)
    End Sub

    ' The print formats set for the page in Pages (and DF) into PrintNo1..PrintNo3; "" where none.
    Public Sub LoadPrintingSetting()
        ' OleDb binds ? placeholders by position, so Pages must be added before DF whatever names
        ' the parameters carry.
        Dim cmd As New OleDbCommand("Select PrintNo1,PrintNo2,PrintNo3 from tblPrinting where Pages=? and DF=?", conSoft)
        cmd.Parameters.AddWithValue("@p0", Pages)
        cmd.Parameters.AddWithValue("@p1", DF)
        Dim dt As New DataTable
        Dim da As New OleDbDataAdapter(cmd)
        da.Fill(dt)
        ' The three are reset first, so a page with no tblPrinting row leaves "" and never the
        ' formats of the previous page.
        PrintNo1 = ""
        PrintNo2 = ""
        PrintNo3 = ""
        If dt.Rows.Count > 0 Then
            PrintNo1 = dt.Rows(0).Item("PrintNo1").ToString
            PrintNo2 = dt.Rows(0).Item("PrintNo2").ToString
            PrintNo3 = dt.Rows(0).Item("PrintNo3").ToString
        End If
    End Sub

    ' Writes the table to a new workbook at ExcelFileName, its column names as the header row.
    Public Sub ExportToExcelNew(ByRef dt As DataTable)
        Using wb As New ClosedXML.Excel.XLWorkbook
            ' Adding the DataTable writes its column names as the first row and the data below
            ' them.
            wb.Worksheets.Add(dt, "Sheet1")
            wb.SaveAs(ExcelFileName)
        End Using
    End Sub

    ' Brings tblAccountMaster up to date before its full export: an account's state code is the
    ' first two digits of its GSTIN.
    Public Sub UpdateAccount()
        ' Distinct makes each GSTIN get one update, which covers every account that shares it.
        For Each row As DataRow In getSQLResult("select distinct GSTIN from tblAccountMaster where GSTIN <> ''", False).Rows
            ' The state code is the GSTIN's first two characters, so a GSTIN beginning 09 gets
            ' StateCode 09.
            ExecuteWithValuesOn(conSoft, "update tblAccountMaster set StateCode = ? where GSTIN = ?", Left(row.Item("GSTIN").ToString, 2), row.Item("GSTIN").ToString)
        Next
    End Sub

    Public Sub MsgExitWindow()
        ' The choice goes into Answer rather than being returned, so the caller reads the global.
        Answer = MessageBox.Show("Do you want to exit ?", "Exit", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
    End Sub

    ' PayAmount in words, rupees and paise, into InWords.
    Public Sub NumToWord()
        ' Int drops the fraction, giving the whole rupees.
        Dim Rupees As Long = Int(PayAmount)
        ' The paise are the fraction times 100, rounded; for 1250.75 this gives Rupees 1250 and
        ' Paise 75, so InWords is "Rupees One Thousand Two Hundred Fifty and Seventy Five Paise
        ' Only".
        Dim Paise As Long = Math.Round((PayAmount - Rupees) * 100)
        InWords = "Rupees " & Words(Rupees)
        ' Zero paise leaves the paise part out, as in "Rupees Ten Only".
        If Paise > 0 Then InWords = InWords & " and " & Words(Paise) & " Paise"
        InWords = InWords & " Only"
    End Sub

    Private Function Words(ByVal n As Long) As String
        Dim Ones() As String = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Dim Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
        ' Numbers below 20 index Ones directly, which also gives "Zero" for 0.
        If n < 20 Then Return Ones(n)
        ' 45 gives Tens(4) "Forty", then " Five" from Ones(5); an exact ten such as 40 adds
        ' nothing after it.
        If n < 100 Then Return Tens(n \ 10) & If(n Mod 10 > 0, " " & Ones(n Mod 10), "")
        ' 305 gives "Three Hundred" and then Words(5), so "Three Hundred Five", with no "and".
        If n < 1000 Then Return Ones(n \ 100) & " Hundred" & If(n Mod 100 > 0, " " & Words(n Mod 100), "")
        ' Groups follow the Indian system: thousands run up to 99,999, so 23456 gives "Twenty
        ' Three Thousand Four Hundred Fifty Six".
        If n < 100000 Then Return Words(n \ 1000) & " Thousand" & If(n Mod 1000 > 0, " " & Words(n Mod 1000), "")
        ' A lakh is 100000, so 123456 gives "One Lakh" followed by Words(23456).
        If n < 10000000 Then Return Words(n \ 100000) & " Lakh" & If(n Mod 100000 > 0, " " & Words(n Mod 100000), "")
        ' A crore is 10000000, and the quotient recurses, so 1000000000 gives Words(100) " Crore",
        ' which is "One Hundred Crore".
        Return Words(n \ 10000000) & " Crore" & If(n Mod 10000000 > 0, " " & Words(n Mod 10000000), "")
    End Function
End Module
End Namespace

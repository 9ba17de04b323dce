Imports System.Data.OleDb
Imports System.IO
Namespace Valrador
Public Module ModConnectivity
    Public conSoftStart As OleDbConnection
    Public conSoft As OleDbConnection
    Public conSoftReports As OleDbConnection
    Public AppPath As String
    Public DBLocation As String
    Public dbname As String
    Public Const Provider As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source="

    ' The start database (users, licence, log) in Database/ under the program's folder; made from
    ' the schema shipped with the program when it is missing.
    Public Sub StartingConnection()
        Dim StartDb As String = Application.StartupPath & "/Database/Start.Accdb"
        If File.Exists(StartDb) = False Then CreateDatabase(StartDb, "Start.sql")
        If conSoftStart IsNot Nothing Then conSoftStart.Close()
        conSoftStart = New OleDbConnection(Provider & StartDb)
        conSoftStart.Open()
    End Sub

    ' The company-year database of the login, and the reports connection on the same file.
    Public Sub StartingConnection1()
        If conSoft IsNot Nothing Then conSoft.Close()
        If conSoftReports IsNot Nothing Then conSoftReports.Close()
        conSoft = New OleDbConnection(Provider & DBLocation & dbname & ".Accdb")
        conSoft.Open()
        conSoftReports = New OleDbConnection(Provider & DBLocation & dbname & ".Accdb")
        conSoftReports.Open()
    End Sub

    ' Makes a database file from a schema in Database/ under the program's folder.
    Public Sub CreateDatabase(ByVal FileName As String, ByVal Schema As String)
        Directory.CreateDirectory(Path.GetDirectoryName(FileName))
        Using con As New OleDbConnection(Provider & FileName)
            con.Open()
            Dim cmd As New OleDbCommand(File.ReadAllText(Application.StartupPath & "/Database/" & Schema), con)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' Runs one statement whose values are given as parameters (? in the SQL, in order).
    Public Sub ExecuteWithValuesOn(ByVal con As OleDbConnection, ByVal strSQL As String, ByVal ParamArray Values() As Object)
        Dim cmd As New OleDbCommand(strSQL, con)
        For i As Integer = 0 To Values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, Values(i))
        Next
        cmd.ExecuteNonQuery()
    End Sub

    Public Function getSQLResultStart(ByVal strSQL As String, Optional ByVal Quiet As Boolean = False) As DataTable
        Return getSQLResultOn(conSoftStart, strSQL, Quiet)
    End Function

    Public Function getSQLResultReports(ByVal strSQL As String, Optional ByVal Quiet As Boolean = False) As DataTable
        Return getSQLResultOn(conSoftReports, strSQL, Quiet)
    End Function

    ' Runs one statement on a connection: the rows of a SELECT, an empty table for the others.
    Public Function getSQLResultOn(ByVal con As OleDbConnection, ByVal strSQL As String, ByVal Quiet As Boolean) As DataTable
        Dim dt As New DataTable
        Try
            Dim da As New OleDbDataAdapter(strSQL, con)
            da.Fill(dt)
        Catch ex As Exception
            If Quiet = False Then MsgBox(ex.Message)
        End Try
        Return dt
    End Function
End Module
End Namespace

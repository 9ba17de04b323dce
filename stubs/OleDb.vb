' Stand-in for the Access database engine (the ACE OLE DB provider), which Mono does not have.
' Only the members the program calls. Each .Accdb file is an SQLite database file, reached
' through Mono.Data.Sqlite; the Access SQL the program sends is turned into SQLite SQL here
' (#date# literals, "Delete * from"), and dates and Yes/No values written as text are stored as
' SQLite reads them back as Date and Boolean.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable
        Friend Inner As SqliteConnection
        Private ConnString As String

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String
            Get
                Return ConnString
            End Get
            Set(value As String)
                ConnString = value
            End Set
        End Property

        ' The file named by "Data Source=" in an Access connection string.
        Public ReadOnly Property DataSource As String
            Get
                Dim m = Regex.Match(ConnString & "", "Data Source\s*=\s*([^;]+)", RegexOptions.IgnoreCase)
                Return If(m.Success, m.Groups(1).Value.Trim(), "")
            End Get
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, Inner.State)
            End Get
        End Property

        ''' <summary>
        ''' Calling Open while already open puts a new SQLite connection in Inner, where
        ''' OleDbConnection.Open throws InvalidOperationException.
        ''' </summary>
        Public Sub Open()
            Inner = New SqliteConnection("Data Source=" & DataSource & ";Version=3;")
            Inner.Open()
            Using c As New SqliteCommand("PRAGMA journal_mode=WAL;", Inner)
                c.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
            Inner = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ' The SQLite command for this Access command, with its parameters bound in order.
        Friend Function Build() As SqliteCommand
            Dim c As New SqliteCommand(AccessSql.Translate(CommandText), Connection.Inner)
            For Each p In Parameters
                c.Parameters.Add(New SqliteParameter() With {.Value = AccessSql.ToStored(p.Value)})
            Next
            Return c
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using c = Build()
                Dim n = c.ExecuteNonQuery()
                AccessSql.AfterWrite(CommandText, Connection.Inner)
                Return n
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using c = Build()
                Dim r = c.ExecuteScalar()
                AccessSql.AfterWrite(CommandText, Connection.Inner)
                ' An empty result gives DBNull.Value here, where OleDbCommand.ExecuteScalar gives
                ' Nothing.
                Return If(r Is Nothing, DBNull.Value, r)
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Build().ExecuteReader())
        End Function

        ''' <summary>
        ''' Does nothing here, where OleDbCommand.Dispose releases the command's resources.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataReader
        Implements IDisposable
        Private ReadOnly Inner As SqliteDataReader

        Friend Sub New(reader As SqliteDataReader)
            Inner = reader
        End Sub

        Public Function Read() As Boolean
            Return Inner.Read()
        End Function

        Public Function GetBytes(i As Integer, fieldOffset As Long, buffer As Byte(), bufferoffset As Integer, length As Integer) As Long
            Return Inner.GetBytes(i, fieldOffset, buffer, bufferoffset, length)
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return Inner(name)
            End Get
        End Property

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Private ReadOnly Command As OleDbCommand

        Public Sub New(selectCommand As OleDbCommand)
            Command = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Command = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Using c = Command.Build(), a As New SqliteDataAdapter(c)
                Dim n = a.Fill(dataSet, srcTable)
                AccessSql.AfterWrite(Command.CommandText, Command.Connection.Inner)
                Return n
            End Using
        End Function

        Public Function Fill(dataSet As DataSet) As Integer
            Return Fill(dataSet, "Table")
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            Using c = Command.Build(), a As New SqliteDataAdapter(c)
                Dim n = a.Fill(dataTable)
                AccessSql.AfterWrite(Command.CommandText, Command.Connection.Inner)
                Return n
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ' What Access accepts and SQLite does not, turned into SQLite's form.
    Friend Module AccessSql
        Private ReadOnly DateForms As String() = {"dd-MMM-yy", "d-MMM-yy", "dd-MMM-yyyy", "d-MMM-yyyy",
            "dd-MMM-yy hh:mm:ss tt", "dd-MMM-yy HH:mm:ss", "dd-MMM-yyyy hh:mm:ss tt", "dd-MMM-yyyy HH:mm:ss",
            "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss", "M/d/yyyy", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm:ss tt"}

        Public Function Translate(sql As String) As String
            Dim s = Regex.Replace(sql, "^\s*delete\s+\*\s+from\b", "Delete from", RegexOptions.IgnoreCase)
            Dim b As New Text.StringBuilder
            Dim i = 0
            While i < s.Length
                Dim ch = s(i)
                If ch = "'"c Then
                    Dim j = i + 1
                    While j < s.Length
                        If s(j) = "'"c AndAlso j + 1 < s.Length AndAlso s(j + 1) = "'"c Then
                            j += 2
                        ElseIf s(j) = "'"c Then
                            Exit While
                        Else
                            j += 1
                        End If
                    End While
                    b.Append(s, i, Math.Min(j + 1, s.Length) - i)
                    i = j + 1
                ElseIf ch = "#"c AndAlso s.IndexOf("#"c, i + 1) > 0 Then
                    Dim j = s.IndexOf("#"c, i + 1)
                    Dim d = ParseDate(s.Substring(i + 1, j - i - 1))
                    If d.HasValue Then
                        b.Append("'" & ToStored(d.Value) & "'")
                    Else
                        b.Append(s, i, j - i + 1)
                    End If
                    i = j + 1
                Else
                    b.Append(ch)
                    i += 1
                End If
            End While
            Return b.ToString()
        End Function

        Public Function ParseDate(text As String) As Date?
            Dim t = (text & "").Trim()
            Dim d As Date
            If Date.TryParseExact(t, DateForms, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
            If Date.TryParse(t, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
            Return Nothing
        End Function

        ' How a value is kept in SQLite: dates as ISO text (no time part when it is midnight), so
        ' that text order is date order; Yes/No as 1/0.
        Public Function ToStored(value As Object) As Object
            If TypeOf value Is Date Then
                Dim d = CDate(value)
                Return If(d.TimeOfDay = TimeSpan.Zero, d.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture), d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture))
            ElseIf TypeOf value Is Boolean Then
                ' True is stored as 1 here, where an Access Yes/No field holds -1.
                Return If(CBool(value), 1, 0)
            End If
            Return value
        End Function

        ' After an INSERT or UPDATE, the dates and Yes/No values the statement wrote as text are
        ' stored in the form above, as Access would have converted them into its date and Yes/No
        ' columns.
        Public Sub AfterWrite(sql As String, con As SqliteConnection)
            Dim m = Regex.Match(sql, "^\s*(?:insert\s+into|update)\s+\[?(\w+)", RegexOptions.IgnoreCase)
            If Not m.Success Then Return
            Dim table = m.Groups(1).Value
            Dim dateCols As New List(Of String), boolCols As New List(Of String)
            Using c As New SqliteCommand("PRAGMA table_info([" & table & "])", con), r = c.ExecuteReader()
                While r.Read()
                    Dim t = r("type").ToString().ToUpperInvariant()
                    If t.StartsWith("DATE") Then dateCols.Add(r("name").ToString())
                    If t.StartsWith("BOOL") OrElse t = "YESNO" OrElse t = "BIT" Then boolCols.Add(r("name").ToString())
                End While
            End Using
            For Each col In boolCols
                Using c As New SqliteCommand("UPDATE [" & table & "] SET [" & col & "] = CASE WHEN lower([" & col & "]) IN ('true','yes','-1','1','y') THEN 1 ELSE 0 END WHERE typeof([" & col & "])='text'", con)
                    c.ExecuteNonQuery()
                End Using
            Next
            For Each col In dateCols
                Dim found As New List(Of KeyValuePair(Of Long, Object))
                Using c As New SqliteCommand("SELECT rowid, [" & col & "] FROM [" & table & "] WHERE typeof([" & col & "])='text' AND [" & col & "] NOT GLOB '[0-9][0-9][0-9][0-9]-[0-9][0-9]-[0-9][0-9]*'", con), r = c.ExecuteReader()
                    While r.Read()
                        Dim d = ParseDate(r.GetString(1))
                        found.Add(New KeyValuePair(Of Long, Object)(r.GetInt64(0), If(d.HasValue, ToStored(d.Value), DBNull.Value)))
                    End While
                End Using
                For Each f In found
                    Using c As New SqliteCommand("UPDATE [" & table & "] SET [" & col & "] = ? WHERE rowid = ?", con)
                        c.Parameters.Add(New SqliteParameter() With {.Value = f.Value})
                        c.Parameters.Add(New SqliteParameter() With {.Value = f.Key})
                        c.ExecuteNonQuery()
                    End Using
                Next
            Next
        End Sub
    End Module
End Namespace

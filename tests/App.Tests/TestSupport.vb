Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading

' What the tests share: a fresh program folder state, the program's own default form instances,
' and a watcher that answers the modal dialogs (message boxes, dialogs) a job opens.
Public Module TestSupport
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Handlers As New Queue(Of KeyValuePair(Of Type, Action(Of Form)))
    Public MessageAnswer As DialogResult = DialogResult.Yes
    Private WithEvents Watcher As Windows.Forms.Timer

    ' The regional format the program is made for (see My Project/ApplicationEvents.vb), a new
    ' start database and no company file, as on a fresh install.
    Public Sub FreshInstall()
        Dim Regional As CultureInfo = CType(CultureInfo.InvariantCulture.Clone(), CultureInfo)
        Regional.DateTimeFormat.ShortDatePattern = "dd-MMM-yy"
        Thread.CurrentThread.CurrentCulture = Regional
        For Each con In {Valrador.ModConnectivity.conSoftStart, Valrador.ModConnectivity.conSoft, Valrador.ModConnectivity.conSoftReports}
            If con IsNot Nothing Then con.Close()
        Next
        For Each f In Directory.GetFiles(Application.StartupPath & "/Database", "*.Accdb*")
            File.Delete(f)
        Next
        Messages.Clear()
        Handlers.Clear()
        MessageAnswer = DialogResult.Yes
        Valrador.MdiShow = False
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        If Watcher Is Nothing Then
            Watcher = New Windows.Forms.Timer With {.Interval = 50}
            Watcher.Start()
        End If
    End Sub

    ' The program's default instance of a form (what the code names as "frmLogin").
    Public Function DefaultForm(Of T As Form)() As T
        Dim forms = GetType(Valrador.frmLogin).Assembly.GetType("My.MyProject").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(GetType(T).Name).GetValue(forms), T)
    End Function

    ' Sets the next modal form of type T to be handled by Act once it is shown.
    Public Sub WhenShown(Of T As Form)(ByVal Act As Action(Of T))
        Handlers.Enqueue(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) Act(CType(f, T))))
    End Sub

    ' Drops the handlers whose form was never shown.
    Public Sub ForgetPending()
        Handlers.Clear()
    End Sub

    ' The company's SMS gateway pointed at a listener on a free port of this machine; Send runs, and the texts of the Count
    ' messages it got come back as "number|text".
    Public Function GatewayMessages(ByVal Count As Integer, ByVal Send As Action) As List(Of String)
        Dim Free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Free.Start()
        Dim Port = CType(Free.LocalEndpoint, Net.IPEndPoint).Port
        Free.Stop()
        Valrador.getSQLResult("Update tblControl set SMSURL='http://127.0.0.1:" & Port & "/send'")
        Dim Listener As New Net.HttpListener
        Listener.Prefixes.Add("http://127.0.0.1:" & Port & "/")
        Listener.Start()
        Try
            Dim Received = Threading.Tasks.Task.Run(Function()
                                                         Dim Got As New List(Of String)
                                                         For i = 1 To Count
                                                             Dim ctx = Listener.GetContext()
                                                             Using r As New IO.StreamReader(ctx.Request.InputStream, Text.Encoding.UTF8)
                                                                 Dim Fields = r.ReadToEnd().Split("&"c).Select(Function(p) Uri.UnescapeDataString(p.Split("="c)(1).Replace("+", " ")))
                                                                 Got.Add(Fields(0) & "|" & Fields(1))
                                                             End Using
                                                             ctx.Response.Close()
                                                         Next
                                                         Return Got
                                                     End Function)
            Send()
            Assert.True(Received.Wait(10000), "the gateway did not get every message")
            Return Received.Result
        Finally
            Listener.Close()
        End Try
    End Function

    ' A private member of one of the program's objects, such as a form's handler.
    Public Function Invoke(ByVal Target As Object, ByVal Name As String, ParamArray Args() As Object) As Object
        Dim m = Target.GetType().GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static)
        Return m.Invoke(Target, Args)
    End Function

    Public Function LastMessage() As String
        Return If(Messages.Count = 0, "", Messages(Messages.Count - 1))
    End Function

    Private Sub Watcher_Tick(sender As Object, e As EventArgs) Handles Watcher.Tick
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                Messages.Add(CStr(text))
                ' The button that gives MessageAnswer (Yes, No…), or the only one (OK).
                Dim Buttons = f.Controls.OfType(Of Button).ToList()
                Dim Chosen = Buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = MessageAnswer.ToString())
                If Chosen Is Nothing Then Chosen = Buttons.First()
                Chosen.PerformClick()
            ElseIf Handlers.Count > 0 AndAlso f.Visible AndAlso Handlers.Peek().Key Is f.GetType() Then
                ' Run after this tick returns: the handler may open a modal form of its own.
                Dim Act = Handlers.Dequeue().Value
                Dim Shown = f
                f.BeginInvoke(New MethodInvoker(Sub() Act(Shown)))
            End If
        Next
    End Sub
End Module

Public Module CompanySupport
    ' A fresh install with the company "Soft1 2026" made from its schema and logged in to, as
    ' after the company dialog and a login: the start and company connections open.
    Public Sub FreshCompany()
        FreshInstall()
        Valrador.StartingConnection()
        Valrador.DBLocation = Application.StartupPath & "/Database/"
        Valrador.dbname = "Soft1 2026"
        Valrador.SoftCode = "Soft1"
        Valrador.YearCode = "2026"
        Valrador.FYear = "2026"
        Valrador.AppPath = Application.StartupPath
        Valrador.CreateDatabase(Valrador.DBLocation & Valrador.dbname & ".Accdb", "Company.sql")
        Valrador.StartingConnection1()
        Valrador.getSQLResult("Insert into tblCompany (FirmName,SoftCode,YearCode) values ('Green Valley School','Soft1','2026')")
    End Sub
End Module

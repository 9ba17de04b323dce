' Stand-in for the SMS gateway (the HTTP service that SendSMS posts to at tblControl.SMSURL).
' It sends nothing: it listens on 127.0.0.1 at the port given and appends each message it is
' sent, as one line "number<TAB>text" (line breaks in the text written as \n), to the log file given.
'   mono SmsGateway.exe <port> <log file>
Imports System.IO
Imports System.Net
Imports System.Text

Module SmsGateway
    Sub Main(ByVal args() As String)
        Dim Listener As New HttpListener
        Listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        Listener.Start()
        Console.WriteLine("SMS gateway on http://127.0.0.1:" & args(0) & "/ logging to " & args(1))
        Do
            Dim ctx = Listener.GetContext()
            Dim Query As String = ctx.Request.Url.Query.TrimStart("?"c)
            If ctx.Request.HasEntityBody Then
                Using r As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                    Query = r.ReadToEnd()
                End Using
            End If
            Dim Fields As New Dictionary(Of String, String)
            For Each Pair In Query.Split("&"c)
                Dim kv = Pair.Split({"="c}, 2)
                If kv.Length = 2 Then Fields(kv(0)) = Uri.UnescapeDataString(kv(1).Replace("+", " "))
            Next
            Dim Number As String = If(Fields.ContainsKey("number"), Fields("number"), "")
            Dim Text As String = If(Fields.ContainsKey("text"), Fields("text"), "")
            File.AppendAllText(args(1), Number & vbTab & Text.Replace(vbCrLf, "\n").Replace(vbLf, "\n") & vbLf, New UTF8Encoding(False))
            Dim Reply = Encoding.UTF8.GetBytes("OK")
            ctx.Response.OutputStream.Write(Reply, 0, Reply.Length)
            ctx.Response.Close()
        Loop
    End Sub
End Module

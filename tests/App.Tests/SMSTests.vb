Imports System.IO
Imports System.Net
Imports Valrador

' SMS: the page settings, SendSMS to the gateway (a listener started here), the demo credit.
<Collection("Program")>
Public Class SMSTests
    ' A company whose tblControl.SMSURL is a listener on this machine; Send runs and the listener
    ' gives back the form fields of the one request it got.
    Private Function Gateway(ByVal Send As Action) As Dictionary(Of String, String)
        FreshCompany()
        Dim Free As New Sockets.TcpListener(IPAddress.Loopback, 0)
        Free.Start()
        Dim Port = CType(Free.LocalEndpoint, IPEndPoint).Port
        Free.Stop()
        getSQLResult("Update tblControl set SMSURL='http://127.0.0.1:" & Port & "/send'")
        Dim Listener As New HttpListener
        Listener.Prefixes.Add("http://127.0.0.1:" & Port & "/")
        Listener.Start()
        Try
            ' The gateway answers on its own thread: SendSMS waits for the answer.
            Dim Received = Threading.Tasks.Task.Run(Function()
                                                         Dim ctx = Listener.GetContext()
                                                         Dim Fields As New Dictionary(Of String, String)
                                                         Using r As New StreamReader(ctx.Request.InputStream, Text.Encoding.UTF8)
                                                             For Each Pair In r.ReadToEnd().Split("&"c)
                                                                 Dim kv = Pair.Split("="c)
                                                                 Fields(kv(0)) = Uri.UnescapeDataString(kv(1).Replace("+", " "))
                                                             Next
                                                         End Using
                                                         ctx.Response.Close()
                                                         Return Fields
                                                     End Function)
            Send()
            Assert.True(Received.Wait(10000), "nothing reached the gateway")
            Return Received.Result
        Finally
            Listener.Close()
        End Try
    End Function

    <Fact>
    Public Sub SendSMSPostsTheFirstNumberAndHindiTextToThePagesGateway()
        Dim Hindi = "प्रिय अभिभावक, राशि 500 रुपए" & vbCrLf & "Green Valley School"
        Dim Got = Gateway(Sub()
                              SMSPages = "Fee Collection"
                              SMSAuthetication()
                              SMSMobileNo = "9876543210, 9123456780"
                              SMSAllNumbers = False
                              SMSMessage = Hindi
                              SendSMS()
                          End Sub)
        Assert.Equal("9876543210", Got("number"))
        Assert.Equal(Hindi, Got("text"))
    End Sub

    <Fact>
    Public Sub PageWithSMSOffGivesNoURLAndTheDemoMessageSpendsStoredCredit()
        Dim Got = Gateway(Sub()
                              getSQLResult("Update tblControl set SMSCredit='2'")
                              getSQLResult("Update tblSMSPages set SMS='False' where Pages='Fee Notice'")
                              SMSCredit = "0"
                              CurrentBalance()
                              Assert.Equal("2", SMSCredit)
                              SMSPages = "Fee Notice"
                              SMSAuthetication()
                              Assert.Equal("", SMSURL)
                              ' The callers' demo branch.
                              SMSMobileNo = "9876543210"
                              SMSMessage = "Dear Parents, due of your child"
                              SMSDemo = "True"
                              SendSMS()
                          End Sub)
        Assert.Equal("Dear Parents, due of your child", Got("text"))
        Assert.Equal("", SMSDemo)
    End Sub
End Class

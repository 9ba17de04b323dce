Imports Valrador

' SMS: the page settings, SendSMS to the gateway (a listener started here), the demo credit.
<Collection("Program")>
Public Class SMSTests
    ' A company whose gateway is a listener here; Send runs, and the one message it got comes back
    ' as "number|text".
    Private Function Gateway(ByVal Send As Action) As String
        FreshCompany()
        Return GatewayMessages(1, Send)(0)
    End Function

    <Fact>
    Public Sub SendSMSPostsTheFirstNumberAndHindiTextToThePagesGateway()
        Dim Hindi = "प्रिय अभिभावक, राशि 500 रुपए" & vbCrLf & "Green Valley School"
        Dim Got = Gateway(Sub()
                              SMSPages = "Fee Collection"
                              SMSAuthentication()
                              SMSMobileNo = "9876543210, 9123456780"
                              SMSAllNumbers = False
                              SMSMessage = Hindi
                              SendSMS()
                          End Sub)
        Assert.Equal("9876543210|" & Hindi, Got)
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
                              SMSAuthentication()
                              Assert.Equal("", SMSURL)
                              ' The callers' demo branch.
                              SMSMobileNo = "9876543210"
                              SMSMessage = "Dear Parents, due of your child"
                              SMSDemo = "True"
                              SendSMS()
                          End Sub)
        Assert.Equal("9876543210|Dear Parents, due of your child", Got)
        Assert.Equal("", SMSDemo)
    End Sub
End Class

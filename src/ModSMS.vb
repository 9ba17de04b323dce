Imports System.Data.OleDb
Imports System.Net
Namespace Valrador
Public Module ModSMS
    ' The demo credit left (tblControl.SMSCredit) into SMSCredit.
    Public Sub CurrentBalance()
        SMSCredit = getSQLResult("Select SMSCredit from tblControl", False).Rows(0).Item(0).ToString
    End Sub

    ' The settings of the page that sends (SMSPages): the company's gateway when SMS is on for that
    ' page in tblSMSPages; no URL otherwise, and the callers fall back on the demo credit.
    Public Sub SMSAuthentication()
        Dim cmd As New OleDbCommand("Select count(*) from tblSMSPages where Pages=? and SMS='True'", conSoft)
        cmd.Parameters.AddWithValue("@Pages", SMSPages & "")
        If Val(cmd.ExecuteScalar().ToString) > 0 Then
            SMSURL = GatewayURL()
        Else
            SMSURL = ""
        End If
    End Sub

    ' Sends SMSMessage to SMSMobileNo (to its first number only unless SMSAllNumbers) by HTTP POST
    ' to SMSURL, UTF-8 form fields number and text; a gateway that fails is shown, as a query error
    ' is. A demo message (SMSDemo) goes through the company's gateway, on the credit the caller spent.
    Public Sub SendSMS()
        Dim URL As String = SMSURL
        If SMSDemo = "True" Then
            URL = GatewayURL()
            SMSDemo = ""
        End If
        If URL = "" Then Exit Sub
        Dim Number As String = SMSMobileNo & ""
        If SMSAllNumbers = False Then Number = Split(Number, ",")(0).Trim
        Try
            Using wc As New WebClient
                wc.Headers(HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded; charset=utf-8"
                wc.UploadString(URL, "POST", "number=" & Uri.EscapeDataString(Number) & "&text=" & Uri.EscapeDataString(SMSMessage & ""))
            End Using
        Catch ex As WebException
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Function GatewayURL() As String
        Return getSQLResult("Select SMSURL from tblControl", False).Rows(0).Item(0).ToString
    End Function
End Module
End Namespace

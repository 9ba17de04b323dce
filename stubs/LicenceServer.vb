' Stand-in for the maker's licence server. It is not reached from here, so every activation of a
' serial key is refused, and no product key is ever made.
Namespace Valrador
    Public Module LicenceServer
        Public Const Refusal As String = "The licence server refused the activation."

        ' Asks the licence server to activate a serial key for this machine: always refused.
        Public Function ActivateSerialKey(ByVal SerialKey As String, ByVal PartnerCode As String, ByVal Mode As String) As Boolean
            Return False
        End Function

        ' The maker's key generator lives on the licence server: it makes no key here.
        Public Sub GenerateProductKey()
            MsgBox("No product key is made: " & Refusal)
        End Sub
    End Module
End Namespace

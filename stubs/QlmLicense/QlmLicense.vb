' Stand-in for the commercial licence library whose object the subscription screens ask about. It
' stands for a licence server that always refuses: it opens no connection and gives no expiry date.
Namespace Qlm
    Public Class QlmLicense
        Public Property DefaultWebServiceUrl As String = String.Empty

        Public Sub GetSubscriptionExpiryDate(ByVal webServiceUrl As String, ByVal activationKey As String, ByVal computerKey As String, ByRef reply As String)
            reply = "Request refused by the licence server; no expiry date given."
        End Sub
    End Class
End Namespace

' Fetches the subscription expiry from the license service, shows it in the label, and shows the
' reset button only when the response contains a marker.
Namespace Licensing.Ui
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SubscriptionForm
    Inherits Form

    Private Sub ShowSubscriptionExpiry(sender As Object, e As EventArgs)
        Dim strExpiryPlain As String = Nothing
        ' The response comes back through the last, by-reference argument.
        dn.bzk.QlmLicenseObject.GetSubscriptionExpiryDate(dn.bzk.QlmLicenseObject.DefaultWebServiceUrl, _
                                      dn.bzk.ActivationKey, _
                                      dn.bzk.ComputerKey, _
                                      strExpiryPlain)
        Trace.TraceInformation(StringTable.cun() + strExpiryPlain)
        ' Setting the base text first keeps repeated calls from appending twice.
        lblSubscriptionExpiry.Text = dn.byo
        If strExpiryPlain.Contains(StringTable.cuo()) = True Then
            strExpiryPlain = CStr(CallByName(dn.bzs(strExpiryPlain, StringTable.cup(), StringTable.cuq(), False), StringTable.cur(), CallType.Get))
            ' Mid is 1-based, so a marker at index 10 keeps the first 10 characters.
            strExpiryPlain = Mid(strExpiryPlain, 1, strExpiryPlain.IndexOf(StringTable.cus())).Trim
            Me.lblSubscriptionExpiry.Text += StringTable.cut() + strExpiryPlain
            btnReset.Visible = True
        Else
            btnReset.Visible = False
        End If
        Me.txtLicenceKey.Text = dn.bzk.ActivationKey
    End Sub
End Class
End Namespace

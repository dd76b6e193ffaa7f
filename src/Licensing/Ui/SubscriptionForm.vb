Namespace Licensing.Ui
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SubscriptionForm
    Inherits Form

    Private Sub ShowSubscriptionExpiry(sender As Object, e As EventArgs)
        Dim strExpiryPlain As String = Nothing
        dk.bxf.QlmLicenseObject.GetSubscriptionExpiryDate(dk.bxf.QlmLicenseObject.DefaultWebServiceUrl, _
                                      dk.bxf.ActivationKey, _
                                      dk.bxf.ComputerKey, _
                                      strExpiryPlain)
        Trace.TraceInformation(a.LicenseMessages.csb() + strExpiryPlain)
        ' The label is reset before anything is appended, so repeated clicks do not stack expiry
        ' text.
        lblSubscriptionExpiry.Text = dk.bwj
        If strExpiryPlain.Contains(a.LicenseMessages.csc()) = True Then
            strExpiryPlain = CStr(CallByName(dk.bxn(strExpiryPlain, a.LicenseMessages.csd(), a.LicenseMessages.cse(), False), a.LicenseMessages.csf(), CallType.Get))
            ' IndexOf is zero-based, so it equals the number of characters before the marker. With
            ' the marker at index 10, Mid keeps the first 10 characters.
            strExpiryPlain = Mid(strExpiryPlain, 1, strExpiryPlain.IndexOf(a.LicenseMessages.csg())).Trim
            Me.lblSubscriptionExpiry.Text += a.LicenseMessages.csh() + strExpiryPlain
            ' The reset button is shown only when the reply contains the expected marker.
            btnReset.Visible = True
        Else
            btnReset.Visible = False
        End If
        Me.txtLicenceKey.Text = dk.bxf.ActivationKey
    End Sub
End Class
End Namespace

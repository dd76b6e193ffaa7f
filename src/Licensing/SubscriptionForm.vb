Namespace Licensing
Partial Class SubscriptionForm

    Private Sub ShowSubscriptionInfo(sender As Object, e As System.EventArgs)
        Dim expiryInfo As String
        ' The service call fills expiryInfo through its by-reference last argument.
        dn.bzk.QlmLicenseObject.GetSubscriptionExpiryDate(dn.bzk.QlmLicenseObject.DefaultWebServiceUrl, dn.bzk.ActivationKey, dn.bzk.ComputerKey, expiryInfo)
        Trace.TraceInformation(StringTable.cun() & expiryInfo)
        ' Resetting the label first keeps repeated calls from stacking appended dates.
        lblSubscriptionExpiry.Text = dn.byo
        If expiryInfo.Contains(StringTable.cuo()) Then
            expiryInfo = CStr(CallByName(dn.bzs(expiryInfo, StringTable.cup(), StringTable.cuq(), False), StringTable.cur(), CallType.Get))
            ' IndexOf is zero-based, so it equals the count of characters before the marker: a
            ' marker at index 10 keeps the first 10 characters.
            expiryInfo = Mid(expiryInfo, 1, expiryInfo.IndexOf(StringTable.cus())).Trim
            lblSubscriptionExpiry.Text &= StringTable.cut() & expiryInfo
            btnReset.Visible = True
        Else
            btnReset.Visible = False
        End If

        ' The key is shown whatever the service returned.
        txtLicenceKey.Text = dn.bzk.ActivationKey
    End Sub

End Class
End Namespace

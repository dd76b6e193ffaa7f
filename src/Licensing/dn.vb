Namespace Licensing
''' <summary>
''' The licence that the subscription screens ask about, with their hidden string and reply helper.
''' </summary>
Friend NotInheritable Class dn
    Friend Shared ReadOnly bzk As New LicenseInfo()

    ''' <summary>
    ''' A hidden string: it yields its own name.
    ''' </summary>
    Friend Shared ReadOnly byo As String = NameOf(byo)

    ''' <summary>
    ''' The match of the text between the markers first and second.
    ''' </summary>
    Friend Shared Function bzs(ByVal text As String, ByVal first As String, ByVal second As String, ByVal ignoreCase As Boolean) As Match
        Dim options As RegexOptions = If(ignoreCase, RegexOptions.IgnoreCase, RegexOptions.None)
        Return Regex.Match(text, Regex.Escape(first) & "(.*?)" & Regex.Escape(second), options)
    End Function
End Class

Friend NotInheritable Class LicenseInfo
    Friend ReadOnly QlmLicenseObject As New Qlm.QlmLicense()

    ''' <summary>
    ''' No key has been activated in this program, so this stays empty.
    ''' </summary>
    Friend ReadOnly ActivationKey As String = String.Empty

    Friend ReadOnly ComputerKey As String = Environment.MachineName
End Class
End Namespace

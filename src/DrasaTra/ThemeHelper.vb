Namespace DrasaTra
Friend Module ThemeHelper
    ''' <summary>
    ''' The trial check's result. It starts True, and nothing in the program sets it False.
    ''' </summary>
    Friend UserTrialExpired As Boolean = True

    ''' <summary>
    ''' Sets the saved ColorScheme on the palette of every control that has one. Scheme 0 leaves the
    ''' form as designed.
    ''' </summary>
    Friend Sub LoadThemeForm(ByVal frm As Form)
        Dim nscheme As Integer = SettingsProvider.Current.ColorScheme
        If nscheme <> 0 Then SetScheme(frm.Controls, nscheme)
    End Sub

    Private Sub SetScheme(ByVal ctrls As Control.ControlCollection, ByVal nscheme As Integer)
        ' Controls without a Palette, such as plain Labels, fail the late-bound assignment and are
        ' skipped.
        On Error Resume Next
        For Each ctrl As Object In ctrls
            ctrl.Palette.Scheme = nscheme
            SetScheme(ctrl.Controls, nscheme)
        Next
    End Sub
End Module
End Namespace

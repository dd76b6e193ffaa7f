Namespace DrasaTra
''' <summary>
''' Callers can read blnCancelled after the dialog closes to tell a Cancel from any other way of
''' closing it.
''' </summary>
Public Class frmFilters
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to True only in btnCancel_Click; nothing shown resets it, so a reused instance keeps
    ''' True.
    ''' </summary>
    Public blnCancelled As Boolean

    Private Sub frmFilters_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmFilters_Paint(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmFilters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThemeHelper.LoadThemeForm(Me)
        ApplyThemeForm(SettingsProvider.Current.ColorScheme)
    End Sub

    ''' <summary>
    ''' A theme of zero leaves the form untouched; otherwise each control's late-bound member is
    ''' assigned intTheme, and On Error Resume Next lets controls lacking that member pass.
    ''' </summary>
    Private Sub ApplyThemeForm(ByVal intTheme As Integer)

        Dim tCtrl As Object

        If intTheme <> 0 Then
            On Error Resume Next

            'Loop through the controls and apply the theme
            For Each tCtrl In Me.Controls
                CallByName(CallByName(tCtrl, Global.My.Resources.Txt.cTxt117, CallType.Get), Global.My.Resources.Txt.cTxt118, CallType.Let, intTheme)
            Next tCtrl
            ' Reaches one level deeper, such as the buttons inside NGrouper1; radio buttons nested
            ' in its panels are never visited.
            For Each tCtrl In Me.Controls
                For Each tCtrl2 As Object In tCtrl.Controls
                    CallByName(CallByName(tCtrl2, Global.My.Resources.Txt.cTxt117, CallType.Get), Global.My.Resources.Txt.cTxt118, CallType.Let, intTheme)
                Next tCtrl2
            Next tCtrl
            ' Theme 5 gets a fixed grey; others take btnOK's palette colour, themed by the pass
            ' above.
            If intTheme = 5 Then
                Me.BackColor = Color.FromArgb(142, 142, 142)
            Else
                Me.BackColor = Me.btnOK.Palette.ControlLight
            End If
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        blnCancelled = True
        ' The flag is set before Close so it is already True when the caller regains control.
        Me.Close()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
End Namespace

Namespace DrasaTra
Public Class frmProxy
    Private Sub NGrouper1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NGrouper1.Click

    End Sub

    Private Sub frmProxy_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThemeHelper.LoadThemeForm(Me)

        'things with colors
        ColorControls(SettingsProvider.Current.ColorScheme)
        txtProxy.Text = SettingsProvider.Current.txtProxy
        txtPort.Text = SettingsProvider.Current.txtPort
        chkEnableProxy.Checked = SettingsProvider.Current.chkEnableProxy
        chkEnableProxy_CheckedChanged(Nothing, Nothing)
    End Sub

    Private Sub ColorControls(ByVal Theme As Integer)
        On Error Resume Next
        For Each obj In Me.Controls
            If TypeOf obj IsNot DateTimePicker Then
                obj.Palette.Scheme = Theme
            End If
        Next

        Me.BackColor = btnCancel.Palette.ControlLight
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' And evaluates every operand. A checked box with both fields empty is switched off here,
        ' which disables both text boxes through CheckedChanged and saves the proxy as disabled.
        If chkEnableProxy.Checked = True And txtPort.Text = String.Empty And txtProxy.Text = String.Empty Then
            chkEnableProxy.Checked = False
        End If

        ' The port is validated only while the proxy is enabled. Text such as "80a" shows the
        ' message and exits, so the dialog stays open and nothing is saved.
        If chkEnableProxy.Checked And Not IsNumeric(txtPort.Text) Then

            MsgBox(txtPort.Text & " is not a valid number, please correct it")
            Exit Sub
        End If

        ' The address and port are stored even when the proxy is disabled, so they reappear the
        ' next time the dialog opens.
        SettingsProvider.Current.txtProxy = txtProxy.Text
        SettingsProvider.Current.txtPort = txtPort.Text
        SettingsProvider.Current.chkEnableProxy = chkEnableProxy.Checked
        SettingsProvider.Current.Save()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both text boxes are editable only while the proxy is enabled.
    ''' </summary>
    Private Sub chkEnableProxy_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnableProxy.CheckedChanged
        txtPort.Enabled = chkEnableProxy.Checked
        txtProxy.Enabled = chkEnableProxy.Checked
    End Sub
End Class
End Namespace

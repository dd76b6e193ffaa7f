Namespace DrasaTra
''' <summary>
''' Drives the licence prompt laid out in the designer part: "No Thanks" closes it, the unlimited
''' button opens a purchase page, and loading applies the saved theme and colour scheme.
''' </summary>
Public Class frmBuyNow


    Private Sub frmBuyNow_Shown(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    Private Sub BuySingleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuySingleButton.Click

    End Sub

    Private Sub btnBuyUnlimited_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyUnlimitedButton.Click
        Try

            ' An expired trial opens ssa1 directly; otherwise msg10 is shown before ssa3 opens.
            If ThemeHelper.UserTrialExpired = True Then
                Process.Start(Strings.ssa1)
            Else
                MsgBox(Strings.msg10)
                Process.Start(Strings.ssa3)
            End If

        Catch ex As Exception
            ' If starting the page throws, ssa4 is started with ssa3 as its argument.
            Process.Start(Strings.ssa4, Strings.ssa3)
        End Try
    End Sub

    Private Sub frmBuyNow_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThemeHelper.LoadThemeForm(Me)
        setColorScheme(SettingsProvider.Current.ColorScheme)
    End Sub

    Private Sub setColorScheme(ByVal nscheme As Integer)
        ' Scheme 0 keeps the designer's own schemes and background.
        If nscheme = 0 Then Return

        ' Plain Labels have no Palette, so these late-bound assignments fail for them and are
        ' skipped.
        On Error Resume Next

        For Each ctrl In Me.Controls
            ctrl.Palette.Scheme = nscheme
        Next
        ' Reaches one level of child controls, which the first loop misses.
        For Each ctrl In Me.Controls
            For Each item In ctrl.Controls
                item.Palette.Scheme = nscheme
            Next
        Next
        ' Scheme 5 gets a fixed grey; other schemes use BuySingleButton's palette, which the loop
        ' just set.
        If nscheme = 5 Then
            Me.BackColor = Color.FromArgb(&H8E, &H8E, &H8E)
        Else
            Me.BackColor = BuySingleButton.Palette.ControlLight

        End If

    End Sub

    Private Sub BulkLicensingLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BulkLicensingLabel.Click

    End Sub
End Class
End Namespace

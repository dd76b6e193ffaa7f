''' <summary>
''' Opens frmBuyNow through FormTest and checks its cancel button, how the saved colour scheme
''' changes its look, and what the unlimited-purchase button does in each trial state. The last test
''' changes the shared module field UserTrialExpired and puts it back to True in a Finally, so the
''' tests after it still see the starting state.
''' </summary>
Public Class BuyNowTests
    Inherits FormTest

    <Fact>
    Public Sub NoThanksCloses()
        Dim frm As frmBuyNow = Open(Of frmBuyNow)()
        frm.CancelButton.PerformClick()

        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub SchemeZeroKeepsTheDesignAndFivePaintsGrey()
        Dim designed As frmBuyNow = Open(Of frmBuyNow)()
        Assert.Equal(SystemColors.Control, designed.BackColor)
        Assert.Equal(ColorScheme.Olive, designed.BuySingleButton.Palette.Scheme)
        Assert.Equal(ColorScheme.VistaAqua, designed.BuyUnlimitedButton.Palette.Scheme)

        ' This is set before Open because the scheme is read when the form loads. ColorScheme
        ' names no value 5, so it reaches the palettes as a plain integer.
        Settings.ColorScheme = 5
        Dim grey As frmBuyNow = Open(Of frmBuyNow)()
        Assert.Equal(Color.FromArgb(142, 142, 142).ToArgb(), grey.BackColor.ToArgb())
        Assert.Equal(5, CInt(grey.BuySingleButton.Palette.Scheme))
    End Sub

    ''' <summary>
    ''' Mono opens no page for these names: each Process.Start throws, so the fallback start of ssa4
    ''' throws out of the handler.
    ''' </summary>
    <Fact>
    Public Sub BuyUnlimitedStartsThePageOfTheTrialState()
        ' With UserTrialExpired at its starting True, no message box is expected before the page
        ' start throws.
        Dim expired As frmBuyNow = Open(Of frmBuyNow)()
        Dim texts As List(Of String) = MessageBoxTexts(
            Sub() Assert.Throws(Of ComponentModel.Win32Exception)(AddressOf expired.BuyUnlimitedButton.PerformClick))
        Assert.Empty(texts)

        ' With False, msg10 is expected to show before the start throws.
        ThemeHelper.UserTrialExpired = False
        Try
            Dim trial As frmBuyNow = Open(Of frmBuyNow)()
            texts = MessageBoxTexts(
                Sub() Assert.Throws(Of ComponentModel.Win32Exception)(AddressOf trial.BuyUnlimitedButton.PerformClick))
            Assert.Equal({"msg10"}, texts)
        Finally
            ThemeHelper.UserTrialExpired = True
        End Try
    End Sub
End Class

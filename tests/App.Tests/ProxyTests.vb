''' <summary>
''' Checks that frmProxy loads the saved proxy and port, and enables the two text boxes only while
''' the enable box is checked. OK checks the port before saving, while Cancel and a refused OK leave
''' the fresh settings FormTest started from.
''' </summary>
Public Class ProxyTests
    Inherits FormTest

    <Fact>
    Public Sub OpensWithTheSavedProxyAndOkSavesIt()
        ' Saved before Open because the form reads the settings when it opens. The enable flag
        ' stays at its default False.
        Settings.txtProxy = "127.0.0.1"
        Settings.txtPort = "8080"
        Settings.Save()

        Dim frm As frmProxy = Open(Of frmProxy)()
        Assert.Equal("127.0.0.1", frm.txtProxy.Text)
        Assert.Equal("8080", frm.txtPort.Text)
        Assert.False(frm.chkEnableProxy.Checked)
        Assert.False(frm.txtProxy.Enabled)
        Assert.False(frm.txtPort.Enabled)

        frm.chkEnableProxy.Checked = True
        Assert.True(frm.txtProxy.Enabled)
        Assert.True(frm.txtPort.Enabled)
        frm.txtPort.Text = "3128"
        frm.btnOK.PerformClick()
        Assert.True(frm.IsDisposed)

        ' The start hour was never set. Reading its default 10 after a save shows that the
        ' SettingsSaving handler kept an unchanged default from being written empty.
        Settings.Reload()
        Assert.Equal("10", Settings.txtSchedulingStartHH)
        Dim reopened As frmProxy = Open(Of frmProxy)()
        Assert.Equal("127.0.0.1", reopened.txtProxy.Text)
        Assert.Equal("3128", reopened.txtPort.Text)
        Assert.True(reopened.chkEnableProxy.Checked)
        Assert.True(reopened.txtPort.Enabled)
    End Sub

    <Fact>
    Public Sub EnabledProxyWithABadPortShowsTheMessageAndSavesNothing()
        Dim frm As frmProxy = Open(Of frmProxy)()
        frm.chkEnableProxy.Checked = True
        frm.txtProxy.Text = "127.0.0.1"
        frm.txtPort.Text = "80a"

        ' 80a is not a number, so OK shows the message and the form stays open. txtProxy still
        ' reading empty shows that nothing was saved.
        Assert.Equal({"80a is not a valid number, please correct it"}, MessageBoxTexts(AddressOf frm.btnOK.PerformClick))
        Assert.True(frm.Visible)
        Settings.Reload()
        Assert.Equal("", Settings.txtProxy)
        Assert.False(Settings.chkEnableProxy)
    End Sub

    <Fact>
    Public Sub EnabledProxyWithBothFieldsEmptyIsSavedAsDisabled()
        ' With both fields empty, OK shows no message and saves the proxy as disabled even though
        ' the box was checked.
        Dim frm As frmProxy = Open(Of frmProxy)()
        frm.chkEnableProxy.Checked = True
        frm.txtProxy.Text = ""
        frm.txtPort.Text = ""

        Assert.Empty(MessageBoxTexts(AddressOf frm.btnOK.PerformClick))
        Assert.True(frm.IsDisposed)
        Settings.Reload()
        Assert.False(Settings.chkEnableProxy)
    End Sub

    <Fact>
    Public Sub CancelClosesWithoutSaving()
        Dim frm As frmProxy = Open(Of frmProxy)()
        frm.chkEnableProxy.Checked = True
        frm.txtPort.Text = "8080"
        frm.btnCancel.PerformClick()

        Assert.True(frm.IsDisposed)
        Settings.Reload()
        Assert.Equal("", Settings.txtPort)
        Assert.False(Settings.chkEnableProxy)
    End Sub
End Class

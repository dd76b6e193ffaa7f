''' <summary>
''' Sets scheme 3, shows each of three forms, and checks that LoadThemeForm reached every NButton
''' and NGrouper palette and that the form background took that scheme's ControlLight.
''' </summary>
Public Class ThemeTests
    Inherits FormTest

    <Theory>
    <InlineData(GetType(frmBuyNow))>
    <InlineData(GetType(frmProxy))>
    <InlineData(GetType(frmFilters))>
    Public Sub SavedSchemeIsSetOnEveryPaletteAndPaintsTheBackground(ByVal formType As Type)
        Settings.ColorScheme = 3
        Dim frm As Form = CType(Activator.CreateInstance(formType), Form)
        frm.Show()

        Dim buttons As List(Of NButton) = AllControls(frm).OfType(Of NButton)().ToList()
        Assert.NotEmpty(buttons)
        Assert.All(buttons, Sub(button) Assert.Equal(3, CInt(button.Palette.Scheme)))
        Assert.All(AllControls(frm).OfType(Of NGrouper)(), Sub(grouper) Assert.Equal(3, CInt(grouper.Palette.Scheme)))
        Assert.Equal(buttons(0).Palette.ControlLight, frm.BackColor)
        ' A default palette has a different light colour, so a matching background cannot come
        ' from the default.
        Assert.NotEqual(New NPalette().ControlLight, frm.BackColor)
    End Sub

    ''' <summary>
    ''' Walks the tree depth-first, yielding each child before its own children, so nested controls
    ''' that SetScheme reaches by recursion are checked too.
    ''' </summary>
    Private Shared Iterator Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandchild As Control In AllControls(child)
                Yield grandchild
            Next
        Next
    End Function
End Class

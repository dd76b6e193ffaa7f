''' <summary>
''' Checks that frmFilters closes on both buttons, sets blnCancelled only on Cancel, and leaves the
''' chosen radio buttons and texts readable on the disposed form after OK.
''' </summary>
Public Class FiltersTests
    Inherits FormTest

    <Fact>
    Public Sub CancelLeavesTheDialogCancelled()
        Dim frm As frmFilters = Open(Of frmFilters)()
        frm.btnCancel.PerformClick()

        Assert.True(frm.IsDisposed)
        Assert.True(frm.blnCancelled)
    End Sub

    <Fact>
    Public Sub OkClosesWithTheChosenFiltersReadable()
        Dim frm As frmFilters = Open(Of frmFilters)()
        frm.radFilterLikesMoreThan.Checked = True
        frm.txtFilterLikes.Text = "50"
        frm.radFilterFollowersLessThan.Checked = True
        frm.txtFilterFollowers.Text = "1000"
        frm.btnOK.PerformClick()

        Assert.True(frm.IsDisposed)
        Assert.False(frm.blnCancelled)
        Assert.True(frm.radFilterLikesMoreThan.Checked)
        Assert.Equal("50", frm.txtFilterLikes.Text)
        Assert.True(frm.radFilterFollowersLessThan.Checked)
        Assert.Equal("1000", frm.txtFilterFollowers.Text)
        ' The following filter was never touched, so its Off radio is expected checked as
        ' designed.
        Assert.True(frm.radFilterFollowingOff.Checked)
    End Sub
End Class

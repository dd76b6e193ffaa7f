''' <summary>
''' Checks frmSchedule against the saved scheduling settings. It loads each setting into its
''' control, OK validates the entries and saves every field, and a refused OK or Cancel saves
''' nothing.
''' </summary>
Public Class ScheduleTests
    Inherits FormTest

    <Fact>
    Public Sub OpensWithTheSavedChoicesAndOkSavesEveryField()
        ' Both radio settings are set, since each is saved as its own Boolean.
        Settings.radSchedulingOn = False
        Settings.radSchedulingOff = True
        Settings.txtSchedulingStartHH = "11"
        Settings.txtSchedulingStartMM = "30"
        Settings.cboSchedulingStartAMPM = "PM"
        Settings.chkSchedulingStartImmediately = True
        Settings.cboSchedulingAction = "Follow"
        Settings.txtSchedulingInterval = "3"

        Dim frm As frmSchedule = Open(Of frmSchedule)()
        Assert.True(frm.SchedulingOffRadio.Checked)
        Assert.Equal("11", frm.StartHourText.Text)
        Assert.Equal("30", frm.StartMinuteText.Text)
        Assert.Equal("PM", frm.StartAmPmCombo.Text)
        Assert.True(frm.StartImmediatelyCheck.Checked)
        Assert.Equal("Follow", frm.ActionCombo.Text)
        Assert.Equal("3", frm.IntervalText.Text)

        frm.SchedulingOnRadio.Checked = True
        frm.StartHourText.Text = "9"
        frm.StartMinuteText.Text = "15"
        ' Index 0 of the AM/PM list is saved as AM and index 2 of the action list as Like, so the
        ' saved values are the item texts, not their indexes.
        frm.StartAmPmCombo.SelectedIndex = 0
        frm.StartImmediatelyCheck.Checked = False
        frm.ActionCombo.SelectedIndex = 2
        frm.IntervalText.Text = "6"
        ' No message box is expected; MessageBoxTexts would collect any that OK showed.
        Assert.Empty(MessageBoxTexts(AddressOf frm.OkButton.PerformClick))
        Assert.True(frm.IsDisposed)

        Settings.Reload()
        Assert.True(Settings.radSchedulingOn)
        Assert.False(Settings.radSchedulingOff)
        Assert.Equal("9", Settings.txtSchedulingStartHH)
        Assert.Equal("15", Settings.txtSchedulingStartMM)
        Assert.Equal("AM", Settings.cboSchedulingStartAMPM)
        Assert.False(Settings.chkSchedulingStartImmediately)
        Assert.Equal("Like", Settings.cboSchedulingAction)
        Assert.Equal("6", Settings.txtSchedulingInterval)
    End Sub

    ''' <summary>
    ''' Each row makes one entry invalid. Hour 25 reads as a number, so it is refused as a Start
    ''' Time rather than as an Hour. In the last row scheduling is off, and the bad interval is
    ''' reported rather than the unchosen action.
    ''' </summary>
    <Theory>
    <InlineData(True, "x", "00", 1, "2", "Please enter a valid entry for Hour.")>
    <InlineData(True, "10", "x", 1, "2", "Please enter a valid entry for Minute.")>
    <InlineData(True, "10", "00", -1, "2", "Please choose a valid Action.")>
    <InlineData(True, "25", "00", 1, "2", "Please enter a valid Start Time.")>
    <InlineData(True, "10", "00", 1, "x", "The Interval must be a valid number.")>
    <InlineData(False, "10", "00", -1, "x", "The Interval must be a valid number.")>
    Public Sub OkRefusesAnInvalidEntryAndSavesNothing(ByVal schedulingOn As Boolean, ByVal hour As String, ByVal minute As String, ByVal action As Integer, ByVal interval As String, ByVal message As String)
        Dim frm As frmSchedule = Open(Of frmSchedule)()
        frm.SchedulingOnRadio.Checked = schedulingOn
        frm.SchedulingOffRadio.Checked = Not schedulingOn
        frm.StartHourText.Text = hour
        frm.StartMinuteText.Text = minute
        ' -1 leaves the action list as the form loaded it from fresh settings, which the third row
        ' expects to count as no valid choice.
        If action >= 0 Then frm.ActionCombo.SelectedIndex = action
        frm.IntervalText.Text = interval

        Assert.Equal({message}, MessageBoxTexts(AddressOf frm.OkButton.PerformClick))
        Assert.True(frm.Visible)
        Settings.Reload()
        ' The interval stays empty only if the refused OK wrote nothing over the fresh settings.
        Assert.Equal("", Settings.txtSchedulingInterval)
    End Sub

    <Fact>
    Public Sub OkRefusesAnActionThatWasClearedInsteadOfPicked()
        Dim frm As frmSchedule = Open(Of frmSchedule)()
        frm.SchedulingOnRadio.Checked = True
        ' Only the text is cleared, and no index is set here; OK is still expected to refuse the
        ' action.
        frm.ActionCombo.Text = ""
        frm.IntervalText.Text = "2"

        Assert.Equal({"Please choose a valid Action."}, MessageBoxTexts(AddressOf frm.OkButton.PerformClick))
        Settings.Reload()
        Assert.Equal("", Settings.txtSchedulingInterval)
    End Sub

    <Fact>
    Public Sub CancelClosesWithoutSaving()
        Dim frm As frmSchedule = Open(Of frmSchedule)()
        frm.IntervalText.Text = "4"
        frm.CancelButton.PerformClick()

        Assert.True(frm.IsDisposed)
        Settings.Reload()
        Assert.Equal("", Settings.txtSchedulingInterval)
    End Sub
End Class

Namespace DrasaTra
Public Class frmSchedule

    Private Sub StartGroup_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartGroup.Enter

    End Sub

    ''' <summary>
    ''' Restores every field from the same user settings that the OK handler writes, so the dialog
    ''' reopens showing the last saved choices.
    ''' </summary>
    Private Sub frmSchedule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SchedulingOnRadio.Checked = My.Settings.radSchedulingOn
        SchedulingOffRadio.Checked = My.Settings.radSchedulingOff
        StartHourText.Text = My.Settings.txtSchedulingStartHH
        StartMinuteText.Text = My.Settings.txtSchedulingStartMM
        StartAmPmCombo.SelectedItem = My.Settings.cboSchedulingStartAMPM
        StartImmediatelyCheck.Checked = My.Settings.chkSchedulingStartImmediately
        ActionCombo.SelectedItem = My.Settings.cboSchedulingAction
        IntervalText.Text = My.Settings.txtSchedulingInterval

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click

        ' Hour, minute and action are checked only while scheduling is on; the start-time and
        ' interval checks below run in either case.
        If SchedulingOnRadio.Checked = True Then


            If Not IsNumeric(StartHourText.Text) Then
                MsgBox("Please enter a valid entry for Hour.")
                StartHourText.Focus()
                Exit Sub
            End If

            If Not IsNumeric(StartMinuteText.Text) Then
                MsgBox("Please enter a valid entry for Minute.")
                StartMinuteText.Focus()
                Exit Sub
            End If

            ' An action that was not picked from the list, typed or left empty, is rejected.
            If ActionCombo.SelectedItem Is Nothing Then
                MsgBox("Please choose a valid Action.")
                ActionCombo.Focus()
                Exit Sub
            End If

        End If

        Try
            ' The date is built only as a check: "10" & ":" & "00" & " " & "AM" gives "10:00 AM",
            ' which parses, while an hour such as 25 passes IsNumeric but fails here and stops the
            ' save.
            Dim startTime As Date = CDate(StartHourText.Text & ":" & StartMinuteText.Text & " " & StartAmPmCombo.Text)
        Catch ex As Exception
            MsgBox("Please enter a valid Start Time.")
            Exit Sub
        End Try

        If Not IsNumeric(IntervalText.Text) Then
            MsgBox("The Interval must be a valid number.")
            IntervalText.Focus()
            Exit Sub
        End If

        'save to settings
        My.Settings.radSchedulingOn = SchedulingOnRadio.Checked
        ' Both radio states are stored separately, and load assigns both back.
        My.Settings.radSchedulingOff = SchedulingOffRadio.Checked
        My.Settings.txtSchedulingStartHH = StartHourText.Text
        My.Settings.txtSchedulingStartMM = StartMinuteText.Text
        My.Settings.cboSchedulingStartAMPM = CStr(StartAmPmCombo.SelectedItem)
        My.Settings.chkSchedulingStartImmediately = StartImmediatelyCheck.Checked
        My.Settings.cboSchedulingAction = CStr(ActionCombo.SelectedItem)
        My.Settings.txtSchedulingInterval = IntervalText.Text

        ' Without Save the new values would not be written to the stored user settings.
        My.Settings.Save()


        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without saving, so edits are dropped and the next load shows the stored values.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

End Class
End Namespace

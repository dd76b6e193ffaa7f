Namespace DrasaTra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSchedule
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSchedule))
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.StartGroup = New System.Windows.Forms.GroupBox()
        Me.StartImmediatelyCheck = New Nevron.UI.WinForm.Controls.NCheckBox()
        Me.StartAmPmCombo = New Nevron.UI.WinForm.Controls.NComboBox()
        Me.StartHourText = New Nevron.UI.WinForm.Controls.NTextBox()
        Me.StartMinuteText = New Nevron.UI.WinForm.Controls.NTextBox()
        Me.AmPmLabel = New System.Windows.Forms.Label()
        Me.ActionCombo = New Nevron.UI.WinForm.Controls.NComboBox()
        Me.IntervalText = New Nevron.UI.WinForm.Controls.NTextBox()
        Me.IntervalUnitLabel = New System.Windows.Forms.Label()
        Me.IntervalLabel = New System.Windows.Forms.Label()
        Me.ActionLabel = New System.Windows.Forms.Label()
        Me.ColonLabel = New System.Windows.Forms.Label()
        Me.StartTimeLabel = New System.Windows.Forms.Label()
        Me.SchedulingGroup = New System.Windows.Forms.GroupBox()
        Me.SchedulingOffRadio = New System.Windows.Forms.RadioButton()
        Me.SchedulingOnRadio = New System.Windows.Forms.RadioButton()
        Me.Grouper = New Nevron.UI.WinForm.Controls.NGrouper()
        Me.OkButton = New Nevron.UI.WinForm.Controls.NButton()
        Me.CancelButton = New Nevron.UI.WinForm.Controls.NButton()
        Me.StartGroup.SuspendLayout()
        Me.SchedulingGroup.SuspendLayout()
        CType(Me.Grouper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grouper.SuspendLayout()
        Me.SuspendLayout()
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.DescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(28, 83)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(402, 62)
        Me.DescriptionLabel.TabIndex = 64
        Me.DescriptionLabel.Text = "Manually configure the running of this account?  You can run this account manually" &
    ", or by schedule."
        '
        'StartGroup
        '
        Me.StartGroup.BackColor = System.Drawing.Color.Transparent
        Me.StartGroup.Controls.Add(Me.StartImmediatelyCheck)
        Me.StartGroup.Controls.Add(Me.StartAmPmCombo)
        Me.StartGroup.Controls.Add(Me.StartHourText)
        Me.StartGroup.Controls.Add(Me.StartMinuteText)
        Me.StartGroup.Controls.Add(Me.AmPmLabel)
        Me.StartGroup.Controls.Add(Me.ActionCombo)
        Me.StartGroup.Controls.Add(Me.IntervalText)
        Me.StartGroup.Controls.Add(Me.IntervalUnitLabel)
        Me.StartGroup.Controls.Add(Me.IntervalLabel)
        Me.StartGroup.Controls.Add(Me.ActionLabel)
        Me.StartGroup.Controls.Add(Me.ColonLabel)
        Me.StartGroup.Controls.Add(Me.StartTimeLabel)
        Me.StartGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartGroup.Location = New System.Drawing.Point(31, 264)
        Me.StartGroup.Name = "StartGroup"
        Me.StartGroup.Size = New System.Drawing.Size(399, 176)
        Me.StartGroup.TabIndex = 66
        Me.StartGroup.TabStop = False
        Me.StartGroup.Text = "More...Options"
        '
        'StartImmediatelyCheck
        '
        Me.StartImmediatelyCheck.AutoSize = True
        Me.StartImmediatelyCheck.ButtonProperties.BorderOffset = 2
        Me.StartImmediatelyCheck.Location = New System.Drawing.Point(349, 41)
        Me.StartImmediatelyCheck.Name = "StartImmediatelyCheck"
        Me.StartImmediatelyCheck.Size = New System.Drawing.Size(15, 14)
        Me.StartImmediatelyCheck.TabIndex = 74
        '
        'StartAmPmCombo
        '
        Me.StartAmPmCombo.Items.AddRange(New Object() {New Nevron.UI.WinForm.Controls.NListBoxItem("AM", -1, False, 0, New System.Drawing.Size(0, 0)), New Nevron.UI.WinForm.Controls.NListBoxItem("PM", -1, False, 0, New System.Drawing.Size(0, 0))})
        Me.StartAmPmCombo.ListProperties.ColumnOnLeft = False
        Me.StartAmPmCombo.Location = New System.Drawing.Point(193, 39)
        Me.StartAmPmCombo.Name = "StartAmPmCombo"
        Me.StartAmPmCombo.Size = New System.Drawing.Size(56, 19)
        Me.StartAmPmCombo.TabIndex = 73
        Me.StartAmPmCombo.Text = "AM"
        '
        'StartHourText
        '
        Me.StartHourText.Location = New System.Drawing.Point(104, 39)
        Me.StartHourText.Name = "StartHourText"
        Me.StartHourText.Size = New System.Drawing.Size(30, 19)
        Me.StartHourText.TabIndex = 72
        Me.StartHourText.Text = "10"
        Me.StartHourText.TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StartMinuteText
        '
        Me.StartMinuteText.Location = New System.Drawing.Point(151, 39)
        Me.StartMinuteText.Name = "StartMinuteText"
        Me.StartMinuteText.Size = New System.Drawing.Size(30, 19)
        Me.StartMinuteText.TabIndex = 71
        Me.StartMinuteText.Text = "00"
        Me.StartMinuteText.TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmPmLabel
        '
        Me.AmPmLabel.AutoSize = True
        Me.AmPmLabel.Location = New System.Drawing.Point(255, 41)
        Me.AmPmLabel.Name = "AmPmLabel"
        Me.AmPmLabel.Size = New System.Drawing.Size(88, 15)
        Me.AmPmLabel.TabIndex = 70
        Me.AmPmLabel.Text = "Start Immediatly"
        '
        'ActionCombo
        '
        Me.ActionCombo.Items.AddRange(New Object() {New Nevron.UI.WinForm.Controls.NListBoxItem("Cycle", -1, False, 0, New System.Drawing.Size(0, 0)), New Nevron.UI.WinForm.Controls.NListBoxItem("Follow", -1, False, 0, New System.Drawing.Size(0, 0)), New Nevron.UI.WinForm.Controls.NListBoxItem("Like", -1, False, 0, New System.Drawing.Size(0, 0)), New Nevron.UI.WinForm.Controls.NListBoxItem("Send Eggs", -1, False, 0, New System.Drawing.Size(0, 0))})
        Me.ActionCombo.ListProperties.ColumnOnLeft = False
        Me.ActionCombo.Location = New System.Drawing.Point(104, 81)
        Me.ActionCombo.Name = "ActionCombo"
        Me.ActionCombo.Size = New System.Drawing.Size(174, 23)
        Me.ActionCombo.TabIndex = 69
        Me.ActionCombo.Text = ""
        '
        'IntervalText
        '
        Me.IntervalText.Location = New System.Drawing.Point(104, 126)
        Me.IntervalText.Name = "IntervalText"
        Me.IntervalText.Size = New System.Drawing.Size(30, 19)
        Me.IntervalText.TabIndex = 68
        '
        'IntervalUnitLabel
        '
        Me.IntervalUnitLabel.AutoSize = True
        Me.IntervalUnitLabel.Location = New System.Drawing.Point(141, 128)
        Me.IntervalUnitLabel.Name = "IntervalUnitLabel"
        Me.IntervalUnitLabel.Size = New System.Drawing.Size(38, 15)
        Me.IntervalUnitLabel.TabIndex = 59
        Me.IntervalUnitLabel.Text = "Hours"
        '
        'IntervalLabel
        '
        Me.IntervalLabel.AutoSize = True
        Me.IntervalLabel.Location = New System.Drawing.Point(31, 128)
        Me.IntervalLabel.Name = "IntervalLabel"
        Me.IntervalLabel.Size = New System.Drawing.Size(49, 15)
        Me.IntervalLabel.TabIndex = 58
        Me.IntervalLabel.Text = "Interval"
        '
        'ActionLabel
        '
        Me.ActionLabel.AutoSize = True
        Me.ActionLabel.Location = New System.Drawing.Point(31, 85)
        Me.ActionLabel.Name = "ActionLabel"
        Me.ActionLabel.Size = New System.Drawing.Size(43, 15)
        Me.ActionLabel.TabIndex = 54
        Me.ActionLabel.Text = "Action"
        '
        'ColonLabel
        '
        Me.ColonLabel.AutoSize = True
        Me.ColonLabel.Location = New System.Drawing.Point(141, 41)
        Me.ColonLabel.Name = "ColonLabel"
        Me.ColonLabel.Size = New System.Drawing.Size(10, 15)
        Me.ColonLabel.TabIndex = 1
        Me.ColonLabel.Text = ":"
        '
        'StartTimeLabel
        '
        Me.StartTimeLabel.AutoSize = True
        Me.StartTimeLabel.Location = New System.Drawing.Point(31, 41)
        Me.StartTimeLabel.Name = "StartTimeLabel"
        Me.StartTimeLabel.Size = New System.Drawing.Size(62, 15)
        Me.StartTimeLabel.TabIndex = 50
        Me.StartTimeLabel.Text = "Start Time"
        '
        'SchedulingGroup
        '
        Me.SchedulingGroup.BackColor = System.Drawing.Color.Transparent
        Me.SchedulingGroup.Controls.Add(Me.SchedulingOffRadio)
        Me.SchedulingGroup.Controls.Add(Me.SchedulingOnRadio)
        Me.SchedulingGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SchedulingGroup.Location = New System.Drawing.Point(31, 159)
        Me.SchedulingGroup.Name = "SchedulingGroup"
        Me.SchedulingGroup.Size = New System.Drawing.Size(399, 72)
        Me.SchedulingGroup.TabIndex = 65
        Me.SchedulingGroup.TabStop = False
        Me.SchedulingGroup.Text = "Scheduling"
        '
        'SchedulingOffRadio
        '
        Me.SchedulingOffRadio.AutoSize = True
        Me.SchedulingOffRadio.Location = New System.Drawing.Point(207, 31)
        Me.SchedulingOffRadio.Name = "SchedulingOffRadio"
        Me.SchedulingOffRadio.Size = New System.Drawing.Size(40, 19)
        Me.SchedulingOffRadio.TabIndex = 1
        Me.SchedulingOffRadio.Text = "Off"
        Me.SchedulingOffRadio.UseVisualStyleBackColor = True
        '
        'SchedulingOnRadio
        '
        Me.SchedulingOnRadio.AutoSize = True
        Me.SchedulingOnRadio.Checked = True
        Me.SchedulingOnRadio.Location = New System.Drawing.Point(140, 31)
        Me.SchedulingOnRadio.Name = "SchedulingOnRadio"
        Me.SchedulingOnRadio.Size = New System.Drawing.Size(41, 19)
        Me.SchedulingOnRadio.TabIndex = 0
        Me.SchedulingOnRadio.TabStop = True
        Me.SchedulingOnRadio.Text = "On"
        Me.SchedulingOnRadio.UseVisualStyleBackColor = True
        '
        'Grouper
        '
        Me.Grouper.Controls.Add(Me.DescriptionLabel)
        Me.Grouper.Controls.Add(Me.StartGroup)
        Me.Grouper.Controls.Add(Me.OkButton)
        Me.Grouper.Controls.Add(Me.SchedulingGroup)
        Me.Grouper.Controls.Add(Me.CancelButton)
        Me.Grouper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grouper.FooterItem.ContentAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Grouper.FooterItem.MinimumSize = New Nevron.GraphicsCore.NSize(0, 40)
        Me.Grouper.FooterItem.Text = ""
        Me.Grouper.HeaderFillInfo.Color = System.Drawing.Color.DarkRed
        Me.Grouper.HeaderFillInfo.FillStyle = Nevron.UI.WinForm.Controls.FillStyle.LinearGradient
        Me.Grouper.HeaderItem.MinimumSize = New Nevron.GraphicsCore.NSize(0, 60)
        Me.Grouper.HeaderItem.Style.FontInfo = New Nevron.UI.NThemeFontInfo("Microsoft Sans Serif", 17.0!, CType(0, Nevron.GraphicsCore.FontStyleEx))
        Me.Grouper.HeaderItem.Text = "More...Options"
        Me.Grouper.HeaderItem.TreatAsOneEntity = False
        Me.Grouper.Location = New System.Drawing.Point(0, 0)
        Me.Grouper.Name = "Grouper"
        Me.Grouper.ShadowInfo.Draw = False
        Me.Grouper.Size = New System.Drawing.Size(458, 513)
        Me.Grouper.TabIndex = 89
        Me.Grouper.Text = "More...Options"
        '
        'OkButton
        '
        Me.OkButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OkButton.ButtonProperties.ShowFocusRect = False
        Me.OkButton.Location = New System.Drawing.Point(144, 480)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(77, 26)
        Me.OkButton.TabIndex = 5
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = False
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.ButtonProperties.ShowFocusRect = False
        Me.CancelButton.Location = New System.Drawing.Point(227, 480)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(77, 26)
        Me.CancelButton.TabIndex = 6
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = False
        '
        'frmSchedule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(458, 513)
        Me.ControlBox = False
        Me.Controls.Add(Me.Grouper)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSchedule"
        Me.Text = "More...Options"
        Me.StartGroup.ResumeLayout(False)
        Me.StartGroup.PerformLayout()
        Me.SchedulingGroup.ResumeLayout(False)
        Me.SchedulingGroup.PerformLayout()
        CType(Me.Grouper, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grouper.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents StartGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ActionLabel As System.Windows.Forms.Label
    Friend WithEvents ColonLabel As System.Windows.Forms.Label
    Friend WithEvents StartTimeLabel As System.Windows.Forms.Label
    Friend WithEvents SchedulingGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SchedulingOffRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SchedulingOnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents IntervalUnitLabel As System.Windows.Forms.Label
    Friend WithEvents IntervalLabel As System.Windows.Forms.Label
    Friend WithEvents StartImmediatelyCheck As Nevron.UI.WinForm.Controls.NCheckBox
    Friend WithEvents StartAmPmCombo As Nevron.UI.WinForm.Controls.NComboBox
    Friend WithEvents StartHourText As Nevron.UI.WinForm.Controls.NTextBox
    Friend WithEvents StartMinuteText As Nevron.UI.WinForm.Controls.NTextBox
    Friend WithEvents AmPmLabel As System.Windows.Forms.Label
    Friend WithEvents ActionCombo As Nevron.UI.WinForm.Controls.NComboBox
    Friend WithEvents IntervalText As Nevron.UI.WinForm.Controls.NTextBox
    Friend WithEvents Grouper As Nevron.UI.WinForm.Controls.NGrouper
    Friend WithEvents OkButton As Nevron.UI.WinForm.Controls.NButton
    Friend Shadows WithEvents CancelButton As Nevron.UI.WinForm.Controls.NButton
End Class
End Namespace

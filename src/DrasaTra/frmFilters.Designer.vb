Namespace DrasaTra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFilters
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFilters))
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.radFilterFollowersMoreThan = New System.Windows.Forms.RadioButton
        Me.txtFilterFollowers = New System.Windows.Forms.TextBox
        Me.radFilterFollowersLessThan = New System.Windows.Forms.RadioButton
        Me.radFilterFollowersOff = New System.Windows.Forms.RadioButton
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.radFilterFollowingMoreThan = New System.Windows.Forms.RadioButton
        Me.txtFilterFollowing = New System.Windows.Forms.TextBox
        Me.radFilterFollowingLessThan = New System.Windows.Forms.RadioButton
        Me.radFilterFollowingOff = New System.Windows.Forms.RadioButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.txtFilterLastActivity = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.radFilterActiveAccountsOn = New System.Windows.Forms.RadioButton
        Me.radFilterActiveAccountsOff = New System.Windows.Forms.RadioButton
        Me.NGrouper1 = New Nevron.UI.WinForm.Controls.NGrouper
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.radFilterLikesMoreThan = New System.Windows.Forms.RadioButton
        Me.txtFilterLikes = New System.Windows.Forms.TextBox
        Me.radFilterLikesLessThan = New System.Windows.Forms.RadioButton
        Me.radFilterLikesOff = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnOK = New Nevron.UI.WinForm.Controls.NButton
        Me.btnCancel = New Nevron.UI.WinForm.Controls.NButton
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.NGrouper1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NGrouper1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font(Global.My.Resources.Txt.cTxt71, 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label3.Location = New System.Drawing.Point(31, 124)
        Me.Label3.Name = Global.My.Resources.Txt.cTxt72
        Me.Label3.Size = New System.Drawing.Size(74, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = Global.My.Resources.Txt.cTxt73
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font(Global.My.Resources.Txt.cTxt71, 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(31, 189)
        Me.Label2.Name = Global.My.Resources.Txt.cTxt74
        Me.Label2.Size = New System.Drawing.Size(75, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = Global.My.Resources.Txt.cTxt75
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.radFilterFollowersMoreThan)
        Me.Panel1.Controls.Add(Me.txtFilterFollowers)
        Me.Panel1.Controls.Add(Me.radFilterFollowersLessThan)
        Me.Panel1.Controls.Add(Me.radFilterFollowersOff)
        Me.Panel1.Location = New System.Drawing.Point(34, 203)
        Me.Panel1.Name = Global.My.Resources.Txt.cTxt76
        Me.Panel1.Size = New System.Drawing.Size(376, 39)
        Me.Panel1.TabIndex = 6
        '
        'radFilterFollowersMoreThan
        '
        Me.radFilterFollowersMoreThan.AutoSize = True
        Me.radFilterFollowersMoreThan.Location = New System.Drawing.Point(203, 13)
        Me.radFilterFollowersMoreThan.Name = Global.My.Resources.Txt.cTxt77
        Me.radFilterFollowersMoreThan.Size = New System.Drawing.Size(73, 17)
        Me.radFilterFollowersMoreThan.TabIndex = 2
        Me.radFilterFollowersMoreThan.Text = Global.My.Resources.Txt.cTxt79
        Me.radFilterFollowersMoreThan.UseVisualStyleBackColor = True
        '
        'txtFilterFollowers
        '
        Me.txtFilterFollowers.Location = New System.Drawing.Point(282, 11)
        Me.txtFilterFollowers.Name = Global.My.Resources.Txt.cTxt78
        Me.txtFilterFollowers.Size = New System.Drawing.Size(49, 20)
        Me.txtFilterFollowers.TabIndex = 3
        '
        'radFilterFollowersLessThan
        '
        Me.radFilterFollowersLessThan.AutoSize = True
        Me.radFilterFollowersLessThan.Location = New System.Drawing.Point(113, 13)
        Me.radFilterFollowersLessThan.Name = Global.My.Resources.Txt.cTxt80
        Me.radFilterFollowersLessThan.Size = New System.Drawing.Size(71, 17)
        Me.radFilterFollowersLessThan.TabIndex = 1
        Me.radFilterFollowersLessThan.Text = Global.My.Resources.Txt.cTxt81
        Me.radFilterFollowersLessThan.UseVisualStyleBackColor = True
        '
        'radFilterFollowersOff
        '
        Me.radFilterFollowersOff.AutoSize = True
        Me.radFilterFollowersOff.Checked = True
        Me.radFilterFollowersOff.Location = New System.Drawing.Point(30, 13)
        Me.radFilterFollowersOff.Name = Global.My.Resources.Txt.cTxt82
        Me.radFilterFollowersOff.Size = New System.Drawing.Size(64, 17)
        Me.radFilterFollowersOff.TabIndex = 0
        Me.radFilterFollowersOff.TabStop = True
        Me.radFilterFollowersOff.Text = Global.My.Resources.Txt.cTxt83
        Me.radFilterFollowersOff.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.radFilterFollowingMoreThan)
        Me.Panel4.Controls.Add(Me.txtFilterFollowing)
        Me.Panel4.Controls.Add(Me.radFilterFollowingLessThan)
        Me.Panel4.Controls.Add(Me.radFilterFollowingOff)
        Me.Panel4.Location = New System.Drawing.Point(34, 139)
        Me.Panel4.Name = Global.My.Resources.Txt.cTxt84
        Me.Panel4.Size = New System.Drawing.Size(376, 44)
        Me.Panel4.TabIndex = 8
        '
        'radFilterFollowingMoreThan
        '
        Me.radFilterFollowingMoreThan.AutoSize = True
        Me.radFilterFollowingMoreThan.Location = New System.Drawing.Point(203, 15)
        Me.radFilterFollowingMoreThan.Name = Global.My.Resources.Txt.cTxt85
        Me.radFilterFollowingMoreThan.Size = New System.Drawing.Size(73, 17)
        Me.radFilterFollowingMoreThan.TabIndex = 2
        Me.radFilterFollowingMoreThan.Text = Global.My.Resources.Txt.cTxt79
        Me.radFilterFollowingMoreThan.UseVisualStyleBackColor = True
        '
        'txtFilterFollowing
        '
        Me.txtFilterFollowing.Location = New System.Drawing.Point(282, 13)
        Me.txtFilterFollowing.Name = Global.My.Resources.Txt.cTxt86
        Me.txtFilterFollowing.Size = New System.Drawing.Size(49, 20)
        Me.txtFilterFollowing.TabIndex = 3
        '
        'radFilterFollowingLessThan
        '
        Me.radFilterFollowingLessThan.AutoSize = True
        Me.radFilterFollowingLessThan.Location = New System.Drawing.Point(113, 15)
        Me.radFilterFollowingLessThan.Name = Global.My.Resources.Txt.cTxt87
        Me.radFilterFollowingLessThan.Size = New System.Drawing.Size(71, 17)
        Me.radFilterFollowingLessThan.TabIndex = 1
        Me.radFilterFollowingLessThan.Text = Global.My.Resources.Txt.cTxt81
        Me.radFilterFollowingLessThan.UseVisualStyleBackColor = True
        '
        'radFilterFollowingOff
        '
        Me.radFilterFollowingOff.AutoSize = True
        Me.radFilterFollowingOff.Checked = True
        Me.radFilterFollowingOff.Location = New System.Drawing.Point(30, 15)
        Me.radFilterFollowingOff.Name = Global.My.Resources.Txt.cTxt88
        Me.radFilterFollowingOff.Size = New System.Drawing.Size(64, 17)
        Me.radFilterFollowingOff.TabIndex = 0
        Me.radFilterFollowingOff.TabStop = True
        Me.radFilterFollowingOff.Text = Global.My.Resources.Txt.cTxt83
        Me.radFilterFollowingOff.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font(Global.My.Resources.Txt.cTxt71, 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(399, 244)
        Me.Label9.Name = Global.My.Resources.Txt.cTxt89
        Me.Label9.Size = New System.Drawing.Size(117, 16)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = Global.My.Resources.Txt.cTxt90
        Me.Label9.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.txtFilterLastActivity)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.radFilterActiveAccountsOn)
        Me.Panel5.Controls.Add(Me.radFilterActiveAccountsOff)
        Me.Panel5.Location = New System.Drawing.Point(402, 258)
        Me.Panel5.Name = Global.My.Resources.Txt.cTxt91
        Me.Panel5.Size = New System.Drawing.Size(376, 39)
        Me.Panel5.TabIndex = 19
        Me.Panel5.Visible = False
        '
        'txtFilterLastActivity
        '
        Me.txtFilterLastActivity.Location = New System.Drawing.Point(289, 11)
        Me.txtFilterLastActivity.Name = Global.My.Resources.Txt.cTxt92
        Me.txtFilterLastActivity.Size = New System.Drawing.Size(33, 20)
        Me.txtFilterLastActivity.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(324, 15)
        Me.Label10.Name = Global.My.Resources.Txt.cTxt93
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = Global.My.Resources.Txt.cTxt94
        '
        'radFilterActiveAccountsOn
        '
        Me.radFilterActiveAccountsOn.AutoSize = True
        Me.radFilterActiveAccountsOn.Location = New System.Drawing.Point(113, 13)
        Me.radFilterActiveAccountsOn.Name = Global.My.Resources.Txt.cTxt95
        Me.radFilterActiveAccountsOn.Size = New System.Drawing.Size(178, 17)
        Me.radFilterActiveAccountsOn.TabIndex = 1
        Me.radFilterActiveAccountsOn.Text = Global.My.Resources.Txt.cTxt96
        Me.radFilterActiveAccountsOn.UseVisualStyleBackColor = True
        '
        'radFilterActiveAccountsOff
        '
        Me.radFilterActiveAccountsOff.AutoSize = True
        Me.radFilterActiveAccountsOff.Checked = True
        Me.radFilterActiveAccountsOff.Location = New System.Drawing.Point(30, 13)
        Me.radFilterActiveAccountsOff.Name = Global.My.Resources.Txt.cTxt97
        Me.radFilterActiveAccountsOff.Size = New System.Drawing.Size(64, 17)
        Me.radFilterActiveAccountsOff.TabIndex = 0
        Me.radFilterActiveAccountsOff.TabStop = True
        Me.radFilterActiveAccountsOff.Text = Global.My.Resources.Txt.cTxt83
        Me.radFilterActiveAccountsOff.UseVisualStyleBackColor = True
        '
        'NGrouper1
        '
        Me.NGrouper1.Controls.Add(Me.Label4)
        Me.NGrouper1.Controls.Add(Me.Panel2)
        Me.NGrouper1.Controls.Add(Me.Label1)
        Me.NGrouper1.Controls.Add(Me.Label2)
        Me.NGrouper1.Controls.Add(Me.btnOK)
        Me.NGrouper1.Controls.Add(Me.btnCancel)
        Me.NGrouper1.Controls.Add(Me.Label9)
        Me.NGrouper1.Controls.Add(Me.Panel4)
        Me.NGrouper1.Controls.Add(Me.Panel5)
        Me.NGrouper1.Controls.Add(Me.Panel1)
        Me.NGrouper1.Controls.Add(Me.Label3)
        Me.NGrouper1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NGrouper1.FooterItem.ContentAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NGrouper1.FooterItem.MinimumSize = New Nevron.GraphicsCore.NSize(0, 40)
        Me.NGrouper1.FooterItem.Text = String.Empty
        Me.NGrouper1.HeaderFillInfo.Color = System.Drawing.Color.DarkRed
        Me.NGrouper1.HeaderFillInfo.FillStyle = CType(2, Nevron.UI.WinForm.Controls.FillStyle)
        Me.NGrouper1.HeaderItem.MinimumSize = New Nevron.GraphicsCore.NSize(0, 60)
        Me.NGrouper1.HeaderItem.Style.FontInfo = New Nevron.UI.NThemeFontInfo(Global.My.Resources.Txt.cTxt98, 17.0!, Nevron.GraphicsCore.FontStyleEx.Regular)
        Me.NGrouper1.HeaderItem.Text = Global.My.Resources.Txt.cTxt99
        Me.NGrouper1.HeaderItem.TreatAsOneEntity = False
        Me.NGrouper1.Location = New System.Drawing.Point(0, 0)
        Me.NGrouper1.Name = Global.My.Resources.Txt.cTxt100
        Me.NGrouper1.Palette.Scheme = CType(2, Nevron.UI.WinForm.Controls.ColorScheme)
        Me.NGrouper1.ShadowInfo.Draw = False
        Me.NGrouper1.Size = New System.Drawing.Size(445, 361)
        Me.NGrouper1.TabIndex = 89
        Me.NGrouper1.Text = Global.My.Resources.Txt.cTxt100
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font(Global.My.Resources.Txt.cTxt71, 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(31, 249)
        Me.Label4.Name = Global.My.Resources.Txt.cTxt101
        Me.Label4.Size = New System.Drawing.Size(45, 16)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = Global.My.Resources.Txt.cTxt102
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.radFilterLikesMoreThan)
        Me.Panel2.Controls.Add(Me.txtFilterLikes)
        Me.Panel2.Controls.Add(Me.radFilterLikesLessThan)
        Me.Panel2.Controls.Add(Me.radFilterLikesOff)
        Me.Panel2.Location = New System.Drawing.Point(34, 263)
        Me.Panel2.Name = Global.My.Resources.Txt.cTxt105
        Me.Panel2.Size = New System.Drawing.Size(376, 39)
        Me.Panel2.TabIndex = 22
        '
        'radFilterLikesMoreThan
        '
        Me.radFilterLikesMoreThan.AutoSize = True
        Me.radFilterLikesMoreThan.Location = New System.Drawing.Point(203, 13)
        Me.radFilterLikesMoreThan.Name = Global.My.Resources.Txt.cTxt106
        Me.radFilterLikesMoreThan.Size = New System.Drawing.Size(73, 17)
        Me.radFilterLikesMoreThan.TabIndex = 2
        Me.radFilterLikesMoreThan.Text = Global.My.Resources.Txt.cTxt79
        Me.radFilterLikesMoreThan.UseVisualStyleBackColor = True
        '
        'txtFilterLikes
        '
        Me.txtFilterLikes.Location = New System.Drawing.Point(282, 11)
        Me.txtFilterLikes.Name = Global.My.Resources.Txt.cTxt107
        Me.txtFilterLikes.Size = New System.Drawing.Size(49, 20)
        Me.txtFilterLikes.TabIndex = 3
        '
        'radFilterLikesLessThan
        '
        Me.radFilterLikesLessThan.AutoSize = True
        Me.radFilterLikesLessThan.Location = New System.Drawing.Point(113, 13)
        Me.radFilterLikesLessThan.Name = Global.My.Resources.Txt.cTxt108
        Me.radFilterLikesLessThan.Size = New System.Drawing.Size(71, 17)
        Me.radFilterLikesLessThan.TabIndex = 1
        Me.radFilterLikesLessThan.Text = Global.My.Resources.Txt.cTxt81
        Me.radFilterLikesLessThan.UseVisualStyleBackColor = True
        '
        'radFilterLikesOff
        '
        Me.radFilterLikesOff.AutoSize = True
        Me.radFilterLikesOff.Checked = True
        Me.radFilterLikesOff.Location = New System.Drawing.Point(30, 13)
        Me.radFilterLikesOff.Name = Global.My.Resources.Txt.cTxt109
        Me.radFilterLikesOff.Size = New System.Drawing.Size(64, 17)
        Me.radFilterLikesOff.TabIndex = 0
        Me.radFilterLikesOff.TabStop = True
        Me.radFilterLikesOff.Text = Global.My.Resources.Txt.cTxt83
        Me.radFilterLikesOff.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font(Global.My.Resources.Txt.cTxt71, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(52, 84)
        Me.Label1.Name = Global.My.Resources.Txt.cTxt103
        Me.Label1.Size = New System.Drawing.Size(341, 15)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = Global.My.Resources.Txt.cTxt104
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOK.ButtonProperties.ShowFocusRect = False
        Me.btnOK.Location = New System.Drawing.Point(145, 327)
        Me.btnOK.Name = Global.My.Resources.Txt.cTxt110
        Me.btnOK.Palette.Scheme = CType(2, Nevron.UI.WinForm.Controls.ColorScheme)
        Me.btnOK.Size = New System.Drawing.Size(77, 26)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = Global.My.Resources.Txt.cTxt111
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.ButtonProperties.ShowFocusRect = False
        Me.btnCancel.Location = New System.Drawing.Point(227, 327)
        Me.btnCancel.Name = Global.My.Resources.Txt.cTxt112
        Me.btnCancel.Palette.Scheme = CType(2, Nevron.UI.WinForm.Controls.ColorScheme)
        Me.btnCancel.Size = New System.Drawing.Size(77, 26)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = Global.My.Resources.Txt.cTxt113
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmFilters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(445, 361)
        Me.ControlBox = False
        Me.Controls.Add(Me.NGrouper1)
        Me.Icon = CType(resources.GetObject(Global.My.Resources.Txt.cTxt114), System.Drawing.Icon)
        Me.Name = Global.My.Resources.Txt.cTxt115
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = Global.My.Resources.Txt.cTxt116
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.NGrouper1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NGrouper1.ResumeLayout(False)
        Me.NGrouper1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents radFilterFollowersMoreThan As System.Windows.Forms.RadioButton
    Friend WithEvents txtFilterFollowers As System.Windows.Forms.TextBox
    Friend WithEvents radFilterFollowersLessThan As System.Windows.Forms.RadioButton
    Friend WithEvents radFilterFollowersOff As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents radFilterFollowingMoreThan As System.Windows.Forms.RadioButton
    Friend WithEvents txtFilterFollowing As System.Windows.Forms.TextBox
    Friend WithEvents radFilterFollowingLessThan As System.Windows.Forms.RadioButton
    Friend WithEvents radFilterFollowingOff As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtFilterLastActivity As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents radFilterActiveAccountsOn As System.Windows.Forms.RadioButton
    Friend WithEvents radFilterActiveAccountsOff As System.Windows.Forms.RadioButton
    Friend WithEvents NGrouper1 As Nevron.UI.WinForm.Controls.NGrouper
    Friend WithEvents btnOK As Nevron.UI.WinForm.Controls.NButton
    Friend WithEvents btnCancel As Nevron.UI.WinForm.Controls.NButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents radFilterLikesMoreThan As System.Windows.Forms.RadioButton
    Friend WithEvents txtFilterLikes As System.Windows.Forms.TextBox
    Friend WithEvents radFilterLikesLessThan As System.Windows.Forms.RadioButton
    Friend WithEvents radFilterLikesOff As System.Windows.Forms.RadioButton
End Class
End Namespace

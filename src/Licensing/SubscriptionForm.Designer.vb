Namespace Licensing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SubscriptionForm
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
        Me.lblSubscriptionExpiry = New System.Windows.Forms.Label()
        Me.txtLicenceKey = New System.Windows.Forms.TextBox()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblSubscriptionExpiry
        '
        Me.lblSubscriptionExpiry.Location = New System.Drawing.Point(12, 15)
        Me.lblSubscriptionExpiry.Name = "lblSubscriptionExpiry"
        Me.lblSubscriptionExpiry.Size = New System.Drawing.Size(360, 40)
        Me.lblSubscriptionExpiry.TabIndex = 0
        '
        'txtLicenceKey
        '
        Me.txtLicenceKey.Location = New System.Drawing.Point(12, 65)
        Me.txtLicenceKey.Name = "txtLicenceKey"
        Me.txtLicenceKey.ReadOnly = True
        Me.txtLicenceKey.Size = New System.Drawing.Size(360, 20)
        Me.txtLicenceKey.TabIndex = 1
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(297, 100)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 26)
        Me.btnReset.TabIndex = 2
        Me.btnReset.Text = "Reset"
        Me.btnReset.Visible = False
        '
        'SubscriptionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 138)
        Me.Controls.Add(Me.lblSubscriptionExpiry)
        Me.Controls.Add(Me.txtLicenceKey)
        Me.Controls.Add(Me.btnReset)
        Me.Name = "SubscriptionForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Subscription"
        AddHandler Me.Load, AddressOf Me.ShowSubscriptionInfo
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSubscriptionExpiry As System.Windows.Forms.Label
    Friend WithEvents txtLicenceKey As System.Windows.Forms.TextBox
    Friend WithEvents btnReset As System.Windows.Forms.Button
End Class
End Namespace

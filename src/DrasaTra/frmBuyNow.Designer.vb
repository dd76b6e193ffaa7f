Namespace DrasaTra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuyNow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuyNow))
        Me.Line1Label = New System.Windows.Forms.Label()
        Me.BuyUnlimitedButton = New Nevron.UI.WinForm.Controls.NButton()
        Me.BuySingleButton = New Nevron.UI.WinForm.Controls.NButton()
        Me.CancelButton = New Nevron.UI.WinForm.Controls.NButton()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.BulkLicensingLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Line1Label
        '
        Me.Line1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line1Label.Location = New System.Drawing.Point(26, 35)
        Me.Line1Label.Name = "lblLine1"
        Me.Line1Label.Size = New System.Drawing.Size(395, 44)
        Me.Line1Label.TabIndex = 22
        Me.Line1Label.Text = "Would you like to buy a single use of DrasaTra or an unlimited license?"
        '
        'BuyUnlimitedButton
        '
        Me.BuyUnlimitedButton.ButtonProperties.ShowFocusRect = False
        Me.BuyUnlimitedButton.ButtonProperties.WrapText = True
        Me.BuyUnlimitedButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuyUnlimitedButton.Location = New System.Drawing.Point(87, 102)
        Me.BuyUnlimitedButton.Name = "btnBuyUnlimited"
        Me.BuyUnlimitedButton.Palette.Scheme = Nevron.UI.WinForm.Controls.ColorScheme.VistaAqua
        Me.BuyUnlimitedButton.Size = New System.Drawing.Size(267, 45)
        Me.BuyUnlimitedButton.TabIndex = 0
        Me.BuyUnlimitedButton.Text = "I will buy an unlimited license (3.1.6.1+)!"
        Me.BuyUnlimitedButton.UseVisualStyleBackColor = False
        '
        'BuySingleButton
        '
        Me.BuySingleButton.ButtonProperties.ShowFocusRect = False
        Me.BuySingleButton.ButtonProperties.WrapText = True
        Me.BuySingleButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuySingleButton.Location = New System.Drawing.Point(388, 156)
        Me.BuySingleButton.Name = "btnBuySingle"
        Me.BuySingleButton.Palette.Scheme = Nevron.UI.WinForm.Controls.ColorScheme.Olive
        Me.BuySingleButton.Size = New System.Drawing.Size(267, 45)
        Me.BuySingleButton.TabIndex = 24
        Me.BuySingleButton.Text = "I will buy a single use license (3.1.6.1+)!"
        Me.BuySingleButton.UseVisualStyleBackColor = False
        Me.BuySingleButton.Visible = False
        '
        'CancelButton
        '
        Me.CancelButton.ButtonProperties.ShowFocusRect = False
        Me.CancelButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Location = New System.Drawing.Point(180, 284)
        Me.CancelButton.Name = "NButton3"
        Me.CancelButton.Palette.Scheme = Nevron.UI.WinForm.Controls.ColorScheme.VistaAqua
        Me.CancelButton.Size = New System.Drawing.Size(88, 29)
        Me.CancelButton.TabIndex = 1
        Me.CancelButton.Text = "No Thanks"
        Me.CancelButton.UseVisualStyleBackColor = False
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(26, 182)
        Me.DescriptionLabel.Name = "Label1"
        Me.DescriptionLabel.Size = New System.Drawing.Size(395, 75)
        Me.DescriptionLabel.TabIndex = 26
        Me.DescriptionLabel.Text = "Quoting is free and so is my support. I don't provide any customer support for tr" & _
            "ials or the unsupported versions."
        '
        'BulkLicensingLabel
        '
        Me.BulkLicensingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BulkLicensingLabel.ForeColor = System.Drawing.Color.Blue
        Me.BulkLicensingLabel.Location = New System.Drawing.Point(12, 150)
        Me.BulkLicensingLabel.Name = "lblBulkLicensing"
        Me.BulkLicensingLabel.Size = New System.Drawing.Size(422, 32)
        Me.BulkLicensingLabel.TabIndex = 27
        Me.BulkLicensingLabel.Text = "Purchase Bulk Licensing for access to the database"
        Me.BulkLicensingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BulkLicensingLabel.Visible = False
        '
        'frmBuyNow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(446, 341)
        Me.ControlBox = False
        Me.Controls.Add(Me.BulkLicensingLabel)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.BuySingleButton)
        Me.Controls.Add(Me.BuyUnlimitedButton)
        Me.Controls.Add(Me.Line1Label)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBuyNow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lead Time Expired - Buy DrasaTra"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Line1Label As System.Windows.Forms.Label
    Friend WithEvents BuyUnlimitedButton As Nevron.UI.WinForm.Controls.NButton
    Friend WithEvents BuySingleButton As Nevron.UI.WinForm.Controls.NButton
    Friend Shadows WithEvents CancelButton As Nevron.UI.WinForm.Controls.NButton
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents BulkLicensingLabel As System.Windows.Forms.Label
End Class
End Namespace

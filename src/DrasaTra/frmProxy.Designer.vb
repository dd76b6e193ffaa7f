Namespace DrasaTra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProxy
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProxy))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtProxy = New Nevron.UI.WinForm.Controls.NTextBox()
        Me.txtPort = New Nevron.UI.WinForm.Controls.NTextBox()
        Me.NGrouper1 = New Nevron.UI.WinForm.Controls.NGrouper()
        Me.NTextBox2 = New Nevron.UI.WinForm.Controls.NTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NTextBox1 = New Nevron.UI.WinForm.Controls.NTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkEnableProxy = New Nevron.UI.WinForm.Controls.NCheckBox()
        Me.btnOK = New Nevron.UI.WinForm.Controls.NButton()
        Me.btnCancel = New Nevron.UI.WinForm.Controls.NButton()
        CType(Me.NGrouper1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NGrouper1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(65, 129)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Proxy IP"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(256, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Port #"
        '
        'txtProxy
        '
        Me.txtProxy.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProxy.Location = New System.Drawing.Point(145, 127)
        Me.txtProxy.Name = "txtProxy"
        Me.txtProxy.Size = New System.Drawing.Size(106, 20)
        Me.txtProxy.TabIndex = 1
        Me.txtProxy.Text = "NTextBox1"
        '
        'txtPort
        '
        Me.txtPort.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPort.Location = New System.Drawing.Point(292, 127)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(48, 20)
        Me.txtPort.TabIndex = 2
        Me.txtPort.Text = "NTextBox2"
        '
        'NGrouper1
        '
        Me.NGrouper1.Controls.Add(Me.NTextBox2)
        Me.NGrouper1.Controls.Add(Me.Label4)
        Me.NGrouper1.Controls.Add(Me.NTextBox1)
        Me.NGrouper1.Controls.Add(Me.Label3)
        Me.NGrouper1.Controls.Add(Me.chkEnableProxy)
        Me.NGrouper1.Controls.Add(Me.txtPort)
        Me.NGrouper1.Controls.Add(Me.btnOK)
        Me.NGrouper1.Controls.Add(Me.Label2)
        Me.NGrouper1.Controls.Add(Me.txtProxy)
        Me.NGrouper1.Controls.Add(Me.btnCancel)
        Me.NGrouper1.Controls.Add(Me.Label1)
        Me.NGrouper1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NGrouper1.FooterItem.ContentAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NGrouper1.FooterItem.MinimumSize = New Nevron.GraphicsCore.NSize(0, 40)
        Me.NGrouper1.FooterItem.Text = String.Empty
        Me.NGrouper1.HeaderFillInfo.Color = System.Drawing.Color.DarkRed
        Me.NGrouper1.HeaderFillInfo.FillStyle = Nevron.UI.WinForm.Controls.FillStyle.LinearGradient
        Me.NGrouper1.HeaderItem.MinimumSize = New Nevron.GraphicsCore.NSize(0, 60)
        Me.NGrouper1.HeaderItem.Style.FontInfo = New Nevron.UI.NThemeFontInfo("Segoe UI", 17.0!, CType(0, Nevron.GraphicsCore.FontStyleEx))
        Me.NGrouper1.HeaderItem.Text = "Settings"
        Me.NGrouper1.HeaderItem.TreatAsOneEntity = False
        Me.NGrouper1.Location = New System.Drawing.Point(0, 0)
        Me.NGrouper1.Name = "NGrouper1"
        Me.NGrouper1.ShadowInfo.Draw = False
        Me.NGrouper1.Size = New System.Drawing.Size(402, 266)
        Me.NGrouper1.TabIndex = 88
        Me.NGrouper1.Text = "NGrouper1"
        '
        'NTextBox2
        '
        Me.NTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NTextBox2.Location = New System.Drawing.Point(145, 179)
        Me.NTextBox2.Name = "NTextBox2"
        Me.NTextBox2.Size = New System.Drawing.Size(106, 20)
        Me.NTextBox2.TabIndex = 4
        Me.NTextBox2.Text = "NTextBox1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(65, 181)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Proxy Pass"
        '
        'NTextBox1
        '
        Me.NTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NTextBox1.Location = New System.Drawing.Point(145, 153)
        Me.NTextBox1.Name = "NTextBox1"
        Me.NTextBox1.Size = New System.Drawing.Size(106, 20)
        Me.NTextBox1.TabIndex = 3
        Me.NTextBox1.Text = "NTextBox1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(65, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Proxy User"
        '
        'chkEnableProxy
        '
        Me.chkEnableProxy.AutoSize = True
        Me.chkEnableProxy.ButtonProperties.BorderOffset = 2
        Me.chkEnableProxy.ButtonProperties.ShowFocusRect = False
        Me.chkEnableProxy.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableProxy.Location = New System.Drawing.Point(68, 90)
        Me.chkEnableProxy.Name = "chkEnableProxy"
        Me.chkEnableProxy.Size = New System.Drawing.Size(106, 20)
        Me.chkEnableProxy.TabIndex = 0
        Me.chkEnableProxy.Text = "Enable Proxy"
        Me.chkEnableProxy.TransparentBackground = True
        Me.chkEnableProxy.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOK.ButtonProperties.ShowFocusRect = False
        Me.btnOK.Location = New System.Drawing.Point(120, 233)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(77, 26)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.ButtonProperties.ShowFocusRect = False
        Me.btnCancel.Location = New System.Drawing.Point(203, 233)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(77, 26)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmProxy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(402, 266)
        Me.ControlBox = False
        Me.Controls.Add(Me.NGrouper1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmProxy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Proxy Settings"
        CType(Me.NGrouper1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NGrouper1.ResumeLayout(False)
        Me.NGrouper1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtProxy As Nevron.UI.WinForm.Controls.NTextBox
    Friend WithEvents txtPort As Nevron.UI.WinForm.Controls.NTextBox
    Friend WithEvents NGrouper1 As Nevron.UI.WinForm.Controls.NGrouper
    Friend WithEvents btnOK As Nevron.UI.WinForm.Controls.NButton
    Friend WithEvents btnCancel As Nevron.UI.WinForm.Controls.NButton
    Friend WithEvents chkEnableProxy As Nevron.UI.WinForm.Controls.NCheckBox
    Friend WithEvents NTextBox2 As Nevron.UI.WinForm.Controls.NTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NTextBox1 As Nevron.UI.WinForm.Controls.NTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
End Namespace

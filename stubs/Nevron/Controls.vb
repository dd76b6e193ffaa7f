' Stand-in for Nevron.UI.WinForm.Controls, a commercial library that no registry here serves:
' plain Windows Forms controls with only the members that DrasaTra's forms call.
Namespace Nevron.UI.WinForm.Controls
    ''' <summary>
    ''' The forms also pass plain integers for schemes without a name here.
    ''' </summary>
    Public Enum ColorScheme
        VistaAqua = 1
        Olive = 2
    End Enum

    Public Enum FillStyle
        Solid = 0
        LinearGradient = 2
    End Enum

    ''' <summary>
    ''' The colours a control is painted with; ControlLight follows the Scheme.
    ''' </summary>
    Public Class NPalette
        Private Shared ReadOnly Lights As Color() = {SystemColors.ControlLight, Color.FromArgb(213, 228, 242), Color.FromArgb(226, 233, 204),
            Color.FromArgb(222, 222, 230), Color.FromArgb(240, 228, 206), Color.FromArgb(200, 200, 200), Color.FromArgb(233, 217, 217)}

        Public Property Scheme As ColorScheme

        Public ReadOnly Property ControlLight As Color
            Get
                Return Lights(CInt(Scheme) Mod Lights.Length)
            End Get
        End Property
    End Class

    Public Class NButtonProperties
        Public Property ShowFocusRect As Boolean = True
        Public Property WrapText As Boolean
        Public Property BorderOffset As Integer
    End Class

    Public Class NButton
        Inherits Button

        Public ReadOnly Property ButtonProperties As New NButtonProperties
        Public ReadOnly Property Palette As New NPalette
    End Class

    Public Class NCheckBox
        Inherits CheckBox

        Public ReadOnly Property ButtonProperties As New NButtonProperties

        Public Property TransparentBackground As Boolean
            Get
                Return BackColor = Color.Transparent
            End Get
            Set(ByVal value As Boolean)
                BackColor = If(value, Color.Transparent, SystemColors.Control)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A frame around an inner TextBox, which holds the text.
    ''' </summary>
    Public Class NTextBox
        Inherits Control

        Public ReadOnly Property TextBox As New TextBox With {.Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(TextBox)
        End Sub

        Public Overrides Property Text As String
            Get
                Return TextBox.Text
            End Get
            Set(ByVal value As String)
                TextBox.Text = value
            End Set
        End Property
    End Class

    Public Class NListBoxItem
        Private ReadOnly m_Text As String

        ''' <summary>
        ''' Only the text is kept in this stub; the image index, checked state, tag and size are
        ''' dropped, while the library's list item keeps them.
        ''' </summary>
        Public Sub New(ByVal text As String, ByVal imageIndex As Integer, ByVal checked As Boolean, ByVal tag As Integer, ByVal size As Size)
            m_Text = text
        End Sub

        Public Overrides Function ToString() As String
            Return m_Text
        End Function
    End Class

    Public Class NListProperties
        Public Property ColumnOnLeft As Boolean = True
    End Class

    Public Class NComboBox
        Inherits ComboBox

        Public ReadOnly Property ListProperties As New NListProperties

        ''' <summary>
        ''' The text of the selected item. Setting a text selects the item showing it; a text that no
        ''' item shows leaves the selection as it is.
        ''' </summary>
        Public Shadows Property SelectedItem As Object
            Get
                Return If(MyBase.SelectedItem Is Nothing, Nothing, MyBase.SelectedItem.ToString())
            End Get
            Set(ByVal value As Object)
                Dim index As Integer = FindStringExact(Convert.ToString(value))
                If index >= 0 Then SelectedIndex = index
            End Set
        End Property
    End Class

    Public Class NItemStyle
        Public Property FontInfo As Nevron.UI.NThemeFontInfo
    End Class

    Public Class NGrouperItem
        Public Property Text As String = String.Empty
        Public Property MinimumSize As GraphicsCore.NSize
        Public Property TreatAsOneEntity As Boolean = True
        Public Property ContentAlign As ContentAlignment = ContentAlignment.MiddleLeft
        Public ReadOnly Property Style As New NItemStyle
    End Class

    Public Class NFillInfo
        Public Property Color As Color = SystemColors.ActiveCaption
        Public Property FillStyle As FillStyle
    End Class

    Public Class NShadowInfo
        Public Property Draw As Boolean = True
    End Class

    ''' <summary>
    ''' A panel that paints a filled header band with its text, and a footer with its own text.
    ''' </summary>
    Public Class NGrouper
        Inherits Panel
        Implements ComponentModel.ISupportInitialize

        Public ReadOnly Property HeaderItem As New NGrouperItem
        Public ReadOnly Property FooterItem As New NGrouperItem
        Public ReadOnly Property HeaderFillInfo As New NFillInfo
        Public ReadOnly Property ShadowInfo As New NShadowInfo
        Public ReadOnly Property Palette As New NPalette

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
            ResumeLayout()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim header As New Rectangle(0, 0, Width, Math.Max(1, HeaderItem.MinimumSize.Height))
            Dim fill As Brush
            If HeaderFillInfo.FillStyle = FillStyle.LinearGradient Then
                fill = New Drawing2D.LinearGradientBrush(header, HeaderFillInfo.Color, Palette.ControlLight, Drawing2D.LinearGradientMode.Vertical)
            Else
                fill = New SolidBrush(HeaderFillInfo.Color)
            End If
            e.Graphics.FillRectangle(fill, header)
            fill.Dispose()
            Dim headerFont As Font = If(HeaderItem.Style.FontInfo Is Nothing, Font, HeaderItem.Style.FontInfo.Font)
            TextRenderer.DrawText(e.Graphics, HeaderItem.Text, headerFont, header, Color.White, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            Dim footer As New Rectangle(0, Height - FooterItem.MinimumSize.Height, Width, FooterItem.MinimumSize.Height)
            Dim align As TextFormatFlags = If(FooterItem.ContentAlign.ToString().EndsWith("Right"), TextFormatFlags.Right, TextFormatFlags.Left)
            TextRenderer.DrawText(e.Graphics, FooterItem.Text, Font, footer, ForeColor, TextFormatFlags.VerticalCenter Or align)
        End Sub
    End Class
End Namespace

' Stand-in for Nevron.GraphicsCore, part of a commercial library that no registry here serves:
' only what DrasaTra's designers call.
Namespace Nevron.GraphicsCore
    Public Structure NSize
        Public Sub New(ByVal width As Integer, ByVal height As Integer)
            Me.Width = width
            Me.Height = height
        End Sub

        Public ReadOnly Property Width As Integer
        Public ReadOnly Property Height As Integer
    End Structure

    ''' <summary>
    ''' Takes the values of System.Drawing.FontStyle.
    ''' </summary>
    Public Enum FontStyleEx
        Regular = 0
    End Enum
End Namespace

Namespace Nevron.UI
    Public Class NThemeFontInfo
        Private ReadOnly m_Font As Font

        Public Sub New(ByVal name As String, ByVal size As Single, ByVal style As GraphicsCore.FontStyleEx)
            m_Font = New Font(name, size, CType(style, FontStyle))
        End Sub

        Friend ReadOnly Property Font As Font
            Get
                Return m_Font
            End Get
        End Property
    End Class
End Namespace

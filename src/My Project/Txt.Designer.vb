Namespace My.Resources
    ''' <summary>
    ''' A hidden string table. Txt.resx holds each key under its own name, so each key yields its name.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Txt
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Txt", GetType(Txt).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property cTxt71() As String
            Get
                Return ResourceManager.GetString("cTxt71")
            End Get
        End Property

        Friend ReadOnly Property cTxt72() As String
            Get
                Return ResourceManager.GetString("cTxt72")
            End Get
        End Property

        Friend ReadOnly Property cTxt73() As String
            Get
                Return ResourceManager.GetString("cTxt73")
            End Get
        End Property

        Friend ReadOnly Property cTxt74() As String
            Get
                Return ResourceManager.GetString("cTxt74")
            End Get
        End Property

        Friend ReadOnly Property cTxt75() As String
            Get
                Return ResourceManager.GetString("cTxt75")
            End Get
        End Property

        Friend ReadOnly Property cTxt76() As String
            Get
                Return ResourceManager.GetString("cTxt76")
            End Get
        End Property

        Friend ReadOnly Property cTxt77() As String
            Get
                Return ResourceManager.GetString("cTxt77")
            End Get
        End Property

        Friend ReadOnly Property cTxt78() As String
            Get
                Return ResourceManager.GetString("cTxt78")
            End Get
        End Property

        Friend ReadOnly Property cTxt79() As String
            Get
                Return ResourceManager.GetString("cTxt79")
            End Get
        End Property

        Friend ReadOnly Property cTxt80() As String
            Get
                Return ResourceManager.GetString("cTxt80")
            End Get
        End Property

        Friend ReadOnly Property cTxt81() As String
            Get
                Return ResourceManager.GetString("cTxt81")
            End Get
        End Property

        Friend ReadOnly Property cTxt82() As String
            Get
                Return ResourceManager.GetString("cTxt82")
            End Get
        End Property

        Friend ReadOnly Property cTxt83() As String
            Get
                Return ResourceManager.GetString("cTxt83")
            End Get
        End Property

        Friend ReadOnly Property cTxt84() As String
            Get
                Return ResourceManager.GetString("cTxt84")
            End Get
        End Property

        Friend ReadOnly Property cTxt85() As String
            Get
                Return ResourceManager.GetString("cTxt85")
            End Get
        End Property

        Friend ReadOnly Property cTxt86() As String
            Get
                Return ResourceManager.GetString("cTxt86")
            End Get
        End Property

        Friend ReadOnly Property cTxt87() As String
            Get
                Return ResourceManager.GetString("cTxt87")
            End Get
        End Property

        Friend ReadOnly Property cTxt88() As String
            Get
                Return ResourceManager.GetString("cTxt88")
            End Get
        End Property

        Friend ReadOnly Property cTxt89() As String
            Get
                Return ResourceManager.GetString("cTxt89")
            End Get
        End Property

        Friend ReadOnly Property cTxt90() As String
            Get
                Return ResourceManager.GetString("cTxt90")
            End Get
        End Property

        Friend ReadOnly Property cTxt91() As String
            Get
                Return ResourceManager.GetString("cTxt91")
            End Get
        End Property

        Friend ReadOnly Property cTxt92() As String
            Get
                Return ResourceManager.GetString("cTxt92")
            End Get
        End Property

        Friend ReadOnly Property cTxt93() As String
            Get
                Return ResourceManager.GetString("cTxt93")
            End Get
        End Property

        Friend ReadOnly Property cTxt94() As String
            Get
                Return ResourceManager.GetString("cTxt94")
            End Get
        End Property

        Friend ReadOnly Property cTxt95() As String
            Get
                Return ResourceManager.GetString("cTxt95")
            End Get
        End Property

        Friend ReadOnly Property cTxt96() As String
            Get
                Return ResourceManager.GetString("cTxt96")
            End Get
        End Property

        Friend ReadOnly Property cTxt97() As String
            Get
                Return ResourceManager.GetString("cTxt97")
            End Get
        End Property

        Friend ReadOnly Property cTxt98() As String
            Get
                Return ResourceManager.GetString("cTxt98")
            End Get
        End Property

        Friend ReadOnly Property cTxt99() As String
            Get
                Return ResourceManager.GetString("cTxt99")
            End Get
        End Property

        Friend ReadOnly Property cTxt100() As String
            Get
                Return ResourceManager.GetString("cTxt100")
            End Get
        End Property

        Friend ReadOnly Property cTxt101() As String
            Get
                Return ResourceManager.GetString("cTxt101")
            End Get
        End Property

        Friend ReadOnly Property cTxt102() As String
            Get
                Return ResourceManager.GetString("cTxt102")
            End Get
        End Property

        Friend ReadOnly Property cTxt103() As String
            Get
                Return ResourceManager.GetString("cTxt103")
            End Get
        End Property

        Friend ReadOnly Property cTxt104() As String
            Get
                Return ResourceManager.GetString("cTxt104")
            End Get
        End Property

        Friend ReadOnly Property cTxt105() As String
            Get
                Return ResourceManager.GetString("cTxt105")
            End Get
        End Property

        Friend ReadOnly Property cTxt106() As String
            Get
                Return ResourceManager.GetString("cTxt106")
            End Get
        End Property

        Friend ReadOnly Property cTxt107() As String
            Get
                Return ResourceManager.GetString("cTxt107")
            End Get
        End Property

        Friend ReadOnly Property cTxt108() As String
            Get
                Return ResourceManager.GetString("cTxt108")
            End Get
        End Property

        Friend ReadOnly Property cTxt109() As String
            Get
                Return ResourceManager.GetString("cTxt109")
            End Get
        End Property

        Friend ReadOnly Property cTxt110() As String
            Get
                Return ResourceManager.GetString("cTxt110")
            End Get
        End Property

        Friend ReadOnly Property cTxt111() As String
            Get
                Return ResourceManager.GetString("cTxt111")
            End Get
        End Property

        Friend ReadOnly Property cTxt112() As String
            Get
                Return ResourceManager.GetString("cTxt112")
            End Get
        End Property

        Friend ReadOnly Property cTxt113() As String
            Get
                Return ResourceManager.GetString("cTxt113")
            End Get
        End Property

        Friend ReadOnly Property cTxt114() As String
            Get
                Return ResourceManager.GetString("cTxt114")
            End Get
        End Property

        Friend ReadOnly Property cTxt115() As String
            Get
                Return ResourceManager.GetString("cTxt115")
            End Get
        End Property

        Friend ReadOnly Property cTxt116() As String
            Get
                Return ResourceManager.GetString("cTxt116")
            End Get
        End Property

        Friend ReadOnly Property cTxt117() As String
            Get
                Return ResourceManager.GetString("cTxt117")
            End Get
        End Property

        Friend ReadOnly Property cTxt118() As String
            Get
                Return ResourceManager.GetString("cTxt118")
            End Get
        End Property
    End Module
End Namespace

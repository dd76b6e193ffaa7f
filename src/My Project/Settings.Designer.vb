Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.0.0.0")>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ColorScheme() As Integer
            Get
                Return CType(Me("ColorScheme"),Integer)
            End Get
            Set
                Me("ColorScheme") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property txtProxy() As String
            Get
                Return CType(Me("txtProxy"),String)
            End Get
            Set
                Me("txtProxy") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property txtPort() As String
            Get
                Return CType(Me("txtPort"),String)
            End Get
            Set
                Me("txtPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property chkEnableProxy() As Boolean
            Get
                Return CType(Me("chkEnableProxy"),Boolean)
            End Get
            Set
                Me("chkEnableProxy") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property radSchedulingOn() As Boolean
            Get
                Return CType(Me("radSchedulingOn"),Boolean)
            End Get
            Set
                Me("radSchedulingOn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property radSchedulingOff() As Boolean
            Get
                Return CType(Me("radSchedulingOff"),Boolean)
            End Get
            Set
                Me("radSchedulingOff") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property txtSchedulingStartHH() As String
            Get
                Return CType(Me("txtSchedulingStartHH"),String)
            End Get
            Set
                Me("txtSchedulingStartHH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("00")>  _
        Public Property txtSchedulingStartMM() As String
            Get
                Return CType(Me("txtSchedulingStartMM"),String)
            End Get
            Set
                Me("txtSchedulingStartMM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("AM")>  _
        Public Property cboSchedulingStartAMPM() As String
            Get
                Return CType(Me("cboSchedulingStartAMPM"),String)
            End Get
            Set
                Me("cboSchedulingStartAMPM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property chkSchedulingStartImmediately() As Boolean
            Get
                Return CType(Me("chkSchedulingStartImmediately"),Boolean)
            End Get
            Set
                Me("chkSchedulingStartImmediately") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property cboSchedulingAction() As String
            Get
                Return CType(Me("cboSchedulingAction"),String)
            End Get
            Set
                Me("cboSchedulingAction") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property txtSchedulingInterval() As String
            Get
                Return CType(Me("txtSchedulingInterval"),String)
            End Get
            Set
                Me("txtSchedulingInterval") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

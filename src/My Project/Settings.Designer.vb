Option Strict On
Option Explicit On

Namespace My

    'User settings: the choices of the two serial ports, written back by formBase.SavePreferences.
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property LocalComPort() As String
            Get
                Return CType(Me("LocalComPort"), String)
            End Get
            Set(ByVal value As String)
                Me("LocalComPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("115200")> _
        Public Property LocalBitRate() As Integer
            Get
                Return CType(Me("LocalBitRate"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("LocalBitRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("None")> _
        Public Property LocalHandShake() As Global.System.IO.Ports.Handshake
            Get
                Return CType(Me("LocalHandShake"), Global.System.IO.Ports.Handshake)
            End Get
            Set(ByVal value As Global.System.IO.Ports.Handshake)
                Me("LocalHandShake") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property LocalOpenComOnStartUp() As Boolean
            Get
                Return CType(Me("LocalOpenComOnStartUp"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("LocalOpenComOnStartUp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ModemComPort() As String
            Get
                Return CType(Me("ModemComPort"), String)
            End Get
            Set(ByVal value As String)
                Me("ModemComPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("115200")> _
        Public Property ModemBitRate() As Integer
            Get
                Return CType(Me("ModemBitRate"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ModemBitRate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("None")> _
        Public Property ModemHandshake() As Global.System.IO.Ports.Handshake
            Get
                Return CType(Me("ModemHandshake"), Global.System.IO.Ports.Handshake)
            End Get
            Set(ByVal value As Global.System.IO.Ports.Handshake)
                Me("ModemHandshake") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ModemOpenComOnStartup() As Boolean
            Get
                Return CType(Me("ModemOpenComOnStartup"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ModemOpenComOnStartup") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.MelteTra.My.MySettings
            Get
                Return Global.MelteTra.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

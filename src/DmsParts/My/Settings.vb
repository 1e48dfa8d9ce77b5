' My.Settings of DmsParts, with only the members the part reads.
Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Synchronized wraps the one instance so that access to it from several threads is
        ''' serialized; Default and My.Settings both hand out this same shared object.
        ''' </summary>
        Private Shared ReadOnly defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        '''<summary>FTP server holding the supplier price tapes (DormeRo.frmPartsPriceUpdate).</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("ftp.supplier.example")>
        Public ReadOnly Property PartsFtpServer() As String
            Get
                ' Me(name) looks the setting up by its property name, and when the configuration
                ' file gives no value the DefaultSettingValue attribute supplies it; CType turns
                ' the stored Object back into a String.
                Return CType(Me("PartsFtpServer"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    ''' <summary>
    ''' HideModuleName lets callers write My.Settings instead of naming the module.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.DmsParts.My.MySettings
            Get
                Return Global.DmsParts.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

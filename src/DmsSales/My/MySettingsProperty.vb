' My.Settings for MySettings.Designer.vb, whose module part is not in the tree.
Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.DmsSales.My.MySettings
            Get
                Return Global.DmsSales.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

Namespace My

    ''' <summary>
    ''' HideModuleName lets code write My.Settings without naming this module.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.procedues6.My.MySettings
            Get
                ' Returns MySettings.Default rather than a new object.
                Return Global.procedues6.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

Namespace My

    ''' <summary>
    ''' HideModuleName lets code reach this property as My.Settings, without naming the
    ''' MySettingsProperty module.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.dorreVik.My.MySettings
            Get
                Return Global.dorreVik.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

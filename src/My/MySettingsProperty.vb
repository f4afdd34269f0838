Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        ''' <summary>
        ''' HideModuleName lets this be reached as My.Settings; it returns the shared
        ''' MySettings.Default instance.
        ''' </summary>
        Friend ReadOnly Property Settings() As Global.HighDPIProblem.My.MySettings
            Get
                Return Global.HighDPIProblem.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

Namespace My

    ''' <summary>
    ''' Exposes settings as My.Settings; each read returns MySettings.Default, so all callers share
    ''' one instance.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.VbFinishDialog.My.MySettings
            Get
                Return Global.VbFinishDialog.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

Namespace My
    ''' <summary>
    ''' HideModuleName lets callers write My.Settings without naming the module; the property reads
    ''' MySettings' Shared Default member.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.ElswordLuaEditor.My.MySettings
            Get
                Return Global.ElswordLuaEditor.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

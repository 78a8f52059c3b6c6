Namespace My
    ' User settings: the history and the bookmarks, saved in user.config.
    ' Neither has a default value; Form1_Load gives each a new collection while it is Nothing.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()> _
        Public Property vbhistory() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("vbhistory"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(ByVal value As Global.System.Collections.Specialized.StringCollection)
                Me("vbhistory") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()> _
        Public Property bookmarks() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("bookmarks"), Global.System.Collections.Specialized.StringCollection)
            End Get
            Set(ByVal value As Global.System.Collections.Specialized.StringCollection)
                Me("bookmarks") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.WindowsApplication1.My.MySettings
            Get
                Return Global.WindowsApplication1.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

' My.Settings: the user settings that Form1 reads and writes, with their first values.
Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' Mono writes a setting that still holds its default as empty; assigning each setting its
        ' own value first makes it write them all.
        Public Overrides Sub Save()
            For Each p As Global.System.Configuration.SettingsProperty In Properties
                Me(p.Name) = Me(p.Name)
            Next
            MyBase.Save()
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("peter")> _
        Public Property pass() As String
            Get
                Return CType(Me("pass"), String)
            End Get
            Set(ByVal value As String)
                Me("pass") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://www.homepage.example")> _
        Public Property home() As String
            Get
                Return CType(Me("home"), String)
            End Get
            Set(ByVal value As String)
                Me("home") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property pass1() As String
            Get
                Return CType(Me("pass1"), String)
            End Get
            Set(ByVal value As String)
                Me("pass1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("www.google.se/#hl=sv&source=hp&q=")> _
        Public Property search() As String
            Get
                Return CType(Me("search"), String)
            End Get
            Set(ByVal value As String)
                Me("search") = value
            End Set
        End Property

        ' The commands end in a space, which Mono drops from a String-serialized value when it reads
        ' it back; serialized as Xml, the space stays.
        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("<string>1 </string>"), Global.System.Configuration.SettingsSerializeAsAttribute(Global.System.Configuration.SettingsSerializeAs.Xml)> _
        Public Property searchk1() As String
            Get
                Return CType(Me("searchk1"), String)
            End Get
            Set(ByVal value As String)
                Me("searchk1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("<string>2 </string>"), Global.System.Configuration.SettingsSerializeAsAttribute(Global.System.Configuration.SettingsSerializeAs.Xml)> _
        Public Property searchk2() As String
            Get
                Return CType(Me("searchk2"), String)
            End Get
            Set(ByVal value As String)
                Me("searchk2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("<string>3 </string>"), Global.System.Configuration.SettingsSerializeAsAttribute(Global.System.Configuration.SettingsSerializeAs.Xml)> _
        Public Property searchk3() As String
            Get
                Return CType(Me("searchk3"), String)
            End Get
            Set(ByVal value As String)
                Me("searchk3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("<string>4 </string>"), Global.System.Configuration.SettingsSerializeAsAttribute(Global.System.Configuration.SettingsSerializeAs.Xml)> _
        Public Property searchk4() As String
            Get
                Return CType(Me("searchk4"), String)
            End Get
            Set(ByVal value As String)
                Me("searchk4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("<string>5 </string>"), Global.System.Configuration.SettingsSerializeAsAttribute(Global.System.Configuration.SettingsSerializeAs.Xml)> _
        Public Property searchk5() As String
            Get
                Return CType(Me("searchk5"), String)
            End Get
            Set(ByVal value As String)
                Me("searchk5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("www.google.se/#hl=sv&source=hp&q=")> _
        Public Property search1() As String
            Get
                Return CType(Me("search1"), String)
            End Get
            Set(ByVal value As String)
                Me("search1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://sv.wikipedia.org/wiki/")> _
        Public Property search2() As String
            Get
                Return CType(Me("search2"), String)
            End Get
            Set(ByVal value As String)
                Me("search2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://www.bing.com/search?q=")> _
        Public Property search3() As String
            Get
                Return CType(Me("search3"), String)
            End Get
            Set(ByVal value As String)
                Me("search3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://se.altavista.com/web/results?fr=altavista&itag=ody&q=")> _
        Public Property search4() As String
            Get
                Return CType(Me("search4"), String)
            End Get
            Set(ByVal value As String)
                Me("search4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("http://se.search.yahoo.com/search;_ylt=A03uvyi4bMpMOyQBQIJgorl_?vc=&p=")> _
        Public Property search5() As String
            Get
                Return CType(Me("search5"), String)
            End Get
            Set(ByVal value As String)
                Me("search5") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.Xplorer_SB.My.MySettings
            Get
                Return Global.Xplorer_SB.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

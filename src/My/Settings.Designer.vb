Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        '日記を置くフォルダ(作業ディレクトリの下)
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Default")> _
        Public Property DefaultFile() As String
            Get
                Return CType(Me("DefaultFile"), String)
            End Get
            Set(ByVal value As String)
                Me("DefaultFile") = value
            End Set
        End Property

        '"0" の間は起動時に Start でフォルダと今日のページを作成する
        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Started() As String
            Get
                Return CType(Me("Started"), String)
            End Get
            Set(ByVal value As String)
                Me("Started") = value
            End Set
        End Property
    End Class

    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.日記帳.My.MySettings
            Get
                Return Global.日記帳.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Public Shared ReadOnly Property [Default] As MySettings = CType(Synchronized(New MySettings()), MySettings)

        ''' <summary>
        ''' User settings set while BrowseIt runs are saved when it exits.
        ''' </summary>
        Shared Sub New()
            AddHandler My.Application.Shutdown,
                Sub()
                    ' Mono saves a setting still at its default as empty: setting each to its own value saves it as it is.
                    For Each value As Global.System.Configuration.SettingsPropertyValue In [Default].PropertyValues
                        value.PropertyValue = value.PropertyValue
                    Next
                    [Default].Save()
                End Sub
        End Sub

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("about:blank")> _
        Public Property home() As String
            Get
                Return CType(Me("home"), String)
            End Get
            Set(value As String)
                Me("home") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
        Public Property engine() As String
            Get
                Return CType(Me("engine"), String)
            End Get
            Set(value As String)
                Me("engine") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.BrowseIt.My.MySettings
            Get
                Return Global.BrowseIt.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

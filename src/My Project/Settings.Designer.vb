Namespace My

    ' User-scoped settings (My Project/Settings.settings). SettingsVersion starts below the program's
    ' version, so Form1_Load runs Upgrade on the first start.
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
#If _MyType = "WindowsForms" Then
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property buttonA() As String
            Get
                Return CType(Me("buttonA"), String)
            End Get
            Set(value As String)
                Me("buttonA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property buttonB() As String
            Get
                Return CType(Me("buttonB"), String)
            End Get
            Set(value As String)
                Me("buttonB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property buttonC() As String
            Get
                Return CType(Me("buttonC"), String)
            End Get
            Set(value As String)
                Me("buttonC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property buttonD() As String
            Get
                Return CType(Me("buttonD"), String)
            End Get
            Set(value As String)
                Me("buttonD") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property buttonE() As String
            Get
                Return CType(Me("buttonE"), String)
            End Get
            Set(value As String)
                Me("buttonE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property skin_color() As String
            Get
                Return CType(Me("skin_color"), String)
            End Get
            Set(value As String)
                Me("skin_color") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0.0.0.0")>
        Public Property SettingsVersion() As String
            Get
                Return CType(Me("SettingsVersion"), String)
            End Get
            Set(value As String)
                Me("SettingsVersion") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property koumpi() As Integer
            Get
                Return CType(Me("koumpi"), Integer)
            End Get
            Set(value As Integer)
                Me("koumpi") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property lastSelectedFolder_xml() As String
            Get
                Return CType(Me("lastSelectedFolder_xml"), String)
            End Get
            Set(value As String)
                Me("lastSelectedFolder_xml") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property lastTrackListDate_xml() As String
            Get
                Return CType(Me("lastTrackListDate_xml"), String)
            End Get
            Set(value As String)
                Me("lastTrackListDate_xml") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property rootFoldersLocation_xml() As String
            Get
                Return CType(Me("rootFoldersLocation_xml"), String)
            End Get
            Set(value As String)
                Me("rootFoldersLocation_xml") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property settingPage_xml() As String
            Get
                Return CType(Me("settingPage_xml"), String)
            End Get
            Set(value As String)
                Me("settingPage_xml") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property sideView_xml() As String
            Get
                Return CType(Me("sideView_xml"), String)
            End Get
            Set(value As String)
                Me("sideView_xml") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property internalPluginLocations_xml() As String
            Get
                Return CType(Me("internalPluginLocations_xml"), String)
            End Get
            Set(value As String)
                Me("internalPluginLocations_xml") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property pluginBanks_xml() As String
            Get
                Return CType(Me("pluginBanks_xml"), String)
            End Get
            Set(value As String)
                Me("pluginBanks_xml") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property browserSort_xml() As String
            Get
                Return CType(Me("browserSort_xml"), String)
            End Get
            Set(value As String)
                Me("browserSort_xml") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property browserColumns_xml() As String
            Get
                Return CType(Me("browserColumns_xml"), String)
            End Get
            Set(value As String)
                Me("browserColumns_xml") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property browserGridColumns_xml() As String
            Get
                Return CType(Me("browserGridColumns_xml"), String)
            End Get
            Set(value As String)
                Me("browserGridColumns_xml") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property quickFilters_xml() As String
            Get
                Return CType(Me("quickFilters_xml"), String)
            End Get
            Set(value As String)
                Me("quickFilters_xml") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property colorRules_xml() As String
            Get
                Return CType(Me("colorRules_xml"), String)
            End Get
            Set(value As String)
                Me("colorRules_xml") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.VDJ_8_Profiles_By_ValvoTec.My.MySettings
            Get
                Return Global.VDJ_8_Profiles_By_ValvoTec.My.MySettings.Default
            End Get
        End Property
    End Module

End Namespace

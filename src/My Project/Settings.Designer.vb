Namespace My
    ' User settings; the host settings point at this machine.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' Mono saves a setting left at its default as empty, and takes the same string set again
        ' as no change: every setting is set to a copy of its value before saving.
        Public Overrides Sub Save()
            For Each P As Global.System.Configuration.SettingsProperty In Properties
                Me(P.Name) = If(TypeOf Me(P.Name) Is String, New String(CStr(Me(P.Name)).ToCharArray()), Me(P.Name))
            Next
            MyBase.Save()
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")>
        Public Property Apply_IP() As String
            Get
                Return CType(Me("Apply_IP"), String)
            End Get
            Set
                Me("Apply_IP") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("8089")>
        Public Property Apply_Port() As String
            Get
                Return CType(Me("Apply_Port"), String)
            End Get
            Set
                Me("Apply_Port") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("元大")>
        Public Property Broker_Name() As String
            Get
                Return CType(Me("Broker_Name"), String)
            End Get
            Set
                Me("Broker_Name") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property TRModule_EasyModel() As Boolean
            Get
                Return CType(Me("TRModule_EasyModel"), Boolean)
            End Get
            Set
                Me("TRModule_EasyModel") = Value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.BelsaVel.My.MySettings
            Get
                Return Global.BelsaVel.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

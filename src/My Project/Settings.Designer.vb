Namespace My
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Registrado() As Boolean
            Get
                Return CType(Me("Registrado"), Boolean)
            End Get
            Set
                Me("Registrado") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Ingresado() As Boolean
            Get
                Return CType(Me("Ingresado"), Boolean)
            End Get
            Set
                Me("Ingresado") = Value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute()>
        Public Property Caducidad() As Date
            Get
                Return CType(Me("Caducidad"), Date)
            End Get
            Set
                Me("Caducidad") = Value
            End Set
        End Property

        ' The serials have no value here: none ships with the program.
        <Global.System.Configuration.ApplicationScopedSettingAttribute()>
        Public ReadOnly Property Serial() As String
            Get
                Return CType(Me("Serial"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute()>
        Public ReadOnly Property Serial1() As String
            Get
                Return CType(Me("Serial1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute()>
        Public ReadOnly Property Serial2() As String
            Get
                Return CType(Me("Serial2"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute()>
        Public ReadOnly Property Serial3() As String
            Get
                Return CType(Me("Serial3"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute()>
        Public ReadOnly Property Serial4() As String
            Get
                Return CType(Me("Serial4"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Friend Module MySettingsProperty
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.Falcon.My.MySettings
            Get
                Return Global.Falcon.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

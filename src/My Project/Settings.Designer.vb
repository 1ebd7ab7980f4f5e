Namespace My
    ' The values SaveConfig stores (user scope, written to the user's settings file) and the OEM name
    ' that an OEM's USG.exe.config may set (application scope).
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)
        Private Shared addedHandler As Boolean

        ' Saves the settings when My.Application shuts down with SaveMySettingsOnExit set.
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then My.Settings.Save()
        End Sub

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                    addedHandler = True
                End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property PowerState() As Boolean
            Get
                Return CType(Me("PowerState"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PowerState") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property RangeState() As Boolean
            Get
                Return CType(Me("RangeState"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("RangeState") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property StepState() As Boolean
            Get
                Return CType(Me("StepState"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("StepState") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("100")> _
        Public Property TimeDelay() As Integer
            Get
                Return CType(Me("TimeDelay"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TimeDelay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property FreqOffset() As Integer
            Get
                Return CType(Me("FreqOffset"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FreqOffset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property FreqMode() As Integer
            Get
                Return CType(Me("FreqMode"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FreqMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property PowerFrom() As Integer
            Get
                Return CType(Me("PowerFrom"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PowerFrom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property PowerTo() As Integer
            Get
                Return CType(Me("PowerTo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PowerTo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property UserStep() As Decimal
            Get
                Return CType(Me("UserStep"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("UserStep") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property UserPoint() As Integer
            Get
                Return CType(Me("UserPoint"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("UserPoint") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("34.50")> _
        Public Property FreqStart() As Decimal
            Get
                Return CType(Me("FreqStart"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("FreqStart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("4400.00")> _
        Public Property FreqStop() As Decimal
            Get
                Return CType(Me("FreqStop"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("FreqStop") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public ReadOnly Property OemName() As String
            Get
                Return CType(Me("OemName"), String)
            End Get
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.USG.My.MySettings
            Get
                Return Global.USG.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

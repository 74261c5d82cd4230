Namespace My

    ' The high-score table, saved per user
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            ' Mono saves a value still at its default as empty: setting each one keeps "-" and 0
            For Each p As Global.System.Configuration.SettingsProperty In Me.Properties
                Me(p.Name) = Me(p.Name)
            Next
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("-")> _
        Public Property Name1() As String
            Get
                Return CType(Me("Name1"), String)
            End Get
            Set(ByVal value As String)
                Me("Name1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("-")> _
        Public Property Name2() As String
            Get
                Return CType(Me("Name2"), String)
            End Get
            Set(ByVal value As String)
                Me("Name2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("-")> _
        Public Property Name3() As String
            Get
                Return CType(Me("Name3"), String)
            End Get
            Set(ByVal value As String)
                Me("Name3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("-")> _
        Public Property Name4() As String
            Get
                Return CType(Me("Name4"), String)
            End Get
            Set(ByVal value As String)
                Me("Name4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("-")> _
        Public Property Name5() As String
            Get
                Return CType(Me("Name5"), String)
            End Get
            Set(ByVal value As String)
                Me("Name5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Score1() As Integer
            Get
                Return CType(Me("Score1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Score1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Score2() As Integer
            Get
                Return CType(Me("Score2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Score2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Score3() As Integer
            Get
                Return CType(Me("Score3"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Score3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Score4() As Integer
            Get
                Return CType(Me("Score4"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Score4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Score5() As Integer
            Get
                Return CType(Me("Score5"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Score5") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.MyInvaders.My.MySettings
            Get
                Return Global.MyInvaders.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

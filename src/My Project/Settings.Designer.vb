Namespace My
    ''' <summary>
    ''' The user's schedule: Set1 to Set35, five slots a day from Sunday on, each holding a slot's
    ''' text, and Color, the name of the mark colour. Save writes them to the user's settings file.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        ''' Mono writes a setting that still holds its default as an empty value; giving each value
        ''' to itself before a save keeps the default in the file.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set1() As String
            Get
                Return CType(Me("Set1"), String)
            End Get
            Set(value As String)
                Me("Set1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set2() As String
            Get
                Return CType(Me("Set2"), String)
            End Get
            Set(value As String)
                Me("Set2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set3() As String
            Get
                Return CType(Me("Set3"), String)
            End Get
            Set(value As String)
                Me("Set3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set4() As String
            Get
                Return CType(Me("Set4"), String)
            End Get
            Set(value As String)
                Me("Set4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set5() As String
            Get
                Return CType(Me("Set5"), String)
            End Get
            Set(value As String)
                Me("Set5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set6() As String
            Get
                Return CType(Me("Set6"), String)
            End Get
            Set(value As String)
                Me("Set6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set7() As String
            Get
                Return CType(Me("Set7"), String)
            End Get
            Set(value As String)
                Me("Set7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set8() As String
            Get
                Return CType(Me("Set8"), String)
            End Get
            Set(value As String)
                Me("Set8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set9() As String
            Get
                Return CType(Me("Set9"), String)
            End Get
            Set(value As String)
                Me("Set9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set10() As String
            Get
                Return CType(Me("Set10"), String)
            End Get
            Set(value As String)
                Me("Set10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set11() As String
            Get
                Return CType(Me("Set11"), String)
            End Get
            Set(value As String)
                Me("Set11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set12() As String
            Get
                Return CType(Me("Set12"), String)
            End Get
            Set(value As String)
                Me("Set12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set13() As String
            Get
                Return CType(Me("Set13"), String)
            End Get
            Set(value As String)
                Me("Set13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set14() As String
            Get
                Return CType(Me("Set14"), String)
            End Get
            Set(value As String)
                Me("Set14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set15() As String
            Get
                Return CType(Me("Set15"), String)
            End Get
            Set(value As String)
                Me("Set15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set16() As String
            Get
                Return CType(Me("Set16"), String)
            End Get
            Set(value As String)
                Me("Set16") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set17() As String
            Get
                Return CType(Me("Set17"), String)
            End Get
            Set(value As String)
                Me("Set17") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set18() As String
            Get
                Return CType(Me("Set18"), String)
            End Get
            Set(value As String)
                Me("Set18") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set19() As String
            Get
                Return CType(Me("Set19"), String)
            End Get
            Set(value As String)
                Me("Set19") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set20() As String
            Get
                Return CType(Me("Set20"), String)
            End Get
            Set(value As String)
                Me("Set20") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set21() As String
            Get
                Return CType(Me("Set21"), String)
            End Get
            Set(value As String)
                Me("Set21") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set22() As String
            Get
                Return CType(Me("Set22"), String)
            End Get
            Set(value As String)
                Me("Set22") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set23() As String
            Get
                Return CType(Me("Set23"), String)
            End Get
            Set(value As String)
                Me("Set23") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set24() As String
            Get
                Return CType(Me("Set24"), String)
            End Get
            Set(value As String)
                Me("Set24") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set25() As String
            Get
                Return CType(Me("Set25"), String)
            End Get
            Set(value As String)
                Me("Set25") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set26() As String
            Get
                Return CType(Me("Set26"), String)
            End Get
            Set(value As String)
                Me("Set26") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set27() As String
            Get
                Return CType(Me("Set27"), String)
            End Get
            Set(value As String)
                Me("Set27") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set28() As String
            Get
                Return CType(Me("Set28"), String)
            End Get
            Set(value As String)
                Me("Set28") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set29() As String
            Get
                Return CType(Me("Set29"), String)
            End Get
            Set(value As String)
                Me("Set29") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set30() As String
            Get
                Return CType(Me("Set30"), String)
            End Get
            Set(value As String)
                Me("Set30") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set31() As String
            Get
                Return CType(Me("Set31"), String)
            End Get
            Set(value As String)
                Me("Set31") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set32() As String
            Get
                Return CType(Me("Set32"), String)
            End Get
            Set(value As String)
                Me("Set32") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set33() As String
            Get
                Return CType(Me("Set33"), String)
            End Get
            Set(value As String)
                Me("Set33") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set34() As String
            Get
                Return CType(Me("Set34"), String)
            End Get
            Set(value As String)
                Me("Set34") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("No sched at the moment.")>
        Public Property Set35() As String
            Get
                Return CType(Me("Set35"), String)
            End Get
            Set(value As String)
                Me("Set35") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Orange")>
        Public Property Color() As String
            Get
                Return CType(Me("Color"), String)
            End Get
            Set(value As String)
                Me("Color") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.MySched.My.MySettings
            Get
                Return Global.MySched.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f1() As Boolean
            Get
                Return CType(Me("f1"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f2() As Boolean
            Get
                Return CType(Me("f2"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f3() As Boolean
            Get
                Return CType(Me("f3"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f4() As Boolean
            Get
                Return CType(Me("f4"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f5() As Boolean
            Get
                Return CType(Me("f5"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f6() As Boolean
            Get
                Return CType(Me("f6"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f7() As Boolean
            Get
                Return CType(Me("f7"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f8() As Boolean
            Get
                Return CType(Me("f8"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f9() As Boolean
            Get
                Return CType(Me("f9"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f10() As Boolean
            Get
                Return CType(Me("f10"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f11() As Boolean
            Get
                Return CType(Me("f11"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f12() As Boolean
            Get
                Return CType(Me("f12"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f13() As Boolean
            Get
                Return CType(Me("f13"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f14() As Boolean
            Get
                Return CType(Me("f14"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f15() As Boolean
            Get
                Return CType(Me("f15"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property f16() As Boolean
            Get
                Return CType(Me("f16"), Boolean)
            End Get
            Set(value As Boolean)
                Me("f16") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property s1() As Boolean
            Get
                Return CType(Me("s1"), Boolean)
            End Get
            Set(value As Boolean)
                Me("s1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property s2() As Boolean
            Get
                Return CType(Me("s2"), Boolean)
            End Get
            Set(value As Boolean)
                Me("s2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property s3() As Boolean
            Get
                Return CType(Me("s3"), Boolean)
            End Get
            Set(value As Boolean)
                Me("s3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property s4() As Boolean
            Get
                Return CType(Me("s4"), Boolean)
            End Get
            Set(value As Boolean)
                Me("s4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property d1() As Boolean
            Get
                Return CType(Me("d1"), Boolean)
            End Get
            Set(value As Boolean)
                Me("d1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property d2() As String
            Get
                Return CType(Me("d2"), String)
            End Get
            Set(value As String)
                Me("d2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property d3() As String
            Get
                Return CType(Me("d3"), String)
            End Get
            Set(value As String)
                Me("d3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("2015")> _
        Public Property year() As String
            Get
                Return CType(Me("year"), String)
            End Get
            Set(value As String)
                Me("year") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property id() As String
            Get
                Return CType(Me("id"), String)
            End Get
            Set(value As String)
                Me("id") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property pno() As String
            Get
                Return CType(Me("pno"), String)
            End Get
            Set(value As String)
                Me("pno") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property hname() As String
            Get
                Return CType(Me("hname"), String)
            End Get
            Set(value As String)
                Me("hname") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property y1() As Boolean
            Get
                Return CType(Me("y1"), Boolean)
            End Get
            Set(value As Boolean)
                Me("y1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property y2() As Boolean
            Get
                Return CType(Me("y2"), Boolean)
            End Get
            Set(value As Boolean)
                Me("y2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property y3() As Boolean
            Get
                Return CType(Me("y3"), Boolean)
            End Get
            Set(value As Boolean)
                Me("y3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property y4() As Boolean
            Get
                Return CType(Me("y4"), Boolean)
            End Get
            Set(value As Boolean)
                Me("y4") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://ranking.example/mikaranking/mikaranking.php?")> _
        Public ReadOnly Property host() As String
            Get
                Return CType(Me("host"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.mikaranking.My.MySettings
            Get
                Return Global.mikaranking.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

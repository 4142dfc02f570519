Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PRINTER1() As String
            Get
                Return CType(Me("PRINTER1"), String)
            End Get
            Set(value As String)
                Me("PRINTER1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PRINTER2() As String
            Get
                Return CType(Me("PRINTER2"), String)
            End Get
            Set(value As String)
                Me("PRINTER2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PRINTER3() As String
            Get
                Return CType(Me("PRINTER3"), String)
            End Get
            Set(value As String)
                Me("PRINTER3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PRINTER4() As String
            Get
                Return CType(Me("PRINTER4"), String)
            End Get
            Set(value As String)
                Me("PRINTER4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PRINTER5() As String
            Get
                Return CType(Me("PRINTER5"), String)
            End Get
            Set(value As String)
                Me("PRINTER5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1;Initial Catalog=master;Integrated Security=True")> _
        Public Property ConnectionString() As String
            Get
                Return CType(Me("ConnectionString"), String)
            End Get
            Set(value As String)
                Me("ConnectionString") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Purchase_KeyDN() As Boolean
            Get
                Return CType(Me("Purchase_KeyDN"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Purchase_KeyDN") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1;Initial Catalog=IXDAZA1516;Integrated Security=True")> _
        Public ReadOnly Property IXDAZA1516ConnectionString() As String
            Get
                Return CType(Me("IXDAZA1516ConnectionString"), String)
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
        Friend ReadOnly Property Settings() As Global.VelroVex.My.MySettings
            Get
                Return Global.VelroVex.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

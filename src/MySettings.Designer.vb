Option Strict On
Option Explicit On

Namespace My

<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "15.9.0.0"), _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

    Public Shared ReadOnly Property [Default]() As MySettings
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Ct設計書.mdb;Persist " & _
        "Security Info=False;Password=PASSWORD;User ID=CTﾕｰｻﾞｰ;Jet OLEDB:Syste" & _
        "m database=""C:\Program Files\ct\sys\Ctsys.mdw"";Jet OLEDB:Database Pas" & _
        "sword=DB_PASSWORD")> _
    Public ReadOnly Property Ct設計書ConnectionString() As String
        Get
            Return CType(Me("Ct設計書ConnectionString"),String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Program Files\ct\作業\Ct作業.mdb"";Pa" & _
        "ssword=PASSWORD;User ID=CTﾕｰｻﾞｰ;Jet OLEDB:System database=""C:\Program Fil" & _
        "es\ct\sys\Ctsys.mdw"";Jet OLEDB:Database Password=DB_PASSWORD")> _
    Public ReadOnly Property Ct作業ConnectionString() As String
        Get
            Return CType(Me("Ct作業ConnectionString"),String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Program Files\ct\標準\Ct標準.MDB"";Persist S" & _
        "ecurity Info=False;Password=PASSWORD;User ID=CTﾕｰｻﾞｰ;Jet OLEDB:System da" & _
        "tabase=""C:\Program Files\ct\sys\Ctsys.mdw"";Jet OLEDB:Database Password" & _
        "=DB_PASSWORD")> _
    Public ReadOnly Property Ct標準ConnectionString() As String
        Get
            Return CType(Me("Ct標準ConnectionString"),String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\2012年度損料単価.mdb;Passwo" & _
        "rd=PASSWORD;User ID=CTﾕｰｻﾞｰ;Jet OLEDB:System database=""C:\Program Files" & _
        "\ct\sys\Ctsys.mdw"";Jet OLEDB:Database Password=DB_PASSWORD")> _
    Public ReadOnly Property 損料単価ConnectionString() As String
        Get
            Return CType(Me("損料単価ConnectionString"),String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\ctsys.mdb;Password=PASSWORD;" & _
        "User ID=CTﾕｰｻﾞｰ;Jet OLEDB:System database=""C:\Program Files\ct\sys" & _
        "\Ctsys.mdw"";Jet OLEDB:Database Password=DB_PASSWORD")> _
    Public ReadOnly Property ctsysConnectionString() As String
        Get
            Return CType(Me("ctsysConnectionString"),String)
        End Get
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Ctﾕｰｻﾞｰ.MDB;Password=PASSWORD" & _
        ";User ID=CTﾕｰｻﾞｰ;Jet OLEDB:System database=""C:\Program Files\ct\s" & _
        "ys\Ctsys.mdw"";Jet OLEDB:Database Password=DB_PASSWORD")> _
    Public ReadOnly Property CtﾕｰｻﾞｰConnectionString() As String
        Get
            Return CType(Me("CtﾕｰｻﾞｰConnectionString"),String)
        End Get
    End Property
End Class

    ''' <summary>
    ''' My.Settings: the one settings instance that the code reads.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.DORVEVIA.Sentaku.My.MySettings
            Get
                Return Global.DORVEVIA.Sentaku.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

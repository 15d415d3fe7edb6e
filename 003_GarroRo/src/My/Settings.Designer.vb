Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=FentedorMis;User ID=sa;Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property FentedorMisConnectionString() As String
            Get
                Return CType(Me("FentedorMisConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=Dorvolia;User ID=sa;Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property DorvoliaConnectionString() As String
            Get
                Return CType(Me("DorvoliaConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=Solvator;Persist Security Info=True;User ID=sa;Passw" & _
            "ord=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property SolvatorConnectionString() As String
            Get
                Return CType(Me("SolvatorConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=PublicReports;User ID=sa;Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property PublicReportsConnectionString() As String
            Get
                Return CType(Me("PublicReportsConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=Solvator;Persist Security Info=True;User ID=sa"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property OHConnectionString() As String
            Get
                Return CType(Me("OHConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=calvivio;Initial Catalog=PrideNia;User ID=sa;Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property PrideNiaConnectionString() As String
            Get
                Return CType(Me("PrideNiaConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=Calvivio;Initial Catalog=EvreVel;Persist Security Info=True;User ID=" & _
            "sa;Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property EvreVelConnectionString() As String
            Get
                Return CType(Me("EvreVelConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=B1;Integrated Security=True"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property B1ConnectionString() As String
            Get
                Return CType(Me("B1ConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=SolvatorChart;User ID=sa;Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property SolvatorChartConnectionString() As String
            Get
                Return CType(Me("SolvatorChartConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=B3;Persist Security Info=True;User ID=sa;Password=" & _
            "YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property B3ConnectionString() As String
            Get
                Return CType(Me("B3ConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=ALMASMIS;Initial Catalog=MelrerexDaroo;Persist Security Info=True;User " & _
            "ID=sa"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property MelrerexDarooConnectionString() As String
            Get
                Return CType(Me("MelrerexDarooConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=ALMASMIS;Initial Catalog=Melrerex;Persist Security Info=True;User ID=" & _
            "sa;Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property MelrerexConnectionString() As String
            Get
                Return CType(Me("MelrerexConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=TEST;User ID=sa"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property TESTConnectionString() As String
            Get
                Return CType(Me("TESTConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=SollaRel;Persist Security Info=True;User ID=sa;Pas" & _
            "sword=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property SollaRelConnectionString() As String
            Get
                Return CType(Me("SollaRelConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=calvivio;Initial Catalog=Temp;User ID=sa;Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property TempConnectionString() As String
            Get
                Return CType(Me("TempConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=calvivio;Initial Catalog=Lordabex;Persist Security Info=True;User ID=sa;Pas" & _
            "sword=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property LordabexConnectionString() As String
            Get
                Return CType(Me("LordabexConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=calvivio;Initial Catalog=WelsaVel;User ID=sa;Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property WelsaVelConnectionString() As String
            Get
                Return CType(Me("WelsaVelConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=CALVIVIO;Initial Catalog=Test_9201;User ID=sa;Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property Test_9201ConnectionString() As String
            Get
                Return CType(Me("Test_9201ConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=Welsavel;Persist Security Info=True;User ID=sa;Pas" & _
            "sword=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property WelsavelConnectionString1() As String
            Get
                Return CType(Me("WelsavelConnectionString1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=brivovex\;Initial Catalog=Solvator1;User ID=sa;Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property Solvator1ConnectionString() As String
            Get
                Return CType(Me("Solvator1ConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=Welsavel1;Persist Security Info=True;User ID=sa;Pas" & _
            "sword=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property Welsavel1ConnectionString() As String
            Get
                Return CType(Me("Welsavel1ConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=SERVER\SQL2008R2;Initial Catalog=Albevan;Integrated Security=True"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property AlbevanConnectionString() As String
            Get
                Return CType(Me("AlbevanConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=ALMASMIS;Initial Catalog=Telrorix;Persist Security Info=True;User ID=s" & _
            "a;Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property TelrorixConnectionString() As String
            Get
                Return CType(Me("TelrorixConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=Fentedor;Persist Security Info=True;User ID=sa;Passwo" & _
            "rd=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property FentedorConnectionString() As String
            Get
                Return CType(Me("FentedorConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.;Initial Catalog=Albevan;User ID=sa;Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property AlbevanConnectionString1() As String
            Get
                Return CType(Me("AlbevanConnectionString1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=CRM;Initial Catalog=MISBackup;Persist Security Info=True;User ID=sa" & _
            ";Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property MISBackupConnectionString() As String
            Get
                Return CType(Me("MISBackupConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.\sql2008;Initial Catalog=PSSD;Persist Security Info=True;User ID=sa" & _
            ";Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property PSSDConnectionString() As String
            Get
                Return CType(Me("PSSDConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\MSSQL2008;Initial Catalog=mis;User ID=sa;Password=YOUR" & _
            "_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property misConnectionString() As String
            Get
                Return CType(Me("misConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\MSSQL2008;Initial Catalog=MISNew;Integrated Security=" & _
            "True"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property MISNewConnectionString() As String
            Get
                Return CType(Me("MISNewConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\MSSQL2008;Initial Catalog=mis;Integrated Security=True"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property misConnectionString1() As String
            Get
                Return CType(Me("misConnectionString1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=TOLIDSERVER\sql2008r2;Initial Catalog=SOLVATOR;Persist Security Info=True;" & _
            "User ID=sa;Password=YOUR_PASSWORD"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property SOLVATORConnectionString1() As String
            Get
                Return CType(Me("SOLVATORConnectionString1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\MSSQL2008;Initial Catalog=MISD;Integrated Security=Tr" & _
            "ue"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property MISDConnectionString() As String
            Get
                Return CType(Me("MISDConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example\MSSQL2008;Initial Catalog=SOLVATOR;Integrated Security=Tr" & _
            "ue"), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)> _
        Public ReadOnly Property SOLVATORConnectionString2() As String
            Get
                Return CType(Me("SOLVATORConnectionString2"), String)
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
        Friend ReadOnly Property Settings() As Global.GarroRo.My.MySettings
            Get
                Return Global.GarroRo.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>The base address of the web services; the forms read it as Dopusk.URL.</summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/")> _
        Public ReadOnly Property URL() As String
            Get
                Return CType(Me("URL"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/DOC.asmx")> _
        Public ReadOnly Property REGISTR_localhost_DOC() As String
            Get
                Return CType(Me("REGISTR_localhost_DOC"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/DOPUSK.asmx")> _
        Public ReadOnly Property REGISTR_localhost1_DOPUSK() As String
            Get
                Return CType(Me("REGISTR_localhost1_DOPUSK"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/FEDREG.asmx")> _
        Public ReadOnly Property REGISTR_localhost2_FEDREG() As String
            Get
                Return CType(Me("REGISTR_localhost2_FEDREG"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/LPU.asmx")> _
        Public ReadOnly Property REGISTR_localhost3_LPU() As String
            Get
                Return CType(Me("REGISTR_localhost3_LPU"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/MKB.asmx")> _
        Public ReadOnly Property REGISTR_localhost4_MKB() As String
            Get
                Return CType(Me("REGISTR_localhost4_MKB"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/MO.asmx")> _
        Public ReadOnly Property REGISTR_localhost5_MO() As String
            Get
                Return CType(Me("REGISTR_localhost5_MO"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/NOZOLOG.asmx")> _
        Public ReadOnly Property REGISTR_localhost6_NOZOLOG() As String
            Get
                Return CType(Me("REGISTR_localhost6_NOZOLOG"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/PERSONA.asmx")> _
        Public ReadOnly Property REGISTR_localhost7_PERSONA() As String
            Get
                Return CType(Me("REGISTR_localhost7_PERSONA"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/RF.asmx")> _
        Public ReadOnly Property REGISTR_localhost8_RF() As String
            Get
                Return CType(Me("REGISTR_localhost8_RF"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/SLUGBA.asmx")> _
        Public ReadOnly Property REGISTR_localhost9_SLUGBA() As String
            Get
                Return CType(Me("REGISTR_localhost9_SLUGBA"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/SMO.asmx")> _
        Public ReadOnly Property REGISTR_localhost10_SMO() As String
            Get
                Return CType(Me("REGISTR_localhost10_SMO"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/STATUS.asmx")> _
        Public ReadOnly Property REGISTR_localhost11_STATUS() As String
            Get
                Return CType(Me("REGISTR_localhost11_STATUS"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/TVR.asmx")> _
        Public ReadOnly Property REGISTR_localhost12_TVR() As String
            Get
                Return CType(Me("REGISTR_localhost12_TVR"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/OTKREPLEN.asmx")> _
        Public ReadOnly Property REGISTR_localhost13_OTKREPLEN() As String
            Get
                Return CType(Me("REGISTR_localhost13_OTKREPLEN"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/D_RIGHT.asmx")> _
        Public ReadOnly Property REGISTR_localhost14_D_RIGHT() As String
            Get
                Return CType(Me("REGISTR_localhost14_D_RIGHT"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/UTV.asmx")> _
        Public ReadOnly Property REGISTR_localhost15_UTV() As String
            Get
                Return CType(Me("REGISTR_localhost15_UTV"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/STATUS_H.asmx")> _
        Public ReadOnly Property REGISTR_localhost16_STATUS_H() As String
            Get
                Return CType(Me("REGISTR_localhost16_STATUS_H"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/DOP_PERSONA.asmx")> _
        Public ReadOnly Property REGISTR_localhost17_DOP_PERSONA() As String
            Get
                Return CType(Me("REGISTR_localhost17_DOP_PERSONA"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/KONTROL.asmx")> _
        Public ReadOnly Property REGISTR_localhost18_Kontrol() As String
            Get
                Return CType(Me("REGISTR_localhost18_Kontrol"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/LS.asmx")> _
        Public ReadOnly Property REGISTR_localhost19_LS() As String
            Get
                Return CType(Me("REGISTR_localhost19_LS"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/APTEKA.asmx")> _
        Public ReadOnly Property REGISTR_localhost20_APTEKA() As String
            Get
                Return CType(Me("REGISTR_localhost20_APTEKA"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8091/RECEPT.asmx")> _
        Public ReadOnly Property REGISTR_localhost21_RECEPT() As String
            Get
                Return CType(Me("REGISTR_localhost21_RECEPT"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.REGISTR.My.MySettings
            Get
                Return Global.REGISTR.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

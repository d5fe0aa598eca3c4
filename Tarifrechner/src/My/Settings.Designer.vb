Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Tarife")>  _
        Public ReadOnly Property Verzeichnis_Tarife() As String
            Get
                Return CType(Me("Verzeichnis_Tarife"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Vorlagen")>  _
        Public ReadOnly Property Verzeichnis_Vorlagen() As String
            Get
                Return CType(Me("Verzeichnis_Vorlagen"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Antraege")>  _
        Public ReadOnly Property Verzeichnis_Speichern() As String
            Get
                Return CType(Me("Verzeichnis_Speichern"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Antraege")>  _
        Public ReadOnly Property Verzeichnis_Speichern_Gebaeude() As String
            Get
                Return CType(Me("Verzeichnis_Speichern_Gebaeude"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Antraege")>  _
        Public ReadOnly Property Verzeichnis_Speichern_Haft() As String
            Get
                Return CType(Me("Verzeichnis_Speichern_Haft"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Antraege")>  _
        Public ReadOnly Property Verzeichnis_Speichern_Landwirtschaft() As String
            Get
                Return CType(Me("Verzeichnis_Speichern_Landwirtschaft"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Antraege")>  _
        Public ReadOnly Property Verzeichnis_Speichern_Unfall() As String
            Get
                Return CType(Me("Verzeichnis_Speichern_Unfall"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Ausgabe")>  _
        Public ReadOnly Property Verzeichnis_AusgabeKundenPDF() As String
            Get
                Return CType(Me("Verzeichnis_AusgabeKundenPDF"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Ausgabe")>  _
        Public ReadOnly Property Verzeichnis_AusgabeKundenPDFHaft() As String
            Get
                Return CType(Me("Verzeichnis_AusgabeKundenPDFHaft"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Ausgabe")>  _
        Public ReadOnly Property Verzeichnis_AusgabeKundenPDFGebaeude() As String
            Get
                Return CType(Me("Verzeichnis_AusgabeKundenPDFGebaeude"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Ausgabe")>  _
        Public ReadOnly Property Verzeichnis_AusgabeKundenPDFLandwirtschaft() As String
            Get
                Return CType(Me("Verzeichnis_AusgabeKundenPDFLandwirtschaft"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Ausgabe")>  _
        Public ReadOnly Property Verzeichnis_AusgabeKundenPDFUnfall() As String
            Get
                Return CType(Me("Verzeichnis_AusgabeKundenPDFUnfall"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Anlagen")>  _
        Public ReadOnly Property Verzeichnis_Anlagen() As String
            Get
                Return CType(Me("Verzeichnis_Anlagen"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Anlagen")>  _
        Public ReadOnly Property Verzeichnis_Anlagen_Haft() As String
            Get
                Return CType(Me("Verzeichnis_Anlagen_Haft"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Anlagen")>  _
        Public ReadOnly Property Verzeichnis_Anlagen_Gebaeude() As String
            Get
                Return CType(Me("Verzeichnis_Anlagen_Gebaeude"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Interessenten")>  _
        Public ReadOnly Property Verzeichnis_Interessenten() As String
            Get
                Return CType(Me("Verzeichnis_Interessenten"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("\Vertriebsmitarbeiter")>  _
        Public ReadOnly Property Verzeichnis_Vertriebsmitarbeiter() As String
            Get
                Return CType(Me("Verzeichnis_Vertriebsmitarbeiter"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Gewerbe Tarif.xml")>  _
        Public ReadOnly Property Gewerbe_Tarif() As String
            Get
                Return CType(Me("Gewerbe_Tarif"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Unfall Tarif.xml")>  _
        Public ReadOnly Property Unfall_Tarif() As String
            Get
                Return CType(Me("Unfall_Tarif"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Gewerbe Betriebsarten.xml")>  _
        Public ReadOnly Property Gewerbe_Betriebsarten() As String
            Get
                Return CType(Me("Gewerbe_Betriebsarten"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Landwirtschaft Betriebsarten.xml")>  _
        Public ReadOnly Property Landwirtschaft_Betriebsarten() As String
            Get
                Return CType(Me("Landwirtschaft_Betriebsarten"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Gewerbe Hinweise.xml")>  _
        Public ReadOnly Property Gewerbe_Hinweise() As String
            Get
                Return CType(Me("Gewerbe_Hinweise"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Gewerbe Anlagen.xml")>  _
        Public ReadOnly Property Gewerbe_Anlagen() As String
            Get
                Return CType(Me("Gewerbe_Anlagen"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Tarif.pdf")>  _
        Public ReadOnly Property Tarif_PDF() As String
            Get
                Return CType(Me("Tarif_PDF"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2000-01-01")>  _
        Public Property Updateprüfung() As Date
            Get
                Return CType(Me("Updateprüfung"),Date)
            End Get
            Set
                Me("Updateprüfung") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.Tarifrechner.My.MySettings
            Get
                Return Global.Tarifrechner.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

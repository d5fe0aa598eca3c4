''' <summary>
''' Holds the program-wide constants and shared state. This covers the application title, notice
''' text, file names, validation and confirmation messages, tariff factors and surcharges, and
''' product and start-button labels with their matching enabled flags. It also declares global
''' catalogue and tariff objects. Apart from gcVM, these objects are declared without New, so they
''' stay Nothing until other code assigns them. Several texts contain {0} or {1} placeholders, which
''' callers fill through String.Format.
''' </summary>
Module mdlGlobalConst

    'Anwendung
    Public Const APPL_TITLE As String = "Dialog Gewerbe Tarifrechner"
    ''' <summary>
    ''' The one {0} placeholder is used for every separator, so a single argument to String.Format
    ''' fills all of them; three in a row give three consecutive separators.
    ''' </summary>
    Public Const COPYRIGHTHINWEIS As String = _
        "Muster Assekuranz AG" & "{0}{0}" & _
        "Product Management SUH{0}" & _
        "Product Development Broker{0}" & _
        "Beispielweg 1{0}12345 Musterstadt{0}{0}{0}"

    Public Const TEMP_FILE_NAME As String = "ggtmp.xml"
    Public Const LOGO_FILE As String = "Logo.png"
    Public Const LOGO_SMALL_FILE As String = "LogoKlein.png"
    Public Const LOGO_ORIGINAL_FILE As String = "Rentador.png"
    ''' <summary>
    ''' This is created when the module is first used. DocumentNumber reads its agency prefix from
    ''' here when no prefix is passed.
    ''' </summary>
    Public gcVM As New clsVertriebsmitarbeiter


    Public Property ApplicationLevel As Short = 1 'Benutzerlevel 1= AO
    Public Property UserInterface As String
    Public Property FremdLogo As Boolean
    ''' <summary>
    ''' The catalogue and tariff globals from here down are only declared, so any access before
    ''' assignment meets Nothing.
    ''' </summary>
    Public gInhaltBetriebsarten As clsInhaltBetriebsarten
    Public gHaftBetriebsarten As clsHaftBetriebsarten
    Public gGebaeudeBetriebsarten As clsGebaeudeBetriebsarten
    Public gGebaeudeBetriebsartenLW As clsGebauedeBetriebsartenNurLandwirtschaft
    Public gLWBetriebsarten As clsLandwirtschaftBetriebsarten
    Public gUnfallBetriebsarten As clsUnfallBetriebsarten
    Public gTarifwerk As clsTarifwerk2014
    Public gUnfallTarif As clsUnfall

    'Gewerbe
    Public gDlg As dlgBitteWarten

    Public Const MSG_ERR_JAHR As String = _
        "Bitte geben Sie vierstellige Jahresangabe ab 1899 ein!"
    Public Const MSG_ERR_BETRAG As String = _
        "Bitte geben Sie einen positiven Betrag ein!"
    Public Const MSG_ERR_ZAHL As String = _
        "Bitte geben Sie eine positive Zahl ein!"
    Public Const MSG_ERR_PLZ As String = _
        "Bitte geben Sie eine gültige Postleitzahl ein!"
    Public Const MSG_ERR_PERCENT As String = _
        "Bitte geben Sie einen positiven Prozentsatz ein!"
    Public Const MSG_ERR_18 As String = _
        "Antragssteller muss mindestens 18 Jahre alt sein!"
    Public Const MSG_ERR_65 As String = _
        "Antragssteller darf höchstens 65 Jahre alt sein!"
    Public Const FAKTOR_KAP_LV_DECKUNG As Double = 1 '1 = 100% Lebensversicherungssumme
    Public Const FAKTOR_RIS_LV_DECKUNG As Double = 0.6 '0.6 = 60% Lebensversicherungssumme

    '   Hauptmenüeintrage
    Public Const RENTADOR_GESCHAEFT As String = "Gebündelte Geschäftsversicherung"
    Public Const RENTADOR_GEWERBE As String = "Dialog Gewerbe"
    Public Const RENTADOR_GEWERBE_SPEZIAL As String = "Dialog Gewerbe Spezial"

    '   Lizenzcodes für die Activex-Tools
    Public Const LICENSE_GDPICTURE As String = "YOUR_GDPICTURE_LICENSE_KEY"

    Public Const UPDATE_INTERVALL_DAYS As Short = 10

    'allgemeine Fehlermeldungen
    Public Const ERR_PFLICHTFELD As String = "Eine Eingabe ist erforderlich."
    Public Const MSG_LOESCHEN As String = "Möchten Sie den aktuellen Datensatz tatsächlich löschen?"

    'neu Gewerbe
    Public Const MSG_FRAGE_JA_NEIN As String = "Bestätigen Sie bitte den Vorgang!"
    ''' <summary>
    ''' The image has no initial value and stays Nothing until code assigns one.
    ''' </summary>
    Public FIELD_ERROR_SYMBOL As Image

    '   Dialog Elementar 2014
    Public Const TARIF_ELEM_Zone12 As Decimal = 1.02
    ''' <summary>
    ''' Each zone pair gives one rate for zones 1 and 2 together and a higher one for zone 3. Code
    ''' picking a rate must decide between the two by zone.
    ''' </summary>
    Public Const TARIF_ELEM_Zone3 As Decimal = 1.45
    Public Const TARIF_ELEM_KBU_Zone12 As Decimal = 0.81
    Public Const TARIF_ELEM_KBU_Zone3 As Decimal = 1.16
    Public Const TARIF_ELEM_MiBU_Zone12 As Decimal = 0.81
    Public Const TARIF_ELEM_MiBU_Zone3 As Decimal = 1.16
    ''' <summary>
    ''' These surcharges are Public fields rather than Const, as are the chaining factors, value
    ''' surcharges and the 12 and 24 month rates below. Any code can change them at run time, and
    ''' the change is seen by every later calculation.
    ''' </summary>
    Public GEBÄUDE_ZUSCHLAG_AF0 As Decimal = 90
    Public GEBÄUDE_ZUSCHLAG_AF250 As Decimal = 50
    Public GEBÄUDE_ZUSCHLAG_AF100 As Decimal = 90
    Public GEBÄUDE_ZUSCHLAG_AF1000 As Decimal = 30
    '   -----------------------------------------------------
    Public VERKETTUNGSFAKTOR1970 As Decimal = 3.472222D
    ''' <summary>
    ''' With the declared D suffix this is stored as the exact decimal 1.934236, not as a Double
    ''' approximation.
    ''' </summary>
    Public VERKETTUNGSFAKTOR1980 As Decimal = 1.934236D
    Public WERTZUSCHLAG1970 As Decimal = 281.9
    Public WERTZUSCHLAG1980 As Decimal = 212.8
    Public BS_GEB_FE_MODELL3_12MONATE As Decimal = 0.18
    Public BS_GEB_FE_MODELL3_24MONATE As Decimal = 0.29
    '   --------------------------------------------------------------------------
    '   --------------------------------------------------------------------------
    '   Details Definitionen Versicherungstarif
    '   aufsteigende Rangfolge beinhaltet bestimmte Versicherung
    '   --------------------------------------------------------------------------
    Public Const GEWERBE_1_PRODUKT As String = "Geschaeftsversicherung"
    Public Const GEWERBE_6_PRODUKT As String = "Haftpflichtversicherung"
    Public Const GEWERBE_2_PRODUKT As String = "Gebäudeversicherung"
    Public Const GEWERBE_3_PRODUKT As String = "LandwirtschaftlicheVersicherung"
    Public Const GEWERBE_4_PRODUKT As String = "Gruppenunfallversicherung"
    '   --------------------------------------------------------------------------
    '   GEWERBE-TARIFRECHNER
    '   --------------------------------------------------------------------------
    '   Start Button
    Public Const GEWERBE_1_NAME As String = "Gebündelte Geschäftsversicherung /" & "{0}" & "Juwelierdeklaration"
    ''' <summary>
    ''' The {0} inside these labels lets a caller split a button caption into two lines, such as the
    ''' business insurance label before and after the slash.
    ''' </summary>
    Public Const GEWERBE_2_NAME As String = "Gebündelte Gebäudeversicherung," & "{0}" & "Mietverlust, Glas"
    Public Const GEWERBE_3_NAME As String = "Landwirtschaftliche Versicherung"
    Public Const GEWERBE_4_NAME As String = "Gruppenunfallversicherung" 'nicht als Button
    Public Const GEWERBE_5_NAME As String = "Interessentenverwaltung"
    Public Const GEWERBE_6_NAME As String = "Firmenkunden Haftpflichtversicherung"
    ''' <summary>
    ''' Names 7 to 9 are empty strings, so a button built from them would carry no caption.
    ''' </summary>
    Public Const GEWERBE_7_NAME As String = ""
    Public Const GEWERBE_8_NAME As String = ""
    Public Const GEWERBE_9_NAME As String = ""
    Public Const GEWERBE_10_NAME As String = "Interessent erfassen"

    ''' <summary>
    ''' Each AKTIV flag pairs by its number with the NAME constant above, for example
    ''' GEWERBE_4_AKTIV with GEWERBE_4_NAME.
    ''' </summary>
    Public Const GEWERBE_1_AKTIV As Boolean = True
    Public Const GEWERBE_2_AKTIV As Boolean = False
    Public Const GEWERBE_3_AKTIV As Boolean = False
    Public Const GEWERBE_4_AKTIV As Boolean = True
    Public Const GEWERBE_5_AKTIV As Boolean = True
    Public Const GEWERBE_6_AKTIV As Boolean = False
    Public Const GEWERBE_7_AKTIV As Boolean = False
    Public Const GEWERBE_8_AKTIV As Boolean = False
    Public Const GEWERBE_9_AKTIV As Boolean = True
    Public Const GEWERBE_10_AKTIV As Boolean = True

    ''' <summary>
    ''' Argument order matters here: {0} is the separator used three times, and {1} is the
    ''' questionnaire name. String.Format therefore needs at least two arguments, or it throws a
    ''' FormatException.
    ''' </summary>
    Public Const MSG_FRAGEBOGEN_ERFORDERLICH As String = _
        "Der Zusatz-Fragebogen '{1}' ist erforderlich, " & _
        "wurde aber bislang noch nicht (vollständig) ausgefüllt. " & _
        "Der Zusatz-Fragebogen wird solange nicht erstellt, " & _
        "bis alle entsprechende Fragen beantwortet wurden.{0}" & _
        "Sie können alternativ das PDF-Formular ausdrucken " & _
        "und handschriftlich ausfüllen.{0}{0}" & _
        "Möchten Sie dennoch fortfahren?"

End Module

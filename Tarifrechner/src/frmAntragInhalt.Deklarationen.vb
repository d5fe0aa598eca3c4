Partial Public Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Konstanten"
    ' Kurzzeichen der Sparten: Beschriftungen und Elementnamen der Pauschaldeklaration im Tarif
    Private Const FEUER As String = "F"
    Private Const EINBRUCH As String = "ED"
    Private Const LEITUNGSWASSER As String = "LW"
    Private Const STURM As String = "ST"
    Private Const BU As String = " + BU"

    ' Vorlagen und Titel der Dokumente (optDruckprozess 0 bis 3)
    Private Const RTF_VORSCHLAG As String = "Vorlage_Angebot_Geschäftsversicherung.rtf"
    Private Const RTF_ANTRAG As String = "Vorlage_Antrag_Geschäftsversicherung.rtf"
    Private Const RTF_ANTRAG_MVDZ As String = "Vorlage_Antrag_vDZ_Geschäftsversicherung.rtf"
    Private Const RTF_DECKUNGSZUSAGE As String = "Vorlage_vDeckungszusage_Geschäftsversicherung.rtf"

    Private Const TITLE_VORSCHLAG As String = "Vorschlag zur Geschäftsversicherung"
    Private Const TITLE_ANTRAG As String = "Antrag zur Geschäftsversicherung"
    Private Const TITLE_ANTRAG_MVDZ As String = "Antrag m. vDZ zur Geschäftsversicherung"
    Private Const TITLE_DECKUNGSZUSAGE As String = "vorläufige Deckungszusage zur Geschäftsversicherung"

    ' Der Existenzgründer-Nachlass ist in dieser Ausgabe nicht freigeschaltet
    Private Const LANNEVOSpezial As Boolean = False
#End Region

#Region "Aufzählungen"
    ''' <summary>Zahlungsweise als Anzahl der Zahlungen im Jahr (siehe Zahlungsweise).</summary>
    Public Enum enumZahlweise As Short
        Jahrlich = 1
        Halbjahrlich = 2
        Vierteljahrlich = 4
        monatlich_Einzugsermaechtigung = 12
    End Enum

    ''' <summary>
    ''' Anwendungsebenen des Versicherers selbst (Organisation, EDV); nur dort wird die
    ''' Terrorklausel angeboten. Ebene 1 ist die Organisation (mdlGlobalConst.ApplicationLevel).
    ''' </summary>
    Private Enum eAppLevel As Short
        RENTADOR_EDV = 0
        RENTADOR_ORG = 1
    End Enum
#End Region

#Region "Felder"
    Private bIsLoading As Boolean = False
    Private bWagnisChanging As Boolean = False
    Private m_bIsGLCalculating As Boolean = False
    Private m_EMA As Boolean = False
    Private mbSELEKTASpezial1 As Boolean = False
    Private mbSELEKTASpezial2 As Boolean = False
    Private mbSELEKTASpezial3 As Boolean = False

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer
#End Region

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

' Data-entry form for commercial liability insurance applications, built from several panel
' controls. On Load, InitByLoad sets the caption and the GID flag and shows or hides the GID-only
' sections. It then reads the tariff parameters, binds the business-type list and creates the
' child panels. Change events from the coverage panel keep the other panels in step: they
' recalculate the premium, copy the chosen sum insured into the environmental and
' product-liability panels, and match the number of boat entries to the entered risk amount.
' Closing the form saves the prospect record if its minimum data is filled in.
Partial Public Class frmAntragHaft
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents on these panel fields lets the Handles clauses below bind to their events.
    ''' </summary>
    Friend WithEvents objVorversicherungenVorschaeden As ucVorversicherungenVorschaeden
    Friend WithEvents objUHVUSVVersicherungsumfang As ucPanelUmwelthaftpflicht
    Friend WithEvents objPanelDeckungserweiterungen As ucPanelDeckungserweiterungen
    Friend WithEvents objPanelProdukthaftpflicht As ucPanelProdukthaftpflicht
    Friend WithEvents objAllgemeineFragen As ucAllgemeineFragenHaft
    Friend WithEvents cmdShowProduktbeschreibung As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents objVertrieb As ucVertrieb
    Friend WithEvents mnuTarif As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents grpDruck As Tarifrechner.genGroupBox
    Friend WithEvents optDruckprozess As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents objAnlagenauswahl As Tarifrechner.ucHaftDokumente
    Friend WithEvents cmdEditAnschreiben As DevExpress.XtraBars.BarLargeButtonItem

#Region "Properties zum kontextsensitiven Hilfe-System"
    ''' <summary>
    ''' Set once in InitByLoad from ApplicationLevel, then read by Init_gid to show or hide the
    ''' GID-only sections.
    ''' </summary>
    Public Property IsGID As Boolean
#End Region

#Region "Member"
    'Für Výberung aller CALC Events.
    Private bIsLoading As Boolean
    'Relevante Anträge

    Private Property IsLoading As Boolean
        Get
            Return bIsLoading
        End Get
        Set(ByVal value As Boolean)
            bIsLoading = value
        End Set
    End Property
#End Region

#Region "Parameter"
    Public Property KonditionenStand As String
    Public Property Aufsichtsrat As String
    Public Property Vorstand1 As String
    Public Property Vorstand2 As String

    ''' <summary>
    ''' Becomes True only after LoadParameter has read all four tariff nodes.
    ''' </summary>
    Private Property ParameterLoaded As Boolean
#End Region


#Region "Change Handler - Neue Parameter nach Modify anzeigen"
    Private Sub LoadParameter()
        ' Each value is read from the tariff document under /Haupttarif, so this overwrites the
        ' date that InitByLoad puts into KonditionenStand.
        Me.KonditionenStand = ReadNode("/Haupttarif/Tarifstand_Haft")
        Aufsichtsrat = ReadNode("/Haupttarif/Fusszeile/Aufsichtsrat")
        Vorstand1 = ReadNode("/Haupttarif/Fusszeile/Vorstand1")
        Vorstand2 = ReadNode("/Haupttarif/Fusszeile/Vorstand2")
        ParameterLoaded = True
    End Sub
#End Region

#Region "Ereignisse"
    Private Sub frmGewerbeHaft_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The application's status bar is hidden while this form is active and shown again when
        ' the form loses focus.
        mdiApplication.objBarStatus.Visible = False
    End Sub
    Private Sub frmGewerbeHaft_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        mdiApplication.objBarStatus.Visible = True
    End Sub
    Private Sub frmGewerbeHaft_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The prospect is saved on close only if it meets its minimum-data rule, so an incomplete
        ' entry is not stored.
        If objInteressent.InteressentMindestdaten Then objInteressent.InteressentSpeichern()
    End Sub
#End Region

#Region "Initialisierung"
    Private Property FORM_CAPTION As String
    Private Property FormInitialized As Boolean

    Private Sub InitByLoad()
        'Konditionenstand als Tagesdatum vorgeben
        KonditionenStand = Today

        FORM_CAPTION = String.Format("Firmenkunden Haftpflichtversicherung", "")
        Call SetFormCaption()

        ' IsGID must be set before Init_gid runs, because Init_gid applies it to the visibility of
        ' several groups and pages.
        IsGID = (ApplicationLevel = 1)

        Call Init_gid()

        ' Init binds cmbHauptwagnis to the shared business-type table, and the next call resets
        ' that table's filter.
        Call Init()

        Call gHaftBetriebsarten.ResetFilter()

        'Nur hier geht's wenn man die Handle WithEvent-Syntax nützt.
        Call Me.objAllgemeineFragen.CreateControl()
        Call Me.objPanelProdukthaftpflicht.CreateControl()
        Call Me.objUHVUSVVersicherungsumfang.CreateControl()
        Call Me.objInteressent.CreateControl()
        Call Me.objPanelDeckungserweiterungen.CreateControl()
        Call Me.objHaftDeckungskonzept.CreateControl()
        Call Me.objVorversicherungenVorschaeden.CreateControl()
        Call Me.objVertrieb.CreateControl()

        ' objVertrieb.Init runs only after every panel has had CreateControl called on it.
        Call objVertrieb.Init()

        Me.FormInitialized = True
    End Sub

    Private Sub frmGewerbeHaft_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call InitByLoad()

    End Sub

    Private Sub InformationForAllFilesInDirector(ByVal sPath As String, Optional ByVal sSubDir As String = "")
        Try

            ' Dir with the Directory attribute returns both files and folders. sPath must end with
            ' a separator, because names are appended to it directly.
            Dim sName As String = Dir(sPath, FileAttribute.Directory)
            Dim sType As String
            Do Until sName = ""
                If (GetAttr(sPath & sName) And FileAttribute.Directory) <> FileAttribute.Directory Then
                    ' The type comes from the last three characters of the name. A name shorter
                    ' than three characters throws here and lands in the Catch.
                    Select Case sName.Substring(sName.Length - 3, 3)
                        Case "exe"
                            sType = "Anwendungsdatei"
                        Case "rtf"
                            sType = "Dokumentvorlage"
                        Case "pdf"
                            sType = "PDF-Anlage"
                        Case "png"
                            sType = "Logo-Datei"
                        Case "dll"
                            sType = "DLL-Datei"
                        Case "xml"
                            sType = "Tarifdatei"
                        Case "fig"
                            sType = "Konfigurationsdatei"
                        Case "gid", "gso", "vfs"
                            sType = "Anwendungsswitch"
                        Case Else
                            Debug.Print(sName.Substring(sName.Length - 3, 3))
                    End Select

                    Dim myFileVersionInfo As System.Diagnostics.FileVersionInfo
                    myFileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(sPath & sName)

                    ' Writes one semicolon-separated line per file: name, subfolder, file version,
                    ' timestamp, the fixed text ACTIVE and the type.
                    Debug.Print(String.Format("{0};{1};{2};{3};{4};{5}", sName, sSubDir, myFileVersionInfo.FileVersion, FileDateTime(sPath & sName), "ACTIVE", sType))
                End If

                ' Dir with no arguments continues the same enumeration. An empty result ends the
                ' loop.
                sName = Dir()
            Loop

        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try

    End Sub

    Public Sub Init()

        LoadParameter()

        ' Turns on the instalment surcharge for all three products and activates UHV and PHV
        ' before the lists and defaults are set up.
        oHaft.Ratenzuschlag = True
        oUHV.Ratenzuschlag = True
        oUHV.ProduktAktiv = True
        oPHV.Ratenzuschlag = True
        oPHV.ProduktAktiv = True

        ' LoadParameter runs outside this Try, so an error there is not turned into the message
        ' box below.
        Try

            Call AddBetriebsarten()

            Call objHaftVersicherungsumfang.SetDefault()

        Catch ex As Exception
            RentadorMsgBox("Fehler bei der Initiierung der Erfassungsmaske 'Gewerbe Haft'", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
    End Sub

    Public Sub Init_gid()
        ' The different-premium group, the USV clauses group and the extension and environmental
        ' pages are shown only for GID.
        objHaftVersicherungsumfang.grp03AbweichendeBeitragsermittlung.Visible = IsGID

        Call objHaftVersicherungsumfang.InitDropDownVSU(IsGID, oHaft.Tarif)

        objUHVUSVVersicherungsumfang.grpUSV05Klauseln.Visible = IsGID

        page03Deckungserw.PageVisible = IsGID
        page04Umwelt.PageVisible = IsGID

        objVorversicherungenVorschaeden.SetOptionsToGID = IsGID
    End Sub


    Private Sub AddBetriebsarten()
        Try

            With cmbHauptwagnis
                ' ValueMember and DisplayMember are both Wagnis, so the selected value equals the
                ' displayed text. AutoFilter searches column 0 as the user types.
                .Properties.DataSource = gHaftBetriebsarten.GetTabele
                .Properties.ValueMember = "Wagnis"
                .Properties.DisplayMember = "Wagnis"
                .Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
                .Properties.DropDownRows = 20
                .Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoFilter
                .Properties.AutoSearchColumnIndex = 0
            End With

        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Dropzone"
    Private Sub objHaftDeckungskonzept_BeitragCalculated() Handles objHaftDeckungskonzept.BeitragCalculated
        ' Recalculates the liability premium whenever the coverage-concept panel reports a new
        ' premium.
        Call CalcHaft()
    End Sub
    Private Sub objHaftVersicherungsumfang_FilialenChanged() Handles objHaftVersicherungsumfang.FilialenChanged
        ' True only when branches are checked and their count is above 0. For example, a checked
        ' box with 0 branches gives False.
        objAllgemeineFragen.HatFilialen = (objHaftVersicherungsumfang.chkMitversicherungFilialen.Checked And objHaftVersicherungsumfang.intAnzFilialen.DecimalValue > 0)
    End Sub

    Private Sub objHaftVersicherungsumfang_GrundversicherungssummeChanged() Handles objHaftVersicherungsumfang.GrundversicherungssummeChanged
        ' Copies the index rather than the text, so both combo boxes must list the sums in the
        ' same order.
        Me.objUHVUSVVersicherungsumfang.cmbVersicherungssumme.SelectedIndex = objHaftVersicherungsumfang.cmbVersicherungssumme.SelectedIndex

        ' Maps the chosen sum to the product-liability base sum, using the property and
        ' financial-loss figure. For example, "5.000.000 € für Personen-, 3.000.000 € ..." gives
        ' 3000000. Text that matches no case leaves the previous value.
        Select Case objHaftVersicherungsumfang.cmbVersicherungssumme.Text
            Case "2.000.000 € für Personen-, 1.000.000 € pauschal für Sach- und Vermögensschäden", _
                "5.000.000 € für Personen-, 1.000.000 € pauschal für Sach- und Vermögensschäden"
                objPanelProdukthaftpflicht.Grundversicherungssumme = 1000000

            Case "2.000.000 € pauschal für Personen-, Sach- und Vermögensschäden"
                objPanelProdukthaftpflicht.Grundversicherungssumme = 2000000

            Case "5.000.000 € für Personen-, 3.000.000 € pauschal für Sach- und Vermögensschäden", _
                "3.000.000 € pauschal für Personen-, Sach- und Vermögensschäden"
                objPanelProdukthaftpflicht.Grundversicherungssumme = 3000000

            Case "5.000.000 € für Personen-, 5.000.000 € pauschal für Sach- und Vermögensschäden", _
                "5.000.000 € pauschal für Personen-, Sach- und Vermögensschäden"
                objPanelProdukthaftpflicht.Grundversicherungssumme = 5000000
            Case "Abweichende Versicherungssummen"
                ' For custom sums, "keine" and "SV" take the property-damage amount, while "PS"
                ' and "PSV" take the personal-injury amount.
                Select Case objHaftVersicherungsumfang.cmbPauschal.Text
                    Case "keine", "SV"
                        objPanelProdukthaftpflicht.Grundversicherungssumme = objHaftVersicherungsumfang.curVSUSachschäden.DecimalValue
                    Case "PS", "PSV"
                        objPanelProdukthaftpflicht.Grundversicherungssumme = objHaftVersicherungsumfang.curVSUPersonenschäden.DecimalValue
                End Select
        End Select
    End Sub

    Private Sub objHaftVersicherungsumfang_VersicherungsumfangChanged() Handles objHaftVersicherungsumfang.VersicherungsumfangChanged
        Call CalcHaft()

        ' Boat entries are managed here only for boat rental or private boat risks.
        If oHaft.IstMotorbootVerleih Or _
           oHaft.IstSegelbootVerleih Or _
           oHaft.IstMotorbootPrivat Or _
           oHaft.IstSegelbootPrivat Then

            ' curRisikosumme1 is used as the number of boats. With 3 entries and a value of 5, two
            ' boats are added. With a value of 0, no entries are added or removed.
            While objAllgemeineFragen.AnzBoote < objHaftVersicherungsumfang.curRisikosumme1.DecimalValue And objHaftVersicherungsumfang.curRisikosumme1.DecimalValue > 0
                Call objAllgemeineFragen.AddBoot()
            End While

            While objAllgemeineFragen.AnzBoote > objHaftVersicherungsumfang.curRisikosumme1.DecimalValue And objHaftVersicherungsumfang.curRisikosumme1.DecimalValue > 0
                ' Removes the last entry each time, since the index passed is the current count.
                Call objAllgemeineFragen.DelBoot(objAllgemeineFragen.AnzBoote)
            End While

            ' cmdAddDetail Boot ausblenden
            objAllgemeineFragen.cmdAddDetailBoot.Visible = False

        End If

    End Sub
#End Region

End Class

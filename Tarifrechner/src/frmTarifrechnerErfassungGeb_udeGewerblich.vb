' Drives a DevExpress entry form for bundled commercial building insurance. The user first picks
' one of three models, and the form then reshapes its building, location and general-question
' panels to fit that model. The constructor builds the panels and registers the first insurance
' location in marrRisikoorte. Load, or an earlier public call to Init, sets IsGID, reads the
' tariff and footer parameters and applies date and option defaults, and ParameterLoaded keeps
' this from running twice. Each model button calls its ModellN setter, which stores the choice in
' m_iModell, reconfigures the first building panel in m_arrTarifierung(0).Gebäude(0) and the
' general-questions control, and then moves the user to the location tab.
Imports DevExpress.XtraLayout
Imports Tarifrechner.mdlCommonFunction
Imports Tarifrechner.mdlCalcGewerbe

Partial Public Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Upper bound 20 gives 21 tariff slots (0 to 20). The model setters only touch slot 0, and
    ''' CType there throws unless its Gebäude(0) entry is a LayoutControlItem.
    ''' </summary>
    Public m_arrTarifierung(20) As strcTarifierungGebaeude

    ''' <summary>
    ''' Upper bound 4 gives five location slots; Modell3 reads Pauschaldeklaration(0) of slot 0.
    ''' </summary>
    Public m_arrVersicherungsorte(4) As strcVersicherungsorte

#Region "Modelle"
    ''' <summary>
    ''' Returns the form to the state with no model chosen: m_iModell 0 makes all three ModellN
    ''' getters return False, and the model buttons reappear. Many of the fields that the model
    ''' setters lock, hide or preset on the first location, the first building panel and the general
    ''' questions are enabled, shown or cleared again.
    ''' </summary>
    Private Sub Modell0()

        With Me
            .m_iModell = 0
            .cmdModell1.Visible = True
            .cmdModell2.Visible = True
            .cmdModell3.Visible = True
            .lblModell1gewählt.Visible = False
            .lblModell2gewählt.Visible = False
            .lblModell3gewählt.Visible = False
            .cmdAddRisikoort.Visible = True

            .pg01Kalkulation.PageEnabled = False
            .objVersicherungsort1.objRisikoOrt.lblMV.Visible = True
            .objVersicherungsort1.objRisikoOrt.lblGL.Visible = True
            .objVersicherungsort1.objRisikoOrt.chkSparteGL.Visible = True
            .objVersicherungsort1.objRisikoOrt.chkSparteMV.Visible = True

            'Eigenschaften zurücksetzen
            .objVersicherungsort1.objGebaeude1.cmbHauptwagnis.Properties.NullText = "Bitte wählen Sie..."
            ' EditValue Nothing lets the NullText prompt set just above appear in the Hauptwagnis
            ' box, whereas the Gebäudetyp box gets the prompt text as its actual value.
            .objVersicherungsort1.objGebaeude1.cmbHauptwagnis.EditValue = Nothing
            .objVersicherungsort1.objGebaeude1.cmbGebaeudeTyp.EditValue = "Bitte wählen Sie..."

            .objVersicherungsort1.objGebaeude1.cmbHauptwagnis.Enabled = True
            .objVersicherungsort1.objGebaeude1.cmbGebaeudeTyp.Enabled = True
            .objVersicherungsort1.objGebaeude1.txtGebaeudeBaujahr.Enabled = True
            .objVersicherungsort1.objGebaeude1.cmdSuchen.Enabled = True
            ' The TypeOf test leaves the building panel untouched when the hosted control is
            ' something other than a panelGebäudeVersicherung.
            With CType(Me.m_arrTarifierung(0).Gebäude(0), LayoutControlItem)
                If TypeOf .Control Is panelGebäudeVersicherung Then
                    With CType(.Control, panelGebäudeVersicherung)
                        .grp06Selbstbehalt.Visible = True
                        .grp05BesGefahren.Visible = True
                        .grp05bBesGefahrenFeuer.Visible = True
                        .KannFeuerRohbau = False
                        .chkAnschlussdeckungMit.Checked = False
                        .chkAnschlussdeckungOhne.Checked = False
                        .chkAnschlussdeckungMit.Enabled = True
                        .chkAnschlussdeckungOhne.Enabled = True
                        .Modell = 0
                        ' SelectedIndex -1 clears the radio group, so no Bauträger option is
                        ' chosen.
                        .optBauträger.SelectedIndex = -1
                        .optBauträger.Enabled = True
                    End With
                End If
            End With
            .objAllgemeineFragen.optVertragsdauer.Properties.Items(0).Enabled = True
            .objAllgemeineFragen.optVertragsdauer.Properties.Items(1).Enabled = True
            ' Modell2 and Modell3 disable duration options 0 and 1 and select option 2, so both
            ' options are enabled again here before option 0 is selected.
            .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 0
            .objAllgemeineFragen.optZahlweise.Visible = True

            .objAllgemeineFragen.lblJährlich.Visible = False
            .objAllgemeineFragen.lblJährlich.Text = "Jährlich"

            .objAllgemeineFragen.Modell = 0
        End With
    End Sub
    ''' <summary>
    ''' The getter is True only while m_iModell is 1. The setter never reads Value, so assigning
    ''' False also switches the form to model 1.
    ''' </summary>
    Public Property Modell1() As Boolean
        Get
            Modell1 = m_iModell = 1
        End Get
        Set(ByVal Value As Boolean)

            With Me
                .m_iModell = 1
                .cmdModell1.Visible = False
                .cmdModell2.Visible = False
                .cmdModell3.Visible = False
                .lblModell1gewählt.Visible = True
                .hinweisRisiko.Text = "Bitte erfassen Sie mindestens einen und bis zu vier Versicherungsorte " & vbCrLf & _
                "und für jeden Versicherungsort mindestens ein und bis zu drei Gebäude."
                .grp00UberblickRisiken.Label = "Versicherte Risiken (Fertiggestellte Gebäude)"
                .pg01Kalkulation.PageEnabled = True

                ' Only the first building panel of tariff slot 0 is reconfigured and resized.
                With CType(Me.m_arrTarifierung(0).Gebäude(0), LayoutControlItem)
                    If TypeOf .Control Is panelGebäudeVersicherung Then
                        Dim objGebäudeVersicherung As panelGebäudeVersicherung = CType(.Control, panelGebäudeVersicherung)
                        objGebäudeVersicherung.Modell = Me.m_iModell

                        ' Setting MinSize and MaxSize equal to Size pins the layout item at 928
                        ' pixels wide and the panel's SollHoehe high, so the layout control
                        ' neither stretches nor shrinks it. SollHoehe is read after the panel's
                        ' Modell has been set.
                        .MinSize = New System.Drawing.Size(928, objGebäudeVersicherung.SollHoehe)
                        .MaxSize = New System.Drawing.Size(928, objGebäudeVersicherung.SollHoehe)
                        .Size = New System.Drawing.Size(928, objGebäudeVersicherung.SollHoehe)
                    End If
                End With
                ' The general-questions control gets the model number last, after all other
                ' changes in this setter.
                .objAllgemeineFragen.Modell = Me.m_iModell
            End With


        End Set
    End Property
    ''' <summary>
    ''' Model 2 is a single location with buildings under construction and follow-on cover. As with
    ''' Modell1, the setter ignores Value.
    ''' </summary>
    Public Property Modell2() As Boolean
        Get
            Modell2 = m_iModell = 2
        End Get
        Set(ByVal Value As Boolean)
            With Me
                .m_iModell = 2
                .cmdModell1.Visible = False
                .cmdModell2.Visible = False
                .cmdModell3.Visible = False
                .lblModell2gewählt.Visible = True
                .hinweisRisiko.Text = "Bitte erfassen Sie einen Versicherungsort " & vbCrLf & _
                "und für diesen ein und bis zu drei im Bau befindliche Gebäude."
                .grp00UberblickRisiken.Label = "Versicherte Risiken (Rohbau mit Anschlussdeckung)"


                With CType(Me.m_arrTarifierung(0).Gebäude(0), LayoutControlItem)
                    If TypeOf .Control Is panelGebäudeVersicherung Then
                        Dim objGebäudeVersicherung As panelGebäudeVersicherung = CType(.Control, panelGebäudeVersicherung)
                        With objGebäudeVersicherung
                            .KannFeuerRohbau = True
                            ' Model 2 always includes follow-on cover: Mit is forced on and Ohne
                            ' off, and both boxes are locked so the user cannot change them.
                            .chkAnschlussdeckungMit.Checked = True
                            .chkAnschlussdeckungOhne.Checked = False
                            .chkAnschlussdeckungMit.Enabled = False
                            .chkAnschlussdeckungOhne.Enabled = False
                            .Modell = Me.m_iModell

                            ' Bauträger is preset to option index 1 and locked.
                            .optBauträger.SelectedIndex = 1
                            .optBauträger.Enabled = False
                        End With

                        .MinSize = New System.Drawing.Size(928, objGebäudeVersicherung.SollHoehe)
                        .MaxSize = New System.Drawing.Size(928, objGebäudeVersicherung.SollHoehe)
                        .Size = New System.Drawing.Size(928, objGebäudeVersicherung.SollHoehe)
                    End If
                End With
                ' Hiding the add button keeps model 2 at the single location that its hint text
                ' asks for.
                .cmdAddRisikoort.Visible = False
                .pg01Kalkulation.PageEnabled = True
                With .objVersicherungsort1
                    .objGebaeude1.txtGebaeudeBaujahr.Enabled = False
                End With
                ' Contract duration is forced to option 2, options 0 and 1 are disabled, and the
                ' end date is locked.
                .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 2
                .objAllgemeineFragen.optVertragsdauer.Properties.Items(0).Enabled = False
                .objAllgemeineFragen.optVertragsdauer.Properties.Items(1).Enabled = False
                .objAllgemeineFragen.dtmVertragsende.Enabled = False

                .objAllgemeineFragen.Modell = Me.m_iModell
            End With

        End Set
    End Property

    ''' <summary>
    ''' Shows or hides the LW and ST calculation fields and their labels on one building panel. The
    ''' ABS and Abw fields appear only when bVisible and IsGID are both True, so Init must have set
    ''' IsGID beforehand for their visibility to be right.
    ''' </summary>
    Private Sub LWSTausblenden(ByRef oGebäude As panelGebäudeVersicherung, bVisible As Boolean)

        With oGebäude
            .chkCalc_LW.Visible = bVisible
            .chkCalc_ST.Visible = bVisible

            .bsCalc_GBS_LW.Visible = bVisible
            .unitCalc_GBS_LW.Visible = bVisible
            .bsCalc_GBS_ST.Visible = bVisible
            .unitCalc_GBS_ST.Visible = bVisible

            .bsCalc_ABS_LW.Visible = bVisible And IsGID
            .unitCalc_ABS_LW.Visible = bVisible And IsGID
            .bsCalc_ABS_ST.Visible = bVisible And IsGID
            .unitCalc_ABS_ST.Visible = bVisible And IsGID
            .perCalc_Abw_LW.Visible = bVisible And IsGID
            .unitCalc_Abw_LW.Visible = bVisible And IsGID
            .perCalc_Abw_ST.Visible = bVisible And IsGID
            .unitCalc_Abw_ST.Visible = bVisible And IsGID

            .GenLabel19.Visible = bVisible
            .GenLabel16.Visible = bVisible
            .perSN_LW.Visible = bVisible

            .GenLabel10.Visible = bVisible
            .perSN_ST.Visible = bVisible

            .GenLabel9.Visible = bVisible
            .perRZ_LW.Visible = bVisible
            .GenLabel21.Visible = bVisible
            .perRZ_ST.Visible = bVisible

            .GenLabel13.Visible = bVisible
            .curNB_LW.Visible = bVisible
            .GenLabelEUR2.Visible = bVisible
            .curNB_ST.Visible = bVisible
            .GenLabelEUR4.Visible = bVisible

            .curBB_LW.Visible = bVisible
            .GenLabelEUR1.Visible = bVisible
            .curBB_ST.Visible = bVisible
            .GenLabelEUR3.Visible = bVisible
        End With

    End Sub
    ''' <summary>
    ''' Model 3 covers buildings under construction without follow-on cover, with a one-time
    ''' payment. The setter ignores Value.
    ''' </summary>
    Public Property Modell3() As Boolean
        Get
            Modell3 = m_iModell = 3
        End Get
        Set(ByVal Value As Boolean)

            With Me
                .m_iModell = 3
                .cmdModell1.Visible = False
                .cmdModell2.Visible = False
                .cmdModell3.Visible = False
                .lblModell3gewählt.Visible = True
                .hinweisRisiko.Text = "Bitte erfassen Sie mindestens einen und bis zu vier Versicherungsorte " & vbCrLf & _
                "und für jeden Versicherungsort bis zu drei im Bau befindliche Gebäude."
                .grp00UberblickRisiken.Label = "Versicherte Risiken (Rohbau ohne Anschlussdeckung)"

                With CType(Me.m_arrTarifierung(0).Gebäude(0), LayoutControlItem)
                    If TypeOf .Control Is panelGebäudeVersicherung Then
                        Dim objGebäudeVersicherung As panelGebäudeVersicherung = CType(.Control, panelGebäudeVersicherung)
                        With objGebäudeVersicherung
                            .KannFeuerRohbau = True
                            .chkAnschlussdeckungMit.Checked = False
                            ' This mirrors model 2: Ohne is forced on and Mit off, both are
                            ' locked, but Bauträger stays free for the user to choose.
                            .chkAnschlussdeckungOhne.Checked = True
                            .chkAnschlussdeckungMit.Enabled = False
                            .chkAnschlussdeckungOhne.Enabled = False

                            .optBauträger.SelectedIndex = -1
                            .optBauträger.Enabled = True

                            .Modell = Me.m_iModell
                            ' IndexOf returns -1 when Zeitwert is absent, so Remove is only
                            ' attempted while the item is still in the list, for example when
                            ' Modell3 is set a second time.
                            If Not .cmbBetriebsunterbrechung.Properties.Items.IndexOf("Zeitwert") = -1 Then
                                .cmbBetriebsunterbrechung.Properties.Items.Remove("Zeitwert")
                            End If

                            .grp06Selbstbehalt.Visible = False
                            .grp05BesGefahren.Visible = False
                            .grp05bBesGefahrenFeuer.Visible = False
                            .lblCalc_GG_VSU3.Visible = False
                            .curCalc_GG_VSU3.Visible = False
                            .curCalc_GG_VSU3.Enabled = False
                            .sufCalc_GG_VSU3.Visible = False
                            .infoCalc_GG_VSU3.Visible = False

                            .lblAnfrage_LW.Visible = False
                            .lblAnfrage_ST.Visible = False
                            ' Passing False hides every LW and ST field, whatever the value of
                            ' IsGID.
                            LWSTausblenden(objGebäudeVersicherung, False)
                        End With
                        .MinSize = New System.Drawing.Size(928, objGebäudeVersicherung.SollHoehe)
                        .MaxSize = New System.Drawing.Size(928, objGebäudeVersicherung.SollHoehe)
                        .Size = New System.Drawing.Size(928, objGebäudeVersicherung.SollHoehe)
                    End If
                End With
                .pg01Kalkulation.PageEnabled = True
                With .objVersicherungsort1
                    ' Model 3 hides the rent loss and glass line choices on the first location and
                    ' locks its building type, main risk, build year and search.
                    .objRisikoOrt.lblMV.Visible = False
                    .objRisikoOrt.lblGL.Visible = False
                    .objRisikoOrt.chkSparteGL.Visible = False
                    .objRisikoOrt.chkSparteMV.Visible = False

                    .objGebaeude1.cmbHauptwagnis.Enabled = False
                    .objGebaeude1.cmbGebaeudeTyp.Enabled = False
                    .objGebaeude1.txtGebaeudeBaujahr.Enabled = False
                    .objGebaeude1.cmdSuchen.Enabled = False
                End With

                ' The payment frequency options are replaced by the label, which now reads
                ' Einmalig.
                .objAllgemeineFragen.optZahlweise.Visible = False
                .objAllgemeineFragen.lblJährlich.Visible = True
                .objAllgemeineFragen.lblJährlich.Text = "Einmalig"
                .objAllgemeineFragen.optVertragsdauer.SelectedIndex = 2
                .objAllgemeineFragen.optVertragsdauer.Properties.Items(0).Enabled = False
                .objAllgemeineFragen.optVertragsdauer.Properties.Items(1).Enabled = False
                .objAllgemeineFragen.dtmVertragsende.Enabled = False
                'Pauschaldeklaration auf Bronzerahmen runter setzen
                Try
                    ' Any exception in this block, such as a missing or differently typed item in
                    ' slot 0, is caught and ignored, so the final Modell assignment on
                    ' objAllgemeineFragen still runs.
                    With CType(Me.m_arrVersicherungsorte(0).Pauschaldeklaration(0), LayoutControlItem)
                        If TypeOf .Control Is panelGebäudePauschaldeklaration Then
                            Dim objPauschaldeklaration As panelGebäudePauschaldeklaration = CType(.Control, panelGebäudePauschaldeklaration)
                            With objPauschaldeklaration
                                .grp04ZusGefahren.Visible = False
                                .grp07BesEinschlüsse.Visible = False
                                .tabPD.TabPages(1).PageVisible = False
                                .tabPD.TabPages(2).PageVisible = False
                                ' With tabs 1 and 2 hidden, the tab control moves to the top and
                                ' the three buttons sit 3 pixels below its bottom edge.
                                .tabPD.Top = 0
                                .cmdPDReset1.Top = .tabPD.Height + 3
                                .cmdPDAdd1.Top = .tabPD.Height + 3
                                .cmdPDDel1.Top = .tabPD.Height + 3
                            End With
                        End If
                    End With
                Catch ex As Exception

                End Try

                .objAllgemeineFragen.Modell = Me.m_iModell
            End With
        End Set
    End Property

    ''' <summary>
    ''' Each model button applies its model, opens tab page 1 and focuses the first location's
    ''' container before its postal code box, so input starts at the PLZ field.
    ''' </summary>
    Private Sub cmdModell1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModell1.Click
        Me.Modell1 = True
        With Me
            .tabControlHaft.SelectedTabPageIndex = 1
            .objVersicherungsort1.Focus()
            .objVersicherungsort1.objRisikoOrt.txtRisikoPLZ.Focus()
        End With
    End Sub
    Private Sub cmdModell2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModell2.Click
        Me.Modell2 = True
        With Me
            .tabControlHaft.SelectedTabPageIndex = 1
            .objVersicherungsort1.Focus()
            .objVersicherungsort1.objRisikoOrt.txtRisikoPLZ.Focus()
        End With
    End Sub

    Private Sub cmdModell3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModell3.Click
        Me.Modell3 = True
        With Me
            .tabControlHaft.SelectedTabPageIndex = 1
            .objVersicherungsort1.Focus()
            .objVersicherungsort1.objRisikoOrt.txtRisikoPLZ.Focus()
        End With
    End Sub
#End Region
    ''' <summary>
    ''' InitializeComponent must come first because the Init calls work on designer-created controls
    ''' such as objVersicherungsort1. The location setup in InitRisiko runs after the building and
    ''' Pauschaldeklaration setups.
    ''' </summary>
    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        InitGebäudeVersicherung()
        InitVersicherungsortePauschaldeklaration()
        InitRisiko()
        InitToolTipTexte()
        AddHandler chkTerror.CheckedChanged, AddressOf chkTerror_CheckedChanged

    End Sub
    ''' <summary>
    ''' Stays False until LoadParameter completes. Load calls Init only while it is False, so an
    ''' earlier public Init call keeps Load from reading the parameters and resetting defaults
    ''' again.
    ''' </summary>
    Private Property ParameterLoaded As Boolean

#Region "Parameter und Defaults"
    Public Property KonditionenStand() As String
    Public Property Aufsichtsrat() As String
    Public Property Vorstand1() As String
    Public Property Vorstand2() As String

    ''' <summary>
    ''' Reads the tariff version and the three footer entries through ReadNode. ParameterLoaded is
    ''' set only after all four reads have returned.
    ''' </summary>
    Private Sub LoadParameter()



        ' Parameter
        KonditionenStand = ReadNode("/Haupttarif/Tarifstand_Gebaeude")

        Aufsichtsrat = ReadNode("/Haupttarif/Fusszeile/Aufsichtsrat")
        Vorstand1 = ReadNode("/Haupttarif/Fusszeile/Vorstand1")
        Vorstand2 = ReadNode("/Haupttarif/Fusszeile/Vorstand2")
        ParameterLoaded = True
    End Sub


#End Region
#Region "Formulare initialisieren"


    ''' <summary>
    ''' Sets the defaults: first print process, a contract from today to the same day one year
    ''' later, and the first duration and payment options. Init calls it after LoadParameter.
    ''' </summary>
    Private Sub SetDefault()

        ''Druckprozess
        Me.optDruckprozess.SelectedIndex = 0

        Me.objAllgemeineFragen.dtmVertragsbeginn.EditValue = Today
        Me.objAllgemeineFragen.dtmVertragsende.EditValue = Today.AddYears(1)
        Me.objAllgemeineFragen.optVertragsdauer.SelectedIndex = 0
        Me.objAllgemeineFragen.optZahlweise.SelectedIndex = 0

    End Sub
    ''' <summary>
    ''' Public so that a caller can initialise the form before it is shown. IsGID is recomputed from
    ''' ApplicationLevel on each call and passed to the prior-insurance tab. Only SetDefault is
    ''' guarded: its failure shows a critical message box instead of propagating, while errors from
    ''' LoadParameter are not caught here.
    ''' </summary>
    Public Sub Init()

        'IsGID aktualisieren
        IsGID = (ApplicationLevel = ApplicationLevels.RentadorID)
        'IsGID, wie der Vorversicherungstab
        objVorversicherungenVorschaeden.SetOptionsToGID = IsGID

        'Tab Kalkulation ggf. ausblenden
        If Not IsGID Then
            ' Tab page index 5 of the calculation tabs is hidden outside the IsGID level.
            objTabKalkulation.TabPages(5).PageVisible = False
        End If

        'Parameter einlesen
        LoadParameter()

        'Defaulteinstellung initialisieren
        Try
            SetDefault()
        Catch ex As Exception
            RentadorMsgBox("Fehler bei der Initiierung der Erfassungsmaske 'Gebäude'", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try

    End Sub

    Private Sub frmGewerbeGebäude_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' String.Format inserts the space after the comma, giving "Gebündelte Gebäudeversicherung,
        ' Mietverlust, Glas". FORM_CAPTION must be set before SetFormCaption runs.
        FORM_CAPTION = String.Format("Gebündelte Gebäudeversicherung,{0}Mietverlust, Glas", " ")


        'Setzen des Formularcaptions
        SetFormCaption()

        If Not ParameterLoaded Then Init()

        ' Runs on every Load of this form instance, after Init.
        Me.objVersicherungsort1.objGebaeude1.AddBetriebsarten()

    End Sub
#End Region

#Region "Risikoorte"
    ''' <summary>
    ''' Starts at 1 for objVersicherungsort1; InitRisiko sets it to 1 again.
    ''' </summary>
    Public Property AnzRisikoorte() As Short = 1


    ''' <summary>
    ''' Registers the designer-placed location control as the first risk location. It hooks the
    ''' control's DoDelete event and grows marrRisikoorte with ReDim Preserve to upper bound 1
    ''' (indices 0 and 1), keeping existing entries. It stores the control at index 0 with
    ''' ObjektIndex 0, sets up one building and one Pauschaldeklaration, marks tariff slot 0 as
    ''' RisikoGG, and then deactivates risks and panel visibility for indices 0, 0.
    ''' </summary>
    Private Sub InitRisiko()
        AddHandler objVersicherungsort1.DoDelete, AddressOf HandlerDoDelete
        AnzRisikoorte = 1
        ReDim Preserve marrRisikoorte(AnzRisikoorte)

        marrRisikoorte(0).Risiko = objVersicherungsort1
        marrRisikoorte(0).Risiko.ObjektIndex = 0

        GebäudeEinrichten(1, 1)
        VersicherungsortPDEinrichten(1)
        Me.m_arrTarifierung(0).RisikoGG = True

        DeActivateRisiken()
        DeAktivierePanelVisibility(0, 0)
    End Sub


    Private Sub objVersicherungsort1_AuswahlChanged(ByVal sender As Tarifrechner.ucRisikoOrtMitGebaeude, ByVal oGebäude As Tarifrechner.ucDetailRisikoGebaeude) Handles objVersicherungsort1.AuswahlChanged

    End Sub
#End Region

    ''' <summary>
    ''' Heading group whose Label each model setter changes to name the insured risk type.
    ''' </summary>
    Friend WithEvents grp00UberblickRisiken As Tarifrechner.genGroupBox

    ''' <summary>
    ''' Each ModellN setter hides all three model buttons and shows its own lblModellNgewählt label;
    ''' Modell0 shows the buttons again.
    ''' </summary>
    Friend WithEvents cmdModell3 As genCommandPrioA
    Friend WithEvents cmdModell2 As genCommandPrioA
    Friend WithEvents cmdModell1 As genCommandPrioA
    Friend WithEvents lblModell3gewählt As genLabel
    Friend WithEvents lblModell2gewählt As genLabel
    Friend WithEvents lblModell1gewählt As genLabel
    Friend WithEvents GenLabel9 As Tarifrechner.genLabel



    ''' <summary>
    ''' The D suffix makes 0.12 a Decimal literal, so the value is exact rather than a Double
    ''' approximation.
    ''' </summary>
    Dim BS_TERROR As Decimal = 0.12D

End Class

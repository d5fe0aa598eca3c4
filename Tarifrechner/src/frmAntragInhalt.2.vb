' Holds the form's state and derived flags for the contents application: simple properties carry
' values, while a few setters push changes into the embedded sparte and questionnaire controls. SK
' and EMA are the triggers: after storing the new value, each setter calls AktiviereFrageboegen.
' That method reads the Tarifierung objects of objSparteGewerbe to decide which questionnaire tab
' pages are enabled. LoadParameter fills header and footer values from the tariff parameter tree,
' and AddBetriebsarten binds the main-risk lookup. Two handlers uncheck the calculation checkboxes
' whenever they become disabled or hidden.
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports Tarifrechner.Sparten
Imports DevExpress.XtraRichEdit
Imports Tarifrechner.TarifrechnerDLL.Kalkulation.Sparte


Partial Public Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GenLabelEUR137 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR138 As genLabelEUR
    Friend WithEvents GenLabelEUR139 As genLabelEUR
    Friend WithEvents GenLabelEUR140 As genLabelEUR
    Friend WithEvents GenLabelEUR141 As genLabelEUR
    Friend WithEvents GenLabelEUR132 As genLabelEUR
    Friend WithEvents GenLabelEUR133 As genLabelEUR
    Friend WithEvents GenLabelEUR134 As genLabelEUR
    Friend WithEvents GenLabelEUR135 As genLabelEUR
    Friend WithEvents GenLabelEUR136 As genLabelEUR
    Friend WithEvents GenLabelEUR127 As genLabelEUR
    Friend WithEvents GenLabelEUR128 As genLabelEUR
    Friend WithEvents GenLabelEUR129 As genLabelEUR
    Friend WithEvents GenLabelEUR130 As genLabelEUR
    Friend WithEvents GenLabelEUR131 As genLabelEUR
    Friend WithEvents GenLabelEUR122 As genLabelEUR
    Friend WithEvents GenLabelEUR123 As genLabelEUR
    Friend WithEvents GenLabelEUR124 As genLabelEUR
    Friend WithEvents GenLabelEUR125 As genLabelEUR
    Friend WithEvents GenLabelEUR126 As genLabelEUR
    Friend WithEvents GenLabelEUR117 As genLabelEUR
    Friend WithEvents GenLabelEUR118 As genLabelEUR
    Friend WithEvents GenLabelEUR119 As genLabelEUR
    Friend WithEvents GenLabelEUR120 As genLabelEUR
    Friend WithEvents GenLabelEUR121 As genLabelEUR
    Friend WithEvents objAnlagenauswahl As ucGewerbeDokumente
    Friend WithEvents grpDruck As genGroupBox
    Friend WithEvents optDruckprozess As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtBANR As genTextEdit
    Friend WithEvents lblBANR As genLabel
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents objBeitragsberechnung As Tarifrechner.panelBeitragstableau

    ''' <summary>
    ''' True only when ApplicationLevel equals eApplicationLevel.GID.
    ''' </summary>
    Public ReadOnly Property IsGID As Boolean
        Get
            Return ApplicationLevel = eApplicationLevel.GID
        End Get
    End Property
#Region "Property"
    Private Property VORGANG_FILE_NAME As String
    Private Property FORM_CAPTION As String

    Public Property Vorgang As String
    Public Property Title As String
    Public Property FileName As String
    Public Property Vertragsmindestbeitrag As Boolean
    Public Property Aufsichtsrat As String
    Public Property Vorstand1 As String
    Public Property Vorstand2 As String

    Public Property DokumentType As String
    ''' <summary>
    ''' The three SELEKTASpezial setters keep at most one flag set. Setting one to True clears the
    ''' other two, because X And Not True is False. Setting one to False leaves the others
    ''' unchanged. Example: Gastro is True and Lebensmittel is set True, so mbSELEKTASpezial1
    ''' becomes True And Not True, which is False.
    ''' </summary>
    Public Property SELEKTASpezialGastro() As Boolean
        Get
            Return mbSELEKTASpezial1
        End Get
        Set(ByVal value As Boolean)
            mbSELEKTASpezial1 = value
            mbSELEKTASpezial2 = mbSELEKTASpezial2 And Not value
            mbSELEKTASpezial3 = mbSELEKTASpezial3 And Not value
        End Set
    End Property

    Public Property SELEKTASpezialLebensmittel() As Boolean
        Get
            Return mbSELEKTASpezial2
        End Get
        Set(ByVal value As Boolean)
            mbSELEKTASpezial2 = value
            mbSELEKTASpezial1 = mbSELEKTASpezial1 And Not value
            mbSELEKTASpezial3 = mbSELEKTASpezial3 And Not value
        End Set
    End Property

    Public Property SELEKTASpezialBuero() As Boolean
        Get
            Return mbSELEKTASpezial3
        End Get
        Set(ByVal value As Boolean)
            mbSELEKTASpezial3 = value
            mbSELEKTASpezial2 = mbSELEKTASpezial2 And Not value
            mbSELEKTASpezial1 = mbSELEKTASpezial1 And Not value
        End Set
    End Property

    ''' <summary>
    ''' True if any of the three mutually exclusive variants is selected.
    ''' </summary>
    Public ReadOnly Property SELEKTASpezial() As Boolean
        Get
            Return SELEKTASpezialGastro Or SELEKTASpezialLebensmittel Or SELEKTASpezialBuero
        End Get
    End Property

    Public Property AH1156 As Boolean
    Public Property AH1206 As Boolean
    Public Property AH1256 As Boolean
    Public Property AH1756 As Boolean  ' Einkommensverlust durch gestohlene Arzneimittel
    Public Property AH1806 As Boolean ' Klimaklausel
    Public Property AH1856 As Boolean
    Public Property AH1706 As Boolean

    Public Property VDS2008 As Boolean
    Public Property VDS2038 As Boolean
    Public Property VDS2046 As Boolean
    Public Property VDS2047 As Boolean
    Public Property VDS2056 As Boolean
    Public Property VDS2079 As Boolean

    Public Property Annahmehinweis As String
    Public Property SicherungsanforderungED As String

    Public Property IsGaststaette As Boolean
    ''' <summary>
    ''' Stores the flag and copies it to objSparteGewerbe and objGewerbeFragebogenED. It then
    ''' re-evaluates the questionnaire pages, so the tabs are recomputed after every assignment.
    ''' </summary>
    Private Property EMA As Boolean
        Get
            Return m_EMA
        End Get
        Set(ByVal value As Boolean)
            m_EMA = value
            objSparteGewerbe.EMA = m_EMA
            objGewerbeFragebogenED.EMA = m_EMA
            AktiviereFrageboegen()
        End Set
    End Property

    Public Property SB As String

    Public Property VSUbegrenztAuf10Mio As Boolean


    ''' <summary>
    ''' Read from the FE tariff object on every access, with no caching, so it always reflects the
    ''' current calculation state.
    ''' </summary>
    Public ReadOnly Property FragebogenErforderlich_FE() As Boolean
        Get
            Return objSparteGewerbe.TarifierungFE.FragebogenErforderlich
        End Get
    End Property


    Public ReadOnly Property FragebogenErforderlich_ED() As Boolean
        Get
            Return objSparteGewerbe.TarifierungED.FragebogenErforderlich
        End Get
    End Property
    ''' <summary>
    ''' Needs all three conditions: the ST product is active, Elementar is selected, and the general
    ''' questions report that the Elementar questionnaire is needed.
    ''' </summary>
    Public ReadOnly Property FragebogenErforderlich_Elementar() As Boolean
        Get
            Return objSparteGewerbe.TarifierungST.ProduktAktiv And _
                    objSparteGewerbe.TarifierungST.Elementar And _
                    objAllgemeineFragen.ElementarFBnotwendig
        End Get
    End Property

    ''' <summary>
    ''' Combines only FE, Elementar and ED. The Gaststätten case is reported separately by
    ''' FragebogenErforderlich_Gaststaetten.
    ''' </summary>
    Public ReadOnly Property FragebogenNotwendig() As Boolean
        Get
            Return FragebogenErforderlich_FE Or FragebogenErforderlich_Elementar Or FragebogenErforderlich_ED
        End Get
    End Property

    ''' <summary>
    ''' Depends on the FE product being active. AktiviereFrageboegen instead uses chkCalc_GG.Checked
    ''' to enable the Gaststätten page.
    ''' </summary>
    Public ReadOnly Property FragebogenErforderlich_Gaststaetten() As Boolean
        Get
            Return IsGaststaette And objSparteGewerbe.TarifierungFE.ProduktAktiv
        End Get
    End Property

    ''' <summary>
    ''' Enables each questionnaire page from its own flag. The parent pgFrageboegen is enabled when
    ''' at least one of the four conditions holds. Called from the SK and EMA setters after their
    ''' new values are stored.
    ''' </summary>
    Private Sub AktiviereFrageboegen()
        pgFragenA.PageEnabled = FragebogenErforderlich_FE
        pgFragenB.PageEnabled = FragebogenErforderlich_ED
        pgFragenC.PageEnabled = FragebogenErforderlich_Elementar
        pgFragenGaststaetten.PageEnabled = IsGaststaette And chkCalc_GG.Checked

        pgFrageboegen.PageEnabled = FragebogenErforderlich_FE Or FragebogenErforderlich_ED Or FragebogenErforderlich_Elementar Or (IsGaststaette And chkCalc_GG.Checked)

        objAllgemeineFragen.HinweisED = FragebogenErforderlich_ED
        ' Minimum securities are allowed only with solid construction and no ED questionnaire. In
        ' addition, SK must be 1, or SK must be 2 with a VSU of at most 250000. Example: SK 2 with
        ' VSU 250000 passes, SK 2 with VSU 300000 fails, and SK 3 always fails. And and Or do not
        ' short-circuit, so every operand is evaluated, including VSU.
        objAllgemeineFragen.MindestsicherungenMöglich = _
                    objAllgemeineFragen.FesteBauweise And
                    (SK = 1 Or (SK = 2 And VSU <= 250000)) And _
                    Not FragebogenErforderlich_ED
    End Sub

    ''' <summary>
    ''' The loading state is mirrored into the Gewerbe and Glas sparte controls, so they see the
    ''' same value as the form.
    ''' </summary>
    Private Property IsLoading As Boolean
        Get
            Return bIsLoading
        End Get
        Set(ByVal value As Boolean)
            bIsLoading = value

            objSparteGewerbe.IsLoading = value
            objSparteGlas.IsLoading = value
        End Set
    End Property


    Public Property KonditionenStand As String
    ''' <summary>
    ''' Backed by the field msTarif rather than an auto-property.
    ''' </summary>
    Public Property BetriebsartTarif As String
        Get
            Return msTarif
        End Get
        Set(ByVal value As String)
            msTarif = value
        End Set
    End Property

    ''' <summary>
    ''' Read from the general questions control on each access; it is never stored on the form.
    ''' </summary>
    Public ReadOnly Property Zahlungsweise As Short
        Get
            Return objAllgemeineFragen.AnzahlZahlungen
        End Get
    End Property

    Private Property RISIKO_HP_MOEGLICH As Boolean

    ''' <summary>
    ''' m_SK is assigned before AktiviereFrageboegen runs because that method reads SK for the
    ''' minimum-security rule. The ED questionnaire receives the value through the SK getter, which
    ''' returns the same m_SK.
    ''' </summary>
    Public Property SK As Short
        Get
            Return m_SK
        End Get
        Set(ByVal value As Short)
            m_SK = value
            objSparteGewerbe.SK = m_SK
            objGewerbeFragebogenED.Sicherungsklasse = SK
            AktiviereFrageboegen()
        End Set
    End Property



    ''' <summary>
    ''' Delegates to the VSU object of objSparteGewerbe, so the value changes whenever that control
    ''' recalculates.
    ''' </summary>
    Public ReadOnly Property VSU As Decimal
        Get
            Return objSparteGewerbe.VSU.VSU
        End Get
    End Property

    Private Property ParameterLoaded As Boolean

    ''' <summary>
    ''' Each value comes from ReadNode with a path in the parameter tree. The tariff version is also
    ''' shown in the status bar. ParameterLoaded is set only after all reads have run.
    ''' </summary>
    Private Sub LoadParameter()
        ' Gilt für alle Vorgänge GEWERBE und FACHMED
        KonditionenStand = ReadNode("/Haupttarif/Tarifstand")
        statusBarItem2.Caption = KonditionenStand

        Aufsichtsrat = ReadNode("/Haupttarif/Fusszeile/Aufsichtsrat")
        Vorstand1 = ReadNode("/Haupttarif/Fusszeile/Vorstand1")
        Vorstand2 = ReadNode("/Haupttarif/Fusszeile/Vorstand2")



        ParameterLoaded = True
    End Sub

    ''' <summary>
    ''' Binds the main-risk lookup to the table of business types. The Betriebsart column serves as
    ''' both key and display text, and auto-filter searches the first column. Any exception is
    ''' caught and ignored, which leaves the editor only as far configured as it got.
    ''' </summary>
    Private Sub AddBetriebsarten()
        Try
            cmbHauptwagnis.Properties.DataSource = gInhaltBetriebsarten.GetTabele
            cmbHauptwagnis.Properties.ValueMember = "Betriebsart"
            cmbHauptwagnis.Properties.DisplayMember = "Betriebsart"
            cmbHauptwagnis.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
            cmbHauptwagnis.Properties.DropDownRows = 20
            cmbHauptwagnis.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoFilter
            cmbHauptwagnis.Properties.AutoSearchColumnIndex = 0
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Returns 0 for anything that IsNumeric rejects. Returns 0 as well when CDec throws, for
    ''' example on a number outside the Decimal range.
    ''' </summary>
    Private Shared Function MyDec(ByVal o As Object) As Decimal
        Try
            If IsNumeric(o) Then
                Return CDec(o)
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Unchecking on disable stops a calculation option from staying selected while the user cannot
    ''' change it. Re-enabling the checkbox does not restore the previous check.
    ''' </summary>
    Private Sub deselectByDisable(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_BHV.EnabledChanged, chkCalc_TV.EnabledChanged, chkCalc_TR.EnabledChanged, chkCalc_GG.EnabledChanged, chkCalc_GL.EnabledChanged
        Dim checkBox As DevExpress.XtraEditors.CheckEdit = DirectCast(sender, DevExpress.XtraEditors.CheckEdit)
        If checkBox.Enabled = False Then
            checkBox.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule for visibility. Control.Visible also reports False while a parent container is
    ''' hidden, so hiding an enclosing page can uncheck these boxes too.
    ''' </summary>
    Private Sub deselectByUnvisible(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCalc_BHV.VisibleChanged, chkCalc_TV.VisibleChanged, chkCalc_TR.VisibleChanged, chkCalc_GG.VisibleChanged, chkCalc_GL.VisibleChanged
        Dim checkBox As DevExpress.XtraEditors.CheckEdit = DirectCast(sender, DevExpress.XtraEditors.CheckEdit)
        If checkBox.Visible = False Then
            checkBox.Checked = False
        End If
    End Sub


End Class

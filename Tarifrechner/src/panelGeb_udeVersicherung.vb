' Holds the input state of a building insurance panel and keeps three tariff calculators, for the
' FE, LW and ST risks, in step with it. Setters for shared inputs such as GebäudeOffen,
' GebäudeAlterÜber20Jahre and Ratenzuschlag write the same value to all three calculators and then
' call DoCalc. Inputs that change base rates (Baujahr, BANR, Vertragsbeginn) first call
' ReloadTarifBS. ReloadTarifBS looks up each risk's base rate in gTarifwerk and assigns it through
' BS_FE, BS_LW or BS_ST, whose setters recalculate that single risk. Modell switches the
' sum-insured labels, and the locked-risk flags toggle checkboxes and request labels.
Option Explicit On

Imports DevExpress.XtraEditors

Partial Public Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents optCalcGefahren_Zuschlag1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GenLabel31 As Tarifrechner.genLabel
    Friend WithEvents perCalc_Zuschlag5_LW As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabel30 As Tarifrechner.genLabel
    Friend WithEvents perCalc_Zuschlag5_FE As Tarifrechner.genNumericEdit

    ''' <summary>
    ''' Of these events, ReloadTarifBS raises FeuergefaehrlicherBetrieb and passes the panel itself
    ''' as sender.
    ''' </summary>
    Public Event Calculated As CalculatedEventHandler
    Public Event Calculated_FE As Calculated_FEEventHandler
    Public Event Calculated_LW As Calculated_LWEventHandler
    Public Event Calculated_ST As Calculated_STEventHandler

    Public Event ZusGefahrenChanged As ZusGefahrenChangedEventHandler
    Public Event RisikenChanged As RisikenChangedEventHandler
    Public Event VSUChanged As VSUChangedEventHandler
    Public Event FertigstellungsdatumChanged As FertigstellungsdatumChangedEventHandler

    Public Event FeuergefaehrlicherBetrieb As FeuergefaehrlicherBetriebEventHandler

    Public Event ZuschlagssatzFeuergefBetriebeChanged As ZuschlagssatzFeuergefBetriebeChangedEventHandler

    Public Event SyncroRisiken As SyncroRisikenEventHandler

    Public Event GebäudeOffenChanged As GebäudeOffenChangedEventHandler
    Public Event GebäudePhotovoltaikChanged As GebäudePhotovoltaikChangedEventHandler

    Public Event BetriebÜber50Prozent As BetriebÜber50ProzentEventHandler

    Public Property IndexImArray As Short
    Public Property GebäudeAlterÜber60Jahre As Boolean
    Public Property GebäudeAlterÜber50Jahre As Boolean

    ''' <summary>
    ''' Reads from TarifierungFE but writes to all three calculators, so the three stay equal as
    ''' long as they are only changed here. DoCalc runs only when the FE value actually differs.
    ''' </summary>
    Public Property GebäudeOffen As Short
        Get
            Return TarifierungFE.GebäudeOffen
        End Get
        Set(ByVal Value As Short)
            If Not TarifierungFE.GebäudeOffen = Value Then
                TarifierungFE.GebäudeOffen = Value
                TarifierungST.GebäudeOffen = Value
                TarifierungLW.GebäudeOffen = Value
                DoCalc()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same fan-out as GebäudeOffen, except that the stored value is read back from TarifierungST.
    ''' </summary>
    Public Property GebäudeAlterÜber20Jahre As Boolean
        Get
            Return TarifierungST.GebäudeAlterÜber20Jahre
        End Get
        Set(ByVal Value As Boolean)
            If Not TarifierungST.GebäudeAlterÜber20Jahre = Value Then
                TarifierungST.GebäudeAlterÜber20Jahre = Value
                TarifierungFE.GebäudeAlterÜber20Jahre = Value
                TarifierungLW.GebäudeAlterÜber20Jahre = Value
                DoCalc()
            End If
        End Set
    End Property

    Private m_iBaujahr As Short
    ''' <summary>
    ''' Changing the year reloads base rates before recalculating, because the LW lookup in
    ''' ReloadTarifBS uses Gebäudealter, which is derived from this value.
    ''' </summary>
    Public Property Baujahr() As Short
        Get
            Return m_iBaujahr
        End Get
        Set(ByVal value As Short)
            If Not value = m_iBaujahr Then
                m_iBaujahr = value
                ReloadTarifBS()
                DoCalc()
            End If
        End Set
    End Property

    Public ReadOnly Property Gebäudealter As String
        Get
            ' Age is the current calendar year minus Baujahr, ignoring the month. A Baujahr in the
            ' future gives a negative age, which falls into the first band, and a Baujahr of 0
            ' gives an age above 30.
            Dim iAlter As Short = CShort(Year(Today) - Baujahr)

            ' Bands include their upper end: an age of 10 gives "6-10 Jahre" and 11 gives "11-15
            ' Jahre". Any age above 30 ends in "Ab 31 Jahre".
            If iAlter <= 5 Then
                Return "Bis 5 Jahre"
            ElseIf iAlter > 5 And iAlter <= 10 Then
                Return "6-10 Jahre"
            ElseIf iAlter > 10 And iAlter <= 15 Then
                Return "11-15 Jahre"
            ElseIf iAlter > 15 And iAlter <= 20 Then
                Return "16-20 Jahre"
            ElseIf iAlter > 20 And iAlter <= 25 Then
                Return "21-25 Jahre"
            ElseIf iAlter > 25 And iAlter <= 30 Then
                Return "26-30 Jahre"
            ElseIf iAlter <= 30 Then
                Return "Ab 31 Jahre"
            Else
                Return "Ab 31 Jahre"
            End If
        End Get
    End Property

    Private m_bGebäudeZuVersichern As Boolean
    ''' <summary>
    ''' The setter recalculates on every assignment, even when the value is unchanged.
    ''' </summary>
    Public Property GebäudeZuVersichern() As Boolean
        Get
            Return m_bGebäudeZuVersichern
        End Get
        Set(ByVal value As Boolean)
            m_bGebäudeZuVersichern = value
            DoCalc()
        End Set
    End Property

    ''' <summary>
    ''' Unlike GebäudeOffen, the value is pushed to all three calculators and DoCalc runs on each
    ''' assignment without a change check.
    ''' </summary>
    Public Property Ratenzuschlag As Boolean
        Get
            Return TarifierungFE.Ratenzuschlag
        End Get
        Set(ByVal Value As Boolean)
            TarifierungFE.Ratenzuschlag = Value
            TarifierungLW.Ratenzuschlag = Value
            TarifierungST.Ratenzuschlag = Value
            DoCalc()
        End Set
    End Property

    Private m_sBetriebsart As String
    ''' <summary>
    ''' Plain storage: setting it triggers neither a rate reload nor a recalculation.
    ''' </summary>
    Public Property Betriebsart() As String
        Get
            Return m_sBetriebsart
        End Get
        Set(ByVal value As String)
            m_sBetriebsart = value
        End Set
    End Property

    ''' <summary>
    ''' Only the values 1, 2 and 3 change the UI. 1 labels the amount as the sum insured and hides
    ''' the info control; 2 and 3 relabel it as total construction cost and show the control. Any
    ''' other value is stored without touching the controls. Modell 3 also makes ReloadTarifBS skip
    ''' the FE rate and hides the LW and ST request labels.
    ''' </summary>
    Public Property Modell() As Short
        Get
            Return m_iModell
        End Get
        Set(ByVal value As Short)
            m_iModell = value
            If m_iModell = 1 Then
                grp02VSe.Label = "Versicherungssumme"
                lblCalc_GG_VSU1.Text = "Versicherungssumme"
                infoCalc_GG_VSU1.Left = 151
                infoCalc_GG_VSU1.Visible = False
            ElseIf m_iModell = 2 Or m_iModell = 3 Then
                grp02VSe.Label = "Ermittlung der Versicherungssumme"
                lblCalc_GG_VSU1.Text = "Gesamterstellungskosten"
                infoCalc_GG_VSU1.Left = 178
                Me.infoCalc_GG_VSU1.Visible = True
            End If
        End Set
    End Property

    Private ms_BANR As String
    ''' <summary>
    ''' Reloads base rates but does not call DoCalc; the per-risk recalculation comes from the
    ''' BS_FE, BS_LW and BS_ST setters inside ReloadTarifBS.
    ''' </summary>
    Public Property BANR() As String
        Get
            Return ms_BANR
        End Get
        Set(ByVal value As String)
            ms_BANR = value
            ReloadTarifBS()
        End Set
    End Property

    Public Property FEnachWarenart As Boolean

    Public Property STnachWarenart As Boolean

    Public Property LWnachWarenart As Boolean

    Private m_bRisikoFEgesperrt As Boolean
    ''' <summary>
    ''' A locked risk cannot be selected and shows the request label instead of its base-rate and
    ''' unit fields. Unlocking re-enables the checkbox only if IsSilo is false. The FE request label
    ''' ignores Modell, unlike those for LW and ST.
    ''' </summary>
    Public Property RisikoFEgesperrt() As Boolean
        Get
            Return m_bRisikoFEgesperrt
        End Get
        Set(ByVal value As Boolean)
            m_bRisikoFEgesperrt = value
            If value Then
                chkCalc_F.Enabled = False
            End If
            chkCalc_F.Enabled = Not value And Not IsSilo
            lblAnfrage_F.Visible = value
            bsCalc_GBS_F.Visible = Not value
            unitCalc_GBS_F.Visible = Not value
        End Set
    End Property

    Private m_bRisikoLWgesperrt As Boolean
    Public Property RisikoLWgesperrt() As Boolean
        Get
            Return m_bRisikoLWgesperrt
        End Get
        Set(ByVal value As Boolean)
            m_bRisikoLWgesperrt = value
            If value Then
                chkCalc_LW.Enabled = False
            End If
            chkCalc_LW.Enabled = Not value And Not IsSilo
            ' In Modell 3 the request label stays hidden even when LW is locked; the same holds
            ' for ST below.
            lblAnfrage_LW.Visible = value And Not Modell = 3
            bsCalc_GBS_LW.Visible = Not value
            unitCalc_GBS_LW.Visible = Not value
        End Set
    End Property

    Private m_bRisikoSTgesperrt As Boolean
    Public Property RisikoSTgesperrt() As Boolean
        Get
            Return m_bRisikoSTgesperrt
        End Get
        Set(ByVal value As Boolean)
            m_bRisikoSTgesperrt = value
            If value Then
                chkCalc_ST.Enabled = False
            End If
            chkCalc_ST.Enabled = Not value And Not IsSilo
            lblAnfrage_ST.Visible = value And Not Modell = 3
            bsCalc_GBS_ST.Visible = Not value
            unitCalc_GBS_ST.Visible = Not value
        End Set
    End Property

    Private m_bKannSB As Boolean
    ''' <summary>
    ''' Shows or hides the deductible group; no recalculation is triggered.
    ''' </summary>
    Public Property KannSB() As Boolean
        Get
            Return m_bKannSB
        End Get
        Set(ByVal value As Boolean)
            m_bKannSB = value
            grp06Selbstbehalt.Visible = value
        End Set
    End Property

    Public Property BSFEVorhanden As Boolean

    Public Property BSLWVorhanden As Boolean

    Public Property BSSTVorhanden As Boolean

    ''' <summary>
    ''' Determines the base rate for each risk from the business-type number, zones, age band and
    ''' sum insured, and records whether a usable rate exists. It is called from the Baujahr, BANR
    ''' and Vertragsbeginn setters.
    ''' </summary>
    Public Sub ReloadTarifBS()

        Dim returnBANR As String
        Dim sBANR As Object

        Dim IsMarkiert1914 As Boolean

        IsMarkiert1914 = False

        sBANR = BANR
        ' A non-empty result from GetBANRVorrang replaces BANR for all three table loads below.
        returnBANR = GetBANRVorrang()

        'nur wenn ein gesetzter Vorrang vorhanden ist, wird die BANR neu gesetzt.
        If Not returnBANR = "" Then sBANR = returnBANR

        'SBS (Vorrang)
        If Not returnBANR = "" Or (HatBANRVorrang And returnBANR = "") Then
            ' The event fires when a priority number is found, or when one was flagged before and
            ' is now gone, so listeners see both switching on and switching off. HatBANRVorrang is
            ' updated before raising, so handlers read the new state.
            HatBANRVorrang = Not returnBANR = ""
            RaiseEvent FeuergefaehrlicherBetrieb(Me)
        End If

        Dim curBS_FE As Decimal
        Dim curBS_LW As Decimal
        Dim curBS_ST As Decimal

        ' For Modell 3 the whole FE block is skipped, so BS_FE and BSFEVorhanden keep whatever
        ' values they had before.
        If Not Modell = 3 Then
            ' A risk that is forbidden or rated by goods type gets no table lookup; it is reset to
            ' a zero rate and marked not available.
            If Not Verbot_FE And Not FEnachWarenart Then
                gTarifwerk.Load_GebFE(sBANR)

                If IsMark1914 And IsMarkiert1914 Then
                    curBS_FE = gTarifwerk.BS_GebFE(VSU) * GetGNWF(Vertragsbeginn)
                Else
                    curBS_FE = gTarifwerk.BS_GebFE(VSU)
                End If

                ' A rate counts as available only if it is positive and either no request is
                ' required or IsGID is set. For example, rate 0.8 with Anfrage_FE true and IsGID
                ' false gives False, yet BS_FE still receives 0.8.
                BSFEVorhanden = (Not Anfrage_FE Or IsGID) And curBS_FE > 0
                BS_FE = curBS_FE
            Else
                BSFEVorhanden = False
                BS_FE = 0
            End If
        End If

        If Not Verbot_LW And Not LWnachWarenart Then
            ' The LW table is keyed by business number, LW zone and age band, so a new Baujahr can
            ' change this rate.
            gTarifwerk.Load_GebLW(sBANR, ZoneLW, Gebäudealter)

            If IsMark1914 And IsMarkiert1914 Then
                curBS_LW = gTarifwerk.BS_GebLW(VSU) * GetGNWF(Vertragsbeginn)
            Else
                curBS_LW = gTarifwerk.BS_GebLW(VSU)
            End If

            BSLWVorhanden = (Not Anfrage_LW Or IsGID) And curBS_LW > 0
            BS_LW = curBS_LW
        Else
            BSLWVorhanden = False
            BS_LW = 0
        End If

        If Not Verbot_ST And Not STnachWarenart Then
            ' The ST table uses the ST zone, while the FE load depends only on the business
            ' number.
            gTarifwerk.Load_GebST(sBANR, ZoneST)

            If IsMark1914 And IsMarkiert1914 Then
                curBS_ST = gTarifwerk.BS_GebST(VSU) * GetGNWF(Vertragsbeginn)
            Else
                curBS_ST = gTarifwerk.BS_GebST(VSU)
            End If

            BSSTVorhanden = (Not Anfrage_ST Or IsGID) And curBS_ST > 0
            BS_ST = curBS_ST
        Else
            BSSTVorhanden = False
            BS_ST = 0
        End If
    End Sub

    ''' <summary>
    ''' The rate lives in TarifierungFE. Assigning it goes through SetBSTarif and immediately
    ''' recalculates only the FE risk; BS_ST and BS_LW follow the same pattern for their own
    ''' calculators.
    ''' </summary>
    Public Property BS_FE As Decimal
        Get
            Return TarifierungFE.BSTarif
        End Get
        Set(ByVal Value As Decimal)
            TarifierungFE.SetBSTarif(Value)
            Calc_FE()
        End Set
    End Property

    Public Property Anfrage_FE As Boolean

    Public Property Verbot_FE As Boolean

    Public Property BS_ST As Decimal
        Get
            Return TarifierungST.BSTarif
        End Get
        Set(ByVal Value As Decimal)
            TarifierungST.SetBSTarif(Value)
            Calc_ST()
        End Set
    End Property

    Public Property Anfrage_ST As Boolean

    Public Property Verbot_ST As Boolean

    Public Property ZoneST As String

    Public Property BS_LW As Decimal
        Get
            Return TarifierungLW.BSTarif
        End Get
        Set(ByVal Value As Decimal)
            TarifierungLW.SetBSTarif(Value)
            Calc_LW()
        End Set
    End Property

    Public Property Anfrage_LW As Boolean

    Public Property Verbot_LW As Boolean

    Public Property ZoneLW As String

    ''' <summary>
    ''' Arguments arrive in FE, LW, ST order and are stored into the matching PD_Beitrag properties.
    ''' A single DoCalc then covers all three.
    ''' </summary>
    Public Sub ErhEntschaedigungsgrenzen(ByVal yEE_FE As Decimal, ByVal yEE_LW As Decimal, ByVal yEE_ST As Decimal)
        PD_Beitrag_FE = yEE_FE
        PD_Beitrag_ST = yEE_ST
        PD_Beitrag_LW = yEE_LW
        DoCalc()
    End Sub

    ''' <summary>
    ''' Only the ST calculator holds the elementary zone, and setting it does not recalculate.
    ''' </summary>
    Public Property ElementarZone As Short
        Get
            Return TarifierungST.ZoneElementar
        End Get
        Set(ByVal value As Short)
            TarifierungST.ZoneElementar = value
        End Set
    End Property

    Public Property ZoneErdbeben As String

    Private dVertragsbeginn As Date
    ''' <summary>
    ''' The Object value is converted to Date when stored, so it must be convertible; the getter
    ''' returns that Date. Every assignment reloads rates and recalculates.
    ''' </summary>
    Public Property Vertragsbeginn() As Object
        Get
            Return dVertragsbeginn
        End Get
        Set(ByVal value As Object)
            dVertragsbeginn = value
            ReloadTarifBS()
            DoCalc()
        End Set
    End Property

    ''' <summary>
    ''' Clamps the date into the range from today to 18 months ahead, takes its year and reads the
    ''' matching gNWF node under /Haupttarif, converted by MyDec. A past start date therefore uses
    ''' the current year's factor, and a date two years ahead uses the year of today plus 18 months.
    ''' </summary>
    Public Function GetGNWF(ByVal dDate As Object) As Decimal

        Dim curGNWF As Decimal
        Dim iJahr As Short

        If dDate < Today Then dDate = Today
        If dDate > Today.AddMonths(18) Then dDate = Today.AddMonths(18)
        iJahr = DatePart(DateInterval.Year, CType(dDate, DateTime))

        curGNWF = mdlCommonFunction.MyDec(ReadNode(String.Format("/Haupttarif/gNWF[@Jahr='{0}']", iJahr.ToString)))

        Return curGNWF
    End Function

    Public Property RisikoIBS As Boolean

    Public Property RisikoFRÜ As Boolean

    Public Property RisikoElementar As Boolean

    Public Property BesEinschl1 As Boolean

    Public Property BesEinschl1_VSe As Decimal

    Public Property BesEinschl2 As Boolean

    Public Property BesEinschl2_VSe As Decimal

    Public Property SiloPDOption As Boolean

    Public Property PD_Beitrag_FE As Decimal

    Public Property PD_Beitrag_LW As Decimal

    Public Property PD_Beitrag_ST As Decimal




    ''' <summary>
    ''' True only when the combo's current value equals this exact text; any other text, or no
    ''' selection, gives False.
    ''' </summary>
    Public ReadOnly Property IsMark1914 As Boolean
        Get
            Return cmbBetriebsunterbrechung.EditValue = "gleitender Neuwert 1914"
        End Get
    End Property

    ''' <summary>
    ''' Returns Bauindex in the 1914 mode and 1 otherwise, so callers can multiply by it
    ''' unconditionally.
    ''' </summary>
    Public ReadOnly Property FaktorVSU() As Decimal
        Get
            If IsMark1914 Then
                Return Bauindex
            Else
                Return 1
            End If
        End Get
    End Property


End Class

''' <summary>
''' Steuerelemente, Ereignisse und Tarifwerte der Landwirtschaft Feuer (ha-Modell), die
''' InitializeComponent anlegt oder der Code nutzt, aber kein Teil der Klasse deklariert.
''' </summary>
Partial Public Class panelSparteLandwirtschaftFE

    Private components As System.ComponentModel.IContainer

#Region "Steuerelemente"
    ''' <summary>
    ''' The controls are declared WithEvents so that Handles clauses in the other parts of the class
    ''' can bind to their events; InitializeComponent creates and places them.
    ''' </summary>
    Friend WithEvents GenLabel1 As Tarifrechner.genLabel
    Friend WithEvents GenLabel10 As Tarifrechner.genLabel
    Friend WithEvents GenLabel11 As Tarifrechner.genLabel
    Friend WithEvents GenLabel15 As Tarifrechner.genLabel
    Friend WithEvents GenLabel2 As Tarifrechner.genLabel
    Friend WithEvents GenLabel27 As Tarifrechner.genLabel
    Friend WithEvents GenLabel29 As Tarifrechner.genLabel
    Friend WithEvents GenLabel3 As Tarifrechner.genLabel
    Friend WithEvents GenLabel34 As Tarifrechner.genLabel
    Friend WithEvents GenLabel4 As Tarifrechner.genLabel
    Friend WithEvents GenLabel5 As Tarifrechner.genLabel
    Friend WithEvents GenLabelEUR1 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR10 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR11 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR2 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR3 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR36 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR37 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR5 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabelEUR7 As Tarifrechner.genLabelEUR
    Friend WithEvents LabelControl24 As Tarifrechner.genLabel
    Friend WithEvents LabelControl25 As Tarifrechner.genLabel
    Friend WithEvents LabelControl4 As Tarifrechner.genLabel
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents chkCalcGefahren_Zuschlag1 As Tarifrechner.genCheckEdit
    Friend WithEvents chkCalcGefahren_Zuschlag4 As Tarifrechner.genCheckEdit
    Friend WithEvents chkPauschaldeklaration As Tarifrechner.genCheckEdit
    Friend WithEvents curCalc_EE_BU_FE As Tarifrechner.genNumericEdit
    Friend WithEvents curCalc_EE_FE As Tarifrechner.genNumericEdit
    Friend WithEvents curJBB_FE As Tarifrechner.genNumericEdit
    Friend WithEvents curJNB_FE As Tarifrechner.genNumericEdit
    Friend WithEvents curVSU As Tarifrechner.genNumericEdit
    Friend WithEvents grp01_VSU As Tarifrechner.genGroupBox
    Friend WithEvents grp02_Maschinen As Tarifrechner.genGroupBox
    Friend WithEvents grp03_Terror As Tarifrechner.genGroupBox
    Friend WithEvents grp04_ZuschlagGefahren As Tarifrechner.genGroupBox
    Friend WithEvents grp07_Ertragsausfall As Tarifrechner.genGroupBox
    Friend WithEvents grp08_Pauschaldeklaration As Tarifrechner.genGroupBox
    Friend WithEvents grp09_Beitragsermittlung As Tarifrechner.genGroupBox
    Friend WithEvents infoFeuerBetrieb As System.Windows.Forms.PictureBox
    Friend WithEvents lblBeitragsfreieEinschlüsse As Tarifrechner.genLabel
    Friend WithEvents lblCalc_EE_FE As Tarifrechner.genLabel
    Friend WithEvents lblCalc_GG_VSU As Tarifrechner.genLabel
    Friend WithEvents lblCalc_GG_VSU1 As Tarifrechner.genLabel
    Friend WithEvents lblCalc_GG_VSU2 As Tarifrechner.genLabel
    Friend WithEvents lblDauernachlass As Tarifrechner.genLabel
    Friend WithEvents lblFeuerBetrieb As Tarifrechner.genLabel
    Friend WithEvents lblHinweis2 As Tarifrechner.genLabel
    Friend WithEvents lblTerrorWE As Tarifrechner.genLabel
    Friend WithEvents lblTerrorWEBU As Tarifrechner.genLabel
    Friend WithEvents msgHinweis2 As Tarifrechner.genLabel
    Friend WithEvents objDetailTierhaltung As Tarifrechner.ucDetailTierhaltung
    Friend WithEvents objListeBetriebsartUmgebung As Tarifrechner.ucBetriebsart
    Friend WithEvents perCalc_DN_F As Tarifrechner.genNumericEdit
    Friend WithEvents perCalc_Zuschlag1_F As Tarifrechner.genNumericEdit
    Friend WithEvents perCalc_Zuschlag4_F As Tarifrechner.genNumericEdit
    Friend WithEvents unitCalc_DN_F As Tarifrechner.genLabel
    Friend WithEvents unitCalc_SN_F As Tarifrechner.genLabel
    Friend WithEvents unitCalc_Zuschlag1_F As Tarifrechner.genLabel
    Friend WithEvents unitCalc_Zuschlag4_F As Tarifrechner.genLabel
    Friend WithEvents unitTerrorWE As Tarifrechner.genLabel
    Friend WithEvents unitTerrorWEBU As Tarifrechner.genLabel
#End Region

#Region "Ereignisse"
    ''' <summary>
    ''' Listeners subscribe with a method that takes no arguments, matching the delegate type the
    ''' event is declared with.
    ''' </summary>
    Public Event Calculated As CalculatedEventHandler
#End Region

#Region "Tarifwerte"
    ' Beitragssätze in Promille der Versicherungssumme (Hauptwagnis setzt sie aus dem Tarif)
    Public Property BS_BASIS As Decimal
    ''' <summary>
    ''' These rates are public properties, so the code that owns the tariff can write them before a
    ''' calculation reads them.
    ''' </summary>
    Public Property BS_KOMFORT As Decimal
    Public Property BS_ERTRAGSAUSFALL As Decimal
    ' Versicherungssteuer in Prozent
    Public Property VST_FE As Decimal
    ' Mindestsummen je ha
    Private STAFFEL_0_20_HA As Decimal
    Private STAFFEL_20_50_HA As Decimal
    Private STAFFEL_50_HA As Decimal
    ' Zuschläge in Promille
    Private ZUSCHLAG_INTENSIVTIER As Decimal
    Private ZUSCHLAG_HOLZWÄNDE As Decimal
    Private ZUSCHLAG_WEICHDACH As Decimal
#End Region

#Region "Merkmale"
    ''' <summary>
    ''' Backing field of IsLoading; both the field and the property read the same value.
    ''' </summary>
    Private mbIsLoading As Boolean
    Private m_bDauernachlass As Boolean
    Private m_bPanelEnabled As Boolean
    Private bTerrorMessageShown As Boolean
    Private bTerrorMessage2Shown As Boolean
    ''' <summary>
    ''' Count of Tierhaltung rows, which is also the highest used index of marrListenelemente,
    ''' because slot 0 of that array is never filled.
    ''' </summary>
    Private AnzListenelemente As Short

    ''' <summary>Während des Ladens unterbleiben Hinweise.</summary>
    Public Property IsLoading() As Boolean
        Get
            Return mbIsLoading
        End Get
        Set(ByVal value As Boolean)
            mbIsLoading = value
        End Set
    End Property

    Public Property SparteAusgewaehlt As Boolean
    Public Property HatTierhaltung As Boolean
    Public Property HatRatenzuschlag As Boolean
    ''' <summary>
    ''' A new panel starts with yearly payment until the property is set.
    ''' </summary>
    Public Property Zahlweise As clsPraemien.enumZahlweise = clsPraemien.enumZahlweise.jährlich
#End Region

#Region "Listen"
    ''' <summary>
    ''' Die Designer-Zeilen werden Element 1 der Tierliste und Element 0 der Betriebe in der Umgebung.
    ''' </summary>
    Private Sub InitListen()
        ' ReDim with 1 gives slots 0 and 1, and the designer row goes into slot 1, so a row's
        ' LfdNummer always equals its array index.
        AnzListenelemente = 1
        ReDim marrListenelemente(AnzListenelemente)
        marrListenelemente(1).Objekt = objDetailTierhaltung
        objDetailTierhaltung.LfdNummer = 1
        ' The designer row is wired here with AddHandler in the same way AddTierbestand wires each
        ' new row, so every row sends delete and recalculate to the same two methods.
        AddHandler objDetailTierhaltung.DoDelete, AddressOf DelListenelement
        AddHandler objDetailTierhaltung.Recalculate, AddressOf objDetailTierhaltung_Recalculate

        ' Unlike the Tierliste, this list is filled from index 0, so with a count of 1 the array
        ' has slots 0 and 1 and only slot 0 holds a control.
        AnzBetriebsartenNachbarschaft = 1
        ReDim marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft)
        marrBetriebsartenNachbarschaft(0) = objListeBetriebsartUmgebung
        AddHandler objListeBetriebsartUmgebung.BetriebsartChanged, AddressOf objListeBetriebsart_BetriebsartChanged
        AddHandler objListeBetriebsartUmgebung.DoDelete, AddressOf objListeBetriebsartNachbarschaft_DoDelete
    End Sub

    Private Sub cmdAddTierbestand_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAddTierbestand.Click
        AddTierbestand()
    End Sub

    ''' <summary>Hängt eine leere Tierbestandszeile an (wie beim Laden weiterer Zeilen).</summary>
    Public Sub AddTierbestand()
        ' The new row is built fully before it is added to the group, so it first shows up already
        ' placed and numbered.
        Dim objNeu As New ucDetailTierhaltung
        With objNeu
            ' Copying Left from the first row keeps all rows in one column.
            .Left = marrListenelemente(1).Objekt.Left
            .ShowCaptionLine = False
            ' The number is set to count plus 1 before the count is raised, so it matches the slot
            ' the row is stored in three lines later.
            .LfdNummer = AnzListenelemente + 1
        End With

        AnzListenelemente += 1
        ReDim Preserve marrListenelemente(AnzListenelemente)
        marrListenelemente(AnzListenelemente).Objekt = objNeu
        ' Row n ends (n-1) steps of ABSTAND_ZEILEN plus its own height below the first row's
        ' bottom, and subtracting the new height turns that bottom into a Top. For example, with
        ' first row Top 26 and Height 50, new Height 20 and ABSTAND_ZEILEN 10, row 2 gets
        ' 26+50-20+30=86, which is 10 below the first row's bottom at 76.
        objNeu.Top = marrListenelemente(1).Objekt.Top + marrListenelemente(1).Objekt.Height - objNeu.Height + (ABSTAND_ZEILEN + objNeu.Height) * (AnzListenelemente - 1)
        ' Until it is in the group's Controls the row is not shown and moves with nothing.
        grp05_Tierhaltung.Controls.Add(objNeu)
        ' Each new row gets the same handlers as the designer row.
        AddHandler objNeu.DoDelete, AddressOf DelListenelement
        AddHandler objNeu.Recalculate, AddressOf objDetailTierhaltung_Recalculate

        cmdAddTierbestand.Top += 30
        grp05_Tierhaltung.Height += 30
        ' The focus moves to the row just added so the user can type into it at once.
        objNeu.Focus()
    End Sub
#End Region

End Class

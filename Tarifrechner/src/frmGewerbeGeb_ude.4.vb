' Manages the per-building panels of the commercial-building tariff form. Four layout controls,
' one per tab page, each hold 20 groups, one slot per location and building. GetIndex finds a slot
' as (location-1)*5 + building-1. InitGebäudeVersicherung must run first to create these controls
' and fill m_arrTarifierung with groups. GebäudeEinrichten then fills a slot with a building,
' rent-loss, glass and calculation-path panel from the Create functions, which wire each panel's
' events to handlers of the form. GebäudeEntfernen empties a slot and moves the later buildings of
' the same location down by one.
#Region "Imports"

Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraLayout
Imports DevExpress.XtraTreeList
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel


#End Region

Partial Public Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

#End Region

    'neu diesmal: alle Elemente müssen hier hin
#Region "Elemente"

    ''' <summary>
    ''' One LayoutControl and root group per tab page (building, rent loss, glass, calculation
    ''' path). InitGebäudeVersicherung creates them and adds one group per slot of m_arrTarifierung
    ''' to each root group.
    ''' </summary>
    Friend WithEvents objLCGebäudeversicherung As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents objLCGebäudeRootGroup As DevExpress.XtraLayout.LayoutControlGroup

    Friend WithEvents objLCMietverlustversicherung As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents objLCMietverlustRootGroup As DevExpress.XtraLayout.LayoutControlGroup

    Friend WithEvents objLCGlasversicherung As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents objLCGlasRootGroup As DevExpress.XtraLayout.LayoutControlGroup

    Friend WithEvents objLCRechenweg As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents objLCRechenwegRootGroup As DevExpress.XtraLayout.LayoutControlGroup

#End Region

#Region "Public Variables"


    ' ''' <summary>
    ' ''' Für jeden Fall, also jeden Ort und jedes Gebäude eine eigene Zeile 
    ' ''' definieren. Maximal sind für GEfahrengruppe F und die Gefahrengruppen
    ' ''' LW und ST immer jeweils 4 Orte und in jedem Ort 5 Gebäude zulässig,
    ' ''' die Mietverlust-Versicherung kann dagegen in einem Modell
    ' ''' beliebig zum Gebäude hinzugenommen oder weggelassen werden.
    ' ''' </summary>
    ' ''' <remarks>im Client Namensgebung sehr unübersichtlich, für jede Gefahrengruppe
    ' ''' ein eigenes Array anzulegen</remarks>


#End Region

#Region "Dim"

    ''' <summary>
    ''' Model number handed to every building panel created in CreateGebäude through its Modell
    ''' property.
    ''' </summary>
    Dim m_iModell As Short

    'muss hier global sichtbar sein!
#End Region

#Region "New, Create Panels..."
   
    ''' <summary>
    ''' Builds one building panel set up for the current model and wires its events to the form.
    ''' GebäudeEinrichten passes True for bIstErstesGebäude only for building 1 of a location, so
    ''' only that building gets DarfZusGefahren.
    ''' </summary>
    Private Function CreateGebäude(ByVal bIstErstesGebäude As Boolean) As panelGebäudeVersicherung

        CreateGebäude = New panelGebäudeVersicherung()

        With CreateGebäude

            .BackColor = globalLayout.BACKGROUND_COLOR
            .Font = New Drawing.Font("Verdana", 12, FontStyle.Regular, GraphicsUnit.Pixel)
            .Location = New Point(0, 0)
            .IsLoading = False
            .GebäudeZuVersichern = True
            ' Model 2 or 3 allows the fire-shell-construction part, which also makes the panel
            ' taller below: 1788 instead of 1583 pixels.
            .KannFeuerRohbau = (Me.Modell2 Or Me.Modell3)

            .DarfZusGefahren = bIstErstesGebäude

            If .KannFeuerRohbau Then
                .Size = New System.Drawing.Size(924, 1788)
            Else
                .Size = New System.Drawing.Size(924, 1583)
            End If
            .Modell = Me.m_iModell

            ' In model 3 the 'Zeitwert' choice is removed only if the list still contains it.
            ' Three groups are hidden and the panel is handed to LWSTausblenden with False.
            If Me.Modell3 Then
                'für Zeitwert-Ermittlung Bauvorhaben keine Option
                If Not .cmbErmittlungVSU.Properties.Items.IndexOf("Zeitwert") = -1 Then
                    .cmbErmittlungVSU.Properties.Items.Remove("Zeitwert")
                End If

                'USB rausnehmen
                .grp06Selbstbehalt.Visible = False
                .grp05BesGefahren.Visible = False
                .grp05bBesGefahrenFeuer.Visible = False

                LWSTausblenden(CreateGebäude, False)
            End If

            ' In models 2 and 3 both Anschlussdeckung boxes are locked. Model 2 fixes 'mit' and
            ' index 1 of optBauträger and locks that option too; model 3 fixes 'ohne'.
            If Me.Modell2 Or Me.Modell3 Then
                'Feuerrohbau
                .chkAnschlussdeckungMit.Enabled = False
                .chkAnschlussdeckungOhne.Enabled = False
                If Me.Modell2 Then
                    .chkAnschlussdeckungMit.Checked = True
                    .optBauträger.Enabled = False
                    .optBauträger.SelectedIndex = 1
                End If
                If Me.Modell3 Then
                    .chkAnschlussdeckungOhne.Checked = True
                End If
            End If
        End With

        ' Handlers are attached only after the model-dependent settings above are made. The
        ' Calculated events for F, LW and ST each get their own handler here, unlike the rent-loss
        ' panel.
        AddHandler CreateGebäude.Calculated, AddressOf GebäudeCalculated
        AddHandler CreateGebäude.Calculated_FE, AddressOf GebäudeCalculated_FE
        AddHandler CreateGebäude.Calculated_LW, AddressOf GebäudeCalculated_LW
        AddHandler CreateGebäude.Calculated_ST, AddressOf GebäudeCalculated_ST

        AddHandler CreateGebäude.ZusGefahrenChanged, AddressOf GebäudeZusGefahrenChanged

        ' SizeChanged of every panel type goes to the shared HandleControlResized.
        ' SollHoeheChanged has a separate handler per panel type.
        AddHandler CreateGebäude.SizeChanged, AddressOf Me.HandleControlResized

        AddHandler CreateGebäude.SollHoeheChanged, AddressOf GebaeudeResized

        AddHandler CreateGebäude.RisikenChanged, AddressOf Me.objGebaeude_RisikenChanged

        AddHandler CreateGebäude.VSUChanged, AddressOf objGebaeude_VSUChanged

        AddHandler CreateGebäude.FertigstellungsdatumChanged, AddressOf Me.objGebaeude_FertigstellungsdatumChanged

        AddHandler CreateGebäude.FeuergefaehrlicherBetrieb, AddressOf Me.objGebaeude_FeuergefaehrlicherBetrieb
        AddHandler CreateGebäude.ZuschlagssatzFeuergefBetriebeChanged, AddressOf Me.objGebaeude_ZuschlagssatzFeuergefBetriebeChanged
        AddHandler CreateGebäude.SyncroRisiken, AddressOf Me.objGebaeude_SyncroRisiken

        AddHandler CreateGebäude.BetriebÜber50Prozent, AddressOf Me.objGebaeude_BetriebÜber50Prozent

        AddHandler CreateGebäude.DoCalcVertragsmindestbeitrag, AddressOf Me.CalcVertragsMindestbeitrag

        AddHandler CreateGebäude.ClassMouseWheel, AddressOf doScroll

        AddHandler CreateGebäude.GebäudeOffenChanged, AddressOf Me.objGebaeude_GebäudeOffenChanged
        AddHandler CreateGebäude.GebäudePhotovoltaikChanged, AddressOf Me.objGebaeude_GebäudePhotovoltaikChanged

        ' The three calculation boxes are checked after the handlers are attached, the reverse of
        ' CreateMietverlust, so any event the panel raises for these changes already reaches the
        ' form.
        With CreateGebäude
            .chkCalc_F.Checked = True
            .chkCalc_LW.Checked = True
            .chkCalc_ST.Checked = True
        End With

    End Function

    ''' <summary>
    ''' Builds a rent-loss panel. Its Calculated events for F, LW and ST all go to the single
    ''' MietverlustCalculated handler, and VSUChanged goes straight to CalcVSUTotal instead of a
    ''' panel-specific handler.
    ''' </summary>
    Private Function CreateMietverlust() As panelGebäudeMietverlust

        CreateMietverlust = New panelGebäudeMietverlust()

        With CreateMietverlust

            .BackColor = globalLayout.BACKGROUND_COLOR
            .Font = New Drawing.Font("Verdana", 12, FontStyle.Regular, GraphicsUnit.Pixel)
            .Location = New Point(0, 0)
            .Size = New System.Drawing.Size(924, 1561)

            ' Checked before any of the handlers below are attached, so these changes cannot reach
            ' them.
            .chkCalc_F.Checked = True
            .chkCalc_LW.Checked = True
            .chkCalc_ST.Checked = True

            .IsLoading = False
            .GebäudeZuVersichern = True

        End With

        AddHandler CreateMietverlust.Calculated_FE, AddressOf MietverlustCalculated
        AddHandler CreateMietverlust.Calculated_LW, AddressOf MietverlustCalculated
        AddHandler CreateMietverlust.Calculated_ST, AddressOf MietverlustCalculated

        AddHandler CreateMietverlust.ZusGefahrenChanged, AddressOf MietverlustZusGefahrenChanged

        AddHandler CreateMietverlust.SizeChanged, AddressOf Me.HandleControlResized

        AddHandler CreateMietverlust.VSUChanged, AddressOf CalcVSUTotal
        AddHandler CreateMietverlust.DoCalcVertragsmindestbeitrag, AddressOf Me.CalcVertragsMindestbeitrag

        AddHandler CreateMietverlust.ClassMouseWheel, AddressOf doScroll

        AddHandler CreateMietverlust.SollHoeheChanged, AddressOf MietverlustResized

        AddHandler CreateMietverlust.RisikenChanged, AddressOf MietverlustRisikenChanged

    End Function

    ''' <summary>
    ''' Builds a glass panel. Only its Calculated, resize, VSU, minimum-premium, scroll and height
    ''' events are wired, with no risk or additional-hazard handlers.
    ''' </summary>
    Private Function CreateGlas() As panelGebäudeGlas

        CreateGlas = New panelGebäudeGlas()

        With CreateGlas

            .BackColor = globalLayout.BACKGROUND_COLOR
            .Font = New Drawing.Font("Verdana", 12, FontStyle.Regular, GraphicsUnit.Pixel)
            .Location = New Point(0, 0)
            .Size = New System.Drawing.Size(924, 1391)
            .IsLoading = False
            .GebäudeZuVersichern = True

        End With

        AddHandler CreateGlas.Calculated, AddressOf GlasCalculated

        AddHandler CreateGlas.SizeChanged, AddressOf Me.HandleControlResized

        AddHandler CreateGlas.VSUChanged, AddressOf CalcVSUTotal
        AddHandler CreateGlas.DoCalcVertragsmindestbeitrag, AddressOf Me.CalcVertragsMindestbeitrag

        AddHandler CreateGlas.ClassMouseWheel, AddressOf doScroll

        AddHandler CreateGlas.SollHoeheChanged, AddressOf GlasResized

    End Function

    ''' <summary>
    ''' The calculation-path panel only gets resize and scroll handlers. GebäudeEinrichten gives it
    ''' no IndexImArray or Laufzeitrabatt, and GebäudeEntfernen leaves its slot alone.
    ''' </summary>
    Private Function CreateRechenweg() As panelGebäudeRechenweg

        CreateRechenweg = New panelGebäudeRechenweg()

        With CreateRechenweg
            .BackColor = globalLayout.BACKGROUND_COLOR
            .Font = New Drawing.Font("Verdana", 12, FontStyle.Regular, GraphicsUnit.Pixel)
            .Location = New Point(0, 0)
            .Size = New System.Drawing.Size(924, 2047)

        End With

        AddHandler CreateRechenweg.SizeChanged, AddressOf Me.HandleControlResized
        AddHandler CreateRechenweg.ClassMouseWheel, AddressOf doScroll

    End Function
#End Region

#Region "Init"

    ''' <summary>
    ''' Must run before any slot is filled. It creates the four layout controls on their tab pages,
    ''' then gives every slot 0 to 19 of m_arrTarifierung one group on each of the four tabs.
    ''' </summary>
    Private Sub InitGebäudeVersicherung()

        Me.objLCGebäudeversicherung = New DevExpress.XtraLayout.LayoutControl
        Me.objLCGebäudeRootGroup = New DevExpress.XtraLayout.LayoutControlGroup

        Me.InitLayoutcontrol(Me.page02Gebauede, Me.objLCGebäudeversicherung, Me.objLCGebäudeRootGroup)

        Me.objLCMietverlustversicherung = New DevExpress.XtraLayout.LayoutControl
        Me.objLCMietverlustRootGroup = New DevExpress.XtraLayout.LayoutControlGroup

        Me.InitLayoutcontrol(Me.page04Mietverlust, Me.objLCMietverlustversicherung, Me.objLCMietverlustRootGroup)

        Me.objLCGlasversicherung = New DevExpress.XtraLayout.LayoutControl
        Me.objLCGlasRootGroup = New DevExpress.XtraLayout.LayoutControlGroup

        Me.InitLayoutcontrol(Me.page05Glas, Me.objLCGlasversicherung, Me.objLCGlasRootGroup)

        Me.objLCRechenweg = New DevExpress.XtraLayout.LayoutControl
        Me.objLCRechenwegRootGroup = New DevExpress.XtraLayout.LayoutControlGroup

        Me.InitLayoutcontrol(Me.page06Rechenweg, Me.objLCRechenweg, Me.objLCRechenwegRootGroup)


        'Initialisierung der möglichen Gruppen für alle Orte für alle Gefahrengruppen:
        For j As Short = 0 To 19
            'Gruppe "Gebäude"
            m_arrTarifierung(j).Gebäude = AddGroupToLayoutControl(j, 1393)
            ' The 20 slots match GetIndex for four locations of five buildings each. The 1393
            ' passed for the building group equals the item height GebäudeEntfernen sets for a
            ' building without fire-shell construction.
            Me.objLCGebäudeRootGroup.AddGroup(m_arrTarifierung(j).Gebäude)

            'Gruppe "Mietverlust"
            m_arrTarifierung(j).Mietverlust = Me.AddGroupToLayoutControl(j, 894)
            Me.objLCMietverlustRootGroup.AddGroup(m_arrTarifierung(j).Mietverlust)

            'Gruppe "Glas"
            m_arrTarifierung(j).Glas = Me.AddGroupToLayoutControl(j, 1021)
            Me.objLCGlasRootGroup.AddGroup(m_arrTarifierung(j).Glas)

            'Gruppe "Rechenweg"
            m_arrTarifierung(j).Rechenweg = Me.AddGroupToLayoutControl(j, 2010)
            Me.objLCRechenwegRootGroup.AddGroup(m_arrTarifierung(j).Rechenweg)
        Next

    End Sub

#End Region

    ''' <summary>
    ''' Maps a 1-based location and a 1-based building to a slot, five slots per location. Location
    ''' 2, building 3 gives (2-1)*5 + 3-1 = 7, and location 4, building 5 gives 19, the last slot.
    ''' Inputs outside these ranges are not checked here.
    ''' </summary>
    Private Shared Function GetIndex(ByVal iVersicherungsort As Short, ByVal iGebäude As Short) As Short

        Return CShort((iVersicherungsort - 1) * 5 + iGebäude - 1)

    End Function

    ''' <summary>
    ''' Sets the same caption on a slot's group in all four tabs. Any '(entfällt)' in the title is
    ''' replaced by 'Bauvorhaben' first.
    ''' </summary>
    Private Sub GebäudeTitelSetzen(ByVal iVersicherungsort As Short, ByVal iGebäude As Short, ByVal sTitel As String)

        'Setzen der Überschriften Gebäude, Mietverlust und Glas je nach eingegebenden Vertrieb
        If InStr(sTitel, "(entfällt)") <> 0 Then
            sTitel = Replace(sTitel, "(entfällt)", "Bauvorhaben")
        End If

        With m_arrTarifierung(GetIndex(iVersicherungsort, iGebäude))
            .Gebäude.Text = sTitel
            .Mietverlust.Text = sTitel
            .Glas.Text = sTitel
            .Rechenweg.Text = sTitel
        End With

    End Sub

#Region " Objekte auf- und abklappen"

    ''' <summary>
    ''' Fills one slot: shows its four groups, creates and places the four panels, copies the
    ''' location's lump-sum declaration risks onto the building panel and recalculates it. For
    ''' building 2 and later it then takes the risk flags of the previous building in the same
    ''' location.
    ''' </summary>
    Private Sub GebäudeEinrichten(ByVal iVersicherungsort As Short, ByVal iGebäude As Short)
        'Öffnen der Panels

        Debug.Print(String.Format("#### GebäudeEinrichten Ort {0} Gebäude {1}", iVersicherungsort, iGebäude))

        With m_arrTarifierung(GetIndex(iVersicherungsort, iGebäude))

            'Gebäude einblenden

            .Gebäude.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            .Mietverlust.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            .Glas.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

            .Rechenweg.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

            ' Default for every new slot. It is overwritten further down for building 2 and later.
            .RisikoGG = True 'Versichern wir gerne, schau'n wir mal... 

            'Standard, solange keine Gefahrengruppe gewählt.
        End With
        Dim myGroup As DevExpress.XtraLayout.LayoutControlItem
        ' Item 0 of the slot's group hosts the panel. The rent-loss, glass and calculation-path
        ' tabs below use item 0 the same way.
        myGroup = CType(m_arrTarifierung(GetIndex(iVersicherungsort, iGebäude)).Gebäude(0), LayoutControlItem)

        With myGroup

            .Control = CreateGebäude(iGebäude = 1)

            .Padding = New DevExpress.XtraLayout.Utils.Padding(14, 0, 0, 0)
            .TextSize = New System.Drawing.Size(0, 0)
            .TextToControlDistance = 0
            .TextVisible = False

            ' Item height is the panel height plus 10 pixels. For example, a panel without
            ' fire-shell construction gives 1583 + 10 = 1593.
            .Height = .Control.Height + 10

        End With

        Dim objGebaeude As panelGebäudeVersicherung
        objGebaeude = CType(myGroup.Control, panelGebäudeVersicherung)

        ' IsLoading is raised only around the Laufzeitrabatt assignment. Any exception in this
        ' block is swallowed and setup goes on with the next panel.
        Try
            objGebaeude.IndexImArray = GetIndex(iVersicherungsort, iGebäude)

            objGebaeude.IsLoading = True
            objGebaeude.Laufzeitrabatt = objAllgemeineFragen.Laufzeitrabatt
            objGebaeude.IsLoading = False

        Catch ex As Exception
        End Try

        'Pauschaldeklaration des Versicherungsorts auslesen

        'prüfen, ob das Panel der Pauschaldeklaration vorhanden ist
        Dim myColl As DevExpress.XtraLayout.LayoutControlItem
        ' The lump-sum declaration is kept per location, so it is indexed by location - 1, not by
        ' the slot index.
        myColl = CType(m_arrVersicherungsorte(iVersicherungsort - 1).Pauschaldeklaration(0), LayoutControlItem)

        Dim myPauschalDeclaration As panelGebäudePauschaldeklaration
        myPauschalDeclaration = CType(myColl.Control, panelGebäudePauschaldeklaration)

        ' When the location has a declaration panel, its unrest, vehicle-impact and natural-hazard
        ' boxes are copied to the new building panel. So are the two special inclusions with their
        ' sums. The building panel then recalculates through DoCalc.
        If Not (IsNothing(myPauschalDeclaration)) Then
            Dim risikoIBS As Boolean = myPauschalDeclaration.chkCalc_Opt1_Unruhen.Checked
            Dim risikoFRÜ As Boolean = myPauschalDeclaration.chkCalc_Opt2_Fahrzeuganprall.Checked
            Dim rsikoElementar As Boolean = myPauschalDeclaration.chkCalc_Opt3_Elementar.Checked

            Dim riskBesEinschl1 As Boolean = myPauschalDeclaration.chkCalc343_LW.Checked
            Dim riskBesEinschl1_VSe As Decimal = myPauschalDeclaration.curCalc343_VSU.DecimalValue

            Dim riskBesEinschl2 As Boolean = myPauschalDeclaration.chkCalc344_LW.Checked
            Dim riskBesEinschl2_VSe As Decimal = myPauschalDeclaration.curCalc344_VSU.DecimalValue


            'übertragen auf neues Panel
            Dim myControl As panelGebäudeVersicherung
            myControl = CType(myGroup.Control, panelGebäudeVersicherung)


            If Not (IsNothing(myControl)) Then

                myControl.RisikoIBS = risikoIBS
                myControl.RisikoFRÜ = risikoFRÜ
                myControl.RisikoElementar = rsikoElementar

                myControl.BesEinschl1 = riskBesEinschl1
                myControl.BesEinschl1_VSe = riskBesEinschl1_VSe

                myControl.BesEinschl2 = riskBesEinschl2
                myControl.BesEinschl2_VSe = riskBesEinschl2_VSe

                myControl.DoCalc()
            End If


        End If

        '•••••••••••••••••••••••••••••••••••••••••••••••••••••••••••
        '• Create a Mietausfall Gebäude
        '•••••••••••••••••••••••••••••••••••••••••••••••••••••••••••
        myGroup = CType(m_arrTarifierung(GetIndex(iVersicherungsort, iGebäude)).Mietverlust(0), LayoutControlItem)

        With myGroup
            ' Same placement steps as for the building panel: panel in item 0, 14 pixels left
            ' padding, no caption, height = panel height + 10.
            .Control = Me.CreateMietverlust
            .Padding = New DevExpress.XtraLayout.Utils.Padding(14, 0, 0, 0)
            .TextSize = New System.Drawing.Size(0, 0)
            .TextToControlDistance = 0
            .TextVisible = False
            .Height = .Control.Height + 10
        End With

        Dim objMietverlust As panelGebäudeMietverlust
        objMietverlust = CType(myGroup.Control, panelGebäudeMietverlust)

        Try
            objMietverlust.IndexImArray = GetIndex(iVersicherungsort, iGebäude)
            objMietverlust.IsLoading = True
            objMietverlust.Laufzeitrabatt = objAllgemeineFragen.Laufzeitrabatt
            objMietverlust.IsLoading = False
        Catch ex As Exception
        End Try

        '•••••••••••••••••••••••••••••••••••••••••••••••••••••••••••
        '• Create a Glas Gebäude
        '•••••••••••••••••••••••••••••••••••••••••••••••••••••••••••
        myGroup = CType(m_arrTarifierung(GetIndex(iVersicherungsort, iGebäude)).Glas(0), LayoutControlItem)

        With myGroup
            .Control = Me.CreateGlas
            .Padding = New DevExpress.XtraLayout.Utils.Padding(14, 0, 0, 0)
            .TextSize = New System.Drawing.Size(0, 0)
            .TextToControlDistance = 0
            .TextVisible = False
            .Height = .Control.Height + 10
        End With

        Dim objGlas As panelGebäudeGlas
        objGlas = CType(myGroup.Control, panelGebäudeGlas)

        Try
            objGlas.IndexImArray = GetIndex(iVersicherungsort, iGebäude)
            objGlas.IsLoading = True
            objGlas.Laufzeitrabatt = objAllgemeineFragen.Laufzeitrabatt
            objGlas.IsLoading = False
        Catch ex As Exception
        End Try

        '••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••
        '• Create a Rechenweg Gebäude
        '••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••
        myGroup = CType(m_arrTarifierung(GetIndex(iVersicherungsort, iGebäude)).Rechenweg(0), LayoutControlItem)

        With myGroup
            .Control = Me.CreateRechenweg
            .Padding = New DevExpress.XtraLayout.Utils.Padding(14, 0, 0, 0)
            .TextSize = New System.Drawing.Size(0, 0)
            .TextToControlDistance = 0
            .TextVisible = False
            .Height = .Control.Height + 10
        End With

        '••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••
        '• Übertragene Risiken als 'voreingestellt' anpritschen
        '••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••••

        Try

            ' Building 2 and later inherit GG, MV and GL from their predecessor in the same
            ' location, replacing the True set above. Building 1 keeps RisikoGG = True.
            If iGebäude > 1 Then
                'nur, wenn aktuelles GEbäude größer gleich 2 ist, risikoflags vom Vorgänger übernehmen
                m_arrTarifierung(GetIndex(iVersicherungsort, iGebäude)).RisikoGG = m_arrTarifierung(GetIndex(iVersicherungsort, CShort(iGebäude - 1))).RisikoGG
                m_arrTarifierung(GetIndex(iVersicherungsort, iGebäude)).RisikoMV = m_arrTarifierung(GetIndex(iVersicherungsort, CShort(iGebäude - 1))).RisikoMV
                m_arrTarifierung(GetIndex(iVersicherungsort, iGebäude)).RisikoGL = m_arrTarifierung(GetIndex(iVersicherungsort, CShort(iGebäude - 1))).RisikoGL
            End If
        Catch ex As Exception

        End Try

        Try
            ' Reads RisikoGG after the inheritance step above, so the rent-loss panel gets the
            ' inverse of the flag the slot actually ends up with. Swapping these two blocks would
            ' change the result.
            objMietverlust.HatErfassungFeuergefBetriebe = Not m_arrTarifierung(GetIndex(iVersicherungsort, iGebäude)).RisikoGG
        Catch ex As Exception

        End Try

        Debug.Print(CStr(CInt(GetIndex(iVersicherungsort, iGebäude))))

    End Sub

    ''' <summary>
    ''' Removes a building from a location and closes the gap by moving every later slot of that
    ''' location down by one.
    ''' </summary>
    Private Sub GebäudeEntfernen(ByVal iVersicherungsort As Short, ByVal iGebäude As Short)

        Debug.Print(String.Format("{0} {1}", iVersicherungsort, iGebäude))

        Dim iGebäudeRemove As Short
        Dim iGebäudeVersicherungsortIndex As Short
        Dim i As Short

        iGebäudeVersicherungsortIndex = CShort((iVersicherungsort - 1) * 5)

        'Bsp.: Gebäude aus Versicherungsort 3: (3-1) * 5 = 10
        iGebäudeRemove = CShort(iGebäudeVersicherungsortIndex + iGebäude - 1)

        Dim myGroup As DevExpress.XtraLayout.LayoutControlItem
        ' The same value GetIndex returns; location 3, building 2 gives 10 + 2 - 1 = 11. Only the
        ' building, rent-loss and glass items are emptied; the calculation-path item keeps its
        ' panel.
        myGroup = CType(m_arrTarifierung(iGebäudeRemove).Gebäude(0), LayoutControlItem)
        myGroup.Control = Nothing

        myGroup = CType(m_arrTarifierung(iGebäudeRemove).Mietverlust(0), LayoutControlItem)
        myGroup.Control = Nothing

        myGroup = CType(m_arrTarifierung(iGebäudeRemove).Glas(0), LayoutControlItem)
        myGroup.Control = Nothing

        Rem hier alle Elemente von Gebäude(iNeueAnzahl) bis Gebäude(i) erniedrigen

        For i = CShort(iGebäude - 1) To 3

            ' The loop runs from the removed building's position to 3, copying slot i+1 into slot
            ' i. Removing building 2 of location 3 moves 12 to 11, 13 to 12 and 14 to 13, while
            ' removing building 5 runs no pass. Risk flags, including RisikoFeuerrohbau, move with
            ' the panels.
            m_arrTarifierung(iGebäudeVersicherungsortIndex + i).RisikoGG = m_arrTarifierung(iGebäudeVersicherungsortIndex + i + 1).RisikoGG
            m_arrTarifierung(iGebäudeVersicherungsortIndex + i).RisikoGL = m_arrTarifierung(iGebäudeVersicherungsortIndex + i + 1).RisikoGL
            m_arrTarifierung(iGebäudeVersicherungsortIndex + i).RisikoMV = m_arrTarifierung(iGebäudeVersicherungsortIndex + i + 1).RisikoMV
            m_arrTarifierung(iGebäudeVersicherungsortIndex + i).RisikoFeuerrohbau = m_arrTarifierung(iGebäudeVersicherungsortIndex + i + 1).RisikoFeuerrohbau

            Dim myGroup2 As DevExpress.XtraLayout.LayoutControlItem
            myGroup2 = CType(m_arrTarifierung(iGebäudeVersicherungsortIndex + i).Gebäude(0), LayoutControlItem)

            Dim myGroup3 As DevExpress.XtraLayout.LayoutControlItem
            myGroup3 = CType(m_arrTarifierung(iGebäudeVersicherungsortIndex + i + 1).Gebäude(0), LayoutControlItem)

            ' The building panel moves to the lower item and gets that item's slot number as its
            ' new IndexImArray.
            myGroup2.Control = myGroup3.Control
            If myGroup2.Control IsNot Nothing Then CType(myGroup2.Control, panelGebäudeVersicherung).IndexImArray = iGebäudeVersicherungsortIndex + i

            myGroup2 = CType(m_arrTarifierung(iGebäudeVersicherungsortIndex + i).Mietverlust(0), LayoutControlItem)
            myGroup3 = CType(m_arrTarifierung(iGebäudeVersicherungsortIndex + i + 1).Mietverlust(0), LayoutControlItem)

            myGroup2.Control = myGroup3.Control

            myGroup2 = CType(m_arrTarifierung(iGebäudeVersicherungsortIndex + i).Glas(0), LayoutControlItem)
            myGroup3 = CType(m_arrTarifierung(iGebäudeVersicherungsortIndex + i + 1).Glas(0), LayoutControlItem)

            myGroup2.Control = myGroup3.Control

            myGroup2 = CType(m_arrTarifierung(iGebäudeVersicherungsortIndex + i).Gebäude(0), LayoutControlItem)
            ' Item size follows the moved RisikoFeuerrohbau flag: 928 by 1571 with fire-shell
            ' construction, otherwise 928 by 1393.
            If m_arrTarifierung(iGebäudeVersicherungsortIndex + i).RisikoFeuerrohbau Then
                myGroup2.MinSize = New System.Drawing.Size(928, 1571)
                myGroup2.MaxSize = New System.Drawing.Size(928, 1571)
                myGroup2.Size = New System.Drawing.Size(928, 1571)
            Else
                myGroup2.MinSize = New System.Drawing.Size(928, 1393)
                myGroup2.MaxSize = New System.Drawing.Size(928, 1393)
                myGroup2.Size = New System.Drawing.Size(928, 1393)
            End If


            ' When building 1 of location 1 is removed, the panel now in slot 0 gets its
            ' completion date enabled again. Its RisikoGG is forced to True, and this is repeated
            ' on every pass of the loop.
            If iVersicherungsort = 1 And iGebäude = 1 Then
                'bei Gebäude 1, Ort 1: Bauvorhaben
                myGroup = CType(m_arrTarifierung(iGebäudeVersicherungsortIndex).Gebäude(0), LayoutControlItem)

                Dim myGebäude As panelGebäudeVersicherung
                myGebäude = CType(myGroup.Control, panelGebäudeVersicherung)


                If Not (IsNothing(myGebäude)) Then
                    myGebäude.dtmFertigstellung.Enabled = True
                End If

                'Risiko GG
                m_arrTarifierung(iGebäudeVersicherungsortIndex).RisikoGG = True
            End If
        Next

        'der Rechenweg wird sowieso erst beim Klick berechnet,
        '=> muss also auch nicht rophiert werden

        Rem das Höchste freimachen
        m_arrTarifierung(iGebäudeVersicherungsortIndex + 4).RisikoGG = False
        ' After the shift, the top slot of the location (base + 4) is free, so its GG, MV and GL
        ' flags are cleared. DeAktivierePanelVisibility is then called for the range base to base
        ' + 4.
        m_arrTarifierung(iGebäudeVersicherungsortIndex + 4).RisikoMV = False
        m_arrTarifierung(iGebäudeVersicherungsortIndex + 4).RisikoGL = False

        Rem clearing out other panels.... *seufz* a lot of clutter
        DeAktivierePanelVisibility(iGebäudeVersicherungsortIndex, CShort(iGebäudeVersicherungsortIndex + 4))

        'jedes Panel überschreiben sprich um eins nach oben hin verschieben
        '000-001, 001-002, ..., und das höchste "abschreiben"

    End Sub

#End Region

End Class

' Manages the insurance locations on the commercial-building form: adding a location control below
' the last one, deleting one after confirmation, and shifting every later location, its five
' tariff slots and its hint labels up by one place. marrRisikoorte holds the location controls in
' screen order and AnzRisikoorte their count; m_arrTarifierung holds five tariff slots per
' location (slot = location index * 5 + building number - 1, 20 in all), and
' m_arrVersicherungsorte holds four lump-sum declaration groups. Order matters: AddRisikoort reads
' the current last entry before raising the count, and RisikoortEntfernen removes buildings and
' shifts data before lowering it. The file also builds the layout control and its groups, and
' provides buttons that expand or collapse one kind of group across all slots.
Imports DevExpress.XtraLayout

''' <summary>
''' (Prüfe:) Objekte als statisch zwingend !! sonst werden Daten in der Klasse überlagert !!! wenn nrhIndex > 1 
''' </summary>
''' <remarks></remarks>
Partial Public Class frmGewerbeGebäude
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Its Left sets the horizontal position of each new location control, and its Top anchors the
    ''' first location after a deletion.
    ''' </summary>
    Friend WithEvents hinweis2 As genLabel

#Region " Membervariablen "
#End Region

#Region " Risikoörter "

    ''' <summary>
    ''' Needs at least one existing location, because the new control's position is taken from
    ''' marrRisikoorte(AnzRisikoorte - 1). It also needs AnzRisikoorte to still hold the old count
    ''' at that point.
    ''' </summary>
    Public Sub AddRisikoort()
        Dim objVersicherungsort As New ucRisikoOrtMitGebaeude
        With objVersicherungsort
            .Left = hinweis2.Left - 4
            .objRisikoOrt.AllowEdit = False
            .objRisikoOrt.ShowCaptionLine = True
            ' Stacks the new control 16 px under the current last one. For example, a last control
            ' at Top 100 with Height 200 puts the new one at Top 316.
            .Top = marrRisikoorte(AnzRisikoorte - 1).Risiko.Top + marrRisikoorte(AnzRisikoorte - 1).Risiko.Height + 16
        End With
        AnzRisikoorte += 1

        Debug.Print("Risikoort " & AnzRisikoorte & " hinzugefügt!")
        ' The upper bound equals the new count, which leaves one element beyond the last used
        ' index. For example, a count of 2 gives indexes 0..2, and the new control is stored at
        ' index 1.
        ReDim Preserve marrRisikoorte(AnzRisikoorte)

        'LfdNr des Objektes festelegen
        objVersicherungsort.ObjektIndex = AnzRisikoorte - 1
        'Betriebsarten einrichten
        objVersicherungsort.objGebaeude1.AddBetriebsarten()
        'Gebäude einrichten

        objVersicherungsort.LfdNrRisikoort = AnzRisikoorte
        ' ObjektIndex is zero-based and LfdNrRisikoort is one-based, so location 2 has ObjektIndex
        ' 1. RenumRisiken then renumbers the risks inside the control from that number.
        objVersicherungsort.RenumRisiken()

        ' Sets up building 1 of the new location, which is identified by its one-based number.
        GebäudeEinrichten(objVersicherungsort.LfdNrRisikoort, 1)

        'Versicherungsort einfügen
        VersicherungsortPDEinrichten(AnzRisikoorte)

        'Objekt aufnehmen
        marrRisikoorte(AnzRisikoorte - 1).Risiko = objVersicherungsort

        ' The control is stored in the array before it is placed on the risk page, so the array
        ' and the page list it in the same order.
        page01Risiken.Controls.Add(objVersicherungsort)
        ' Modell3 hides the glass and rent-loss choices and locks the main building fields, while
        ' Modell2 locks only the construction year.
        If Modell3 Then
            'Linie im Risiko unsichtbar machen
            With objVersicherungsort
                .objRisikoOrt.lblMV.Visible = False
                .objRisikoOrt.lblGL.Visible = False
                .objRisikoOrt.chkSparteGL.Visible = False
                .objRisikoOrt.chkSparteMV.Visible = False

                'Gebaeude- Parameter nicht enabled stellen
                .objGebaeude1.cmbHauptwagnis.Enabled = False
                .objGebaeude1.cmbGebaeudeTyp.Enabled = False
                .objGebaeude1.txtGebaeudeBaujahr.Enabled = False
                .objGebaeude1.cmdSuchen.Enabled = False
            End With
        ElseIf Modell2 Then
            objVersicherungsort.objGebaeude1.txtGebaeudeBaujahr.Enabled = False
        End If 'modell3

        ' The add button follows the new control only while there are fewer than four locations
        ' and Modell2 is off. Otherwise it is hidden, so the button allows four locations at most,
        ' and in Modell2 it disappears after any add.
        If AnzRisikoorte < 4 And Modell2 = False Then
            cmdAddRisikoort.Top = objVersicherungsort.Top + objVersicherungsort.Height + 8
        Else
            cmdAddRisikoort.Visible = False
        End If

        ' The control is created at run time, so its events are wired here with AddHandler instead
        ' of Handles clauses.
        AddHandler objVersicherungsort.DoDelete, AddressOf HandlerDoDelete
        AddHandler objVersicherungsort.SizeChanged, AddressOf objVersicherungsort1_SizeChanged
        AddHandler objVersicherungsort.RisikoOrtValidated, AddressOf objVersicherungsort_RisikoOrtValidated

        AddHandler objVersicherungsort.GebäudeGelöscht, AddressOf objVersicherungsort_GebäudeGelöscht
        AddHandler objVersicherungsort.GebäudeHinzugefuegt, AddressOf objVersicherungsort_GebäudeHinzugefuegt
        AddHandler objVersicherungsort.BSChanged, AddressOf objVersicherungsort1_BSChanged
        AddHandler objVersicherungsort.HauptwagnisChanged, AddressOf objVersicherungsort1_HauptwagnisChanged
        AddHandler objVersicherungsort.RisikoOrtChanged, AddressOf objVersicherungsort1_RisikoOrtChanged
        AddHandler objVersicherungsort.RisikoGebäudeChanged, AddressOf objVersicherungsort1_RisikoGebäudeChanged
        AddHandler objVersicherungsort.RisikenChanged, AddressOf objVersicherungsort1_RisikenChanged
        AddHandler objVersicherungsort.FeuerrohbauChanged, AddressOf objVersicherungsort1_FeuerrohbauChanged
        AddHandler objVersicherungsort.ElementarZoneChanged, AddressOf objVersicherungsort1_ElementarZoneChanged
        AddHandler objVersicherungsort.ClassMouseWheel, AddressOf doScroll

        'alle Tarifierungsgruppen sollen eingeklappt sein, um die Übersicht zu behalten
        DeActivateRisiken()
        ' The range 0 to 19 covers all 20 tariff slots, so every tariff group is collapsed and the
        ' overview stays short.
        DeAktivierePanelVisibility(0, 19)
        'Focus setzen
        objVersicherungsort.Focus()
    End Sub

    ''' <summary>
    ''' Continues only when RentadorMsgBox returns 1. It then deletes the location and shifts the
    ''' four pairs of hint labels to match the new order.
    ''' </summary>
    Public Sub DelRisikoort(ByVal iRisikoortIndex As Short)
        If RentadorMsgBox("Mit dem Entfernen eines Versicherungsortes werden auch sämtliche Gebäude dieses Versicherungsortes entfernt" & vbCrLf & "Möchten Sie den Versicherungsort tatsächlich löschen?", MsgBoxStyle.Question, "Löschen eines Versicherungsortes") = 1 Then
            RisikoortEntfernen(iRisikoortIndex)

            'Hinweis aktualisieren
            Select Case iRisikoortIndex
                ' Each case copies every later label pair one place up and clears pair 4. For
                ' example, deleting index 1 copies pair 3 into 2 and pair 4 into 3, then empties
                ' pair 4.
                Case 3
                    hinweisRisiko4.Text = ""
                    hinweisAnzRisiken4.Text = ""
                Case 2
                    hinweisRisiko3.Text = hinweisRisiko4.Text
                    hinweisAnzRisiken3.Text = hinweisAnzRisiken4.Text
                    hinweisRisiko4.Text = ""
                    hinweisAnzRisiken4.Text = ""
                Case 1
                    hinweisRisiko2.Text = hinweisRisiko3.Text
                    hinweisAnzRisiken2.Text = hinweisAnzRisiken3.Text
                    hinweisRisiko3.Text = hinweisRisiko4.Text
                    hinweisAnzRisiken3.Text = hinweisAnzRisiken4.Text
                    hinweisRisiko4.Text = ""
                    hinweisAnzRisiken4.Text = ""
                ' This is the only branch that also refreshes hinweisRisiko, showing it when the
                ' first hint slot ends up empty.
                Case 0
                    hinweisRisiko1.Text = hinweisRisiko2.Text
                    hinweisAnzRisiken1.Text = hinweisAnzRisiken2.Text
                    hinweisRisiko2.Text = hinweisRisiko3.Text
                    hinweisAnzRisiken2.Text = hinweisAnzRisiken3.Text
                    hinweisRisiko3.Text = hinweisRisiko4.Text
                    hinweisAnzRisiken3.Text = hinweisAnzRisiken4.Text
                    hinweisRisiko4.Text = ""
                    hinweisAnzRisiken4.Text = ""
                    'Hinweis anzeigen
                    hinweisRisiko.Visible = (hinweisRisiko1.Text = "")
            End Select
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Risikoort mit allen Gebäuden und Versicherungen entfernen...
    ''' </summary>
    ''' <param name="iRisikoortIndex"></param>
    ''' <remarks></remarks>
    Public Sub RisikoortEntfernen(ByVal iRisikoortIndex As Short)
        ' shAlterIndex is the destination slot and shNeuerIndex the source slot when tariff data
        ' moves up from the following location.
        Dim intI As Integer
        Dim shNeuerIndex As Short, shAlterIndex As Short
        Dim layoutItem As LayoutControlItem
        Dim layoutItem2 As LayoutControlItem
        Dim LayoutControl As panelGebäudeVersicherung
        Dim newHeight As Short

        '(1) Entferne die Gebäude des Risikoortes
        GebäudeEntfernen(marrRisikoorte(iRisikoortIndex).Risiko.LfdNrRisikoort, 5)
        ' Buildings 5 down to 1 are removed by the location's one-based number. This happens
        ' before any shifting, while that number still belongs to the deleted location.
        GebäudeEntfernen(marrRisikoorte(iRisikoortIndex).Risiko.LfdNrRisikoort, 4)
        GebäudeEntfernen(marrRisikoorte(iRisikoortIndex).Risiko.LfdNrRisikoort, 3)
        GebäudeEntfernen(marrRisikoorte(iRisikoortIndex).Risiko.LfdNrRisikoort, 2)
        GebäudeEntfernen(marrRisikoorte(iRisikoortIndex).Risiko.LfdNrRisikoort, 1)

        ' With a single location the control is kept and only its values are reset, so the page
        ' never loses its last location.
        If AnzRisikoorte = 1 Then
            marrRisikoorte(0).Risiko.ResetValues()
        Else
            '(2) Versicherungsort mit allen Versicherungsdaten entfernen...
            page01Risiken.Controls.Remove(marrRisikoorte(iRisikoortIndex).Risiko)
            ' Dispose is queued with BeginInvoke instead of being called directly, so the control
            ' is freed only after the current message is finished. This matters when the deletion
            ' starts from one of the control's own events.
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf marrRisikoorte(iRisikoortIndex).Risiko.Dispose))

            '(3.2) Verschieben der Risikoorte um die Position des gelöschten Risikoortes

            ' For Tarifierungsgruppen 
            For shIndex As Integer = iRisikoortIndex To AnzRisikoorte - 1 - 1

                'Daten übernehmen
                marrRisikoorte(shIndex) = marrRisikoorte(shIndex + 1) 'Alle Values werden kopiert !
                'Neuer Index muss verarbeitet werden...
                marrRisikoorte(shIndex).Risiko.ObjektIndex = shIndex

                ' Each later entry moves down one index and takes over that ObjektIndex. The first
                ' entry sits 28 px under hinweis2, and each other entry sits 5 px below its
                ' predecessor. For example, with 4 locations and index 1 deleted, indexes 1 and 2
                ' take the entries from 2 and 3.
                If shIndex = 0 Then
                    marrRisikoorte(0).Risiko.objRisikoOrt.ShowCaptionLine = True
                    marrRisikoorte(0).Risiko.Top = hinweis2.Top + 28
                Else
                    marrRisikoorte(shIndex).Risiko.Top = marrRisikoorte(shIndex - 1).Risiko.Top + marrRisikoorte(shIndex - 1).Risiko.Height + 5
                End If
            Next 'mal shIndex

            For shIndexNeu As Integer = iRisikoortIndex To AnzRisikoorte - 1 - 1
                For intI = 1 To 5
                    ' Both indexes follow the rule slot = location * 5 + building - 1. For
                    ' example, shIndexNeu = 1 and intI = 2 give destination slot 6 and source slot
                    ' 11.
                    shAlterIndex = shIndexNeu * 5 - 1 + intI
                    shNeuerIndex = (shIndexNeu + 1) * 5 - 1 + intI

                    'Wert mit Feldbuchstaben übernehmen
                    'LfdNummer nicht als Index der Gruppenversicherungen verwendet werden, da
                    'An oder Abwahl des Kontrollkästchens /Optionsfeldes
                    'bereits zu doubletten in den ersten indexen führen kann !==> laufenden Index verwenden
                    m_arrTarifierung(shAlterIndex).RisikoGG = m_arrTarifierung(shNeuerIndex).RisikoGG
                    ' The risk flags are copied by running slot rather than by building number, as
                    ' the comment above explains.
                    m_arrTarifierung(shAlterIndex).RisikoGL = m_arrTarifierung(shNeuerIndex).RisikoGL
                    m_arrTarifierung(shAlterIndex).RisikoMV = m_arrTarifierung(shNeuerIndex).RisikoMV
                    m_arrTarifierung(shAlterIndex).RisikoFeuerrohbau = m_arrTarifierung(shNeuerIndex).RisikoFeuerrohbau

                    'Panelposition
                    layoutItem = CType(m_arrTarifierung(shAlterIndex).Gebäude.Items(0), LayoutControlItem)
                    layoutItem2 = CType(m_arrTarifierung(shNeuerIndex).Gebäude.Items(0), LayoutControlItem)
                    ' The panel control shown in the source slot's layout item is moved into the
                    ' destination slot's item, for the building, rent-loss and glass groups alike.
                    layoutItem.Control = layoutItem2.Control

                    layoutItem = CType(m_arrTarifierung(shAlterIndex).Mietverlust.Items(0), LayoutControlItem)
                    layoutItem2 = CType(m_arrTarifierung(shNeuerIndex).Mietverlust.Items(0), LayoutControlItem)
                    layoutItem.Control = layoutItem2.Control

                    layoutItem = CType(m_arrTarifierung(shAlterIndex).Glas.Items(0), LayoutControlItem)
                    layoutItem2 = CType(m_arrTarifierung(shNeuerIndex).Glas.Items(0), LayoutControlItem)
                    layoutItem.Control = layoutItem2.Control

                    'Versicherungs.Größe des zu verschiebenden Items umrechnen
                    layoutItem = CType(m_arrTarifierung(shAlterIndex).Gebäude.Items(0), LayoutControlItem)
                    ' The moved building panel sets the item height through its SollHoehe at a
                    ' fixed width of 928, and learns its new slot through IndexImArray. An empty
                    ' item gets height 0.
                    LayoutControl = CType(layoutItem.Control, panelGebäudeVersicherung)
                    newHeight = If(LayoutControl Is Nothing, 0, LayoutControl.SollHoehe)
                    If LayoutControl IsNot Nothing Then LayoutControl.IndexImArray = shAlterIndex

                    layoutItem.MinSize = (New Size(928, newHeight))
                    layoutItem.MaxSize = (New Size(928, newHeight))
                    layoutItem.Size = (New Size(928, newHeight))
                Next 'intI
            Next 'shIndexNeu

            'Alle Werte von einem drunter...
            For intI = 1 To 5
                ' These are the five slots of the old last location. For example, with 4 locations
                ' they are slots 15 to 19. Their contents have already moved up, so the flags are
                ' cleared and the controls detached.
                shAlterIndex = (AnzRisikoorte - 1) * 5 - 1 + intI

                '(5) Tarifierungsgruppen löschen
                m_arrTarifierung(shAlterIndex).RisikoGG = False
                m_arrTarifierung(shAlterIndex).RisikoGL = False
                m_arrTarifierung(shAlterIndex).RisikoMV = False
                m_arrTarifierung(shAlterIndex).RisikoFeuerrohbau = False

                'Panelposition
                layoutItem = CType(m_arrTarifierung(shAlterIndex).Gebäude.Items(0), LayoutControlItem)
                layoutItem.Control = Nothing
                layoutItem = CType(m_arrTarifierung(shAlterIndex).Mietverlust.Items(0), LayoutControlItem)
                layoutItem.Control = Nothing
                layoutItem = CType(m_arrTarifierung(shAlterIndex).Glas.Items(0), LayoutControlItem)
                layoutItem.Control = Nothing
            Next 'intI

            '(6) Pauschaldeklarationen der folgenden Versicherungsorte nachrücken
            VersicherungsortPDEntfernen(iRisikoortIndex + 1)

            'Layoutcontrol anpassen
            DeAktivierePanelVisibility(iRisikoortIndex * 5, 19)

            'Zählervariable anpassen !!
            AnzRisikoorte -= 1

            ' The count is lowered only after the loops above have used the old count. The
            ' following VersicherungsortPDEntfernen call receives the one-based number of the
            ' first location after the deleted one. For example, a count of 4 becomes 3, and the
            ' array keeps indexes 0..3.
            ReDim Preserve marrRisikoorte(AnzRisikoorte)

            'Button anpassen
            If AnzRisikoorte + 1 = 4 Then cmdAddRisikoort.Visible = True
            ' The button reappears when there were four locations before the deletion, and it
            ' always moves 8 px below the new last location.
            cmdAddRisikoort.Top = marrRisikoorte(AnzRisikoorte - 1).Risiko.Top + marrRisikoorte(AnzRisikoorte - 1).Risiko.Height + 8
            'Nummernkreis wieder ordnen
            RenumOrte()
            'Markieren deaktivieren
            DeActivateRisiken()
        End If
    End Sub

    ''' <summary>
    ''' Assigns the numbers 1 to AnzRisikoorte in array order, then renumbers each location's risks.
    ''' This is needed after a deletion, because the shifting loop updates only ObjektIndex.
    ''' </summary>
    Public Sub RenumOrte()
        Dim shI As Short
        For shI = 1 To AnzRisikoorte
            marrRisikoorte(shI - 1).Risiko.LfdNrRisikoort = shI
            marrRisikoorte(shI - 1).Risiko.RenumRisiken()
        Next
    End Sub

    ''' <summary>
    ''' Adds one location, with the same rules as AddRisikoort.
    ''' </summary>
    Private Sub cmdAddRisikoort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddRisikoort.Click
        AddRisikoort()
    End Sub

    ''' <summary>
    ''' Init Layoutcontrol & put to parent parameter
    ''' </summary>
    ''' <param name="oTab"></param>
    ''' <param name="oLayoutcontrol"></param>
    ''' <param name="oRootGroup"></param>
    ''' <remarks></remarks>
    Private Sub InitLayoutcontrol(ByRef oTab As DevExpress.XtraTab.XtraTabPage, ByRef oLayoutcontrol As DevExpress.XtraLayout.LayoutControl, ByRef oRootGroup As LayoutControlGroup)
        ' Any error shows its description in a message box and ends the method.
        On Error GoTo err_

        ' Layout is suspended only when IsLoading is false. Resume uses the same test, so each
        ' suspend has a matching resume.
        If Not IsLoading Then oLayoutcontrol.SuspendLayout()
        If Not IsLoading Then Me.SuspendLayout()

        With oLayoutcontrol
            .Location = New System.Drawing.Point(0, 32)
            .Size = New System.Drawing.Size(974, 401)
            .Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
            .OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1584, 223, 672, 742)
            ' The given root group becomes the control's root, and its settings are applied in the
            ' block below.
            .Root = oRootGroup
            .TabIndex = 0

            .AutoScroll = True
            .BackColor = BACKGROUND_COLOR
            'Skin
            .LookAndFeel.UseDefaultLookAndFeel = False
            .LookAndFeel.SkinName = "RentadorSkin"

            .AllowCustomizationMenu = False
        End With

        'Root Group
        With oRootGroup
            .EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.False
            .ExpandButtonLocation = DevExpress.Utils.GroupElementLocation.AfterText
            .ExpandButtonVisible = True
            .GroupBordersVisible = False

            .Location = New System.Drawing.Point(0, 0)
            .Size = New System.Drawing.Size(928, 401)
            .TextVisible = False
            .Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
            '===============================DEVEXP================================================================================
            .DefaultLayoutType = DevExpress.XtraLayout.Utils.LayoutType.Vertical
        End With

        'Add the layoutcontrol to the tab 
        oTab.Controls.Add(oLayoutcontrol)

        If Not IsLoading Then oLayoutcontrol.ResumeLayout(False)
        If Not IsLoading Then Me.ResumeLayout(False)
        Exit Sub
err_:
        MsgBox(Err.Description)
    End Sub


    ''' <summary>
    ''' Init RootGroup & congigure
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddGroupToLayoutControl(ByVal i As Short, Optional ByVal iHeight As Short = 1133) As LayoutControlGroup
        'Root group containing the tariferung gebäude
        Dim _TarifierungGebäude As New LayoutControlGroup
        ' Builds a collapsible group that holds one item of fixed size 928 x iHeight, 1133 by
        ' default. The item is indented 14 px on the left. The group starts with Visibility Never
        ' and is returned without being attached to any layout control.
        Dim LayoutControlItem1 As New LayoutControlItem

        'Layoutcontrol group
        With _TarifierungGebäude
            '
            'TarifierungGebäude
            '
            .CustomizationFormText = "objLayoutControlGroup"
            .ExpandButtonVisible = True
            .Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlItem1})
            .Location = New System.Drawing.Point(0, 0)
            .Size = New System.Drawing.Size(948, iHeight)
            .AppearanceGroup.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
            .AppearanceGroup.ForeColor = SELECTED_COLOR
            .AppearanceGroup.Options.UseFont = True
            .AppearanceGroup.Options.UseForeColor = True
            .AppearanceTabPage.PageClient.BackColor = BACKGROUND_COLOR
            .AppearanceGroup.BackColor = BACKGROUND_COLOR
            .AppearanceGroup.Options.UseBackColor = True
            .AppearanceTabPage.PageClient.BackColor = BACKGROUND_COLOR
            .AppearanceTabPage.PageClient.Options.UseBackColor = True
            '==============================DEV EXP==========================================================
            .DefaultLayoutType = DevExpress.XtraLayout.Utils.LayoutType.Vertical

            ' The group starts hidden.
            .Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

            'Set the layout for the first layoutcontrolitem in tarifierunggebäude
            With LayoutControlItem1
                .CustomizationFormText = "objLayoutControlItem"
                .FillControlToClientArea = False
                .Location = New System.Drawing.Point(0, 0)
                .MaxSize = New System.Drawing.Size(928, iHeight)
                .MinSize = New System.Drawing.Size(928, iHeight)
                .Size = New System.Drawing.Size(928, iHeight)
                ' Custom constraints are needed for the MinSize and MaxSize below to take effect,
                ' which pins the item to exactly 928 x iHeight.
                .SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
                .Padding = New DevExpress.XtraLayout.Utils.Padding(14, 0, 0, 0)
                .TextSize = New System.Drawing.Size(0, 0)
                .TextToControlDistance = 0
                .TextVisible = False
            End With
        End With

        Return _TarifierungGebäude
    End Function


    'Control the layout-Controls (Open & Close Gebäude, Mietverlust, Glas, PD)
    'Open all Gebäude
    Private Sub cmdGBAuf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGBAuf.Click
        Dim shI As Short
        ' Loops over all 20 tariff slots, which is four locations times five buildings, including
        ' slots that are currently empty.
        For shI = 0 To 19
            m_arrTarifierung(shI).Gebäude.Expanded = True
        Next shI
    End Sub

    'Close all Gebäude
    Private Sub cmdGBZu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGBZu.Click
        Dim shI As Short
        For shI = 0 To 19
            m_arrTarifierung(shI).Gebäude.Expanded = False
        Next shI
    End Sub

    'Open all Pauschaldeklarationen
    Private Sub cmdPDAuf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPDAuf.Click
        Dim shI As Short
        ' Pauschaldeklaration groups exist once per location, so this loop covers only the four
        ' location indexes.
        For shI = 0 To 3
            m_arrVersicherungsorte(shI).Pauschaldeklaration.Expanded = True
        Next shI
    End Sub

    'Close all Pauschaldeklarationen
    Private Sub cmdPDZu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPDZu.Click
        Dim shI As Short
        For shI = 0 To 3
            m_arrVersicherungsorte(shI).Pauschaldeklaration.Expanded = False
        Next shI
    End Sub

    'Open all Mietverlust
    Private Sub cmdMVAuf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMVAuf.Click
        Dim shI As Short
        For shI = 0 To 19
            m_arrTarifierung(shI).Mietverlust.Expanded = True
        Next shI
    End Sub

    'Close all Mietverlust
    Private Sub cmdMVZu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMVZu.Click
        Dim shI As Short
        For shI = 0 To 19
            m_arrTarifierung(shI).Mietverlust.Expanded = False
        Next shI
    End Sub

    'Open all Glas
    Private Sub cmdGLAuf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGLAuf.Click
        Dim shI As Short
        For shI = 0 To 19
            m_arrTarifierung(shI).Glas.Expanded = True
        Next shI
    End Sub

    'Close all Glas
    Private Sub cmdGLZu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGLZu.Click
        Dim shI As Short
        For shI = 0 To 19
            m_arrTarifierung(shI).Glas.Expanded = False
        Next shI
    End Sub

    'Open all Rechenweg
    Private Sub cmdRWAuf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRWAuf.Click
        Dim shI As Short
        For shI = 0 To 19
            ' Rechenweg follows the same 20-slot pattern as the building, rent-loss and glass
            ' buttons.
            m_arrTarifierung(shI).Rechenweg.Expanded = True
        Next shI
    End Sub

    'Close all Rechenweg
    Private Sub cmdRWZu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRWZu.Click
        Dim shI As Short
        For shI = 0 To 19
            m_arrTarifierung(shI).Rechenweg.Expanded = False
        Next shI
    End Sub


#End Region

End Class

' Lays out a vertical column of question group boxes, from grp00aJagdhaftpflicht down to
' grp04Umweltrisiken, and keeps the groups stacked as they are shown, hidden or resized. Each Hat…
' property stores a flag, shows or hides its group, and places the next group either below it with
' ABSTAND_GRUPPEN spacing or at its own Top, so that the hidden group's slot is taken over. The
' ReLocate handlers apply the same rule whenever a group moves, resizes or changes visibility, so
' one change ripples down the chain until the last handler sets the control's own Height.
' SetOptionsToGID switches several radio groups between a two-choice layout and a wider
' three-choice layout that adds "unbekannt". Branch rows and boat rows are kept in 1-based arrays
' that are grown and shrunk with ReDim Preserve, and their counters always name the last used
' slot.
Partial Public Class ucAllgemeineFragenHaft
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents lblVereinbarung1 As genLabel
    Friend WithEvents lblVereinbarung2 As genLabel
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents grp02bBoote As genGroupBox
    Friend WithEvents cmdAddDetailBoot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox4 As PictureBox
    ''' <summary>
    ''' First boat row, placed on the form at design time; InitBoote stores it as marrBoote(1).
    ''' </summary>
    Friend WithEvents objDetailBoot1 As ucBoot

#Region "Events"

    Public Event UmweltChanged As UmweltChangedEventHandler

#End Region

#Region "Properties, Bereiche 'Gehört dazu'"

    ''' <summary>
    ''' Shows or hides the follow-up questions 01_03 to 01_06 as one block, then refits
    ''' grp01AllgemeineFragen to end 15 pixels below the lowest visible editor.
    ''' </summary>
    Public Property HatSubunternehmer() As Boolean
        Get
            HatSubunternehmer = m_bHatSubunternehmer
        End Get
        Set(value As Boolean)
            m_bHatSubunternehmer = value

            lblFrage01_03.Visible = value
            optFrage01_03.Visible = value
            GenLabel1.Visible = value
            lblFrage01_04.Visible = value
            perFrage01_04.Visible = value
            suffixBS.Visible = value
            lblFrage01_05.Visible = value
            curFrage01_05.Visible = value
            GenLabelEUR1.Visible = value
            lblFrage01_06.Visible = value
            memoFrage01_06.Visible = value

            ' The group's resize raises SizeChanged, so grp01AllgemeineFragen_ReLocate moves every
            ' group below it without further calls here.
            If value Then
                grp01AllgemeineFragen.Height = memoFrage01_06.Top + memoFrage01_06.Height + 15
            Else
                grp01AllgemeineFragen.Height = memoFrage01_01.Top + memoFrage01_01.Height + 15
            End If
        End Set
    End Property

    ''' <summary>
    ''' The layout follows value rather than reading grp02Filialen.Visible back, because Visible
    ''' reads False while any parent control is hidden. For example, with grp02Filialen at Top 400
    ''' and Height 120, boats start at 520 plus ABSTAND_GRUPPEN when branches are shown, and at 400
    ''' when they are hidden.
    ''' </summary>
    Public Property HatFilialen() As Boolean
        Get
            HatFilialen = m_bHatFilialen
        End Get
        Set(value As Boolean)
            m_bHatFilialen = value
            grp02Filialen.Visible = value

            If value Then
                grp02bBoote.Top = grp02Filialen.Top + grp02Filialen.Height + globalLayout.ABSTAND_GRUPPEN
            Else
                grp02bBoote.Top = grp02Filialen.Top
            End If
        End Set
    End Property

    ''' <summary>
    ''' Places grp03Produkthaftpflichtversicherung the same way, directly after the boat group or in
    ''' its slot.
    ''' </summary>
    Public Property HatBoote() As Boolean
        Get
            HatBoote = m_bHatBoote
        End Get
        Set(value As Boolean)
            m_bHatBoote = value
            grp02bBoote.Visible = value

            If value Then
                grp03Produkthaftpflichtversicherung.Top = grp02bBoote.Top + grp02bBoote.Height + globalLayout.ABSTAND_GRUPPEN
            Else
                grp03Produkthaftpflichtversicherung.Top = grp02bBoote.Top
            End If
        End Set
    End Property

    Public Property HatProdukthaft() As Boolean
        Get
            HatProdukthaft = m_bHatProdukthaft
        End Get
        Set(value As Boolean)
            m_bHatProdukthaft = value
            grp03Produkthaftpflichtversicherung.Visible = value

            If value Then
                grp04Umweltrisiken.Top = grp03Produkthaftpflichtversicherung.Top + grp03Produkthaftpflichtversicherung.Height + globalLayout.ABSTAND_GRUPPEN
            Else
                grp04Umweltrisiken.Top = grp03Produkthaftpflichtversicherung.Top
            End If

        End Set
    End Property

    ''' <summary>
    ''' Besides placing the group, this setter sizes the whole control so it ends at the bottom of
    ''' the lowest group whose flag is set. The flags are checked from the bottom upward, and
    ''' grp00cVereinbarungen is the fallback. The setter reads the stored flags, so the other Hat…
    ''' properties should be set before this one. After that, the height is only recomputed when
    ''' grp04Umweltrisiken moves or resizes.
    ''' </summary>
    Public Property HatUmweltrisiken() As Boolean
        Get
            HatUmweltrisiken = m_bHatUmweltrisiken
        End Get
        Set(value As Boolean)
            m_bHatUmweltrisiken = value
            grp04Umweltrisiken.Visible = value

            ' Reads the flag just stored, which equals value.
            If HatUmweltrisiken Then
                Me.Height = grp04Umweltrisiken.Top + grp04Umweltrisiken.Height
            ElseIf HatProdukthaft Then
                Me.Height = grp03Produkthaftpflichtversicherung.Top + grp03Produkthaftpflichtversicherung.Height
            ElseIf HatBoote Then
                Me.Height = grp02bBoote.Top + grp02bBoote.Height
            ElseIf HatFilialen Then
                Me.Height = grp02Filialen.Top + grp02Filialen.Height
            ElseIf HatVereinbarungen Then
                Me.Height = grp01bVereinbarungenGSO.Top + grp01bVereinbarungenGSO.Height
            ElseIf HatAllgemeineAngaben Then
                Me.Height = grp01AllgemeineFragen.Top + grp01AllgemeineFragen.Height
            Else
                Me.Height = grp00cVereinbarungen.Top + grp00cVereinbarungen.Height
            End If
        End Set
    End Property

    ''' <summary>
    ''' Head of the chain: showing or hiding the hunting group decides where grp00bRisikoanschrift
    ''' starts.
    ''' </summary>
    Public Property HatJagd() As Boolean
        Get
            HatJagd = m_bHatJagd
        End Get
        Set(value As Boolean)
            m_bHatJagd = value
            grp00aJagdhaftpflicht.Visible = value

            If value Then
                grp00bRisikoanschrift.Top = grp00aJagdhaftpflicht.Top + grp00aJagdhaftpflicht.Height + globalLayout.ABSTAND_GRUPPEN
            Else
                grp00bRisikoanschrift.Top = grp00aJagdhaftpflicht.Top
            End If
        End Set
    End Property

    Public Property HatAllgemeineAngaben() As Boolean
        Get
            HatAllgemeineAngaben = m_bHatAllgemeineAngaben
        End Get
        Set(value As Boolean)
            m_bHatAllgemeineAngaben = value
            grp01AllgemeineFragen.Visible = value

            If value Then
                grp01bVereinbarungenGSO.Top = grp01AllgemeineFragen.Top + grp01AllgemeineFragen.Height + globalLayout.ABSTAND_GRUPPEN
            Else
                grp01bVereinbarungenGSO.Top = grp01AllgemeineFragen.Top
            End If
        End Set
    End Property

    Public Property HatRisikoanschrift() As Boolean
        Get
            HatRisikoanschrift = m_bHatRisikoanschrift
        End Get
        Set(value As Boolean)
            m_bHatRisikoanschrift = value
            grp00bRisikoanschrift.Visible = value

            If value Then
                grp00cVereinbarungen.Top = grp00bRisikoanschrift.Top + grp00bRisikoanschrift.Height + globalLayout.ABSTAND_GRUPPEN
            Else
                grp00cVereinbarungen.Top = grp00bRisikoanschrift.Top
            End If
        End Set
    End Property

    Public Property HatVereinbarungen() As Boolean
        Get
            HatVereinbarungen = m_bHatVereinbarungen
        End Get
        Set(value As Boolean)
            m_bHatVereinbarungen = value
            grp01bVereinbarungenGSO.Visible = value

            If value Then
                grp02Filialen.Top = grp01bVereinbarungenGSO.Top + grp01bVereinbarungenGSO.Height + globalLayout.ABSTAND_GRUPPEN
            Else
                grp02Filialen.Top = grp01bVereinbarungenGSO.Top
            End If
        End Set
    End Property

    ''' <summary>
    ''' Records the mode last passed to SetOptionsToGID.
    ''' </summary>
    Private Property IsGID() As Boolean

    ''' <summary>
    ''' True widens the radio groups to three choices; False returns them to two. infoFrage04_01 is
    ''' moved sideways to match the changed width of optFrage04_01.
    ''' </summary>
    Public WriteOnly Property SetOptionsToGID() As Boolean
        Set(Value As Boolean)
            IsGID = Value

            InitOptions(optFrage01_03, Value)
            InitOptions(optFrage03_01, Value)
            InitOptions(optFrage03_02, Value)
            InitOptions(optFrage04_01, Value)
            If Value Then
                infoFrage04_01.Left = 697
            Else
                infoFrage04_01.Left = 532
            End If
            InitOptions(optFrage04_02, Value)
            InitOptions(optFrage04_03, Value)
        End Set
    End Property

    ''' <summary>
    ''' The item count checks make the call repeatable. A third item is added only when exactly two
    ''' exist, and index 2 is removed only when three exist, so switching modes twice never stacks
    ''' extra items. In GID mode the new "unbekannt" item (value -1) is preselected only when it has
    ''' just been added, otherwise the current choice stays. In the other mode the selection is
    ''' cleared on every call. Either way, changing SelectedIndex fires the SelectedIndexChanged
    ''' handlers, which disable the dependent inputs because the index is not 0.
    ''' </summary>
    Private Sub InitOptions(ByRef oOpt As DevExpress.XtraEditors.RadioGroup, ByVal bIsGID As Boolean)
        If bIsGID Then
            With oOpt
                .Width = 265
                If .Properties.Items.Count = 2 Then
                    Dim itm As New DevExpress.XtraEditors.Controls.RadioGroupItem()
                    itm.Description = "unbekannt"
                    itm.Value = -1

                    .Properties.Items.Add(itm)
                    .SelectedIndex = 2
                End If
            End With
        Else
            With oOpt
                .Width = 100
                If .Properties.Items.Count = 3 Then
                    ' Removes the "unbekannt" item that GID mode added at index 2.
                    .Properties.Items.RemoveAt(2)
                End If
                .SelectedIndex = -1
            End With
        End If
    End Sub

#End Region

#Region "Properties, Bereiche Allgemein"

    ''' <summary>
    ''' The dependent inputs are enabled only for the first choice, index 0. Index 1, the
    ''' "unbekannt" item at index 2, and no selection (-1) all disable them.
    ''' </summary>
    Private Sub optFrage01_03_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optFrage01_03.SelectedIndexChanged
        perFrage01_04.Enabled = optFrage01_03.SelectedIndex = 0
        curFrage01_05.Enabled = optFrage01_03.SelectedIndex = 0
        memoFrage01_06.Enabled = optFrage01_03.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Same rule: memoFrage03_01a is usable only when the first choice is selected.
    ''' </summary>
    Private Sub optFrage03_01_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optFrage03_01.SelectedIndexChanged
        memoFrage03_01a.Enabled = optFrage03_01.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' All three detail inputs follow the first choice of optFrage03_02.
    ''' </summary>
    Private Sub optFrage03_02_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optFrage03_02.SelectedIndexChanged
        txtFrage03_02a1.Enabled = optFrage03_02.SelectedIndex = 0
        txtFrage03_02a2.Enabled = optFrage03_02.SelectedIndex = 0
        perFrage03_02a3.Enabled = optFrage03_02.SelectedIndex = 0
    End Sub


    ''' <summary>
    ''' txtFrage04_02a follows the first choice of optFrage04_02.
    ''' </summary>
    Private Sub optFrage04_02_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optFrage04_02.SelectedIndexChanged
        txtFrage04_02a.Enabled = optFrage04_02.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' txtFrage04_03a follows the first choice of optFrage04_03.
    ''' </summary>
    Private Sub optFrage04_03_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optFrage04_03.SelectedIndexChanged
        txtFrage04_03a.Enabled = optFrage04_03.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' First link of the relocation chain. Setting the next group's Top raises its LocationChanged,
    ''' whose handler positions the group after it, and so on down to grp04Umweltrisiken_ReLocate.
    ''' If a group is not visible, the next group takes its Top, so hidden groups leave no gap.
    ''' </summary>
    Private Sub grp00aJagshaftpflicht_ReLocate(sender As Object, e As EventArgs) Handles grp00aJagdhaftpflicht.LocationChanged, grp00aJagdhaftpflicht.VisibleChanged, grp00aJagdhaftpflicht.SizeChanged
        If grp00aJagdhaftpflicht.Visible = True Then
            grp00bRisikoanschrift.Top = grp00aJagdhaftpflicht.Top + grp00aJagdhaftpflicht.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp00bRisikoanschrift.Top = grp00aJagdhaftpflicht.Top
        End If
    End Sub

    ''' <summary>
    ''' Moves grp00cVereinbarungen after the risk address group, or into its slot when that group is
    ''' not visible.
    ''' </summary>
    Private Sub grp00bRisikoanschrift_ReLocate(sender As Object, e As EventArgs) Handles grp00bRisikoanschrift.LocationChanged, grp00bRisikoanschrift.VisibleChanged, grp00bRisikoanschrift.SizeChanged
        If grp00bRisikoanschrift.Visible = True Then
            grp00cVereinbarungen.Top = grp00bRisikoanschrift.Top + grp00bRisikoanschrift.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp00cVereinbarungen.Top = grp00bRisikoanschrift.Top
        End If
    End Sub

    ''' <summary>
    ''' Moves grp01AllgemeineFragen after grp00cVereinbarungen, or into its slot when that group is
    ''' not visible.
    ''' </summary>
    Private Sub grp00cVereinbarungen_ReLocate(sender As Object, e As EventArgs) Handles grp00cVereinbarungen.LocationChanged, grp00cVereinbarungen.VisibleChanged, grp00cVereinbarungen.SizeChanged
        If grp00cVereinbarungen.Visible = True Then
            grp01AllgemeineFragen.Top = grp00cVereinbarungen.Top + grp00cVereinbarungen.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp01AllgemeineFragen.Top = grp00cVereinbarungen.Top
        End If
    End Sub

    ''' <summary>
    ''' Also fires when HatSubunternehmer changes the group's height, so the GSO agreements follow
    ''' the new bottom edge.
    ''' </summary>
    Private Sub grp01AllgemeineFragen_ReLocate(sender As Object, e As EventArgs) Handles grp01AllgemeineFragen.LocationChanged, grp01AllgemeineFragen.VisibleChanged, grp01AllgemeineFragen.SizeChanged
        If grp01AllgemeineFragen.Visible = True Then
            grp01bVereinbarungenGSO.Top = grp01AllgemeineFragen.Top + grp01AllgemeineFragen.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp01bVereinbarungenGSO.Top = grp01AllgemeineFragen.Top
        End If
    End Sub

    ''' <summary>
    ''' Moves grp02Filialen after grp01bVereinbarungenGSO, or into its slot when that group is not
    ''' visible.
    ''' </summary>
    Private Sub grp01bVereinbarungenGSO_ReLocate(sender As Object, e As EventArgs) Handles grp01bVereinbarungenGSO.LocationChanged, grp01bVereinbarungenGSO.VisibleChanged, grp01bVereinbarungenGSO.SizeChanged
        If grp01bVereinbarungenGSO.Visible = True Then
            grp02Filialen.Top = grp01bVereinbarungenGSO.Top + grp01bVereinbarungenGSO.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp02Filialen.Top = grp01bVereinbarungenGSO.Top
        End If
    End Sub

    ''' <summary>
    ''' Fires when AddFiliale or DelFiliale changes the branch group's height, pushing the boat
    ''' group and everything after it.
    ''' </summary>
    Private Sub grp02Filialen_ReLocate(sender As Object, e As EventArgs) Handles grp02Filialen.LocationChanged, grp02Filialen.VisibleChanged, grp02Filialen.SizeChanged
        If grp02Filialen.Visible Then
            grp02bBoote.Top = grp02Filialen.Top + grp02Filialen.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp02bBoote.Top = grp02Filialen.Top
        End If
    End Sub

    ''' <summary>
    ''' Moves grp03Produkthaftpflichtversicherung after the boat group, or into its slot when that
    ''' group is not visible.
    ''' </summary>
    Private Sub grp02bBoote_ReLocate(sender As Object, e As EventArgs) Handles grp02bBoote.LocationChanged, grp02bBoote.VisibleChanged, grp02bBoote.SizeChanged
        If grp02bBoote.Visible = True Then
            grp03Produkthaftpflichtversicherung.Top = grp02bBoote.Top + grp02bBoote.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp03Produkthaftpflichtversicherung.Top = grp02bBoote.Top
        End If
    End Sub

    ''' <summary>
    ''' Moves grp04Umweltrisiken after grp03Produkthaftpflichtversicherung, or into its slot when
    ''' that group is not visible.
    ''' </summary>
    Private Sub grp03Produkthaftpflichtversicherung_ReLocate(sender As Object, e As EventArgs) Handles grp03Produkthaftpflichtversicherung.LocationChanged, grp03Produkthaftpflichtversicherung.VisibleChanged, grp03Produkthaftpflichtversicherung.SizeChanged
        If grp03Produkthaftpflichtversicherung.Visible = True Then
            grp04Umweltrisiken.Top = grp03Produkthaftpflichtversicherung.Top + grp03Produkthaftpflichtversicherung.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp04Umweltrisiken.Top = grp03Produkthaftpflichtversicherung.Top
        End If
    End Sub

    ''' <summary>
    ''' End of the chain. It repeats the height rule of the HatUmweltrisiken setter, based on the
    ''' stored flags rather than actual visibility. It does not listen to VisibleChanged, because
    ''' the setter already handles that case.
    ''' </summary>
    Private Sub grp04Umweltrisiken_ReLocate(sender As Object, e As EventArgs) Handles grp04Umweltrisiken.LocationChanged, grp04Umweltrisiken.SizeChanged
        If HatUmweltrisiken Then
            Me.Height = grp04Umweltrisiken.Top + grp04Umweltrisiken.Height
        ElseIf HatProdukthaft Then
            Me.Height = grp03Produkthaftpflichtversicherung.Top + grp03Produkthaftpflichtversicherung.Height
        ElseIf HatBoote Then
            Me.Height = grp02bBoote.Top + grp02bBoote.Height
        ElseIf HatFilialen Then
            Me.Height = grp02Filialen.Top + grp02Filialen.Height
        ElseIf HatVereinbarungen Then
            Me.Height = grp01bVereinbarungenGSO.Top + grp01bVereinbarungenGSO.Height
        ElseIf HatAllgemeineAngaben Then
            Me.Height = grp01AllgemeineFragen.Top + grp01AllgemeineFragen.Height
        Else
            Me.Height = grp00cVereinbarungen.Top + grp00cVereinbarungen.Height
        End If
    End Sub

#End Region

#Region "Filialen"
    Private Sub cmdAddDetailFilialen_Click(sender As Object, e As EventArgs) Handles cmdAddDetailFilialen.Click
        AddFiliale()
    End Sub

    ''' <summary>
    ''' Only the design-time first row is wired here; rows created by AddFiliale subscribe through
    ''' AddHandler.
    ''' </summary>
    Private Sub objDetailFilialen1_DoDelete(ObjektNummer As Short) Handles objDetailFilialen1.DoDelete
        DelFiliale(ObjektNummer)
    End Sub

    ''' <summary>
    ''' Number of branch rows, which is also the upper bound of marrFilialen. Slot 0 is never used.
    ''' </summary>
    Private Property AnzFilialen() As Short

    ''' <summary>
    ''' Must run before AddFiliale or DelFiliale, because both read marrFilialen(1).
    ''' </summary>
    Private Sub InitFiliale()
        AnzFilialen = 1
        ReDim Preserve marrFilialen(AnzFilialen)

        marrFilialen(AnzFilialen).Objekt = objDetailFilialen1
        marrFilialen(AnzFilialen).Objekt.LfdNummer = 1
    End Sub

    Private Sub AddFiliale()
        Dim weitereFiliale As ucDetailFilialen

        AnzFilialen = AnzFilialen + 1

        weitereFiliale = New ucDetailFilialen()
        weitereFiliale.Left = marrFilialen(1).Objekt.Left
        ' Added rows are created read-only and without the caption line; only the row in slot 1
        ' shows the caption.
        weitereFiliale.AllowEdit = False
        weitereFiliale.ShowCaptionLine = False

        ' Stacks the new row one step (ABSTAND_ZEILEN plus its height) per existing row below the
        ' first. For example, with the first row at Top 30 and Height 40 and ABSTAND_ZEILEN 5, the
        ' third row gets 30 + 40 - 40 + 45 * 2 = 120.
        weitereFiliale.Top = marrFilialen(1).Objekt.Top + marrFilialen(1).Objekt.Height - weitereFiliale.Height + (globalLayout.ABSTAND_ZEILEN + weitereFiliale.Height) * (AnzFilialen - 1)
        weitereFiliale.LfdNummer = AnzFilialen
        grp02Filialen.Controls.Add(weitereFiliale)
        ' The row reports its own LfdNummer through DoDelete, and DelFiliale uses that number as
        ' the array index.
        AddHandler weitereFiliale.DoDelete, AddressOf DelFiliale

        ' The counter was raised first, so the resized array's last slot is the new one.
        ReDim Preserve marrFilialen(AnzFilialen)
        marrFilialen(AnzFilialen).Objekt = weitereFiliale

        ' Moves the add button 16 pixels below the last row and grows the group to 15 pixels below
        ' the button. The group's SizeChanged then shifts the groups below.
        cmdAddDetailFilialen.Top = marrFilialen(AnzFilialen).Objekt.Top + marrFilialen(AnzFilialen).Objekt.Height + 16
        grp02Filialen.Height = cmdAddDetailFilialen.Top + cmdAddDetailFilialen.Height + 15
    End Sub

    ''' <summary>
    ''' iLfdNr must equal the row's current slot; the renumbering below keeps LfdNummer and the
    ''' index in step after every delete.
    ''' </summary>
    Private Sub DelFiliale(ByVal iLfdNr As Short)
        Dim iCnt As Short

        ' With a single row left, that row is cleared instead of removed, so at least one row
        ' always exists.
        If AnzFilialen > 1 Then
            Dim objEntfernt As ucDetailFilialen = marrFilialen(iLfdNr).Objekt
            grp02Filialen.Controls.Remove(objEntfernt)
            RemoveHandler objEntfernt.DoDelete, AddressOf DelFiliale
            objEntfernt.Dispose()

            ' Deleting the first row promotes the second row to slot 1. The promoted row is placed
            ' at the fixed first-row Top of 30 and gets the caption line back. The shift loop then
            ' starts at slot 2.
            If iLfdNr = 1 Then
                marrFilialen(1).Objekt = marrFilialen(2).Objekt
                With marrFilialen(1).Objekt
                    .Top = 30
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                iLfdNr = iLfdNr + 1
            End If

            ' Each later row moves into the previous slot, rises by one row step and is
            ' renumbered. For example, with 4 rows and row 2 deleted, rows 3 and 4 become 2 and 3,
            ' and AnzFilialen drops to 3.
            For iCnt = iLfdNr To AnzFilialen - 1
                marrFilialen(iCnt).Objekt = marrFilialen(iCnt + 1).Objekt
                With marrFilialen(iCnt).Objekt
                    .Top = .Top - (globalLayout.ABSTAND_ZEILEN + marrFilialen(iCnt).Objekt.Height)
                End With
                marrFilialen(iCnt).Objekt.LfdNummer = iCnt
            Next iCnt

            AnzFilialen = AnzFilialen - 1

            ' Drops the last slot, which now repeats the reference already moved one slot down.
            ReDim Preserve marrFilialen(AnzFilialen)

            ' Refits the add button and the group height to the new last row, the same way
            ' AddFiliale does.
            cmdAddDetailFilialen.Top = marrFilialen(AnzFilialen).Objekt.Top + marrFilialen(AnzFilialen).Objekt.Height + 16
            grp02Filialen.Height = cmdAddDetailFilialen.Top + cmdAddDetailFilialen.Height + 15

            marrFilialen(AnzFilialen).Objekt.Focus()
        Else
            marrFilialen(1).Objekt.ResetValues()
            marrFilialen(1).Objekt.Focus()
        End If

        marrFilialen(AnzFilialen).Objekt.Focus()
    End Sub
#End Region

#Region "Boote"
    Private Sub cmdAddDetailBoot_Click(sender As Object, e As EventArgs) Handles cmdAddDetailBoot.Click
        AddBoot()
    End Sub

    ''' <summary>
    ''' Boat deletions from the first row are passed to DelBoot with the row's number.
    ''' </summary>
    Private Sub objDetailBoot1_DoDelete(ObjektNummer As Short) Handles objDetailBoot1.DoDelete
        DelBoot(ObjektNummer)
    End Sub

    ''' <summary>
    ''' Number of boat rows, which is also the upper bound of marrBoote, starting at slot 1.
    ''' </summary>
    Public Property AnzBoote() As Short

    Private Sub InitBoote()
        AnzBoote = 1
        ReDim Preserve marrBoote(AnzBoote)

        ' Der Button zum Löschen ist beim ersten Objekt ausgeblendet, damit immer mindestens AnzBoote=1 ist
        objDetailBoot1.cmdDelete.Visible = False
        ' Slot 1 holds the design-time row; slot 0 stays empty as in the branch array.
        marrBoote(AnzBoote).Objekt = objDetailBoot1
        marrBoote(AnzBoote).Objekt.LfdNummer = 1
    End Sub

    ''' <summary>
    ''' True as soon as more than one boat row exists. With only one row, the result is True when
    ''' its motor, name or registration text is non-empty. InitBoote must have filled slot 1 before
    ''' this is read.
    ''' </summary>
    Public ReadOnly Property BooteErfasst() As Boolean
        Get
            If AnzBoote > 1 Then
                Return True
            Else
                Return marrBoote(1).Objekt.txtMotor.Text <> "" _
                            Or marrBoote(1).Objekt.txtName.Text <> "" _
                            Or marrBoote(1).Objekt.txtRegistrierung.Text <> ""
            End If
        End Get
    End Property
#End Region

End Class

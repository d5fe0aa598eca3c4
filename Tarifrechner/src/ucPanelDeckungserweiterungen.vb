' A user control that collects coverage extensions in three stacked groups: additional risks with
' a growing list of detail rows, deductibles for personal, property and financial damage, and
' foreign damages with its own row list. Each row list lives in a 1-based array beside a count
' property, and the add, delete, enable and calculate routines keep array slots, row positions and
' row numbers in step. Each recalculation writes a group total and raises BeiträgeKalkuliert, and
' BeitragDeckungserweiterungen adds the two totals. The constructor runs the init routines after
' InitializeComponent so that slot 1 holds the designer-placed row, which the add, reset and
' export code rely on. Size and location handlers chain the groups so that growth in one pushes
' the following groups down.
Partial Public Class ucPanelDeckungserweiterungen
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents suffixSBmind As genLabelEUR
    Friend WithEvents curSB_P_Betrag As genNumericEdit
    Friend WithEvents suffixSelbstbehaltBetrag As genLabelEUR
    Friend WithEvents lblSelbstbehaltBetrag As genLabel

#Region " Events "
    Public Event SelbstbehalteChecked As SelbstbehalteCheckedEventHandler
    ''' <summary>
    ''' Raised at the end of both calculate routines, so a listener can read
    ''' BeitragDeckungserweiterungen right after a row, checkbox or delete changes a total.
    ''' </summary>
    Public Event BeiträgeKalkuliert As BeiträgeKalkuliertEventHandler
#End Region
#Region " Properties "
    ''' <summary>
    ''' The getter returns only the stored flag; the setter also shows or hides the foreign damage
    ''' group and resizes the whole control.
    ''' </summary>
    Public Property HatAusschlandsschäden() As Boolean
        Get
            Return m_bHatAusschlandsschäden
        End Get
        Set(ByVal value As Boolean)
            m_bHatAusschlandsschäden = value
            grp03Auslandsschaeden.Visible = m_bHatAusschlandsschäden
            If m_bHatAusschlandsschäden Then
                ' The control ends at the bottom edge of the last visible group, e.g. a group at
                ' Top 300 with Height 120 gives a control height of 420.
                Me.Height = grp03Auslandsschaeden.Top + grp03Auslandsschaeden.Height
            Else
                Me.Height = grp02Selbstbehalte.Top + grp02Selbstbehalte.Height
            End If
        End Set
    End Property
#End Region
#Region " Deckungserweiterungen "
    ''' <summary>
    ''' An unchecked group adds nothing, because its calculate routine writes 0 into its total
    ''' field.
    ''' </summary>
    Public ReadOnly Property BeitragDeckungserweiterungen() As Decimal
        Get
            Return curDeckungserw01.DecimalValue + curDeckungserw02.DecimalValue
        End Get
    End Property
#Region " Zusatzwagnisse "
    ''' <summary>
    ''' Enabling comes first, then the recalculation, so unchecking both greys out the rows and
    ''' drops the group total to 0.
    ''' </summary>
    Private Sub chkDeckungserw01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDeckungserw01.CheckedChanged
        EnableDeckungserw01(chkDeckungserw01.Checked)
        CalcDeckungserw01()
    End Sub
    Private Sub cmdAddDetailDeckungserw01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddDetailDeckungserw01.Click
        AddDeckungserw01()
    End Sub
    ''' <summary>
    ''' Only the designer row is wired here through Handles; rows created at run time get the same
    ''' two handlers through AddHandler in AddDeckungserw01.
    ''' </summary>
    Private Sub objDetailUHVUSVSonstigeTankanlagen1_BeitragChanged() Handles objDetailUHVUSVSonstigeTankanlagen1.BeitragChanged
        CalcDeckungserw01()
    End Sub
    Private Sub objDetailUHVUSVSonstigeTankanlagen1_DoDelete(ByVal ObjektNummer As Short) Handles objDetailUHVUSVSonstigeTankanlagen1.DoDelete
        DelDeckungserw01(ObjektNummer)
    End Sub
    ''' <summary>
    ''' Count of rows and also the upper array bound; rows occupy indices 1 to the count and index 0
    ''' stays unused.
    ''' </summary>
    Private Property AnzDeckungserw01() As Short = 1
    Private Sub InitDeckungserw01()
        AnzDeckungserw01 = 1
        ' Redimensioning to bound 1 gives slots 0 and 1, and slot 1 takes the row placed by the
        ' designer.
        ReDim Preserve marrDeckungserw01(AnzDeckungserw01)
        marrDeckungserw01(AnzDeckungserw01).Objekt = objDetailUHVUSVSonstigeTankanlagen1
        marrDeckungserw01(AnzDeckungserw01).Objekt.curBS.ShowZeroValue = True
    End Sub
    Private Sub AddDeckungserw01()
        AnzDeckungserw01 = AnzDeckungserw01 + 1
        Dim objNew As New ucDetailUHVUSVSonstigeTankanlagen
        objNew.Left = marrDeckungserw01(1).Objekt.Left
        objNew.AllowEdit = False
        objNew.ShowCaptionLine = False
        ' New rows are placed relative to row 1: with row 1 at Top T, the second row lands at T +
        ' 16 + 55 = T + 71 and the third at T + 126.
        objNew.Top = marrDeckungserw01(1).Objekt.Top + 16 + 55 * (AnzDeckungserw01 - 1)
        objNew.LfdNummer = AnzDeckungserw01
        objNew.curBS.ShowZeroValue = True
        objNew.IsDeckungserweiterung = True
        grp01Zusatzwagnisse.Controls.Add(objNew)
        ' DoDelete reports the row's LfdNummer, which must match its array index; DelDeckungserw01
        ' renumbers the rows to keep that true after each delete.
        AddHandler objNew.DoDelete, AddressOf DelDeckungserw01
        AddHandler objNew.BeitragChanged, AddressOf CalcDeckungserw01
        ReDim Preserve marrDeckungserw01(AnzDeckungserw01)
        marrDeckungserw01(AnzDeckungserw01).Objekt = objNew
        ' The add button sits 8 pixels below the newest row, and the group height follows it; the
        ' height change fires SizeChanged, which moves the deductible group down.
        cmdAddDetailDeckungserw01.Top = marrDeckungserw01(AnzDeckungserw01).Objekt.Top + marrDeckungserw01(AnzDeckungserw01).Objekt.Height + 8
        grp01Zusatzwagnisse.Height = cmdAddDetailDeckungserw01.Top + cmdAddDetailDeckungserw01.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub
    ''' <summary>
    ''' With more than one row, the row at iLfdNr is removed and disposed, later rows move up one
    ''' slot and are renumbered, and the array shrinks by one. With a single row, its values are
    ''' only reset, so slot 1 never ends up empty.
    ''' </summary>
    Private Sub DelDeckungserw01(ByVal iLfdNr As Short)
        If AnzDeckungserw01 > 1 Then
            grp01Zusatzwagnisse.Controls.Remove(marrDeckungserw01(iLfdNr).Objekt)
            marrDeckungserw01(iLfdNr).Objekt.Dispose()
            ' Deleting the first row promotes row 2 into slot 1 at Top 76 with the caption line,
            ' and the loop then starts at 2. Example with three rows: slot 1 gets old row 2, the
            ' loop copies old row 3 into slot 2, and the count drops to 2.
            If iLfdNr = 1 Then
                marrDeckungserw01(1).Objekt = marrDeckungserw01(2).Objekt
                marrDeckungserw01(1).Objekt.Top = 76
                marrDeckungserw01(1).Objekt.LfdNummer = 1
                marrDeckungserw01(1).Objekt.ShowCaptionLine = True
                iLfdNr = iLfdNr + 1
            End If
            For i As Short = iLfdNr To AnzDeckungserw01 - 1
                marrDeckungserw01(i).Objekt = marrDeckungserw01(i + 1).Objekt
                ' Each shifted row moves up by its own height plus the row spacing, filling the
                ' gap left by the removed row.
                marrDeckungserw01(i).Objekt.Top -= marrDeckungserw01(i).Objekt.Height + globalLayout.ABSTAND_ZEILEN
                marrDeckungserw01(i).Objekt.LfdNummer = i
            Next
            AnzDeckungserw01 = AnzDeckungserw01 - 1
            ReDim Preserve marrDeckungserw01(AnzDeckungserw01)
        Else
            marrDeckungserw01(1).Objekt.ResetValues()
        End If
        ' Focus goes to the last remaining row, then the button and group height are recomputed as
        ' in AddDeckungserw01 and the total is refreshed.
        marrDeckungserw01(AnzDeckungserw01).Objekt.Focus()
        cmdAddDetailDeckungserw01.Top = marrDeckungserw01(AnzDeckungserw01).Objekt.Top + marrDeckungserw01(AnzDeckungserw01).Objekt.Height + 8
        grp01Zusatzwagnisse.Height = cmdAddDetailDeckungserw01.Top + cmdAddDetailDeckungserw01.Height + globalLayout.ABSTAND_GRUPPEN
        CalcDeckungserw01()
    End Sub
    Private Sub EnableDeckungserw01(ByVal bEnabled As Boolean)
        ' Layout is suspended while every row, the add button and the total display change state,
        ' so the form is not laid out once per control.
        SuspendLayout()
        For lfdNr As Short = 1 To AnzDeckungserw01
            marrDeckungserw01(lfdNr).Objekt.Enabled = bEnabled
        Next
        cmdAddDetailDeckungserw01.Enabled = bEnabled
        curDeckungserw01.ShowZeroValue = bEnabled
        ResumeLayout(False)
    End Sub
    ''' <summary>
    ''' The group total is the sum of curBS over all rows, and it is 0 whenever the group checkbox
    ''' is cleared, whatever the rows contain.
    ''' </summary>
    Private Sub CalcDeckungserw01()
        Dim _Beitrag As Decimal = 0
        If chkDeckungserw01.Checked Then
            For lfdNr As Short = 1 To AnzDeckungserw01
                _Beitrag += marrDeckungserw01(lfdNr).Objekt.curBS.DecimalValue
            Next
        End If
        curDeckungserw01.DecimalValue = _Beitrag
        RaiseEvent BeiträgeKalkuliert()
    End Sub
#End Region
#Region " Auslandsschäden "
    Private Sub chkDeckungserw02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDeckungserw02.CheckedChanged
        EnableDeckungserw02(chkDeckungserw02.Checked)
        CalcDeckungserw02()
    End Sub
    Private Sub cmdAddDetailDeckungserw02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddDetailDeckungserw02.Click
        AddDeckungserw02()
    End Sub
    Private Sub objDetailAuslandsschaeden1_BeitragChanged() Handles objDetailAuslandsschaeden1.BeitragChanged
        CalcDeckungserw02()
    End Sub
    Private Sub objDetailAuslandsschaeden1_DoDelete(ByVal ObjektNummer As Short) Handles objDetailAuslandsschaeden1.DoDelete
        DelDeckungserw02(ObjektNummer)
    End Sub
    ''' <summary>
    ''' Same layout as AddDeckungserw01's count: rows live at indices 1 to the count in
    ''' marrDeckungserw02.
    ''' </summary>
    Private Property AnzDeckungserw02() As Short = 1
    Private Sub InitDeckungserw02()
        AnzDeckungserw02 = 1
        ReDim Preserve marrDeckungserw02(AnzDeckungserw02)
        marrDeckungserw02(AnzDeckungserw02).Objekt = objDetailAuslandsschaeden1
        marrDeckungserw02(AnzDeckungserw02).Objekt.curBS.ShowZeroValue = True
        marrDeckungserw02(AnzDeckungserw02).Objekt.curMinBeitrag.ShowZeroValue = True
    End Sub
    Private Sub AddDeckungserw02()
        AnzDeckungserw02 = AnzDeckungserw02 + 1
        Dim objNew As New ucDetailAuslandsschaeden
        objNew.Left = marrDeckungserw02(1).Objekt.Left
        objNew.AllowEdit = False
        objNew.ShowCaptionLine = False
        ' With row 1 at Top T, the second row goes to T + 5 + 60 = T + 65 and the third to T + 95,
        ' so rows after the second are 30 pixels apart.
        objNew.Top = marrDeckungserw02(1).Objekt.Top + 5 + 30 * AnzDeckungserw02
        objNew.LfdNummer = AnzDeckungserw02
        objNew.curBS.ShowZeroValue = True
        objNew.curMinBeitrag.ShowZeroValue = True
        ' Each new row grows the group by 30 pixels and moves the add button, the agreement
        ' checkbox and its memo below the rows down by the same 30.
        grp03Auslandsschaeden.Height += 30
        cmdAddDetailDeckungserw02.Top += 30
        grp03Auslandsschaeden.Controls.Add(objNew)
        chkDeckungserw02b.Top += 30
        memoDeckungserw02b.Top += 30
        AddHandler objNew.DoDelete, AddressOf DelDeckungserw02
        AddHandler objNew.BeitragChanged, AddressOf CalcDeckungserw02
        ReDim Preserve marrDeckungserw02(AnzDeckungserw02)
        marrDeckungserw02(AnzDeckungserw02).Objekt = objNew
    End Sub
    ''' <summary>
    ''' The 30-pixel shifts made by AddDeckungserw02 are undone first, then the row is removed and
    ''' the rest move up as in DelDeckungserw01.
    ''' </summary>
    Private Sub DelDeckungserw02(ByVal iLfdNr As Short)
        If AnzDeckungserw02 > 1 Then
            cmdAddDetailDeckungserw02.Top = cmdAddDetailDeckungserw02.Top - 30
            grp03Auslandsschaeden.Height = grp03Auslandsschaeden.Height - 30
            grp03Auslandsschaeden.Controls.Remove(marrDeckungserw02(iLfdNr).Objekt)
            marrDeckungserw02(iLfdNr).Objekt.Dispose()
            chkDeckungserw02b.Top -= 30
            memoDeckungserw02b.Top -= 30
            If iLfdNr = 1 Then
                marrDeckungserw02(1).Objekt = marrDeckungserw02(2).Objekt
                ' Old row 2 sat at T + 65, so moving it up 65 puts it exactly where the first row
                ' was.
                marrDeckungserw02(1).Objekt.Top -= 65
                marrDeckungserw02(1).Objekt.LfdNummer = 1
                marrDeckungserw02(1).Objekt.ShowCaptionLine = True
                iLfdNr = iLfdNr + 1
            End If
            For i As Short = iLfdNr To AnzDeckungserw02 - 1
                marrDeckungserw02(i).Objekt = marrDeckungserw02(i + 1).Objekt
                marrDeckungserw02(i).Objekt.Top -= 30
                marrDeckungserw02(i).Objekt.LfdNummer = i
            Next
            AnzDeckungserw02 = AnzDeckungserw02 - 1
            ReDim Preserve marrDeckungserw02(AnzDeckungserw02)
        Else
            ' A single remaining row only has its inputs cleared, so the group always keeps one
            ' row.
            marrDeckungserw02(1).Objekt.ResetEingaben()
        End If
        marrDeckungserw02(AnzDeckungserw02).Objekt.Focus()
        CalcDeckungserw02()
    End Sub
    Private Sub EnableDeckungserw02(ByVal bEnabled As Boolean)
        SuspendLayout()
        For lfdNr As Short = 1 To AnzDeckungserw02
            marrDeckungserw02(lfdNr).Objekt.Enabled = bEnabled
        Next
        cmdAddDetailDeckungserw02.Enabled = bEnabled
        curDeckungserw02.ShowZeroValue = bEnabled
        ResumeLayout(False)
    End Sub
    Private Sub CalcDeckungserw02()
        Dim _Beitrag As Decimal = 0
        If chkDeckungserw02.Checked Then
            For lfdNr As Short = 1 To AnzDeckungserw02
                ' Each row contributes round(curBS × curUmsatz / 1000, 2) but at least
                ' curMinBeitrag. Example: a rate of 2.5 on a turnover of 200000 gives 500.00
                ' against a minimum of 250, so 500.00 is added. A turnover of 40000 gives 100.00,
                ' so 250 is added. An equal value takes the minimum branch, which adds the same
                ' amount.
                If Round((marrDeckungserw02(lfdNr).Objekt.curBS.DecimalValue * marrDeckungserw02(lfdNr).Objekt.curUmsatz.DecimalValue) / 1000, 2) > marrDeckungserw02(lfdNr).Objekt.curMinBeitrag.DecimalValue Then
                    _Beitrag += Round((marrDeckungserw02(lfdNr).Objekt.curBS.DecimalValue * marrDeckungserw02(lfdNr).Objekt.curUmsatz.DecimalValue) / 1000, 2)
                Else
                    _Beitrag += marrDeckungserw02(lfdNr).Objekt.curMinBeitrag.DecimalValue
                End If
            Next
        End If
        curDeckungserw02.DecimalValue = _Beitrag
        RaiseEvent BeiträgeKalkuliert()
    End Sub
#End Region
#End Region
#Region " Sonstiges "
    ''' <summary>
    ''' The init routines need the designer rows created by InitializeComponent, so they must follow
    ''' it.
    ''' </summary>
    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Initialisierungen nach dem InitializeComponent()-Aufruf hinzufügen.
        InitDeckungserw01()
        InitDeckungserw02()
    End Sub
    ''' <summary>
    ''' Together with the next handler this chains the groups: resizing or moving group 1 moves
    ''' group 2, which in turn moves group 3.
    ''' </summary>
    Private Sub grp01Zusatzwagnisse_ReLocate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grp01Zusatzwagnisse.SizeChanged, grp01Zusatzwagnisse.LocationChanged
        grp02Selbstbehalte.Top = grp01Zusatzwagnisse.Top + grp01Zusatzwagnisse.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub
    Private Sub grp02Selbstbehalte_ReLocate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grp02Selbstbehalte.SizeChanged, grp02Selbstbehalte.LocationChanged
        grp03Auslandsschaeden.Top = grp02Selbstbehalte.Top + grp02Selbstbehalte.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub
    Private Sub chkDeckungserw02b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDeckungserw02b.CheckedChanged
        memoDeckungserw02b.Enabled = chkDeckungserw02b.Checked
    End Sub
    Private Sub chkDeckungserweiterungSBSV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDeckungserweiterungSBSV.CheckedChanged
        memoDeckungserweiterungSBSV.Enabled = chkDeckungserweiterungSBSV.Checked
    End Sub
    Private Sub chkDeckungserweiterungSB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SuspendLayout()
        ResumeLayout(False)
    End Sub
    ''' <summary>
    ''' A click on the label toggles the checkbox only while the checkbox itself is enabled.
    ''' </summary>
    Private Sub lblDeckungserw01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDeckungserw01.Click
        If chkDeckungserw01.Enabled Then chkDeckungserw01.Checked = Not chkDeckungserw01.Checked
    End Sub
#End Region
#Region " Verhalten "
    Public Sub SetDefault()
    End Sub
    ''' <summary>
    ''' Each group checkbox is cleared first so the deletes recalculate to 0. Then slot 1 is deleted
    ''' until one row remains, and the final delete resets that last row's inputs.
    ''' </summary>
    Public Sub ResetValues()
        'Zusatzwagnisse
        chkDeckungserw01.Checked = False
        ' Each call removes the current first row and promotes the next one, so the loop ends with
        ' the count at 1.
        While AnzDeckungserw01 > 1
            DelDeckungserw01(1)
        End While
        DelDeckungserw01(1)
        'Selbstbehalte
        chkSB_P.Checked = False
        curSB_P_Betrag.EditValue = Nothing
        curSB_P_Min.EditValue = Nothing
        curSB_P_Max.EditValue = Nothing
        chkSB_S.Checked = False
        curSB_S_Betrag.EditValue = Nothing
        curSB_S_Min.EditValue = Nothing
        curSB_S_Max.EditValue = Nothing
        chkSB_V.Checked = False
        curSB_V_Betrag.EditValue = Nothing
        curSB_V_Min.EditValue = Nothing
        curSB_V_Max.EditValue = Nothing
        chkDeckungserweiterungSBSV.Checked = False
        memoDeckungserweiterungSBSV.EditValue = Nothing
        'Auslandsschäden
        chkDeckungserw02.Checked = False
        While AnzDeckungserw02 > 1
            DelDeckungserw02(1)
        End While
        DelDeckungserw02(1)
        chkDeckungserw02b.Checked = False
        memoDeckungserw02b.EditValue = Nothing
        UnHighlightAfterReset()
    End Sub
#Region " Im-/Export "
    ''' <summary>
    ''' Element fragments are appended in a fixed order through ExportValue, with both row lists
    ''' nested inside a wrapping element. An exception stops the build, and the text assembled up to
    ''' that point is returned.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim strTemp As String = ""
        Try
            strTemp += ExportValue("HatNebenwagnisse", chkDeckungserw01)
            ' The row fragments from GetXMLDeckungserw01 are wrapped in a Nebenwagnisse element,
            ' followed by a line break.
            strTemp += String.Format("<{1}>{0}</{1}>", GetXMLDeckungserw01, "Nebenwagnisse") + ControlChars.NewLine
            strTemp += ExportValue("HatSB_Personenschäden", chkSB_P)
            strTemp += ExportValue("SB_P_Betrag", curSB_P_Betrag)
            strTemp += ExportValue("SB_P_Min", curSB_P_Min)
            strTemp += ExportValue("SB_P_Max", curSB_P_Max)
            strTemp += ExportValue("HatSB_Sachschäden", chkSB_S)
            strTemp += ExportValue("SB_S_Betrag", curSB_S_Betrag)
            strTemp += ExportValue("SB_S_Min", curSB_S_Min)
            strTemp += ExportValue("SB_S_Max", curSB_S_Max)
            strTemp += ExportValue("HatSB_Vermögensschäden", chkSB_V)
            strTemp += ExportValue("SB_V_Betrag", curSB_V_Betrag)
            strTemp += ExportValue("SB_V_Min", curSB_V_Min)
            strTemp += ExportValue("SB_V_Max", curSB_V_Max)
            strTemp += ExportValue("Selbstbehalte_Vereinbarungen", chkDeckungserweiterungSBSV)
            strTemp += ExportValue("Selbstbehalte_Vereinbarung", memoDeckungserweiterungSBSV)
            strTemp += ExportValue("HatAuslandsschäden", chkDeckungserw02)
            strTemp += String.Format("<{1}>{0}</{1}>", GetXMLDeckungserw02, "Auslandsschäden") + ControlChars.NewLine
            strTemp += ExportValue("Auslandsschäden_Vereinbarungen", chkDeckungserw02b)
            strTemp += ExportValue("Auslandsschäden_Vereinbarung", memoDeckungserw02b)
        Catch exp As Exception

        End Try
        Return strTemp
    End Function
    ''' <summary>
    ''' Each row becomes a Nebenwagnis element holding its type, description and premium, but only
    ''' when those exports produce a non-empty string.
    ''' </summary>
    Private Function GetXMLDeckungserw01() As String
        Dim strTemp As String = ""
        For lfdNr As Short = 1 To AnzDeckungserw01
            Dim strObjekt As String = ""
            With marrDeckungserw01(lfdNr).Objekt
                strObjekt += ExportValue("Wagnis", .cmbArt)
                strObjekt += ExportValue("Beschreibung", .memoWagnis)
                strObjekt += ExportValue("Beitrag", .curBS)
            End With
            If strObjekt <> "" Then strTemp += String.Format("<{1}>{0}</{1}>", strObjekt, "Nebenwagnis") + ControlChars.NewLine
        Next
        Return strTemp
    End Function
#End Region
#End Region
End Class

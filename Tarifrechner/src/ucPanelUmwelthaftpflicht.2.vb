' Manages a user control with three growing lists of detail rows and one amount picked from a
' table, keeping the layout and the premium totals in step. Each list is a 1-based array plus a
' count. Add methods create a row control, place it below row 1, enlarge the group box, push the
' add button down and wire the row's DoDelete and BeitragChanged events to the matching Del and
' Calc methods. Del methods shift later rows up and renumber them, and Calc methods sum the rows'
' curBS values into a total field while the list's checkbox is ticked. Changes to Tarif,
' SonderNachlassSatz or RisikoZuschlagSatz are pushed into every 873100 row and force the 873200
' amount to be recalculated.
Imports Tarifrechner.clsRisiko

Partial Public Class ucPanelUmwelthaftpflicht
    Inherits System.Windows.Forms.UserControl

    Private oSparte As New clsPraemien
    Public Property ManuellerBS As Boolean = False

    ''' <summary>
    ''' Rows of the first list, indexed 1 to AnzUHVWasser01; all loops start at 1, so element 0 is
    ''' not read here.
    ''' </summary>
    Private marrUHVWasser01() As stcUHVWasser01
    ''' <summary>
    ''' Row count, never below 1: deleting the last remaining row only resets its values.
    ''' </summary>
    Private Property AnzUHVWasser01 As Int16 = 1
    ''' <summary>
    ''' Amount kept while chkRisiko873200 is unticked, so ticking it again restores what was
    ''' entered; it starts at 0, which lets CalcRisiko873200 fill the field on the first tick.
    ''' </summary>
    Private yOld873200 As Decimal = 0

    ''' <summary>
    ''' Holds the tariff behind the Tarif property; its Tarif is also copied into each 873100 row.
    ''' </summary>
    Public Risiko As New clsRisiko

    ''' <summary>
    ''' Rows sit 30 pixels apart, measured from row 1: row n gets Top = row1.Top + 5 + 30*n, so row
    ''' 2 is 65 below row 1 and row 3 is 95 below it. The group box and add button grow by the same
    ''' 30, and SetTopWaasser then shifts the controls that follow.
    ''' </summary>
    Private Sub AddUHVWasser01()
        Dim objNew As ucDetailUHVUSVSonstigeUmweltrisiken

        AnzUHVWasser01 = AnzUHVWasser01 + 1

        objNew = New ucDetailUHVUSVSonstigeUmweltrisiken
        objNew.Left = marrUHVWasser01(1).Objekt.Left
        objNew.AllowEdit = False
        ' Only the top row shows the caption line; DelUHVWasser01 turns it on for a row promoted
        ' to slot 1.
        objNew.ShowCaptionLine = False
        objNew.Top = marrUHVWasser01(1).Objekt.Top + 5 + (30 * AnzUHVWasser01)
        objNew.LfdNummer = AnzUHVWasser01
        With grpUSV02Anlagen
            .Height = .Height + 30
        End With
        With cmdAddUHVWasser01
            .Top = .Top + 30
        End With
        grpUSV02Anlagen.Controls.Add(objNew)
        ' Added rows report their deletion with their LfdNummer, and their amount changes go to
        ' the list total.
        AddHandler objNew.DoDelete, AddressOf DelUHVWasser01
        AddHandler objNew.BeitragChanged, AddressOf CalcUHVWasser01

        ' The new last slot equals the count, so the row's LfdNummer is also its array index.
        ReDim Preserve marrUHVWasser01(AnzUHVWasser01)
        marrUHVWasser01(AnzUHVWasser01).Objekt = objNew

        SetTopWaasser()
    End Sub

    ''' <summary>
    ''' iLfdNr is the row's LfdNummer, which matches its array slot because every delete renumbers
    ''' the rows it shifts.
    ''' </summary>
    Private Sub DelUHVWasser01(ByVal iLfdNr As Int16)
        If AnzUHVWasser01 > 1 Then
            With cmdAddUHVWasser01
                .Top = .Top - 30
            End With
            With grpUSV02Anlagen
                .Height = .Height - 30
            End With
            ' The row leaves the group box and is disposed before its slot is overwritten by the
            ' shift below.
            grpUSV02Anlagen.Controls.Remove(marrUHVWasser01(iLfdNr).Objekt)
            marrUHVWasser01(iLfdNr).Objekt.Dispose()
            ' Row 2 sits 65 pixels below row 1 (see AddUHVWasser01), so moving it up 65 puts it
            ' exactly in row 1's place; the loop then starts at slot 2 and moves rows 3 onward up
            ' 30 each.
            If iLfdNr = 1 Then
                'Ersten Eintrag löschen
                ' Die Inhalte des zweiten Eintrags in den ersten kopieren und
                ' Bezeichnungen ausblenden da er jetzt der oberste ist
                marrUHVWasser01(1).Objekt = marrUHVWasser01(2).Objekt
                With marrUHVWasser01(1).Objekt
                    .Top = .Top - 65
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                'Lösche Eintrag 2 (alter nr 1)
                iLfdNr = iLfdNr + 1
            End If
            ' Example: with 4 rows and row 2 deleted, slots 2 and 3 take rows 3 and 4, each moved
            ' up 30 and renumbered; the now duplicated last slot is dropped by the ReDim below.
            For i As Int16 = iLfdNr To AnzUHVWasser01 - 1
                marrUHVWasser01(i).Objekt = marrUHVWasser01(i + 1).Objekt
                With marrUHVWasser01(i).Objekt
                    .Top = .Top - 30
                End With
                marrUHVWasser01(i).Objekt.LfdNummer = i
            Next i
            AnzUHVWasser01 = AnzUHVWasser01 - 1
            ReDim Preserve marrUHVWasser01(AnzUHVWasser01)
        Else
            ' Kann sich eigentlich nur auf den Ersten Eintrag beziehen
            marrUHVWasser01(1).Objekt.ResetValues()
        End If
        ' Focus goes to the last row, then the total is recomputed and the following blocks are
        ' moved to fit the smaller group box.
        marrUHVWasser01(AnzUHVWasser01).Objekt.Focus()
        'Gesamtbeitrag hier neu berechnen.
        CalcUHVWasser01()
        SetTopWaasser()
    End Sub

    ''' <summary>
    ''' Layout is suspended so that all rows and the add button change state in one pass.
    ''' </summary>
    Private Sub EnableUHVWasser01(ByVal bEnabled As Boolean)
        Me.SuspendLayout()
        For i As Int16 = 1 To AnzUHVWasser01
            marrUHVWasser01(i).Objekt.Enabled = bEnabled
        Next i
        cmdAddUHVWasser01.Enabled = bEnabled
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Sum of each row's curBS, or 0 while the checkbox is off; the rows' own amounts are left
    ''' untouched.
    ''' </summary>
    Private Sub CalcUHVWasser01()
        Dim nBeitrag As Decimal = 0

        If chkUHVWasser01.Checked Then
            For i As Int16 = 1 To AnzUHVWasser01
                nBeitrag = nBeitrag + marrUHVWasser01(i).Objekt.curBS.DecimalValue
            Next i
        End If
        curUHVWasserBeitrag01.DecimalValue = nBeitrag
    End Sub

    ''' <summary>
    ''' Unticking saves the amount before disabling the field; ticking re-enables the field before
    ''' writing the saved value back, since CalcRisiko873200 only writes into an enabled field.
    ''' </summary>
    Private Sub chkUHVWasser02_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRisiko873200.CheckedChanged
        If chkRisiko873200.Checked Then
            curRisiko873200Beitrag.Enabled = chkRisiko873200.Checked
            curRisiko873200Beitrag.DecimalValue = yOld873200
        Else
            yOld873200 = curRisiko873200Beitrag.DecimalValue
            curRisiko873200Beitrag.Enabled = chkRisiko873200.Checked
        End If
        cmbRisiko873200.Enabled = chkRisiko873200.Checked
        ' Not forced, so a restored nonzero amount in an editable field stays as it was.
        CalcRisiko873200()
    End Sub

    ''' <summary>
    ''' Rate table whose entries line up with the items of cmbRisiko873200: SelectedIndex is used
    ''' directly as the array index.
    ''' </summary>
    Private m_arrRisiko873200() As structStaffel

    ''' <summary>
    ''' A new selection forces the recalculated amount over any value entered by hand.
    ''' </summary>
    Private Sub cmbRisiko873200_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbRisiko873200.SelectedIndexChanged
        CalcRisiko873200(True)
    End Sub

    Private m_nSonderNachlassSatz As Decimal
    Private m_nRisikoZuschlagSatz As Decimal

    ''' <summary>
    ''' Setting the same value does nothing; a new tariff is copied into every 873100 row and forces
    ''' the 873200 amount to be recalculated.
    ''' </summary>
    Public Property Tarif As clsRisiko.TarifEnum
        Get
            Return Risiko.Tarif
        End Get
        Set(value As TarifEnum)
            If Risiko.Tarif = value Then Exit Property
            Risiko.Tarif = value

            'Trigger recalculation of BS
            For i As Int16 = 1 To AnzRisiko873100
                marrRisiko873100(i).Objekt.Tarif = Risiko.Tarif
            Next i
            CalcRisiko873200(True)
        End Set
    End Property

    ''' <summary>
    ''' Rate as a fraction, such as 0.1 for a 10 percent discount, matching the formula in
    ''' CalcRisiko873200; an unchanged value skips the push to the rows and the recalculation.
    ''' </summary>
    Public Property SonderNachlassSatz As Decimal
        Get
            Return m_nSonderNachlassSatz
        End Get
        Set(ByVal value As Decimal)
            If m_nSonderNachlassSatz = value Then Exit Property
            m_nSonderNachlassSatz = value
            'Trigger recalculation of BS
            For i As Int16 = 1 To AnzRisiko873100
                marrRisiko873100(i).Objekt.SonderNachlassSatz = m_nSonderNachlassSatz
            Next i
            CalcRisiko873200(True)
        End Set
    End Property

    ''' <summary>
    ''' Surcharge as a fraction: 0.05 multiplies the amount by 1.05 in CalcRisiko873200; it is also
    ''' passed on to every 873100 row.
    ''' </summary>
    Public Property RisikoZuschlagSatz As Decimal
        Get
            Return m_nRisikoZuschlagSatz
        End Get
        Set(ByVal value As Decimal)
            If m_nRisikoZuschlagSatz = value Then Exit Property
            m_nRisikoZuschlagSatz = value
            'Trigger recalculation of BS
            For i As Int16 = 1 To AnzRisiko873100
                marrRisiko873100(i).Objekt.RisikoZuschlagSatz = m_nRisikoZuschlagSatz
            Next i
            CalcRisiko873200(True)
        End Set
    End Property

    ''' <summary>
    ''' The base amount comes from the table entry chosen in the combo box, using the column for the
    ''' current tariff; any other tariff, an unticked box or no selection gives 0.
    ''' </summary>
    Private Sub CalcRisiko873200(Optional bRecalc As Boolean = False)
        Dim nBS As Decimal = 0

        If chkRisiko873200.Checked And cmbRisiko873200.SelectedIndex <> -1 Then
            Select Case Tarif
                Case TarifEnum.P2SV1
                    nBS = m_arrRisiko873200(cmbRisiko873200.SelectedIndex).BS21
                Case TarifEnum.PSV2
                    nBS = m_arrRisiko873200(cmbRisiko873200.SelectedIndex).BS2
                Case TarifEnum.PSV3
                    nBS = m_arrRisiko873200(cmbRisiko873200.SelectedIndex).BS3
                Case TarifEnum.PSV5
                    nBS = m_arrRisiko873200(cmbRisiko873200.SelectedIndex).BS5
                Case Else
                    nBS = 0
            End Select
        End If

        ' Writes only into an enabled field that is read-only, still empty, or forced by bRecalc.
        ' Example: nBS 100, SonderNachlassSatz 0.1 and RisikoZuschlagSatz 0.05 give 100*0.9 = 90,
        ' then 90*1.05 = 94.5. Each step is rounded to 3 places.
        If (curRisiko873200Beitrag.IsReadOnly Or curRisiko873200Beitrag.DecimalValue = 0 Or bRecalc) And curRisiko873200Beitrag.Enabled Then _
                curRisiko873200Beitrag.DecimalValue = Round(Round(nBS * (1 - SonderNachlassSatz), 3) * (1 + RisikoZuschlagSatz), 3)

        ' Raised on every call, even when the field was not written.
        RaiseEvent UHVUSVCalculated()
    End Sub

    ''' <summary>
    ''' The checkbox enables the 873100 rows and their add button and switches the total between the
    ''' rows' sum and 0.
    ''' </summary>
    Private Sub chkUHVWasser03_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkRisiko873100.CheckedChanged
        EnableUHVWasser03(chkRisiko873100.Checked)
        CalcRisiko873100()
    End Sub

    Private Sub cmdAddUHVWasser03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddRisiko873100.Click
        AddRisiko873100()
    End Sub

    ''' <summary>
    ''' Row 1 of the 873100 list is the WithEvents field objRisiko873100, so its events are bound
    ''' through Handles; added rows are bound with AddHandler in AddRisiko873100.
    ''' </summary>
    Private Sub objRisiko873100_BeitragChanged() Handles objRisiko873100.BeitragChanged
        CalcRisiko873100()
    End Sub

    Private Sub objDetailUHVUSVPflanzenoele1_DoDelete(ByVal ObjektNummer As Short) Handles objRisiko873100.DoDelete
        DelRisiko873100(ObjektNummer)
    End Sub

    Private marrRisiko873100() As stcRisiko873100
    Private Property AnzRisiko873100 As Int16 = 1

    ''' <summary>
    ''' Registers the fixed row as slot 1 and gives it the current tariff and the discount rate of
    ''' Risiko; it must run before anything that reads slot 1.
    ''' </summary>
    Private Sub InitRisiko873100()
        AnzRisiko873100 = 1
        ReDim Preserve marrRisiko873100(AnzRisiko873100)
        objRisiko873100.Tarif = Risiko.Tarif
        objRisiko873100.SonderNachlassSatz = Risiko.SonderNachlassSatz
        marrRisiko873100(AnzRisiko873100).Objekt = objRisiko873100
    End Sub

    ''' <summary>
    ''' Works like AddUHVWasser01, but the new row is set up with Init873100 and receives the
    ''' current tariff and both rates, so its amount is computed on the same basis as the existing
    ''' rows.
    ''' </summary>
    Private Sub AddRisiko873100()
        AnzRisiko873100 = AnzRisiko873100 + 1
        Dim objNew As New ucDetailUHVUSVPflanzenoele
        objNew.Left = marrRisiko873100(1).Objekt.Left
        objNew.AllowEdit = False
        objNew.ShowCaptionLine = False
        objNew.Top = marrRisiko873100(1).Objekt.Top + 5 + (30 * AnzRisiko873100)
        objNew.LfdNummer = AnzRisiko873100
        objNew.Init873100()
        objNew.Tarif = Risiko.Tarif
        objNew.SonderNachlassSatz = SonderNachlassSatz
        objNew.RisikoZuschlagSatz = RisikoZuschlagSatz

        With grpUSV02Anlagen
            .Height = .Height + 30
        End With
        With cmdAddRisiko873100
            .Top = .Top + 30
        End With
        grpUSV02Anlagen.Controls.Add(objNew)
        AddHandler objNew.DoDelete, AddressOf DelRisiko873100
        AddHandler objNew.BeitragChanged, AddressOf CalcRisiko873100

        ReDim Preserve marrRisiko873100(AnzRisiko873100)
        marrRisiko873100(AnzRisiko873100).Objekt = objNew
        ' Only the three controls below this list are moved.
        SetTopWasserNachPflanzenoelen()
    End Sub

    ''' <summary>
    ''' Same steps as DelUHVWasser01: a deleted row 1 is replaced by row 2 moved up 65, later rows
    ''' move up 30 and the last slot is dropped, while a single remaining row only has its values
    ''' reset.
    ''' </summary>
    Private Sub DelRisiko873100(ByVal iLfdNr As Int16)
        If AnzRisiko873100 > 1 Then
            With cmdAddRisiko873100
                .Top = .Top - 30
            End With
            With grpUSV02Anlagen
                .Height = .Height - 30
            End With
            grpUSV02Anlagen.Controls.Remove(marrRisiko873100(iLfdNr).Objekt)
            marrRisiko873100(iLfdNr).Objekt.Dispose()
            If iLfdNr = 1 Then
                'Ersten Eintrag löschen
                ' Die Inhalte des zweiten Eintrags in den ersten kopieren und
                ' Bezeichnungen ausblenden da er jetzt der oberste ist
                marrRisiko873100(1).Objekt = marrRisiko873100(2).Objekt
                With marrRisiko873100(1).Objekt
                    .Top = .Top - 65
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                'Lösche Eintrag 2 (alter nr 1)
                iLfdNr = iLfdNr + 1
            End If
            For i As Int16 = iLfdNr To AnzRisiko873100 - 1
                marrRisiko873100(i).Objekt = marrRisiko873100(i + 1).Objekt
                With marrRisiko873100(i).Objekt
                    .Top = .Top - 30
                End With
                marrRisiko873100(i).Objekt.LfdNummer = i
            Next i
            AnzRisiko873100 = AnzRisiko873100 - 1
            ReDim Preserve marrRisiko873100(AnzRisiko873100)
        Else
            ' Kann sich eigentlich nur auf den Ersten Eintrag beziehen
            marrRisiko873100(1).Objekt.ResetValues()
        End If
        marrRisiko873100(AnzRisiko873100).Objekt.Focus()
        'Gesamtbeitrag hier neu berechnen.
        CalcRisiko873100()
        SetTopWasserNachPflanzenoelen()
    End Sub

    Private Sub EnableUHVWasser03(ByVal bEnabled As Boolean)
        Me.SuspendLayout()
        For i As Int16 = 1 To AnzRisiko873100
            marrRisiko873100(i).Objekt.Enabled = bEnabled
        Next i
        cmdAddRisiko873100.Enabled = bEnabled
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Writes the sum into curRisiko873100Beitrag; unlike CalcRisiko873200 it raises no event.
    ''' </summary>
    Private Sub CalcRisiko873100()
        Dim nBeitrag As Decimal = 0

        If chkRisiko873100.Checked Then
            For i As Int16 = 1 To AnzRisiko873100
                nBeitrag = nBeitrag + marrRisiko873100(i).Objekt.curBS.DecimalValue
            Next i
        End If
        curRisiko873100Beitrag.DecimalValue = nBeitrag
    End Sub

    Private Sub chkUHVSonst01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUHVSonst01.CheckedChanged
        EnableUHVSonst01(chkUHVSonst01.Checked)
        CalcUHVSonst01()
    End Sub

    Private Sub cmdAddUHVSonst01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddUHVSonst01.Click
        AddUHVSonst01()
    End Sub

    ''' <summary>
    ''' Row 1 of this list is the WithEvents field objDetailUHVUSVSonstigeTankanlagen1, bound
    ''' through Handles.
    ''' </summary>
    Private Sub objDetailUHVUSVSonstigeTankanlagen1_BeitragChanged() Handles objDetailUHVUSVSonstigeTankanlagen1.BeitragChanged
        CalcUHVSonst01()
    End Sub

    Private Sub objDetailUHVUSVSonstigeTankanlagen1_DoDelete(ByVal ObjektNummer As Short) Handles objDetailUHVUSVSonstigeTankanlagen1.DoDelete
        DelUHVSonst01(ObjektNummer)
    End Sub

    Private marrUHVSonst01() As stcUHSonst01
    Private Property AnzUHVSonst01 As Int16 = 1

    ''' <summary>
    ''' Resets the count and registers the fixed row as slot 1, so the array holds slots 0 and 1.
    ''' </summary>
    Private Sub InitUHVSonst01()
        AnzUHVSonst01 = 1
        ReDim Preserve marrUHVSonst01(AnzUHVSonst01)
        marrUHVSonst01(AnzUHVSonst01).Objekt = objDetailUHVUSVSonstigeTankanlagen1
    End Sub

    Private Sub AddUHVSonst01()
        Dim objNew As ucDetailUHVUSVSonstigeTankanlagen

        AnzUHVSonst01 = AnzUHVSonst01 + 1

        objNew = New ucDetailUHVUSVSonstigeTankanlagen
        objNew.Left = marrUHVSonst01(1).Objekt.Left
        objNew.AllowEdit = False
        objNew.ShowCaptionLine = False
        ' Rows are placed by height, not by a fixed step. Example: row 1 at Top 10 with Height 80,
        ' new rows of Height 50 and ABSTAND_ZEILEN 5 give row 2 a Top of 10+80-50+55 = 95, which
        ' is 5 below row 1's bottom at 90, and row 3 a Top of 150.
        objNew.Top = marrUHVSonst01(1).Objekt.Top + marrUHVSonst01(1).Objekt.Height - objNew.Height + (globalLayout.ABSTAND_ZEILEN + objNew.Height) * (AnzUHVSonst01 - 1)
        objNew.LfdNummer = AnzUHVSonst01
        With grpUSV03SonstUmweltrisiken
            .Height = .Height + 55
        End With
        With cmdAddUHVSonst01
            .Top = .Top + 55
        End With
        grpUSV03SonstUmweltrisiken.Controls.Add(objNew)
        AddHandler objNew.DoDelete, AddressOf DelUHVSonst01
        AddHandler objNew.BeitragChanged, AddressOf CalcUHVSonst01

        ReDim Preserve marrUHVSonst01(AnzUHVSonst01)
        marrUHVSonst01(AnzUHVSonst01).Objekt = objNew
    End Sub

    Private Sub DelUHVSonst01(ByVal iLfdNr As Int16)
        If AnzUHVSonst01 > 1 Then
            With cmdAddUHVSonst01
                .Top = .Top - 55
            End With
            With grpUSV03SonstUmweltrisiken
                .Height = .Height - 55
            End With
            grpUSV03SonstUmweltrisiken.Controls.Remove(marrUHVSonst01(iLfdNr).Objekt)
            marrUHVSonst01(iLfdNr).Objekt.Dispose()
            ' The promoted row takes row 1's old Top instead of a fixed offset, because row 1 may
            ' have a different height from the others; later rows then move up 55 each.
            If iLfdNr = 1 Then
                'Ersten Eintrag löschen
                ' Die Inhalte des zweiten Eintrags in den ersten kopieren und
                ' Bezeichnungen ausblenden da er jetzt der oberste ist
                Dim nTopErste As Integer = marrUHVSonst01(1).Objekt.Top
                marrUHVSonst01(1).Objekt = marrUHVSonst01(2).Objekt
                With marrUHVSonst01(1).Objekt
                    .Top = nTopErste
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                'Lösche Eintrag 2 (alter nr 1)
                iLfdNr = iLfdNr + 1
            End If
            For i As Int16 = iLfdNr To AnzUHVSonst01 - 1
                marrUHVSonst01(i).Objekt = marrUHVSonst01(i + 1).Objekt
                With marrUHVSonst01(i).Objekt
                    .Top = .Top - 55
                End With
                marrUHVSonst01(i).Objekt.LfdNummer = i
            Next i
            AnzUHVSonst01 = AnzUHVSonst01 - 1
            ReDim Preserve marrUHVSonst01(AnzUHVSonst01)
            marrUHVSonst01(AnzUHVSonst01).Objekt.Focus()
        Else
            ' Kann sich eigentlich nur auf den Ersten Eintrag beziehen
            marrUHVSonst01(1).Objekt.ResetValues()
            marrUHVSonst01(1).Objekt.Focus()
        End If
        marrUHVSonst01(AnzUHVSonst01).Objekt.Focus()
        'Gesamtbeitrag hier neu berechnen.
        CalcUHVSonst01()
    End Sub

    Private Sub EnableUHVSonst01(ByVal bEnabled As Boolean)
        Me.SuspendLayout()
        For i As Int16 = 1 To AnzUHVSonst01
            marrUHVSonst01(i).Objekt.Enabled = bEnabled
        Next i
        cmdAddUHVSonst01.Enabled = bEnabled
        Me.ResumeLayout(False)
    End Sub

    Private Sub CalcUHVSonst01()
        Dim nBeitrag As Decimal = 0

        If chkUHVSonst01.Checked Then
            For i As Int16 = 1 To AnzUHVSonst01
                nBeitrag = nBeitrag + marrUHVSonst01(i).Objekt.curBS.DecimalValue
            Next i
        End If
        curUHVSonstBeitrag01.DecimalValue = nBeitrag
    End Sub

    Private Sub SetTopWaasser()
        Dim off As Int16

        ' Moves the 873200 and 873100 blocks as one unit so that chkRisiko873200 ends 41 pixels
        ' below cmdAddUHVWasser01. Example: button at Top 200 and checkbox at 230 give off 11, so
        ' the checkbox lands at 241; off is negative after rows were deleted.
        off = cmdAddUHVWasser01.Top + 41 - chkRisiko873200.Top

        chkRisiko873200.Top = chkRisiko873200.Top + off
        lblUHVWasserBeitrag02.Top = lblUHVWasserBeitrag02.Top + off
        curRisiko873200Beitrag.Top = curRisiko873200Beitrag.Top + off
        suffixUHVWasserBeitrag02.Top = suffixUHVWasserBeitrag02.Top + off
        cmbRisiko873200.Top = cmbRisiko873200.Top + off
        infoUHVWasserBeitrag02.Top = infoUHVWasserBeitrag02.Top + off

        chkRisiko873100.Top = chkRisiko873100.Top + off
        lblUHVWasserBeitrag03.Top = lblUHVWasserBeitrag03.Top + off
        curRisiko873100Beitrag.Top = curRisiko873100Beitrag.Top + off
        suffixUHVWasserBeitrag03.Top = suffixUHVWasserBeitrag03.Top + off
        infoUHVWasserBeitrag03.Top = infoUHVWasserBeitrag03.Top + off

        ' The 873100 rows are moved one by one since they are not named individually above.
        For i As Int16 = 1 To AnzRisiko873100
            With marrRisiko873100(i).Objekt
                .Top = .Top + off
            End With
        Next i

        With cmdAddRisiko873100
            .Top = .Top + off
        End With

        ' Called last so the three trailing controls follow the moved add button.
        SetTopWasserNachPflanzenoelen()
    End Sub

    ''' <summary>
    ''' Places three controls below cmdAddRisiko873100: the first 38 pixels below the button's top,
    ''' the next two each 18 below the previous one's bottom. Example: button at 300 and heights of
    ''' 40 give 338, 396 and 454.
    ''' </summary>
    Private Sub SetTopWasserNachPflanzenoelen()
        objUHVWasser04.Top = cmdAddRisiko873100.Top + 38
        objUHVWasser05.Top = objUHVWasser04.Top + objUHVWasser04.Height + 18
        objUHVWasser06.Top = objUHVWasser05.Top + objUHVWasser05.Height + 18
    End Sub

    ''' <summary>
    ''' InitializeComponent must run before the Init methods, which put the fixed rows into slot 1
    ''' of each list; those slots must exist before any handler adds, deletes or sums rows.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ActivateAbweichendeVSU(False)
        InitUHVWasser01()
        InitRisiko873100()
        InitUHVSonst01()
        InitToolTipTexte()
        ValidiereVSU()
    End Sub

    ''' <summary>
    ''' While True, the two Schaden checkboxes change without showing their message.
    ''' </summary>
    Private Property IsLoading As Boolean

    ''' <summary>
    ''' Ticking the first box enables the second; unticking it disables the second, whose
    ''' EnabledChanged handler then clears it.
    ''' </summary>
    Private Sub chkUHVSchaden01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUHVSchaden01.CheckedChanged
        chkUHVSchaden02.Enabled = chkUHVSchaden01.Checked
        If Not IsLoading And chkUHVSchaden01.Checked Then RentadorMsgBox("Bitte vereinbaren Sie unter Registerkarte 'Firmenkundenhaftplicht' im Paneel 'Art der Beitragsberechnung' einen entsprechenden Risikozuschlag!", MsgBoxStyle.Exclamation, chkUHVSchaden01.Text)
    End Sub

    ''' <summary>
    ''' Uses the first box's text as the message title.
    ''' </summary>
    Private Sub chkUHVSchaden02_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUHVSchaden02.CheckedChanged
        If Not IsLoading And chkUHVSchaden02.Checked Then RentadorMsgBox("Bitte vereinbaren Sie unter Registerkarte 'Firmenkundenhaftplicht' im Paneel 'Art der Beitragsberechnung' einen entsprechenden Risikozuschlag!", MsgBoxStyle.Exclamation, chkUHVSchaden01.Text)
    End Sub

    ''' <summary>
    ''' Clears the box whenever it is disabled and leaves it unchanged when enabled, so re-enabling
    ''' does not restore an earlier tick; clearing fires CheckedChanged, which shows nothing for an
    ''' unticked box.
    ''' </summary>
    Private Sub chkUHVSchaden02_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUHVSchaden02.EnabledChanged
        chkUHVSchaden02.Checked = chkUHVSchaden02.Enabled And chkUHVSchaden02.Checked
    End Sub
End Class

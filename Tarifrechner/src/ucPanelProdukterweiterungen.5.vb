' Keeps the premium side of a panel of liability add-on risks up to date. Nested
' ucHaftZusatzwagnis controls are found by scanning the top-level genGroupBox containers, matched
' by type-name string. The directly hosted risks 197000, 423200 and 873200 are recalculated from
' tariff tables and option choices whenever their inputs change. The results are written into
' currency fields, and a change in the 197000 or 423200 premium field raises BeitragCalculated.
' Zusatzbeitrag then reads the nested risk objects and these fields and adds them into the
' caller's totals. SetManuelleBeitragssätze and SetSaisonbetrieb push a switch down to the nested
' controls and to the 1-based row arrays before the affected premiums are recalculated.
Imports DevExpress.XtraEditors
Imports System.Windows.Forms

Partial Public Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Subscribes this panel to the HeightChanged and BeitragCalculated events of every
    ''' ucHaftZusatzwagnis that sits directly inside a top-level genGroupBox. Deeper nesting is not
    ''' searched. AddHandler adds a new subscription on each call, so calling this a second time
    ''' would run each handler twice per event.
    ''' </summary>
    Private Sub InitHandler()

        '************************************************************************************
        '*** Ereignisbehandlung bei Veränderung der ucHaftZusatzwagnis-Objekte
        '************************************************************************************

        Dim objControl As Object
        Dim objGroupBox As genGroupBox
        Dim objChildControl As Object
        Dim objUCHaftZusatzwagnis As ucHaftZusatzwagnis

        For Each objControl In Me.Controls
            ' TypeName returns the exact runtime class name, so a control derived from genGroupBox
            ' under another class name is not matched here or in the other scans.
            If TypeName(objControl) = "genGroupBox" Then
                objGroupBox = objControl
                Debug.Print(objGroupBox.Name)
                If objGroupBox.HasChildren Then
                    Try
                        For Each objChildControl In objGroupBox.Controls
                            If TypeName(objChildControl) = "ucHaftZusatzwagnis" Then
                                objUCHaftZusatzwagnis = objChildControl
                                Debug.Print(objUCHaftZusatzwagnis.Name)
                                AddHandler objUCHaftZusatzwagnis.HeightChanged, AddressOf risiko_HeightChanged
                                AddHandler objUCHaftZusatzwagnis.BeitragCalculated, AddressOf risiko_BeitragCaluclated
                            End If
                        Next
                    Catch e As Exception
                    End Try
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Toggling curVSU197000.Enabled fires curVSU197000_EnabledChanged when the state really
    ''' changes, so one click can run Calc197000 twice; both runs give the same result.
    ''' </summary>
    Private Sub chkRisiko197000_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRisiko197000.CheckedChanged
        curVSU197000.Enabled = chkRisiko197000.Checked
        Calc197000()
    End Sub

    Private Sub curVSU197000_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curVSU197000.EnabledChanged
        Calc197000()
    End Sub

    Private Sub curVSU197000_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles curVSU197000.Validated
        Calc197000()
    End Sub

    ''' <summary>
    ''' Loads discount, surcharge, selection and sum into oRisiko197000, picks a tariff band from
    ''' the sum, and copies that band's four rates and minimum premiums into it. It then reads back
    ''' the minimum, rate and premium that clsRisiko derives from them into the display fields. It
    ''' also runs while unchecked, with Gewählt False passed through.
    ''' </summary>
    Private Sub Calc197000()

        Dim iIndex As Int16
        With oRisiko197000

            .SonderNachlassSatz = m_nSN
            .RisikoZuschlagSatz = m_nRZ
            .Gewählt = chkRisiko197000.Checked
            .Menge = curVSU197000.DecimalValue

            ' Bands use exclusive upper bounds. For example, 999,999 gives row 0, exactly
            ' 2,500,000 is not below 2,500,000 and gives row 2, and 25,000,000 or more gives row
            ' 7. Zero yields -1. A negative sum is not zero but is below 1,000,000, so it lands in
            ' row 0.
            iIndex = -1
            If .Menge = 0 Then
                iIndex = -1
            ElseIf .Menge < 1000000 Then
                iIndex = 0
            ElseIf .Menge < 2500000 Then
                iIndex = 1
            ElseIf .Menge < 5000000 Then
                iIndex = 2
            ElseIf .Menge < 10000000 Then
                iIndex = 3
            ElseIf .Menge < 15000000 Then
                iIndex = 4
            ElseIf .Menge < 20000000 Then
                iIndex = 5
            ElseIf .Menge < 25000000 Then
                iIndex = 6
            Else
                iIndex = 7
            End If

            ' Rows 0 to 7 are read from m_arrRisiko197000, so the table needs at least eight
            ' entries.
            If iIndex <> -1 Then
                .BeitragssatzTarif(clsRisiko.TarifEnum.P2SV1) = m_arrRisiko197000(iIndex).BS21
                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV2) = m_arrRisiko197000(iIndex).BS2
                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV3) = m_arrRisiko197000(iIndex).BS3
                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV5) = m_arrRisiko197000(iIndex).BS5

                .MindestbeitragTarif(clsRisiko.TarifEnum.P2SV1) = m_arrRisiko197000(iIndex).MB21
                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV2) = m_arrRisiko197000(iIndex).MB2
                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV3) = m_arrRisiko197000(iIndex).MB3
                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV5) = m_arrRisiko197000(iIndex).MB5
            Else
                .BeitragssatzTarif(clsRisiko.TarifEnum.P2SV1) = 0
                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV2) = 0
                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV3) = 0
                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV5) = 0

                .MindestbeitragTarif(clsRisiko.TarifEnum.P2SV1) = 0
                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV2) = 0
                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV3) = 0
                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV5) = 0
            End If

            ' Read only after the tariff values are set, so they reflect the band just loaded.
            ' Writing curBeitrag197000 raises BeitragCalculated through its EditValueChanged
            ' handler when the value differs.
            curMB197000.DecimalValue = .Mindestbeitrag
            bs197000.DecimalValue = .Beitragssatz
            curBeitrag197000.DecimalValue = .Beitrag

        End With

    End Sub

    ''' <summary>
    ''' Enables or disables all four inputs together. The Enabled change on intMenge423200 also
    ''' triggers Calc423200 through its EnabledChanged handler.
    ''' </summary>
    Private Sub chkRisiko423200_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRisiko423200.CheckedChanged
        cmbStaffel423200.Enabled = chkRisiko423200.Checked
        intMenge423200.Enabled = chkRisiko423200.Checked
        curBS423200.Enabled = chkRisiko423200.Checked
        curMB423200.Enabled = chkRisiko423200.Checked
        Calc423200()
    End Sub
    Private Sub intMenge423200_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles intMenge423200.EnabledChanged
        Calc423200()
    End Sub
    ''' <summary>
    ''' Shared by the quantity, rate and minimum fields. The quantity is rounded up to the next
    ''' multiple of 100, for example 250 becomes Ceiling(2.5) × 100 = 300, while 300 stays 300. An
    ''' empty field is left unrounded.
    ''' </summary>
    Private Sub intMenge423200_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles intMenge423200.Validated, curBS423200.Validated, curMB423200.Validated
        If intMenge423200.Text <> "" Then
            intMenge423200.DecimalValue = Math.Ceiling(intMenge423200.DecimalValue / 100) * 100
        End If
        Calc423200()
    End Sub
    ''' <summary>
    ''' Clears the stored minimum and rate when a different staffel row is chosen, before Calc423200
    ''' reloads them.
    ''' </summary>
    Private Sub cmbStaffel423200_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStaffel423200.SelectedIndexChanged
        oRisiko423200.Mindestbeitrag = 0
        oRisiko423200.Beitragssatz = 0
        Calc423200()
    End Sub

    ''' <summary>
    ''' Works like Calc197000, except that the tariff row comes from the combo box, not from a
    ''' quantity band, and the user may enter a minimum and a rate by hand. The caption of the
    ''' checkbox follows the chosen row's Label.
    ''' </summary>
    Private Sub Calc423200()

        With Me.oRisiko423200

            .SonderNachlassSatz = Me.m_nSN
            .RisikoZuschlagSatz = Me.m_nRZ
            .Gewählt = chkRisiko423200.Checked
            .Menge = intMenge423200.DecimalValue

            ' A read-only field means the tariff supplies the value, so zero is passed. Only an
            ' editable field is taken as a manual entry, and that entry is re-read on every
            ' calculation.
            If Not curMB423200.IsReadOnly Then
                .Mindestbeitrag = curMB423200.DecimalValue
            Else
                .Mindestbeitrag = 0
            End If
            If Not curBS423200.IsReadOnly Then
                .Beitragssatz = curBS423200.DecimalValue
            Else
                .Beitragssatz = 0
            End If


            ' SelectedIndex is used directly as the array index, so the combo items and
            ' m_arrRisiko423200 must be in the same order.
            If cmbStaffel423200.SelectedIndex <> -1 Then
                .BeitragssatzTarif(clsRisiko.TarifEnum.P2SV1) = Me.m_arrRisiko423200(cmbStaffel423200.SelectedIndex).BS21
                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV2) = Me.m_arrRisiko423200(cmbStaffel423200.SelectedIndex).BS2
                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV3) = Me.m_arrRisiko423200(cmbStaffel423200.SelectedIndex).BS3
                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV5) = Me.m_arrRisiko423200(cmbStaffel423200.SelectedIndex).BS5

                .MindestbeitragTarif(clsRisiko.TarifEnum.P2SV1) = Me.m_arrRisiko423200(cmbStaffel423200.SelectedIndex).MB21
                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV2) = Me.m_arrRisiko423200(cmbStaffel423200.SelectedIndex).MB2
                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV3) = Me.m_arrRisiko423200(cmbStaffel423200.SelectedIndex).MB3
                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV5) = Me.m_arrRisiko423200(cmbStaffel423200.SelectedIndex).MB5

                chkRisiko423200.Text = Me.m_arrRisiko423200(cmbStaffel423200.SelectedIndex).Label

            Else
                .BeitragssatzTarif(clsRisiko.TarifEnum.P2SV1) = 0
                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV2) = 0
                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV3) = 0
                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV5) = 0

                .MindestbeitragTarif(clsRisiko.TarifEnum.P2SV1) = 0
                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV2) = 0
                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV3) = 0
                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV5) = 0
            End If

            curMB423200.DecimalValue = .Mindestbeitrag
            ' The fields unlock only when a row is selected and clsRisiko reports no tariff
            ' minimum or rate through GibtTarifMB and GibtTarifBS. In that case the user's entry
            ' is picked up by the next Calc423200 run.
            curMB423200.IsReadOnly = .GibtTarifMB Or cmbStaffel423200.SelectedIndex = -1
            curBS423200.DecimalValue = .Beitragssatz
            curBS423200.IsReadOnly = .GibtTarifBS Or cmbStaffel423200.SelectedIndex = -1

            curBeitrag423200.DecimalValue = .Beitrag

        End With

    End Sub

    ''' <summary>
    ''' One handler serves both premium fields, so any change to either premium notifies listeners
    ''' through BeitragCalculated.
    ''' </summary>
    Private Sub curBeitrag423200_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles curBeitrag197000.EditValueChanged, curBeitrag423200.EditValueChanged
        RaiseEvent BeitragCalculated()
    End Sub
    ''' <summary>
    ''' Adds the premiums into the ByRef totals with += and never resets them, so the caller must
    ''' pass starting values, normally zero. Nested risks count only when Risiko.Gewählt is set.
    ''' They are routed by the name of their group box, and any other group box goes to
    ''' yProdukterweiterung.
    ''' </summary>
    Public Sub Zusatzbeitrag(ByRef yProdukterweiterung As Decimal, _
                             ByRef yDeckungserweiterung As Decimal, _
                             ByRef yProdukthaftpflicht As Decimal, _
                             ByRef yUSVUSH As Decimal, _
                             ByRef yPrivateRisiken As Decimal)

        Dim objControl As Object
        Dim objGroupBox As genGroupBox
        Dim objChildControl As Object
        Dim objUCHaftZusatzwagnis As ucHaftZusatzwagnis

        For Each objControl In Me.Controls

            If TypeName(objControl) = "genGroupBox" Then
                objGroupBox = objControl

                If objGroupBox.HasChildren Then
                    Try
                        For Each objChildControl In objGroupBox.Controls
                            If TypeName(objChildControl) = "ucHaftZusatzwagnis" Then
                                objUCHaftZusatzwagnis = objChildControl
                                If objUCHaftZusatzwagnis.Risiko.Gewählt Then
                                    Select Case objGroupBox.Name
                                        Case "grpPHV01_03"
                                            yPrivateRisiken += objUCHaftZusatzwagnis.Risiko.Beitrag

                                        Case "grpUHV01_04"
                                            yUSVUSH += objUCHaftZusatzwagnis.Risiko.Beitrag

                                        Case "grpBHV01_02"
                                            yDeckungserweiterung += objUCHaftZusatzwagnis.Risiko.Beitrag

                                        Case Else
                                            If (objUCHaftZusatzwagnis.Wagnis = "801001") Or (objUCHaftZusatzwagnis.Wagnis = "466700") Then
                                                'Die Risiken 801001 und 466700 gehören zum Produktmonitor
                                            Else
                                                yProdukterweiterung += objUCHaftZusatzwagnis.Risiko.Beitrag
                                            End If
                                    End Select
                                End If
                            End If
                        Next
                    Catch e As Exception

                    End Try
                End If
            End If
        Next

        ' The directly hosted risks are read from their display fields, so these totals depend on
        ' the last Calc run having updated those fields.
        If chkRisiko423200.Checked Then
            yDeckungserweiterung += curBeitrag423200.DecimalValue
        End If

        If chkRisiko197000.Checked Then
            yDeckungserweiterung += curBeitrag197000.DecimalValue
        End If

        If chkLWAusschlussFlurschaeden.Checked Then
            yDeckungserweiterung += curLWAusschlussFlurschaeden.DecimalValue
        End If

        If chkLWAusschlussGewahrsamsschaeden.Checked Then
            yDeckungserweiterung += curLWAusschlussGewahrsamsschaeden.DecimalValue
        End If

        If chkLWEinschluss.Checked Then
            yDeckungserweiterung += curLWEinschluss.DecimalValue
        End If

        ' 873200 is gated by availability, not by its checkbox. Its field holds whatever
        ' CalcRisiko873200 last wrote, which is 0 when no option is selected.
        If m_bRisiko873200Verfuegbar Then
            yUSVUSH += curBeitragRisiko873200.DecimalValue
        End If
        ' These three premiums are added with no checkbox test, so only their field values decide
        ' what they contribute.
        yUSVUSH += curBeitragRisiko877000.DecimalValue
        yUSVUSH += curBeitragRisiko873300.DecimalValue
        yUSVUSH += curBeitragRisiko021000.DecimalValue

    End Sub

    ''' <summary>
    ''' Holds the last flag passed to SetManuelleBeitragssätze.
    ''' </summary>
    Private Property ManuelleBeitragssätze() As Boolean

    ''' <summary>
    ''' Makes the rate fields editable or locked. Only group boxes whose AktivesPanel is set are
    ''' visited. The controls named risiko419200, risiko801001 and risiko466700 are always editable,
    ''' whatever the flag.
    ''' </summary>
    Public Sub SetManuelleBeitragssätze(ByVal bManuelleBeitragssätze As Boolean)

        Dim objControl As Object
        Dim objGroupBox As genGroupBox
        Dim objChildControl As Object
        Dim objUCHaftZusatzwagnis As ucHaftZusatzwagnis

        ManuelleBeitragssätze = bManuelleBeitragssätze

        For Each objControl In Me.Controls

            If TypeName(objControl) = "genGroupBox" Then
                objGroupBox = objControl

                If objGroupBox.HasChildren And objGroupBox.AktivesPanel Then
                    Try
                        For Each objChildControl In objGroupBox.Controls
                            If TypeName(objChildControl) = "ucHaftZusatzwagnis" Then
                                objUCHaftZusatzwagnis = objChildControl
                                If objUCHaftZusatzwagnis.Name = "risiko419200" Or objUCHaftZusatzwagnis.Name = "risiko801001" Or objUCHaftZusatzwagnis.Name = "risiko466700" Then
                                    objUCHaftZusatzwagnis.EditableBeitragssatz = True
                                Else
                                    objUCHaftZusatzwagnis.EditableBeitragssatz = bManuelleBeitragssätze
                                End If
                            End If
                        Next
                    Catch e As Exception

                    End Try
                End If
            End If
        Next

        ' Both row arrays are walked from index 1 to their count, so they are treated as 1-based
        ' and entry 0 is not touched.
        For row As Int16 = 1 To AnzRisiko021000
            marrRisiko021000(row).Objekt.curBS.IsReadOnly = Not bManuelleBeitragssätze
        Next row
        For row As Int16 = 1 To AnzRisiko873300
            marrRisiko873300(row).Objekt.curBS.IsReadOnly = Not bManuelleBeitragssätze
        Next row

    End Sub

    ''' <summary>
    ''' Passes the seasonal-business flag to each risk and recalculates it. Nested controls with
    ''' Wagnis 900100, 300100 or 301000 are excluded. The 873300 and 021000 rows, both 873200 tariff
    ''' variants and 197000 are updated in turn.
    ''' </summary>
    Public Sub SetSaisonbetrieb(ByVal bSaisonbetrieb As Boolean)
        Dim objControl As Object
        Dim objGroupBox As genGroupBox
        Dim objChildControl As Object
        Dim objUCHaftZusatzwagnis As ucHaftZusatzwagnis

        For Each objControl In Me.Controls

            If TypeName(objControl) = "genGroupBox" Then
                objGroupBox = objControl

                If objGroupBox.HasChildren And objGroupBox.AktivesPanel Then
                    Try
                        For Each objChildControl In objGroupBox.Controls
                            If TypeName(objChildControl) = "ucHaftZusatzwagnis" Then
                                objUCHaftZusatzwagnis = objChildControl
                                If (objUCHaftZusatzwagnis.Wagnis <> "900100") And _
                                    (objUCHaftZusatzwagnis.Wagnis <> "300100") And _
                                    (objUCHaftZusatzwagnis.Wagnis <> "301000") Then
                                    objUCHaftZusatzwagnis.Risiko.IstSaisonbetrieb = bSaisonbetrieb
                                    objUCHaftZusatzwagnis.CalcBeiträge()
                                End If
                            End If
                        Next
                    Catch e As Exception

                    End Try
                End If
            End If
        Next

        ' Separate Try blocks keep an exception in the 873300 rows from skipping the 021000 rows
        ' and the later 873200 and 197000 updates.
        Try
            For row As Int16 = 1 To AnzRisiko873300
                marrRisiko873300(row).Objekt.Risiko.IstSaisonbetrieb = bSaisonbetrieb
                marrRisiko873300(row).Objekt.CalcBeiträge(False)
            Next row
        Catch
        End Try

        Try
            For row As Int16 = 1 To AnzRisiko021000
                marrRisiko021000(row).Objekt.Risiko.IstSaisonbetrieb = bSaisonbetrieb
                marrRisiko021000(row).Objekt.CalcBeiträge(False)
            Next row
        Catch
        End Try

        ' Both variants receive the flag, not only the selected one, so switching the option later
        ' still uses the right setting.
        Risiko873200_2000.IstSaisonbetrieb = bSaisonbetrieb
        Risiko873200_3000.IstSaisonbetrieb = bSaisonbetrieb
        CalcRisiko873200()

        oRisiko197000.IstSaisonbetrieb = bSaisonbetrieb
        Calc197000()
    End Sub

    ''' <summary>
    ''' Clicking the label toggles the checkbox only when it is enabled. When the checkbox is
    ''' disabled, Not Checked And False evaluates to False, so the click always leaves it unchecked.
    ''' </summary>
    Private Sub lblRisiko873200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRisiko873200.Click
        chkRisiko873200.Checked = Not (chkRisiko873200.Checked) And chkRisiko873200.Enabled
    End Sub

    Private Sub chkRisiko873200_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRisiko873200.CheckedChanged
        optRisiko873200.Enabled = chkRisiko873200.Checked
        CalcRisiko873200()
    End Sub

    Private Sub lblRisiko877000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRisiko877000.Click
        chkRisiko877000.Checked = Not (chkRisiko877000.Checked) And chkRisiko877000.Enabled
    End Sub
    Private Sub optRisiko873200_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRisiko873200.SelectedIndexChanged
        CalcRisiko873200()
    End Sub

    ''' <summary>
    ''' Option 0 selects Risiko873200_2000 and option 1 selects Risiko873200_3000. The other variant
    ''' is deselected, so only one of them can count. Any other index, including -1, deselects both
    ''' and shows a premium of 0.
    ''' </summary>
    Private Sub CalcRisiko873200()
        Select Case optRisiko873200.SelectedIndex
            Case 0
                Risiko873200_2000.Gewählt = chkRisiko873200.Checked
                Risiko873200_3000.Gewählt = False

                curBeitragRisiko873200.DecimalValue = Risiko873200_2000.Beitrag

            Case 1
                Risiko873200_2000.Gewählt = False
                Risiko873200_3000.Gewählt = chkRisiko873200.Checked

                curBeitragRisiko873200.DecimalValue = Risiko873200_3000.Beitrag
            Case Else
                Risiko873200_2000.Gewählt = False
                Risiko873200_3000.Gewählt = False
                curBeitragRisiko873200.DecimalValue = 0
        End Select

    End Sub

    ' Tarif 000102 (Risiko 873200) erweitern (Tarifstrukturänderung Stand 20.12.2009)
    ' Handhabung des neuen Risikos analog zu Risiko 877000
    ' der aktuell gültige Tarif ist in Risiko873200_2000 geführt
    ' und um in der Deckungserweiterung auf Eigenschäden inklusive Abgasschäden einen neuen Tarif in Risiko873200_3000 geführt
    Public Property Risiko873200Verfuegbar() As Boolean
        Get
            Return m_bRisiko873200Verfuegbar
        End Get
        Set(ByVal Value As Boolean)
            ' Because of Or True, the body runs on every assignment. Visibility, InitRisiko873200
            ' and the layout are therefore reapplied even when the value has not changed.
            If m_bRisiko873200Verfuegbar <> Value Or True Then
                m_bRisiko873200Verfuegbar = Value
                Me.chkRisiko873200.Visible = m_bRisiko873200Verfuegbar
                Me.lblRisiko873200.Visible = m_bRisiko873200Verfuegbar
                Me.lblBeitragUHVOpt01.Visible = m_bRisiko873200Verfuegbar
                Me.curBeitragRisiko873200.Visible = m_bRisiko873200Verfuegbar
                Me.suffixBeitragUHVOpt01.Visible = m_bRisiko873200Verfuegbar
                Me.optRisiko873200.Visible = m_bRisiko873200Verfuegbar
                InitRisiko873200()
                SetPositionRisiko873200()
            End If

        End Set
    End Property

    ''' <summary>
    ''' Shows or hides the controls of 877000 and re-lays them out. Unlike the 873200 property, it
    ''' makes no initialisation call.
    ''' </summary>
    Public Property Risiko877000Verfuegbar() As Boolean
        Get
            Return m_bRisiko877000Verfuegbar
        End Get
        Set(ByVal Value As Boolean)
            If m_bRisiko877000Verfuegbar <> Value Or True Then
                m_bRisiko877000Verfuegbar = Value
                Me.chkRisiko877000.Visible = Value
                Me.lblRisiko877000.Visible = Value
                Me.infoUHVOpt04.Visible = Value
                Me.lblBeitragUHVOpt04.Visible = Value
                Me.curBeitragRisiko877000.Visible = Value
                Me.suffixBeitragUHVOpt04.Visible = Value
                Me.objDetailRisiko877000.Visible = Value
                Me.cmdAddRisiko877000.Visible = Value
                SetPositionRisiko877000()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each assignment, including one that hides the block, reinitialises objDetailRisiko873300
    ''' with InitTankanlage("873300") before the layout is reapplied.
    ''' </summary>
    Public Property Risiko873300Verfuegbar() As Boolean
        Get
            Return m_bRisiko873300Verfuegbar
        End Get
        Set(ByVal Value As Boolean)
            If m_bRisiko873300Verfuegbar <> Value Or True Then
                m_bRisiko873300Verfuegbar = Value
                Me.chkRisiko873300.Visible = m_bRisiko873300Verfuegbar
                Me.lblBeitragUHVOpt05.Visible = m_bRisiko873300Verfuegbar
                Me.curBeitragRisiko873300.Visible = m_bRisiko873300Verfuegbar
                Me.suffixBeitragUHVOpt05.Visible = m_bRisiko873300Verfuegbar
                Me.objDetailRisiko873300.Visible = m_bRisiko873300Verfuegbar
                Me.cmdAddRisiko873300.Visible = m_bRisiko873300Verfuegbar

                objDetailRisiko873300.InitTankanlage("873300")

                SetPositionRisiko873300()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Places the 873200 controls at fixed offsets from Versatz = 33. For example, the option group
    ''' goes to 33 + 41 = 74 and the labels to 36. When the risk is unavailable, the controls keep
    ''' their current positions. SetPositionRisiko873300 is called in both cases so that the
    ''' following block is laid out again.
    ''' </summary>
    Private Sub SetPositionRisiko873200()

        Dim Versatz As Int16

        Versatz = 33

        If Risiko873200Verfuegbar Then
            chkRisiko873200.Top = Versatz
            lblRisiko873200.Top = Versatz + 3
            lblBeitragUHVOpt01.Top = Versatz + 3
            curBeitragRisiko873200.Top = Versatz + -1
            suffixBeitragUHVOpt01.Top = Versatz + 3
            optRisiko873200.Top = Versatz + 41
        End If

        SetPositionRisiko873300()

    End Sub

    ''' <summary>
    ''' Stacks rows 2 to AnzRisiko021000 one below another, each at the previous row's Top plus its
    ''' Height plus ABSTAND_ZEILEN. Row 1 keeps its position. The add button goes 8 pixels below the
    ''' last row. For example, a last row at Top 100 with Height 20 puts the button at 128.
    ''' </summary>
    Private Sub SetPositionRisiko021000()

        Dim Versatz As Int16 = 33

        For row As Int16 = 2 To AnzRisiko021000
            marrRisiko021000(row).Objekt.Top = marrRisiko021000(row - 1).Objekt.Top + marrRisiko021000(row - 1).Objekt.Height + globalLayout.ABSTAND_ZEILEN
        Next row

        cmdAddRisiko021000.Top = marrRisiko021000(AnzRisiko021000).Objekt.Top + marrRisiko021000(AnzRisiko021000).Objekt.Height + 8

    End Sub

End Class

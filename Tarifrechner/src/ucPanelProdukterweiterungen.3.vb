' Reads liability add-on risks from an XML table and sets up the controls of this panel with them,
' then keeps those controls in step with the product tariff and the discount and surcharge rates.
' Each lookup parses the string returned by GetEncryptedString(FileHaftZusatzrisiken) again and
' selects the Betriebsart nodes by their WNR attribute. RisikoEinrichten fills one
' ucHaftZusatzwagnis from GetZusatzwagnisTarif and marks its parent group box active. SetTarif and
' SetBeitragsabsenkung later reach the ucHaftZusatzwagnis controls only in active group boxes,
' plus the fixed 197000, 423200, 873200, 873300 and 021000 risks. RisikoEinrichten takes the
' surcharge from m_nRZ, the value stored by the last SetBeitragsabsenkung call, and not from a
' parameter.
#Region "Imports"
Option Strict Off
Option Explicit On

Imports System.Xml
Imports GdPicture

#End Region

''' <summary>
''' Elektronikgeräte
''' Betriebsunterbrechung
''' Bearbeitungsschäden
''' Haftpflicht Versicherung
''' Vermögensschäden
''' </summary>
Partial Public Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

#Region "Controls"
    ''' <summary>
    ''' Group box that Init021000_031000 makes active and visible.
    ''' </summary>
    Friend WithEvents grpGewaesserschaden As Tarifrechner.genGroupBox
    ''' <summary>
    ''' Picture box that Init197000 gives both the plain tooltip and the super tip.
    ''' </summary>
    Friend WithEvents info197000 As System.Windows.Forms.PictureBox
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
#End Region

#Region "Member"

#Region "197000 Produkthaftpflicht"
    ''' <summary>
    ''' Filled by Init197000 with one entry per matching 197000 node; the upper bound equals the
    ''' number of nodes, so the last slot always stays at its default value.
    ''' </summary>
    Private m_arrRisiko197000 As structStaffel()

#End Region

#Region "423200 Mängelbeseitigung"
#End Region

    Private WNR As String

    ''' <summary>
    ''' Tariff from the last SetTarif call; it defaults to TarifEnum.kein when SetTarif is called
    ''' without an argument.
    ''' </summary>
    Private m_eTarif As clsRisiko.TarifEnum
    ''' <summary>
    ''' Together with m_nSBNL and m_nRZ, holds the rates of the last SetBeitragsabsenkung call,
    ''' which lets repeated calls with unchanged values return early.
    ''' </summary>
    Private m_nSN As Decimal
    Private m_nSBNL As Decimal
    ''' <summary>
    ''' RisikoEinrichten also reads this as the surcharge for risks it sets up later.
    ''' </summary>
    Private m_nRZ As Decimal

#Region "12.4.3 Wagnis 087320 Planungs- und Beratungsleistungen"
#End Region

#Region "Wagnisse 021000 - 031000 Gewässerschadenhaftpflicht inkl. Bergschäden"

#Region "SB Risiken Wagnis 873300"
    ''' <summary>
    ''' SetTarif and SetBeitragsabsenkung walk this from index 1 to AnzRisiko873300, so they never
    ''' touch index 0.
    ''' </summary>
    Dim marrRisiko873300() As ucPanelProdukterweiterungen.stcRisiko873300
#End Region

#Region "SB Risiken Wagnis 021000"
    ''' <summary>
    ''' Walked from index 1 to AnzRisiko021000 like the 873300 array; each entry's Objekt receives
    ''' the tariff, the special discount and the surcharge.
    ''' </summary>
    Dim marrRisiko021000() As ucPanelProdukterweiterungen.stcRisiko021000
#End Region

#End Region

#End Region


#Region "Init Haft- und Zusatzrisiken Deckungserweiterungen"
    ''' <summary>
    ''' Risiko 197000
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Init197000()

        ' These keep their values across loop passes: a missing or non-numeric attribute on a
        ' later node leaves the earlier node's number in place, and zero on the first node.
        Dim nBS21 As Decimal
        Dim nBS2 As Decimal
        Dim nBS3 As Decimal
        Dim nBS5 As Decimal

        Dim bHatMB As Boolean
        Dim nMB21 As Decimal
        Dim nMB2 As Decimal
        Dim nMB3 As Decimal
        Dim nMB5 As Decimal

        'Wert je Staffel
        ReDim m_arrRisiko197000(0)

        ' An active group box lets SetTarif and SetBeitragsabsenkung reach the ucHaftZusatzwagnis
        ' controls inside it; the height is fixed at 165.
        Me.grpBHV09.AktivesPanel = True
        Me.grpBHV09.Visible = True
        Me.grpBHV09.Height = 165

        Dim sLabel As String
        Dim sDimensionBS As String
        Dim sDimensionRisiko As String
        Dim sEinheit As String
        Dim sInfo As String
        Dim sStaffel As String

        Dim i As Short

        With New XmlDocument()
            Dim nav As XPath.XPathNavigator = .CreateNavigator()
            .LoadXml(GetEncryptedString(FileHaftZusatzrisiken))
            ' Selects every Betriebsart node whose WNR attribute is exactly 197000; with no match
            ' the loop never runs and the array keeps its single empty slot.
            Dim iter As XPath.XPathNodeIterator = nav.Select( _
                String.Format("/Risiko/Betriebsart[@WNR='{0}']", "197000"))
            i = 0
            Do While iter.MoveNext()
                With iter.Current.Clone()

                    ' The label joins the node's Risiko and WNR attributes, giving text such as
                    ' "<Risiko>, Wagnis 197000".
                    sLabel = String.Format("{0}, Wagnis {1}", .GetAttribute("Risiko", ""), .GetAttribute("WNR", ""))

                    sEinheit = .GetAttribute("Mengeneinheit", "")
                    sDimensionBS = .GetAttribute("DimensionBS", "")
                    sDimensionRisiko = .GetAttribute("DimensionRisiko", "")
                    If IsNumeric(.GetAttribute("BS21", "")) Then nBS21 = CDec(.GetAttribute("BS21", ""))
                    If IsNumeric(.GetAttribute("BS2", "")) Then nBS2 = CDec(.GetAttribute("BS2", ""))
                    If IsNumeric(.GetAttribute("BS3", "")) Then nBS3 = CDec(.GetAttribute("BS3", ""))
                    If IsNumeric(.GetAttribute("BS5", "")) Then nBS5 = CDec(.GetAttribute("BS5", ""))

                    'Mindestbeiträge
                    If .GetAttribute("MB21", "") <> "" Then
                        bHatMB = True
                        If IsNumeric(.GetAttribute("MB21", "")) Then nMB21 = CDec(.GetAttribute("MB21", ""))
                        If IsNumeric(.GetAttribute("MB2", "")) Then nMB2 = CDec(.GetAttribute("MB2", ""))
                        If IsNumeric(.GetAttribute("MB3", "")) Then nMB3 = CDec(.GetAttribute("MB3", ""))
                        If IsNumeric(.GetAttribute("MB5", "")) Then nMB5 = CDec(.GetAttribute("MB5", ""))
                    Else
                        bHatMB = False
                    End If

                    sStaffel = .GetAttribute("Staffel", "")

                    sInfo = .GetAttribute("Info", "")

                    'ToolTip
                    objToolTipController.SetToolTip(info197000, sInfo)
                    objToolTipController.SetSuperTip(info197000, GetSuperTip(sLabel, sInfo, ""))

                    ' The scaling of 0.001 is fixed here, while RisikoEinrichten takes its scaling
                    ' from the table's FaktorRisiko attribute.
                    Me.oRisiko197000.Skalierungsfaktor = 0.001D

                    'Risiko ohne TI etc
                    Me.lblVSU197000.Text = sEinheit
                    Me.lblBS197000Suffix.Text = sDimensionBS
                    Me.lblVSU197000Risiko.Text = sDimensionRisiko

                    i += 1
                    ReDim Preserve m_arrRisiko197000(i)
                    ' i was just incremented, so the first node goes to index 0, the second to
                    ' index 1, and so on.
                    With m_arrRisiko197000(i - 1)
                        .Risikostaffel = sStaffel
                        .BS21 = nBS21
                        .MB21 = nMB21
                        .BS2 = nBS2
                        .MB2 = nMB2
                        .BS3 = nBS3
                        .MB3 = nMB3
                        .BS5 = nBS5
                        .MB5 = nMB5
                        .Label = sLabel
                    End With

                End With
            Loop
        End With


    End Sub

    Private Sub Init021000_031000()


        ' Only activates and shows the box; once it is active, SetTarif and SetBeitragsabsenkung
        ' include the ucHaftZusatzwagnis controls inside it.
        Me.grpGewaesserschaden.AktivesPanel = True
        Me.grpGewaesserschaden.Visible = True

    End Sub

    Private Sub InitRisiko873200()

        Dim sLabel As String
        Dim sDimensionBS As String
        Dim sDimensionRisiko As String
        Dim sEinheit As String
        Dim sStaffel As String
        Dim sInfo As String
        ' As in Init197000, these carry over between nodes whenever an attribute is missing or not
        ' numeric.
        Dim nBS21 As Decimal
        Dim nBS2 As Decimal
        Dim nBS3 As Decimal
        Dim nBS5 As Decimal

        Dim bHatMB As Boolean
        Dim nMB21 As Decimal
        Dim nMB2 As Decimal
        Dim nMB3 As Decimal
        Dim nMB5 As Decimal

        With New XmlDocument()
            Dim nav As XPath.XPathNavigator = .CreateNavigator()
            .LoadXml(GetEncryptedString(FileHaftZusatzrisiken))
            Dim iter As XPath.XPathNodeIterator = nav.Select( _
                String.Format("/Risiko/Betriebsart[@WNR='{0}']", "873200"))
            Do While iter.MoveNext()
                With iter.Current.Clone()

                    sLabel = String.Format("{0}, Wagnis {1}", .GetAttribute("Risiko", ""), .GetAttribute("WNR", ""))
                    sEinheit = .GetAttribute("Mengeneinheit", "")
                    sDimensionBS = .GetAttribute("DimensionBS", "")
                    sDimensionRisiko = .GetAttribute("DimensionRisiko", "")
                    If IsNumeric(.GetAttribute("BS21", "")) Then nBS21 = CDec(.GetAttribute("BS21", ""))
                    If IsNumeric(.GetAttribute("BS2", "")) Then nBS2 = CDec(.GetAttribute("BS2", ""))
                    If IsNumeric(.GetAttribute("BS3", "")) Then nBS3 = CDec(.GetAttribute("BS3", ""))
                    If IsNumeric(.GetAttribute("BS5", "")) Then nBS5 = CDec(.GetAttribute("BS5", ""))

                    'Mindestbeiträge
                    If .GetAttribute("MB21", "") <> "" Then
                        bHatMB = True
                        If IsNumeric(.GetAttribute("MB21", "")) Then nMB21 = CDec(.GetAttribute("MB21", ""))
                        If IsNumeric(.GetAttribute("MB2", "")) Then nMB2 = CDec(.GetAttribute("MB2", ""))
                        If IsNumeric(.GetAttribute("MB3", "")) Then nMB3 = CDec(.GetAttribute("MB3", ""))
                        If IsNumeric(.GetAttribute("MB5", "")) Then nMB5 = CDec(.GetAttribute("MB5", ""))
                    Else
                        bHatMB = False
                    End If

                    sStaffel = .GetAttribute("Staffel", "")
                    sInfo = .GetAttribute("Info", "")

                    ' "2000" goes to Risiko873200_2000 and "3000" to Risiko873200_3000; any other
                    ' Staffel value is read and then ignored, and a second node with the same
                    ' Staffel overwrites the first.
                    Select Case sStaffel

                        Case "2000"
                            With Me.Risiko873200_2000
                                ' The quantity is fixed at 1, so the result depends only on the
                                ' rates and minimum values copied below.
                                .Menge = 1
                                ' The four tariff slots P2SV1, PSV2, PSV3 and PSV5 take BS21, BS2,
                                ' BS3 and BS5 in that order; the minimum values are written even
                                ' when MB21 was empty, and then carry zero or earlier values.
                                .BeitragssatzTarif(clsRisiko.TarifEnum.P2SV1) = nBS21
                                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV2) = nBS2
                                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV3) = nBS3
                                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV5) = nBS5
                                .MindestbeitragTarif(clsRisiko.TarifEnum.P2SV1) = nMB21
                                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV2) = nMB2
                                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV3) = nMB3
                                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV5) = nMB5

                            End With

                        Case "3000"
                            With Me.Risiko873200_3000
                                .Menge = 1
                                .BeitragssatzTarif(clsRisiko.TarifEnum.P2SV1) = nBS21
                                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV2) = nBS2
                                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV3) = nBS3
                                .BeitragssatzTarif(clsRisiko.TarifEnum.PSV5) = nBS5
                                .MindestbeitragTarif(clsRisiko.TarifEnum.P2SV1) = nMB21
                                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV2) = nMB2
                                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV3) = nMB3
                                .MindestbeitragTarif(clsRisiko.TarifEnum.PSV5) = nMB5

                            End With

                    End Select

                End With

            Loop
        End With


    End Sub

    ''' <summary>
    ''' Zusatzrisiko vorhanden
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub InitRisiken(ByVal sTarif As String, ByVal sWagnis As String, ByVal nSN As Decimal, ByVal SBNL As Decimal)

        NichtImplementiert()

    End Sub

    ''' <summary>
    ''' Sets up one ucHaftZusatzwagnis for a risk code: it fetches the table data, copies texts,
    ''' rates, minimum values and discounts into the control, then activates and shows its parent
    ''' group box.
    ''' </summary>
    Private Sub RisikoEinrichten(ByRef o As ucHaftZusatzwagnis, ByVal sWNR As String, ByVal nSN As Decimal, ByVal nSBNL As Decimal)

        Dim bMB As Boolean
        Dim nFaktorRisiko As Decimal
        Dim sLabel As String
        Dim sEinheit As String
        Dim sDimensionBK As String
        Dim sDimensionRisiko As String
        Dim yBS1 As Decimal
        Dim yBS2 As Decimal
        Dim yBS3 As Decimal
        Dim yBS4 As Decimal
        Dim sStaffel As String
        Dim sInfo As String
        Dim yMB1 As Decimal
        Dim yMB2 As Decimal
        Dim yMB3 As Decimal
        Dim yMB4 As Decimal

        ' If no node passes the filter in GetZusatzwagnisTarif, this returns before touching o, so
        ' the control keeps its earlier state and its parent stays as it was.
        If Not GetZusatzwagnisTarif(sWNR, sLabel, sEinheit, sDimensionBK, sDimensionRisiko, _
        yBS1, yBS2, yBS3, yBS4, bMB, yMB1, yMB2, yMB3, yMB4, sStaffel, sInfo, nFaktorRisiko) Then
            Exit Sub
        End If

        With o
            .ShowControl = True
            .Wagnis = sWNR
            .LabelRisiko = sLabel
            .LabelMenge = sEinheit
            .SuffixBeitragssatz = sDimensionRisiko
            .SuffixMenge = sDimensionBK
            ' Taken from the node's FaktorRisiko attribute, or 1.0 when that attribute is empty.
            .Skalierungsfaktor = nFaktorRisiko
            .Infotext = sInfo

            ' The fourth slot, PSV5, gets yBS4, which holds the table's BS5 attribute.
            .Risiko.BeitragssatzTarif(clsRisiko.TarifEnum.P2SV1) = yBS1
            .Risiko.BeitragssatzTarif(clsRisiko.TarifEnum.PSV2) = yBS2
            .Risiko.BeitragssatzTarif(clsRisiko.TarifEnum.PSV3) = yBS3
            .Risiko.BeitragssatzTarif(clsRisiko.TarifEnum.PSV5) = yBS4

            ' Minimum values are written only when MB21 is present; otherwise the control's
            ' earlier minimum values stay, and their display follows bMB.
            .ShowMindestbeitrag = bMB

            If bMB Then
                .Risiko.MindestbeitragTarif(clsRisiko.TarifEnum.P2SV1) = yMB1
                .Risiko.MindestbeitragTarif(clsRisiko.TarifEnum.PSV2) = yMB2
                .Risiko.MindestbeitragTarif(clsRisiko.TarifEnum.PSV3) = yMB3
                .Risiko.MindestbeitragTarif(clsRisiko.TarifEnum.PSV5) = yMB4
            End If

            ' The special discount applies to every code, but 900100, 300100 and 301000 keep their
            ' earlier SBNL and surcharge values; .Wagnis was set to sWNR above.
            .Risiko.SonderNachlassSatz = nSN
            If .Wagnis <> "900100" _
            And .Wagnis <> "300100" _
            And .Wagnis <> "301000" Then
                .Risiko.SelbstbehaltNachlassSatz = nSBNL
                .Risiko.RisikoZuschlagSatz = m_nRZ
            End If

            ' Only for 466700 does the rate label read "Zuschlagssatz".
            If sWNR = "466700" Then
                o.lblBS.Text = "Zuschlagssatz"
            End If

            ' For 900100 the quantity field accepts at most 5.
            If sWNR = "900100" Then
                o.intMenge.MaxValue = 5
            End If

            Try
                ' If the parent is not a genGroupBox, CType throws; the exception is only printed
                ' to debug output, and the parent is still made visible below. An inactive parent
                ' would make SetTarif and SetBeitragsabsenkung skip this control.
                With CType(o.Parent, genGroupBox)
                    .AktivesPanel = True
                    Debug.Print(o.Parent.Name & " wird aktiviert " & .AktivesPanel)
                End With
            Catch ex As Exception
                Debug.Print(ex.Message)
            End Try


            o.Parent.Visible = True

        End With

    End Sub

    ''' <summary>
    ''' Zusatzrisiken/Deckungserweiterungen
    ''' </summary>
    ''' <param name="sWNR"></param>
    ''' <param name="sLabel"></param>
    ''' <param name="sEinheit"></param>
    ''' <param name="sDimensionBS"></param>
    ''' <param name="sDimensionRisiko"></param>
    ''' <param name="yBS1"></param>
    ''' <param name="yBS2"></param>
    ''' <param name="yBS3"></param>
    ''' <param name="yBS4"></param>
    ''' <param name="bHatMB"></param>
    ''' <param name="yMB1"></param>
    ''' <param name="yMB2"></param>
    ''' <param name="yMB3"></param>
    ''' <param name="yMB4"></param>
    ''' <param name="sStaffel"></param>
    ''' <param name="sInfo"></param>
    ''' <param name="nFaktorRisiko"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function GetZusatzwagnisTarif(ByVal sWNR As String, _
                                                 ByRef sLabel As String, _
                                                 ByRef sEinheit As String, _
                                                 ByRef sDimensionBS As String, _
                                                 ByRef sDimensionRisiko As String, _
                                                 ByRef yBS1 As Decimal, _
                                                 ByRef yBS2 As Decimal, _
                                                 ByRef yBS3 As Decimal, _
                                                 ByRef yBS4 As Decimal, _
                                                 ByRef bHatMB As Boolean, _
                                                 ByRef yMB1 As Decimal, _
                                                 ByRef yMB2 As Decimal, _
                                                 ByRef yMB3 As Decimal, _
                                                 ByRef yMB4 As Decimal, _
                                                 ByRef sStaffel As String, _
                                                 ByRef sInfo As String, _
                                                 ByRef nFaktorRisiko As Decimal) As Boolean

        ' Returns True when at least one node passed the gid filter. The ByRef outputs are written
        ' only for accepted nodes, so with several the last one wins, and with none the caller's
        ' values stay unchanged.
        Dim bFound As Boolean = False

        With New XmlDocument()
            Dim nav As XPath.XPathNavigator = .CreateNavigator()
            .LoadXml(GetEncryptedString(FileHaftZusatzrisiken))
            ' The query uses sWNR as passed, so "900100_TII" or "607100Garagen" select nodes with
            ' exactly that WNR value; the renaming below changes only the label text.
            Dim iter As XPath.XPathNodeIterator = nav.Select( _
                String.Format("/Risiko/Betriebsart[@WNR='{0}']", sWNR))
            Do While iter.MoveNext()
                With iter.Current.Clone()

                    'Doppelte Wagnisse Tarif I und II unterdrücken
                    If sWNR = "900100_TII" Then sWNR = "900100"

                    'daten übertragen
                    If .GetAttribute("gid", "") <> "X" _
                    Or ApplicationLevel = e_ApplicationLevel.NotRentadorTarif Then

                        bFound = True

                        'Wagnisse unterscheiden sich durch Staffel
                        'Bei der Tarifvorauswahl wird ein Wagnis "607100" abgefragt und nicht
                        '"607100Tankstellen" oder "607100Garagen"
                        'Das ist kritisch, weil Tabelle zwei unterschiedlichen Wagnisse enthält
                        If sWNR = "607100Tankstellen" Or sWNR = "607100Garagen" Then sWNR = "607100"

                        sLabel = String.Format("{0}, Wagnis {1}", .GetAttribute("Risiko", ""), sWNR)
                        sEinheit = .GetAttribute("Mengeneinheit", "")
                        sDimensionBS = .GetAttribute("DimensionBS", "")
                        sDimensionRisiko = .GetAttribute("DimensionRisiko", "")

                        ' A missing or non-numeric rate leaves the ByRef output at whatever value
                        ' the caller passed in.
                        If IsNumeric(.GetAttribute("BS21", "")) Then
                            yBS1 = CDec(.GetAttribute("BS21", ""))
                        End If

                        If IsNumeric(.GetAttribute("BS2", "")) Then
                            yBS2 = CDec(.GetAttribute("BS2", ""))
                        End If

                        If IsNumeric(.GetAttribute("BS3", "")) Then
                            yBS3 = CDec(.GetAttribute("BS3", ""))
                        End If

                        If IsNumeric(.GetAttribute("BS5", "")) Then
                            yBS4 = CDec(.GetAttribute("BS5", ""))
                        End If

                        'Mindestbeiträge
                        If .GetAttribute("MB21", "") <> "" Then
                            bHatMB = True
                            If IsNumeric(.GetAttribute("MB21", "")) Then
                                yMB1 = CDec(.GetAttribute("MB21", ""))
                            End If

                            If IsNumeric(.GetAttribute("MB2", "")) Then
                                yMB2 = CDec(.GetAttribute("MB2", ""))
                            End If

                            If IsNumeric(.GetAttribute("MB3", "")) Then
                                yMB3 = CDec(.GetAttribute("MB3", ""))
                            End If

                            If IsNumeric(.GetAttribute("MB5", "")) Then
                                yMB4 = CDec(.GetAttribute("MB5", ""))
                            End If

                        Else
                            bHatMB = False
                        End If

                        sStaffel = .GetAttribute("Staffel", "")
                        sInfo = .GetAttribute("Info", "")
                        'zum Beispiel Wagnis 087300, wenn PLZ >= 45000 und <= 59999
                        If .GetAttribute("FaktorRisiko", "") <> "" Then
                            nFaktorRisiko = CDec(.GetAttribute("FaktorRisiko", ""))
                        Else
                            nFaktorRisiko = 1.0D
                        End If

                    End If

                End With

            Loop
        End With

        Return bFound

    End Function

    ''' <summary>
    ''' Setzt den beim Produkt ausgewählten Tarif aller Risiken
    ''' </summary>
    ''' <param name="eTarif">Produkttarif</param>
    ''' <remarks></remarks>
    Public Sub SetTarif(Optional ByVal eTarif As clsRisiko.TarifEnum = clsRisiko.TarifEnum.kein)

        Dim nav As Object
        Dim ctl As Object
        Dim g As genGroupBox
        Dim h As ucHaftZusatzwagnis

        ' Stored before any control is updated.
        m_eTarif = eTarif

        ' Only direct children of this control are inspected, and TypeName must match exactly, so
        ' deeper nested boxes or subclasses with other names are not reached.
        For Each nav In Me.Controls


            If TypeName(nav) = "genGroupBox" Then

                g = CType(nav, genGroupBox)

                ' Empty or inactive group boxes are skipped; AktivesPanel is set by
                ' RisikoEinrichten and the Init methods.
                If g.HasChildren And g.AktivesPanel Then

                    ' An exception ends the pass through this group box and is ignored, so the
                    ' remaining controls in it keep their old tariff.
                    Try
                        For Each ctl In g.Controls

                            If TypeName(ctl) = "ucHaftZusatzwagnis" Then
                                h = CType(ctl, ucHaftZusatzwagnis)
                                ' Sets only the tariff; unlike SetBeitragsabsenkung, this does not
                                ' call CalcBeiträge.
                                h.Tarif = eTarif
                            End If

                        Next
                    Catch ex As Exception

                    End Try
                End If


            End If

        Next

        oRisiko197000.Tarif = eTarif

        ' 197000 and 423200 are recalculated only when Gewählt is set.
        If oRisiko197000.Gewählt Then Calc197000()

        oRisiko423200.Tarif = eTarif
        If oRisiko423200.Gewählt Then Calc423200()

        Try
            ' Starts at index 1; an exception, for example when the array was never allocated,
            ' ends the loop and is ignored.
            For i As Short = 1 To AnzRisiko873300
                marrRisiko873300(i).Objekt.Tarif = eTarif
            Next
        Catch ex As Exception

        End Try

        Try
            For i As Short = 1 To AnzRisiko021000
                marrRisiko021000(i).Objekt.Tarif = eTarif
            Next
        Catch ex As Exception

        End Try

        ' Both Staffel controls get the tariff, and CalcRisiko873200 runs on every call.
        Me.Risiko873200_2000.Tarif = eTarif
        Me.Risiko873200_3000.Tarif = eTarif
        CalcRisiko873200()


    End Sub

    ''' <summary>
    ''' Übergibt SB, SBNL und ggf. weitere Parameter
    ''' </summary>
    ''' <param name="nSN"></param>
    ''' <param name="nSBNL"></param>
    ''' <remarks></remarks>
    Public Sub SetBeitragsabsenkung(ByVal nSN As Decimal, _
                                    ByVal nSBNL As Decimal, _
                                    ByVal nSaisonNL As Decimal, _
                                    ByVal nRisikozuschlag As Decimal)

        Dim nav As Object
        Dim ctl As Object
        Dim g As genGroupBox
        Dim h As ucHaftZusatzwagnis

        ' Returns when all three rates equal the stored ones; because the fields start at zero, a
        ' first call with three zeros changes nothing.
        If m_nSN = nSN And _
           m_nSBNL = nSBNL And _
           m_nRZ = nRisikozuschlag Then Exit Sub

        m_nSN = nSN
        m_nSBNL = nSBNL
        m_nRZ = nRisikozuschlag


        For Each nav In Me.Controls

            If TypeName(nav) = "genGroupBox" Then

                g = CType(nav, genGroupBox)

                ' Same filter as in SetTarif: only direct genGroupBox children that are active and
                ' have children.
                If g.HasChildren And g.AktivesPanel Then

                    Try
                        For Each ctl In g.Controls

                            If TypeName(ctl) = "ucHaftZusatzwagnis" Then
                                h = CType(ctl, ucHaftZusatzwagnis)
                                ' The special discount applies to all codes; this exclusion list
                                ' is longer than the one in RisikoEinrichten, since 183000,
                                ' 900100_TII and 901003 are also left out here.
                                h.Risiko.SonderNachlassSatz = nSN
                                If h.Wagnis <> "900100" _
                                And h.Wagnis <> "300100" _
                                And h.Wagnis <> "301000" _
                                And h.Wagnis <> "183000" _
                                And h.Wagnis <> "900100_TII" _
                                And h.Wagnis <> "901003" Then
                                    h.Risiko.SelbstbehaltNachlassSatz = nSBNL
                                    h.Risiko.RisikoZuschlagSatz = nRisikozuschlag
                                End If
                                ' Each control is recalculated right away with its new rates.
                                h.CalcBeiträge()
                            End If

                        Next
                    Catch ex As Exception

                    End Try
                End If


            End If

        Next

        Try
            ' The 873300 entries get the special discount and surcharge but no SBNL;
            ' CalcRisiko873300 sits inside the Try, so it is skipped when the loop throws.
            For i As Short = 1 To AnzRisiko873300
                marrRisiko873300(i).Objekt.SonderNachlassSatz = nSN
                marrRisiko873300(i).Objekt.RisikoZuschlagSatz = nRisikozuschlag
            Next
            Me.CalcRisiko873300()
        Catch ex As Exception

        End Try

        Try
            ' The 021000 entries get the same two rates; no recalculation is started for them
            ' here.
            For i As Short = 1 To AnzRisiko021000
                marrRisiko021000(i).Objekt.SonderNachlassSatz = nSN
                marrRisiko021000(i).Objekt.RisikoZuschlagSatz = nRisikozuschlag
            Next

        Catch ex As Exception

        End Try

        ' Both 873200 controls get the special discount and surcharge, but no SBNL.
        Me.Risiko873200_2000.SonderNachlassSatz = nSN
        Me.Risiko873200_3000.SonderNachlassSatz = nSN

        Me.Risiko873200_2000.RisikoZuschlagSatz = nRisikozuschlag
        Me.Risiko873200_3000.RisikoZuschlagSatz = nRisikozuschlag


        ' Unlike SetTarif, 423200 and 197000 are recalculated here whether or not they are
        ' selected.
        Me.CalcRisiko873200()
        Me.Calc423200()
        Me.Calc197000()

    End Sub

#End Region


End Class

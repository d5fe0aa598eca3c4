' Builds plain-text pieces from an enclosure list and from the panels of a frmGewerbeGebäude form.
' LadeAnlagen loads an XML list, keeps the rows whose code under the given tariff attribute
' matches the caller's flags, and joins each row's document and form names into one string. SN_RiZ
' walks every risk location and building, reads the discount and surcharge percentages of each
' enabled coverage panel, and labels them by location and building. FormatUnit and FormatX turn
' empty or zero input into an empty string, so blank values print as nothing.
Option Explicit On

Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraPrinting

Imports Tarifrechner.mdlCommonFunction

Partial Public Class clsRTFAusgabeGebaeude
#Region "Private Functions"
    ''' <summary>
    ''' Returns every selected row as "Dokument (Formular)", with rows kept in XML order. Returns an
    ''' empty string when no row qualifies. WNR and Ziffer do not take part in the selection.
    ''' </summary>
    Private Shared Function LadeAnlagen(ByVal sTarif As String, _
                            ByVal bRisikoPrivat As Boolean, _
                            ByVal bRisikoGewerblich As Boolean, _
                            ByVal WNR As String, _
                            ByVal Ziffer As String, _
                            ByVal bErwProdHaft As Boolean, _
                            ByVal bZiffer_4_6 As Boolean, _
                            ByVal bZiffer_4_2bis5 As Boolean, _
                            ByVal bPrivateZusatzrisiken As Boolean, _
                            ByVal bGewasserschaden As Boolean) As String

        ' Updated whenever a row's Gruppe differs from the previous one. It is never read when the
        ' result is built.
        Dim AlteGruppe As String = ""
        Dim Result As String = ""

        Dim xmlDoc As New System.Xml.XmlDocument
        ' The XML text comes from GetEncryptedString and is parsed in full before any row is
        ' examined. Malformed text makes LoadXml throw here.
        xmlDoc.LoadXml(GetEncryptedString(FileHaftAnlagen))

        ' Erstes Attribut muss vom Namen den Tarif haben
        Dim oAttribute As System.Xml.XmlElement = CType(xmlDoc.DocumentElement.ChildNodes(0), System.Xml.XmlElement)

        ' Each child of the root element is one candidate row. Its attribute named after sTarif
        ' holds the selection code, and GetAttribute gives an empty string when the attribute is
        ' absent, so such rows match no branch.
        For Each oAttribute In xmlDoc.DocumentElement.ChildNodes
            ' Prüfen Ob die Abfrage zutrifft
            If oAttribute.GetAttribute(sTarif) = "R1" Or oAttribute.GetAttribute(sTarif) = "R2" Or oAttribute.GetAttribute(sTarif) = "R3" _
            Or oAttribute.GetAttribute(sTarif) = "R4" Or oAttribute.GetAttribute(sTarif) = "R5" Then

                ' Once the code is one of R1 to R5, the row is decided here only. A row whose flag
                ' test fails is dropped and never reaches the X/P/G/O branches below.
                Select Case oAttribute.GetAttribute(sTarif)

                    ' Risikopositionen
                    Case "R1"
                        ' R1 rows belong to the case without bErwProdHaft. R2 to R5 rows require
                        ' it.
                        If bErwProdHaft = False Then
                            If AlteGruppe <> oAttribute.GetAttribute("Gruppe") Then
                                AlteGruppe = oAttribute.GetAttribute("Gruppe")
                            End If

                            If Result <> "" Then
                                ' The separator text is added only between entries, so the result
                                ' neither starts nor ends with it.
                                Result = Result & "\vbLf"
                            End If
                            ' The "{2}" slot always receives an empty string. For Dokument "A" and
                            ' Formular "F1", an empty Result becomes "A (F1)".
                            Result = String.Format("{0}{1} ({3}){2}", Result, oAttribute.GetAttribute("Dokument"), "", oAttribute.GetAttribute("Formular"))
                        End If


                        ' Sonderrisiken abdecken
                    Case "R2"
                        ' R2 and R3 split on bZiffer_4_6: with bErwProdHaft set, exactly one of
                        ' them applies.
                        If bErwProdHaft = True And bZiffer_4_6 = False Then
                            If AlteGruppe <> oAttribute.GetAttribute("Gruppe") Then
                                AlteGruppe = oAttribute.GetAttribute("Gruppe")
                            End If

                            If Result <> "" Then
                                Result = Result & "\vbLf"
                            End If
                            Result = String.Format("{0}{1} ({3}){2}", Result, oAttribute.GetAttribute("Dokument"), "", oAttribute.GetAttribute("Formular"))
                        End If


                    Case "R3"
                        If bErwProdHaft = True And bZiffer_4_6 = True Then
                            If AlteGruppe <> oAttribute.GetAttribute("Gruppe") Then
                                AlteGruppe = oAttribute.GetAttribute("Gruppe")
                            End If

                            If Result <> "" Then
                                Result = Result & "\vbLf"
                            End If
                            Result = String.Format("{0}{1} ({3}){2}", Result, oAttribute.GetAttribute("Dokument"), "", oAttribute.GetAttribute("Formular"))
                        End If

                    Case "R4"
                        ' R4 and R5 split on bZiffer_4_2bis5 in the same way, independently of the
                        ' R2/R3 pair.
                        If bErwProdHaft = True And bZiffer_4_2bis5 = True Then
                            If AlteGruppe <> oAttribute.GetAttribute("Gruppe") Then
                                AlteGruppe = oAttribute.GetAttribute("Gruppe")
                            End If

                            If Result <> "" Then
                                Result = Result & "\vbLf"
                            End If

                            Result = String.Format("{0}{1} ({3}){2}", Result, oAttribute.GetAttribute("Dokument"), "", oAttribute.GetAttribute("Formular"))
                        End If

                    Case "R5"
                        If bErwProdHaft = True And bZiffer_4_2bis5 = False Then
                            If AlteGruppe <> oAttribute.GetAttribute("Gruppe") Then
                                AlteGruppe = oAttribute.GetAttribute("Gruppe")
                            End If

                            If Result <> "" Then
                                Result = Result & "\vbLf"
                            End If
                            Result = String.Format("{0}{1} ({3}){2}", Result, oAttribute.GetAttribute("Dokument"), "", oAttribute.GetAttribute("Formular"))
                        End If

                End Select


                ' Risiken die nach Wahl abgedeckt werden können.
            ElseIf (oAttribute.GetAttribute(sTarif) = "X") Or _
                (oAttribute.GetAttribute(sTarif) = "P" And bRisikoPrivat = True) Or _
                (oAttribute.GetAttribute(sTarif) = "G" And bRisikoGewerblich = True) Then
                ' X rows always apply. P rows need bRisikoPrivat and G rows need
                ' bRisikoGewerblich.
                If AlteGruppe <> oAttribute.GetAttribute("Gruppe") Then
                    AlteGruppe = oAttribute.GetAttribute("Gruppe")
                End If

                If Result <> "" Then
                    Result = Result & "\vbLf"
                End If
                Result = String.Format("{0}{1} ({3}){2}", Result, oAttribute.GetAttribute("Dokument"), "", oAttribute.GetAttribute("Formular"))


                ' Privatrisiken und Gewässerschaden erweitern
            ElseIf (oAttribute.GetAttribute(sTarif) = "O" And bPrivateZusatzrisiken = True) Or _
                (oAttribute.GetAttribute(sTarif) = "G" And bGewasserschaden = True) Then
                ' A G row reaches this branch only when bRisikoGewerblich is False, because the
                ' previous branch already takes G rows when it is True. Here a G row needs
                ' bGewasserschaden, and an O row needs bPrivateZusatzrisiken.
                If AlteGruppe <> oAttribute.GetAttribute("Gruppe") Then
                    AlteGruppe = oAttribute.GetAttribute("Gruppe")
                End If

                If Result <> "" Then
                    Result = Result & "\vbLf"
                End If

                Result = String.Format("{0}{1} ({3}){2}", Result, oAttribute.GetAttribute("Dokument"), "", oAttribute.GetAttribute("Formular"))
            End If
        Next

        ' All branches append in the same format, so the result is one flat sequence with no group
        ' headings.
        Return Result
    End Function

    ''' <summary>
    ''' Both Nothing and "" give "". Otherwise the unit is appended after a space: "1000" becomes
    ''' "1000 EUR", or "5" with sUnit "%" becomes "5 %".
    ''' </summary>
    Public Shared Function FormatUnit(ByVal s As String, Optional ByVal sUnit As String = "EUR") As String
        If IsNothing(s) Then
            Return ""
        End If

        If s = "" Then
            Return ""
        End If

        Return String.Format("{0} {1}", s, sUnit)
    End Function

    ''' <summary>
    ''' A zero amount prints as nothing instead of a formatted zero. Any other value goes through VB
    ''' Format with pattern s, so separators follow the current culture.
    ''' </summary>
    Public Shared Function FormatX(ByVal n As Decimal, ByVal s As String) As String
        If n = 0 Then
            Return ""
        End If

        Return Format(n, s)
    End Function

    ''' <summary>
    ''' Produces one labelled block per building that has at least one nonzero percentage. Buildings
    ''' with none contribute nothing, and an empty string means no building had any.
    ''' </summary>
    Private Shared Function SN_RiZ(ByRef oAntrag As frmGewerbeGebäude) As String
        Dim Result As String = ""
        Dim Index As Short
        Dim oGroupControl As DevExpress.XtraLayout.LayoutControlItem
        Dim oControl As panelGebäudeVersicherung
        Dim oControlMV As panelGebäudeMietverlust
        Dim oControlGG As panelGebäudeGlas

        For i As Short = 0 To oAntrag.AnzRisikoorte - 1
            For j As Short = 0 To oAntrag.marrRisikoorte(i).Risiko.AnzGebaeude - 1
                ' The tariff array reserves five slots per risk location, so location i=1,
                ' building j=2 reads slot 7. This holds only while a location has at most five
                ' buildings.
                Index = i * 5 + j

                ' Each coverage string is reset for every building, so values from one building
                ' never carry into the next.
                Dim SN_RZ_GG As String = ""

                If oAntrag.m_arrTarifierung(Index).RisikoGG = True Then
                    ' The coverage object is treated as a LayoutGroup, and its first item holds
                    ' the input panel.
                    oGroupControl = CType(oAntrag.m_arrTarifierung(Index).Gebäude, DevExpress.XtraLayout.LayoutGroup)(0)

                    ' The panel is read only when it has the expected type. Otherwise this
                    ' coverage adds nothing for the building.
                    If TypeOf (oGroupControl.Control) Is panelGebäudeVersicherung Then
                        oControl = CType(oGroupControl.Control, panelGebäudeVersicherung)

                        With oControl
                            ' Special discounts (perSN) come first, then risk surcharges (perRZ)
                            ' with a leading minus, each as "FE", "LW" or "ST". The n1 format gives
                            ' one decimal place with the current culture's separator. Every fragment
                            ' ends in a space so that fragments and risks can be joined directly.
                            If .perSN_FE.DecimalValue <> 0 Then
                                SN_RZ_GG = SN_RZ_GG + String.Format("FE {0:n1} ", .perSN_FE.DecimalValue)
                            End If

                            If .perSN_LW.DecimalValue <> 0 Then
                                SN_RZ_GG = SN_RZ_GG + String.Format("LW {0:n1} ", .perSN_LW.DecimalValue)
                            End If

                            If .perSN_ST.DecimalValue <> 0 Then
                                SN_RZ_GG = SN_RZ_GG + String.Format("ST {0:n1} ", .perSN_ST.DecimalValue)
                            End If

                            ' Risikozuschlag
                            If .perRZ_FE.DecimalValue <> 0 Then
                                SN_RZ_GG = SN_RZ_GG + String.Format("FE -{0:n1} ", .perRZ_FE.DecimalValue)
                            End If

                            If .perRZ_LW.DecimalValue <> 0 Then
                                SN_RZ_GG = SN_RZ_GG + String.Format("LW -{0:n1} ", .perRZ_LW.DecimalValue)
                            End If

                            If .perRZ_ST.DecimalValue <> 0 Then
                                SN_RZ_GG = SN_RZ_GG + String.Format("ST -{0:n1} ", .perRZ_ST.DecimalValue)
                            End If

                        End With

                        ' The "GG " prefix is added only when at least one percentage was nonzero,
                        ' so a building without values gets no empty label.
                        If SN_RZ_GG <> "" Then
                            SN_RZ_GG = "GG " + SN_RZ_GG
                        End If
                    End If
                End If


                ' Mietverlust
                Dim SN_RZ_MV As String = ""

                If oAntrag.m_arrTarifierung(Index).RisikoMV = True Then
                    ' Follows the same first-item lookup and the same order as the GG block:
                    ' discounts, then surcharges with a minus.
                    oGroupControl = CType(oAntrag.m_arrTarifierung(Index).Mietverlust, DevExpress.XtraLayout.LayoutGroup)(0)

                    If TypeOf (oGroupControl.Control) Is panelGebäudeMietverlust Then
                        oControlMV = CType(oGroupControl.Control, panelGebäudeMietverlust)

                        With oControlMV
                            If .perSN_FE.DecimalValue <> 0 Then
                                SN_RZ_MV = SN_RZ_MV + String.Format("FE {0:n1} ", .perSN_FE.DecimalValue)
                            End If

                            If .perSN_LW.DecimalValue <> 0 Then
                                SN_RZ_MV = SN_RZ_MV + String.Format("LW {0:n1} ", .perSN_LW.DecimalValue)
                            End If

                            If .perSN_ST.DecimalValue <> 0 Then
                                SN_RZ_MV = SN_RZ_MV + String.Format("ST {0:n1} ", .perSN_ST.DecimalValue)
                            End If

                            ' Risikozuschlag
                            If .perRZ_FE.DecimalValue <> 0 Then
                                SN_RZ_MV = SN_RZ_MV + String.Format("FE -{0:n1} ", .perRZ_FE.DecimalValue)
                            End If

                            If .perRZ_LW.DecimalValue <> 0 Then
                                SN_RZ_MV = SN_RZ_MV + String.Format("LW -{0:n1} ", .perRZ_LW.DecimalValue)
                            End If

                            If .perRZ_ST.DecimalValue <> 0 Then
                                SN_RZ_MV = SN_RZ_MV + String.Format("ST -{0:n1} ", .perRZ_ST.DecimalValue)
                            End If

                        End With

                        ' With perSN_FE 5 and perRZ_ST 2, this block gives "MV FE 5.0 ST -2.0 ",
                        ' with the decimal separator taken from the culture.
                        If SN_RZ_MV <> "" Then
                            SN_RZ_MV = "MV " + SN_RZ_MV
                        End If
                    End If
                End If


                ' The glass panel has one discount and one surcharge field. Each fragment already
                ' carries "GL", so no extra prefix is added afterwards.
                Dim SN_RZ_GL As String = ""

                If oAntrag.m_arrTarifierung(Index).RisikoGL = True Then
                    oGroupControl = CType(oAntrag.m_arrTarifierung(Index).Glas, DevExpress.XtraLayout.LayoutGroup)(0)

                    If TypeOf (oGroupControl.Control) Is panelGebäudeGlas Then
                        oControlGG = CType(oGroupControl.Control, panelGebäudeGlas)

                        With oControlGG
                            If .perSondernachlass.DecimalValue <> 0 Then
                                SN_RZ_GL = SN_RZ_GL + String.Format("GL {0:n1} ", .perSondernachlass.DecimalValue)
                            End If

                            If .perRisikozuschlag.DecimalValue <> 0 Then
                                SN_RZ_GL = SN_RZ_GL + String.Format("GL -{0:n1} ", .perRisikozuschlag.DecimalValue)
                            End If
                        End With
                    End If
                End If

                ' Buildings whose three coverage strings are all empty are skipped entirely,
                ' including their label.
                If SN_RZ_GG <> "" Or SN_RZ_MV <> "" Or SN_RZ_GL <> "" Then
                    ' The label numbers location and building from 1. For i=0 and j=1 with only a
                    ' glass discount of 3, this adds "(1.2) GL 3.0 ".
                    Result = Result _
                           + String.Format("({0}.{1}) ", i + 1, j + 1) _
                           + SN_RZ_GG _
                           + SN_RZ_MV _
                           + SN_RZ_GL
                End If
            Next j
        Next i

        ' Blocks follow one another in location-then-building order. Every fragment ends in a
        ' space, so the string usually ends with a trailing space.
        Return Result
    End Function
#End Region
End Class

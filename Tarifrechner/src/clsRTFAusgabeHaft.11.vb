' Builds a list of document entries from an XML table held in FileHaftAnlagen. LadeAnlagen first
' reduces the tariff, WNR and Ziffer inputs to one attribute name. It then scans the root's child
' elements in document order and keeps each one whose value for that attribute, combined with the
' Boolean flags, qualifies it. Each kept element adds its Dokument and Formular attributes to one
' string, which is returned.
Imports System.Xml
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit.Services

Partial Public Class clsRTFAusgabeHaft


    ''' <summary>
    ''' Returns an empty string when no element qualifies; the result depends only on the arguments
    ''' and the XML content.
    ''' </summary>
    Private Shared Function LadeAnlagen(ByVal sTarif As String, ByVal bRisikoPrivat As Boolean, ByVal bRisikoGewerblich As Boolean, ByVal WNR As String, _
    ByVal Ziffer As String, ByVal bErwProdHaft As Boolean, ByVal bZiffer_4_6 As Boolean, ByVal bZiffer_4_2bis5 As Boolean, ByVal bPrivateZusatzrisiken As Boolean, ByVal bGewasserschaden As Boolean) As String

        Dim sGruppe As String = ""
        Dim sDokumente As String = ""
        Dim xmlDoc As XmlDocument = New XmlDocument
        ' The XML text comes from GetEncryptedString; every child of the root must be an element,
        ' because the loop below casts each child node to XmlElement.
        xmlDoc.LoadXml(GetEncryptedString(FileHaftAnlagen))
        Dim xmlElem As XmlElement = CType(xmlDoc.DocumentElement.ChildNodes(0), XmlElement)
        ' The branches are tested in order and the first match wins, so WNR checks can override
        ' the incoming tariff. For example, with sTarif "I-7", Ziffer "2.1" and WNR "104200", the
        ' result is "I-7.2", not "I-7.3", because the Ziffer branch is tested first.
        If WNR = "800900" Then
            sTarif = "VIII-Bg"
        ElseIf WNR = "800800" Then
            sTarif = "VIII-Bp"
        ElseIf sTarif = "VIII" And bRisikoPrivat = True Then
            sTarif = "VIII-HGp"
        ElseIf sTarif = "VIII" And bRisikoGewerblich = True Then
            sTarif = "VIII-HGg"
        ElseIf WNR = "192400" Or WNR = "192500" Or WNR = "191902" Or WNR = "190700" Or WNR = "191901" Then
            sTarif = "I-7.1.3"
        ElseIf sTarif = "I-7" And (Ziffer = "10.1" Or Ziffer = "10.2" Or Ziffer = "10.3" Or Ziffer = "10.4" _
        Or Ziffer = "2.1" Or Ziffer = "2.2" Or Ziffer = "5.1" Or Ziffer = "5.2" Or Ziffer = "9.1" Or Ziffer = "9.2" _
        Or Ziffer = "9.3") Then
            sTarif = "I-7.2"
        ElseIf WNR = "104200" Then
            sTarif = "I-7.3"
        ElseIf sTarif = "X" Then
            ' Only the first character of Ziffer counts, so Ziffer must hold at least one
            ' character here. For example, "1.5" gives "X-1" and "3.2" gives "X-2".
            If Ziffer.Substring(0, 1) = "1" Then
                sTarif = "X-1"
            Else
                sTarif = "X-2"
            End If
        ElseIf sTarif = "XII" Then
            ' A leading digit outside 1 to 4 falls back to "XII-1"; for example, "7.1" gives
            ' "XII-1".
            Select Case Ziffer.Substring(0, 1)
                Case "1"
                    sTarif = "XII-1"
                Case "2"
                    sTarif = "XII-2"
                Case "3"
                    sTarif = "XII-3"
                Case "4"
                    sTarif = "XII-4"
                Case Else
                    sTarif = "XII-1"
            End Select
        End If

        ' GetAttribute returns an empty string for a missing attribute, so elements without a
        ' column for the resolved tariff match no branch and are skipped.
        For Each xmlElem In xmlDoc.DocumentElement.ChildNodes
            If xmlElem.GetAttribute(sTarif) = "R1" Or xmlElem.GetAttribute(sTarif) = "R2" Or
            xmlElem.GetAttribute(sTarif) = "R3" Or xmlElem.GetAttribute(sTarif) = "R4" Or xmlElem.GetAttribute(sTarif) = "R5" Then
                ' The R codes depend on the product-liability flags. R1 applies only without
                ' bErwProdHaft. With it, R2 and R3 exclude each other through bZiffer_4_6, and R4
                ' and R5 exclude each other through bZiffer_4_2bis5, so one of each pair is kept.
                Select Case xmlElem.GetAttribute(sTarif)
                    Case "R1"
                        If bErwProdHaft = False Then
                            If Not sGruppe = xmlElem.GetAttribute("Gruppe") Then
                                sGruppe = xmlElem.GetAttribute("Gruppe")
                            End If
                            ' The separator is added only between entries, so the first entry
                            ' carries no leading separator.
                            If sDokumente <> "" Then
                                sDokumente = sDokumente & "\vbLf"
                            End If
                            ' Argument {2} is an empty string, so each entry reads Dokument
                            ' followed by Formular in parentheses. For example, Dokument "A" and
                            ' Formular "B" append "A (B)".
                            sDokumente = String.Format("{0}{1} ({3}){2}", sDokumente, xmlElem.GetAttribute("Dokument"), "", xmlElem.GetAttribute("Formular"))
                        End If
                    Case "R2"
                        If bErwProdHaft = True And bZiffer_4_6 = False Then
                            If Not sGruppe = xmlElem.GetAttribute("Gruppe") Then
                                sGruppe = xmlElem.GetAttribute("Gruppe")
                            End If
                            If sDokumente <> "" Then
                                sDokumente = sDokumente & "\vbLf"
                            End If
                            sDokumente = String.Format("{0}{1} ({3}){2}", sDokumente, xmlElem.GetAttribute("Dokument"), "", xmlElem.GetAttribute("Formular"))
                        End If
                    Case "R3"
                        If bErwProdHaft = True And bZiffer_4_6 = True Then
                            If Not sGruppe = xmlElem.GetAttribute("Gruppe") Then
                                sGruppe = xmlElem.GetAttribute("Gruppe")
                            End If
                            If sDokumente <> "" Then
                                sDokumente = sDokumente & "\vbLf"
                            End If
                            sDokumente = String.Format("{0}{1} ({3}){2}", sDokumente, xmlElem.GetAttribute("Dokument"), "", xmlElem.GetAttribute("Formular"))
                        End If
                    Case "R4"
                        If bErwProdHaft = True And bZiffer_4_2bis5 = True Then
                            If Not sGruppe = xmlElem.GetAttribute("Gruppe") Then
                                sGruppe = xmlElem.GetAttribute("Gruppe")
                            End If
                            If sDokumente <> "" Then
                                sDokumente = sDokumente & "\vbLf"
                            End If
                            sDokumente = String.Format("{0}{1} ({3}){2}", sDokumente, xmlElem.GetAttribute("Dokument"), "", xmlElem.GetAttribute("Formular"))
                        End If
                    Case "R5"
                        If bErwProdHaft = True And bZiffer_4_2bis5 = False Then
                            If Not sGruppe = xmlElem.GetAttribute("Gruppe") Then
                                sGruppe = xmlElem.GetAttribute("Gruppe")
                            End If
                            If sDokumente <> "" Then
                                sDokumente = sDokumente & "\vbLf"
                            End If
                            sDokumente = String.Format("{0}{1} ({3}){2}", sDokumente, xmlElem.GetAttribute("Dokument"), "", xmlElem.GetAttribute("Formular"))
                        End If
                End Select
            ElseIf xmlElem.GetAttribute(sTarif) = "X" Or (xmlElem.GetAttribute(sTarif) = "P" And bRisikoPrivat = True) Or (xmlElem.GetAttribute(sTarif) = "G" And bRisikoGewerblich = True) Then
                If Not sGruppe = xmlElem.GetAttribute("Gruppe") Then
                    sGruppe = xmlElem.GetAttribute("Gruppe")
                End If
                If sDokumente <> "" Then
                    sDokumente = sDokumente & "\vbLf"
                End If
                sDokumente = String.Format("{0}{1} ({3}){2}", sDokumente, xmlElem.GetAttribute("Dokument"), "", xmlElem.GetAttribute("Formular"))
            ElseIf (xmlElem.GetAttribute(sTarif) = "O" And bPrivateZusatzrisiken = True) Or (xmlElem.GetAttribute(sTarif) = "G" And bGewasserschaden = True) Then
                If Not sGruppe = xmlElem.GetAttribute("Gruppe") Then
                    sGruppe = xmlElem.GetAttribute("Gruppe")
                End If
                If sDokumente <> "" Then
                    sDokumente = sDokumente & "\vbLf"
                End If
                sDokumente = String.Format("{0}{1} ({3}){2}", sDokumente, xmlElem.GetAttribute("Dokument"), "", xmlElem.GetAttribute("Formular"))
            End If

        Next

        ' Entries keep the element order of the XML table.
        Return sDokumente

    End Function


End Class

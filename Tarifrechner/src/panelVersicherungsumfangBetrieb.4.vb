' Manages a 1-based array of stacked ucLageplan detail controls, and converts the form's fields to
' and from an XML fragment. marrLageplan and AnzLageplan are shared state. InitLageplan must seed
' slot 1 before AddLageplan and DelLageplan can use it, and both of those keep each control's
' LfdNummer equal to its array slot. GetSaveXML concatenates one element per field plus wrapped
' sections. LoadFromXML reads the same element names back under "/RENTADOR/Antrag/" plus an
' optional sub-path. Branches (Filialen) go through marrFilialen/AnzFilialen, filling the existing
' first entry and calling AddFiliale for every further one.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Xml
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.esPanelControl
Imports esCommon8IK
Imports esSharedComponents8IK
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraEditors.Controls
Partial Public Class panelVersicherungsumfangBetrieb
    Inherits System.Windows.Forms.UserControl


#Region "VB-Lageplan"

    ''' <summary>
    ''' Number of site-plan entries in use; it is also the highest valid index of marrLageplan,
    ''' whose slot 0 is never filled.
    ''' </summary>
    Public Property AnzLageplan() As Short

    ''' <summary>
    ''' Must run before AddLageplan or DelLageplan, because both read marrLageplan(1) as the layout
    ''' reference and as the entry that can never be removed. ReDim to upper bound 1 gives slots
    ''' 0..1, and only slot 1 is used.
    ''' </summary>
    Private Sub InitLageplan()
        AnzLageplan = 1 ' -> entspricht genau 1 Lageplan
        ReDim Preserve marrLageplan(AnzLageplan)
        marrLageplan(AnzLageplan) = objLageplan
        marrLageplan(AnzLageplan).LfdNummer = 1
    End Sub

    ''' <summary>
    ''' Creates one more detail control below the existing ones and grows the group box so the add
    ''' button stays beneath the last entry.
    ''' </summary>
    Private Sub AddLageplan()

        AnzLageplan = AnzLageplan + 1

        Dim objUcDetail As New ucLageplan
        objUcDetail.Left = marrLageplan(1).Left
        ' Only the first entry shows the caption line; added entries hide it and start with
        ' editing disabled.
        objUcDetail.AllowEdit = False
        objUcDetail.ShowCaptionLine = False
        ' Places the new control so its bottom edge sits (ABSTAND_ZEILEN + its height) ×
        ' (AnzLageplan − 1) below the first control's bottom. Example: first Top 30, Height 60,
        ' new Height 40, ABSTAND_ZEILEN 8, second entry: 30 + 60 − 40 + 48 = 98, so its bottom is
        ' 138, which is 48 below 90.
        objUcDetail.Top = marrLageplan(1).Top + marrLageplan(1).Height - objUcDetail.Height + (ABSTAND_ZEILEN + objUcDetail.Height) * (AnzLageplan - 1)

        ' DelLageplan uses its argument as an index into marrLageplan, so LfdNummer is set to the
        ' slot this control is about to occupy.
        objUcDetail.LfdNummer = AnzLageplan
        grpLageplan.Controls.Add(objUcDetail)
        AddHandler objUcDetail.DoDelete, AddressOf DelLageplan
        ' ReDim Preserve keeps the existing control references and adds exactly the new slot
        ' AnzLageplan.
        ReDim Preserve marrLageplan(AnzLageplan)
        marrLageplan(AnzLageplan) = objUcDetail

        ' The add button goes 16 pixels under the last entry, and the group box ends 15 pixels
        ' under the button; DelLageplan repeats the same spacing when shrinking.
        cmdAddLageplan.Top = marrLageplan(AnzLageplan).Top + marrLageplan(AnzLageplan).Height + 16
        grpLageplan.Height = cmdAddLageplan.Top + cmdAddLageplan.Height + 15

    End Sub

    ''' <summary>
    ''' Removes the entry at slot iLfdNr and shifts every later entry up by one row and one slot.
    ''' When it is the only entry, it is cleared instead, so at least one entry always remains.
    ''' </summary>
    Private Sub DelLageplan(ByVal iLfdNr As Short)

        If AnzLageplan > 1 Then
            ' Takes the control out of the group box and detaches the delete handler before
            ' disposing it, so the disposed control no longer holds a reference back to this
            ' panel.
            grpLageplan.Controls.Remove(marrLageplan(iLfdNr))
            RemoveHandler marrLageplan(iLfdNr).DoDelete, AddressOf DelLageplan
            marrLageplan(iLfdNr).Dispose()
            If iLfdNr = 1 Then
                ' erster Lageplan wurde gelöscht
                marrLageplan(1) = marrLageplan(2)
                ' The former second entry takes over the first entry's role: fixed Top 30, number
                ' 1 and the visible caption line. It is not shifted by the loop.
                With marrLageplan(1)
                    .Top = 30
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                End With
                ' Starting the loop at 2 skips slot 1. Example: with 3 entries, deleting 1 moves
                ' the old 2 to slot 1 at Top 30, then the loop moves the old 3 into slot 2 one row
                ' higher. With only 2 entries, the loop runs from 2 to 1 and does nothing.
                iLfdNr = iLfdNr + 1
            End If
            ' Each later control moves one slot down and one row (ABSTAND_ZEILEN + height) up, and
            ' is renumbered to its new slot. Example: deleting 2 of 4 puts the old 3 in slot 2 and
            ' the old 4 in slot 3. Deleting the last entry runs the loop zero times.
            For i As Short = iLfdNr To AnzLageplan - 1
                marrLageplan(i) = marrLageplan(i + 1)
                marrLageplan(i).Top = marrLageplan(i).Top - (ABSTAND_ZEILEN + marrLageplan(i).Height)
                marrLageplan(i).LfdNummer = i
            Next

            AnzLageplan = AnzLageplan - 1

            ' Shrinking drops the last slot, which after the shift holds the same reference as the
            ' slot before it (or, when the last entry was deleted, the disposed control).
            ReDim Preserve marrLageplan(AnzLageplan)
            cmdAddLageplan.Top = marrLageplan(AnzLageplan).Top + marrLageplan(AnzLageplan).Height + 16
            grpLageplan.Height = cmdAddLageplan.Top + cmdAddLageplan.Height + 15
            marrLageplan(AnzLageplan).Focus()
        Else
            ' With a single entry, the control is reset instead of removed, so slot 1 and the
            ' layout reference used by AddLageplan stay valid.
            marrLageplan(1).ResetValues()
            marrLageplan(1).Focus()
        End If

        marrLageplan(AnzLageplan).Focus()

    End Sub

    ''' <summary>
    ''' Builds a text listing of the construction type of each entry that has one; entries with an
    ''' empty field are skipped, and the result is "" when none are filled.
    ''' </summary>
    Public Function GetListeLageplan() As String

        Dim i As Short, listeLageplan As String = ""
        For i = 1 To AnzLageplan
            Dim lp As String = ""

            With marrLageplan(i)
                ' The format gives "Bauart:", a tab, the value and a line feed. Example: entries
                ' "Massiv" and "" give vbLf & "Bauart:" & vbTab & "Massiv" & vbLf, because each
                ' non-empty entry is prefixed with a line feed.
                If .txtFB_Objekt_Bauart.Text <> "" Then lp = lp + String.Format("Bauart:{1}{0}{2}", .txtFB_Objekt_Bauart.Text, vbTab, vbLf)
            End With
            If lp <> "" Then listeLageplan = listeLageplan & vbLf & lp
        Next

        Return listeLageplan
    End Function

#End Region

    ''' <summary>
    ''' Returns a fragment of sibling elements with no single root; LoadFromXML reads the same names
    ''' back, so renaming a key here needs the matching change there. Each section has its own Try,
    ''' so a failing section is left out while later ones are still written. Filialen and
    ''' ObjektUndLage are appended outside the outer Try, so errors there reach the caller.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim sXMLAll As String = ""
        Try
            sXMLAll += esCommon8IK.mdlCommonFunction.ExportValue("Vertragsdauer", optVertragsdauer)
            sXMLAll += esCommon8IK.mdlCommonFunction.ExportValue("Vertragsbeginn", dtmVertragsbeginn)
            sXMLAll += esCommon8IK.mdlCommonFunction.ExportValue("Vertragsende", dtmVertragsende)
            sXMLAll += esCommon8IK.mdlCommonFunction.ExportValue("Zahlweise", optZahlweise)
            sXMLAll += esCommon8IK.mdlCommonFunction.ExportValue("Bestandsvertrag", optVertrag)
            sXMLAll += esCommon8IK.mdlCommonFunction.ExportValue("Vertragsnummer", txtVertrag)
            sXMLAll += esCommon8IK.mdlCommonFunction.ExportValue("Existenzgründer", optExistenzgründer)
            sXMLAll += esCommon8IK.mdlCommonFunction.ExportValue("RisikoStrasse", txtStrasse)
            sXMLAll += esCommon8IK.mdlCommonFunction.ExportValue("RisikoPLZ", txtPLZ)
            sXMLAll += esCommon8IK.mdlCommonFunction.ExportValue("RisikoOrt", txtOrt)

            Try
                Dim sXMLSection As String = ""
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("abweichendeBetriebsart", txtBetriebsartenbeschreibung)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("BesondereHinweise", txtWichtigeHinweise)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("KompetenztraegerBeitrag", txtKompetenztraegerBeitrag)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("KompetenztraegerAnnahme", txtKompetenztraegerAnnahme)
                ' Wraps the already-exported section content without escaping it again. Example:
                ' "<WeitereAngabenZumBetrieb>…</WeitereAngabenZumBetrieb>" followed by CRLF.
                sXMLAll += String.Format("<{1}>{0}</{1}>", sXMLSection, "WeitereAngabenZumBetrieb") & vbCrLf
            Catch ex As Exception
            End Try

            Try
                Dim sXMLSection As String = ""
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("VorraeteArt", txtVorräte)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("SonstigeVSU1", txtSonstVSU1)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("SonstigeVSU2", txtSonstVSU2)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("VSU1", curSonstVSU1)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("VSU2", curSonstVSU2)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Wertbasis1", optSonstVSU1)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Wertbasis2", optSonstVSU2)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("ohneAnpassungVSU", chkGG_OPT1)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("ohneFremdesEigentum", chkGG_OPT2)
                sXMLAll += String.Format("<{1}>{0}</{1}>", sXMLSection, "WeitereAngabenZumVersicherungsumfang") & vbCrLf
            Catch ex As Exception
            End Try

            Try
                Dim sXMLSection As String = ""
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Meldefrist", txtStichtagTage)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Stichtag", optStichtag)
                sXMLAll += String.Format("<{1}>{0}</{1}>", sXMLSection, "Stichtagsversicherung") & vbCrLf
            Catch ex As Exception
            End Try

            Try
                Dim sXMLSection As String = ""
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Preisbasis", cmbBasisjahr)
                sXMLAll += String.Format("<{1}>{0}</{1}>", sXMLSection, "WertzuschlagBestandserhoehungen") & vbCrLf
            Catch ex As Exception
            End Try

            Try
                Dim sXMLSection As String = ""
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Nutzungsart", cmbGebaeudeart)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Lage", cmbFB_Lage)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("BesitzBetrieb", optBesitzBetrieb)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("BesitzGebauede", optBesitzGebaeude)
                sXMLAll += String.Format("<{1}>{0}</{1}>", sXMLSection, "AllgemeineAngaben") & vbCrLf
            Catch ex As Exception
            End Try

            Try
                Dim sXMLSection As String = ""
                ' Written with empty content, giving
                ' "<AllgemeineFragenFeuer></AllgemeineFragenFeuer>"; LoadFromXML reads no value
                ' from this element.
                sXMLAll += String.Format("<{1}>{0}</{1}>", sXMLSection, "AllgemeineFragenFeuer") & vbCrLf
            Catch ex As Exception
            End Try

            Try
                Dim sXMLSection As String = ""
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Bauweise", optBauweise)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Mindestsicherung", optMindestsicherungen)
                sXMLAll += String.Format("<{1}>{0}</{1}>", sXMLSection, "AllgemeineFragenEinbruchdiebstahl") & vbCrLf
            Catch ex As Exception

            End Try


            Try
                Dim sXMLSection As String = ""
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Ueberschwemmungsgebiet", optFB_Elementar1)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Elementarschadengebiet", optFB_Elementar2)
                sXMLAll += String.Format("<{1}>{0}</{1}>", sXMLSection, "AllgemeineFragenElementar") & vbCrLf
            Catch ex As Exception

            End Try


        Catch ex As Exception
        End Try


        ' Funktion zum Export der Betriebsstätten
        sXMLAll += String.Format("<{1}>{0}</{1}>", GetXMLFilialen(), "Filialen") & vbCrLf
        sXMLAll += String.Format("<{1}>{0}</{1}>", GetXMLLageplan(), "ObjektUndLage") & vbCrLf

        Return sXMLAll
    End Function

    ''' <summary>
    ''' Emits one Filiale element per branch in array order (indices 1 to AnzFilialen); a branch
    ''' whose exported fields are all empty strings is omitted.
    ''' </summary>
    Private Function GetXMLFilialen() As String
        Dim sXMLAll As String = ""

        For i As Short = 1 To AnzFilialen
            Dim sXMLSection As String = ""
            With marrFilialen(i).Objekt
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Bezeichnung", .txtFilialeBezeichnung)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Strasse", .txtFilialeStrasse)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Zusatz", .txtFilialeZusatz)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("PLZ", .txtFilialePLZ)
                sXMLSection += esCommon8IK.mdlCommonFunction.ExportValue("Ort", .txtFilialeOrt)
            End With
            If sXMLSection <> "" Then sXMLAll += String.Format("<{1}>{0}</{1}>", sXMLSection, "Filiale") & vbCrLf
        Next

        Return sXMLAll
    End Function


    Private Function GetXMLLageplan() As String
        Return ""
    End Function

    ''' <summary>
    ''' On Error with Resume Next prints the error text and continues after the failing statement. A
    ''' missing or unreadable node therefore skips only that assignment, and the remaining fields
    ''' still load.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "")
        On Error GoTo L0

        ' Names are appended directly, so a non-empty sBasenode must end with "/". For example,
        ' "Teil/" gives "/RENTADOR/Antrag/Teil/Vertragsdauer".
        sBasenode = "/RENTADOR/Antrag/" & sBasenode
        optVertragsdauer.SelectedIndex = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Vertragsdauer"))
        dtmVertragsbeginn.EditValue = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Vertragsbeginn"))
        dtmVertragsende.EditValue = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Vertragsende"))
        If dtmVertragsende.EditValue Is Nothing Then CalcVertragsende()
        If dtmVertragsende.EditValue = "" Then CalcVertragsende()
        ' A loaded start date earlier than today is replaced by today and the end date
        ' recalculated, so a reloaded application never starts in the past. Both end-date checks
        ' run after Vertragsbeginn has been assigned.
        If dtmVertragsbeginn.EditValue < Now.Date Then dtmVertragsbeginn.EditValue = Now.Date : CalcVertragsende()
        optZahlweise.SelectedIndex = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode + "Zahlweise"))
        optVertrag.SelectedIndex = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode + "Bestandsvertrag"))
        txtVertrag.Text = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode + "Vertragsnummer"))
        optExistenzgründer.SelectedIndex = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode + "Existenzgründer"))
        txtStrasse.Text = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode + "RisikoStrasse"))
        txtPLZ.Text = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode + "RisikoPLZ"))
        txtOrt.Text = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode + "RisikoOrt"))
        txtBetriebsartenbeschreibung.EditValue = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode + "WeitereAngabenZumBetrieb/abweichendeBetriebsart"))
        txtWichtigeHinweise.EditValue = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode + "WeitereAngabenZumBetrieb/BesondereHinweise"))
        txtKompetenztraegerBeitrag.EditValue = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode + "WeitereAngabenZumBetrieb/KompetenztraegerBeitrag"))
        txtKompetenztraegerAnnahme.EditValue = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode + "WeitereAngabenZumBetrieb/KompetenztraegerAnnahme"))
        txtVorräte.EditValue = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "WeitereAngabenZumVersicherungsumfang/VorraeteArt"))
        txtSonstVSU1.Text = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "WeitereAngabenZumVersicherungsumfang/SonstigeVSU1"))
        txtSonstVSU2.Text = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "WeitereAngabenZumVersicherungsumfang/SonstigeVSU2"))
        optSonstVSU1.SelectedIndex = esCommon8IK.mdlCommonFunction.GetXMLOptionValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "WeitereAngabenZumVersicherungsumfang/Wertbasis1"))
        optSonstVSU2.SelectedIndex = esCommon8IK.mdlCommonFunction.GetXMLOptionValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "WeitereAngabenZumVersicherungsumfang/Wertbasis2"))
        chkGG_OPT1.Checked = esCommon8IK.mdlCommonFunction.GetXMLBooleanValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "WeitereAngabenZumVersicherungsumfang/ohneAnpassungVSU"))
        chkGG_OPT2.Checked = esCommon8IK.mdlCommonFunction.GetXMLBooleanValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "WeitereAngabenZumVersicherungsumfang/ohneFremdesEigentum"))
        txtStichtagTage.Text = esCommon8IK.mdlCommonFunction.GetXMLValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Stichtagsversicherung/Meldefrist"))
        optStichtag.EditValue = esCommon8IK.mdlCommonFunction.GetXMLOptionValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "Stichtagsversicherung/Stichtag"))
        cmbBasisjahr.EditValue = esCommon8IK.mdlCommonFunction.GetXMLValueCombo(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "WertzuschlagBestandserhoehungen/Preisbasis"))
        cmbGebaeudeart.EditValue = esCommon8IK.mdlCommonFunction.GetXMLValueCombo(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "AllgemeineAngaben/Nutzungsart"))
        cmbFB_Lage.EditValue = esCommon8IK.mdlCommonFunction.GetXMLValueCombo(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "AllgemeineAngaben/Lage"))
        optBesitzBetrieb.SelectedIndex = esCommon8IK.mdlCommonFunction.GetXMLOptionValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "AllgemeineAngaben/BesitzBetrieb"))
        optBesitzGebaeude.SelectedIndex = esCommon8IK.mdlCommonFunction.GetXMLOptionValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "AllgemeineAngaben/BesitzGebauede"))
        optBauweise.SelectedIndex = esCommon8IK.mdlCommonFunction.GetXMLOptionValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "AllgemeineFragenEinbruchdiebstahl/Bauweise"))
        optMindestsicherungen.SelectedIndex = esCommon8IK.mdlCommonFunction.GetXMLOptionValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "AllgemeineFragenEinbruchdiebstahl/Mindestsicherung"))
        optFB_Elementar1.SelectedIndex = esCommon8IK.mdlCommonFunction.GetXMLOptionValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "AllgemeineFragenElementar/Ueberschwemmungsgebiet"))
        optFB_Elementar2.SelectedIndex = esCommon8IK.mdlCommonFunction.GetXMLOptionValue(esCommon8IK.mdlCommonFunction.GetNodeText(oXMLDoc, sBasenode & "AllgemeineFragenElementar/Elementarschadengebiet"))

        ' These two paths get no trailing slash because they are used directly as XPath. Example:
        ' an empty sBasenode gives "/RENTADOR/Antrag/Filialen".
        LoadXMLFilialen(oXMLDoc, sBasenode & "Filialen")
        LoadXMLLageplan(oXMLDoc, sBasenode & "ObjektUndLage")

        Exit Sub
L0:
        Debug.Print(Err.Description)
        Resume Next
    End Sub

    ''' <summary>
    ''' Each child element of the Filialen node fills one branch. The first child overwrites the
    ''' entry at marrFilialen(AnzFilialen), and every further child first calls AddFiliale. The code
    ''' relies on AddFiliale making the new branch the one at index AnzFilialen.
    ''' </summary>
    Private Sub LoadXMLFilialen(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        ' With Option Strict Off the XmlNode is converted to XmlElement implicitly.
        ' SelectSingleNode returns Nothing when the path has no match, and the loop below then
        ' raises an error.
        Dim hNode As XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim lNodeCount As Short = 0
        ' An error here has no local handler, so it goes to LoadFromXML's handler, whose Resume
        ' Next continues after the LoadXMLFilialen call. Branches after the failing one are then
        ' not loaded.
        For Each hChildNode As XmlElement In hNode.ChildNodes
            lNodeCount += 1

            If lNodeCount > 1 Then Call AddFiliale()
            With marrFilialen(AnzFilialen).Objekt
                ' The indexer returns Nothing when a child element is absent, and reading
                ' InnerText then raises an error. That ends the branch loop at this child.
                .txtFilialeBezeichnung.EditValue = hChildNode("Bezeichnung").InnerText
                .txtFilialeStrasse.EditValue = hChildNode("Strasse").InnerText
                .txtFilialeZusatz.EditValue = hChildNode("Zusatz").InnerText
                .txtFilialePLZ.EditValue = hChildNode("PLZ").InnerText
                .txtFilialeOrt.EditValue = hChildNode("Ort").InnerText
            End With
        Next

    End Sub

    ''' <summary>
    ''' Called with the full XPath of the ObjektUndLage element built in LoadFromXML. The optional
    ''' default is only the document prefix and does not name that element.
    ''' </summary>
    Private Sub LoadXMLLageplan(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")

        Dim hNode As XmlElement = oXMLDoc.SelectSingleNode(sBasenode)

    End Sub


End Class

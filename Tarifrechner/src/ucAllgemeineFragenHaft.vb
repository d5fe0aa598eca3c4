' Keeps the general liability questions of an application form: contract data, a question
' catalogue and variable-length lists of branches and boats, and converts them to and from an XML
' fragment. Boats live in the 1-based array marrBoote, whose used length is AnzBoote; AddBoot and
' DelBoot keep the array, the counter, the row positions and the add button in step. The
' constructor sets up the lists, tooltips and option groups; ResetValues clears the form and then
' calls SetDefault for preselections. GetSaveXML and LoadFromXML use the same element names in the
' same order, so elements written by one are found by the other below /RENTADOR/Antrag/ plus the
' base node.
Option Strict Off
#Region "Imports"

Imports System.ComponentModel

Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Controls
Imports DevExpress.XtraBars.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting

Imports Tarifrechner.DBAccess

#End Region

Partial Public Class ucAllgemeineFragenHaft
    Inherits UserControl



#Region "Boote"

    ''' <summary>
    ''' Appends one boat row below the existing ones, using marrBoote(1) as the anchor row; the
    ''' counter is raised first because the new row's position and number depend on the new count.
    ''' </summary>
    Public Sub AddBoot()

        AnzBoote += 1

        Dim myBoot As New ucBoot

        myBoot.Left = marrBoote(1).Objekt.Left
        myBoot.AllowEdit = False
        myBoot.ShowCaptionLine = False
        ' Row k's top is the anchor's bottom minus one row height plus k-1 steps of spacing plus
        ' height; with the anchor at Top 30, height 20, ABSTAND_ZEILEN 5 and AnzBoote 2 this gives
        ' 30+20-20+25 = 55.
        myBoot.Top = marrBoote(1).Objekt.Top + marrBoote(1).Objekt.Height - myBoot.Height + (ABSTAND_ZEILEN + myBoot.Height) * (AnzBoote - 1)
        ' Added rows start without a caption line and with their own delete button hidden.
        myBoot.cmdDelete.Visible = False
        myBoot.LfdNummer = AnzBoote
        grp02bBoote.Controls.Add(myBoot)

        ' DoDelete passes the row's LfdNummer, which DelBoot uses as the array index, so LfdNummer
        ' has to match the row's slot.
        AddHandler myBoot.DoDelete, AddressOf DelBoot

        ' Slot 0 stays unused; the array grows to exactly AnzBoote, so the last element is the
        ' newest row.
        ReDim Preserve marrBoote(AnzBoote)
        marrBoote(AnzBoote).Objekt = myBoot
        ' The add button and the group box follow the last row with a 16-pixel margin.
        cmdAddDetailBoot.Top = marrBoote(AnzBoote).Objekt.Top + marrBoote(AnzBoote).Objekt.Height + 16
        grp02bBoote.Height = marrBoote(AnzBoote).Objekt.Top + marrBoote(AnzBoote).Objekt.Height + 16
    End Sub

    ''' <summary>
    ''' Removes the boat in slot iLfdNr and closes the gap by moving every later row up one slot;
    ''' with a single boat the row is cleared instead, so at least one row remains.
    ''' </summary>
    Public Sub DelBoot(ByVal iLfdNr As Short)
        If AnzBoote > 1 Then

            Dim oldBoot As ucBoot = marrBoote(iLfdNr).Objekt
            grp02bBoote.Controls.Remove(oldBoot)
            ' The handler is detached before disposal so the disposed row holds no delegate back
            ' to this control.
            RemoveHandler oldBoot.DoDelete, AddressOf DelBoot
            oldBoot.Dispose()

            ' Deleting the first row promotes the second into the anchor slot with the fixed top
            ' of 30 and the caption line; raising iLfdNr makes the loop below shift the rest
            ' starting at slot 2.
            If iLfdNr = 1 Then
                marrBoote(1).Objekt = marrBoote(2).Objekt
                With marrBoote(1).Objekt
                    .Top = 30
                    .LfdNummer = 1
                    .ShowCaptionLine = True
                    .cmdDelete.Visible = False
                End With
                iLfdNr += 1
            End If

            ' Each later row moves into the slot above, up by one row step, and is renumbered so
            ' LfdNummer matches its new index; e.g. with 3 boats and iLfdNr 2, slot 2 receives the
            ' former third row.
            For N As Short = iLfdNr To AnzBoote - 1
                marrBoote(N).Objekt = marrBoote(N + 1).Objekt
                With marrBoote(N).Objekt
                    .Top -= ABSTAND_ZEILEN + marrBoote(N).Objekt.Height
                End With
                marrBoote(N).Objekt.LfdNummer = N
            Next

            AnzBoote -= 1

            ' Truncating after the shift drops the last slot, whose row now also sits one slot
            ' higher.
            ReDim Preserve marrBoote(AnzBoote)
            cmdAddDetailBoot.Top = marrBoote(AnzBoote).Objekt.Top + marrBoote(AnzBoote).Objekt.Height + 16
            grp02bBoote.Height = marrBoote(AnzBoote).Objekt.Top + marrBoote(AnzBoote).Objekt.Height + 16

            marrBoote(AnzBoote).Objekt.Focus()
        Else
            ' With one boat left the row is emptied rather than removed, so marrBoote(1) stays
            ' available as AddBoot's anchor.
            Me.marrBoote(1).Objekt.ResetValues()
            Me.marrBoote(1).Objekt.Focus()
        End If

        marrBoote(AnzBoote).Objekt.Focus()
    End Sub

#End Region

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        InitFiliale()
        ' AddBoot and DelBoot read marrBoote(1), so the boat list has to be set up before either
        ' of them runs.
        InitBoote()

        InitToolTipTexte()

        ' Each question option group receives the Boolean ApplicationLevel = 1; SetDefault later
        ' preselects those groups that have exactly three items.
        InitOptions(optFrage01_03, ApplicationLevel = 1)
        InitOptions(optFrage03_01, ApplicationLevel = 1)
        InitOptions(optFrage03_02, ApplicationLevel = 1)
        InitOptions(optFrage04_01, ApplicationLevel = 1)
        InitOptions(optFrage04_02, ApplicationLevel = 1)
        InitOptions(optFrage04_03, ApplicationLevel = 1)

        ' Places the info icon 15 pixels to the right of the option group it explains.
        infoFrage04_01.Left = optFrage04_01.Left + optFrage04_01.Width + 15

        grp02Filialen.Visible = False
        grp03Produkthaftpflichtversicherung.Visible = False

    End Sub

    ''' <summary>
    ''' Clears every field and the branch list, then reapplies defaults; the order matters because
    ''' options set to -1 and dates cleared here are set again by SetDefault.
    ''' </summary>
    Public Sub ResetValues()

        optVertragsdauer.SelectedIndex = 0
        dtmVertragsbeginn.EditValue = Nothing
        dtmVertragsende.EditValue = Nothing
        optZahlweise.SelectedIndex = 0
        optVertrag.SelectedIndex = 1
        txtVertrag.ResetValue()
        txtStrasse.ResetValue()
        txtPLZ.ResetValue()
        txtOrt.ResetValue()

        memoVereinbarungen.EditValue = Nothing

        memoFrage01_01.EditValue = Nothing
        optFrage01_03.SelectedIndex = -1
        perFrage01_04.EditValue = Nothing
        curFrage01_05.EditValue = Nothing
        memoFrage01_06.EditValue = Nothing


        ' Deletes the first branch until one remains, then calls DelFiliale(1) once more for that
        ' last entry.
        Do While AnzFilialen > 1
            DelFiliale(1)
        Loop
        DelFiliale(1)

        optFrage03_01.SelectedIndex = -1
        memoFrage03_01a.EditValue = Nothing
        optFrage03_02.SelectedIndex = -1
        txtFrage03_02a1.ResetValue()
        txtFrage03_02a2.ResetValue()
        perFrage03_02a3.ResetValue()


        optFrage04_01.SelectedIndex = -1

        optFrage04_02.SelectedIndex = -1
        txtFrage04_02a.ResetValue()

        optFrage04_03.SelectedIndex = -1
        txtFrage04_03a.ResetValue()


        txtVereinbarung1.ResetValue()
        txtVereinbarung2.ResetValue()

        SetDefault()

        ' Highlighting is removed after the defaults are set, so the preselected values are not
        ' shown as highlighted.
        UnHighlightAfterReset()
    End Sub

    ''' <summary>
    ''' Preselects a start of today, a one-year term and the first entries of the term and payment
    ''' groups.
    ''' </summary>
    Public Sub SetDefault()
        'Setzt die Defaultwerte 

        dtmVertragsbeginn.EditValue = Today
        optVertragsdauer.SelectedIndex = 0
        ' The end date is one year after today, e.g. a start on the 10th of a month ends on the
        ' 10th of that month a year later.
        dtmVertragsende.EditValue = Today.AddYears(1)
        optZahlweise.SelectedIndex = 0

        ' Three-item groups get index 2, their third item; groups with another count keep their
        ' current selection, which after ResetValues is -1 (none).
        If optFrage01_03.Properties.Items.Count = 3 Then optFrage01_03.SelectedIndex = 2
        If optFrage03_01.Properties.Items.Count = 3 Then optFrage03_01.SelectedIndex = 2
        If optFrage03_02.Properties.Items.Count = 3 Then optFrage03_02.SelectedIndex = 2
        If optFrage04_01.Properties.Items.Count = 3 Then optFrage04_01.SelectedIndex = 2
        If optFrage04_02.Properties.Items.Count = 3 Then optFrage04_02.SelectedIndex = 2
        If optFrage04_03.Properties.Items.Count = 3 Then optFrage04_03.SelectedIndex = 2

    End Sub

    Private Sub InitToolTipTexte()

        Dim strFooter As String
        Dim strCaption As String
        Dim strText As String

        strCaption = "Weiteren umweltrelevanten Anlagen"
        strText = "Bei Ja:<br>Es sind weitere umweltrelevante Anlagen vorhanden. Bitte Erfassungsbogen AH 7720 ausfüllen und einreichen. <br>Annahmevorbehalt!<br>Hinweis zur Verwendung des Risikoerfassungs bogen für Umweltrisiken AH7720:<br>Der Umwelt-Risikoerfassungs bogen ist mit dem Antrag zur Betriebs-Haftpflichtversicherung auszufüllen und vom Antragsteller zu unterschreiben. Die darin gemachten Angaben werden Bestandteil des Antrages.<br>Zur Beurteilung notwendige Unterlagen wie Genehmigungsbescheide oder ggf. Fotos der zu versichernden Anlagen sind hierbei mit einzureichen."
        strFooter = ""
        infoFrage04_01.Visible = True
        ' Caption, text with <br> line breaks and an empty footer are combined by GetSuperTip and
        ' attached to the info icon, which is made visible first.
        objToolTipController.SetSuperTip(infoFrage04_01, GetSuperTip(strCaption, strText, strFooter))
    End Sub

    ''' <summary>
    ''' Concatenates the ExportValue output of each field in a fixed order; any exception is
    ''' swallowed and the part built so far is returned.
    ''' </summary>
    Public Function GetSaveXML() As String
        Dim strRC As String = ""
        Try


            strRC &= ExportValue("Vertragsdauer", optVertragsdauer)
            strRC &= ExportValue("Vertragsbeginn", dtmVertragsbeginn)
            strRC &= ExportValue("Vertragsende", dtmVertragsende)
            strRC &= ExportValue("Zahlweise", optZahlweise)
            strRC &= ExportValue("Bestandsvertrag", optVertrag)
            strRC &= ExportValue("Vertragsnummer", txtVertrag)
            strRC &= ExportValue("JagdhaftpflichtBestätigung", optJagdBestätigung)
            strRC &= ExportValue("JagdhaftpflichtKünftig", optJagdKünftig)

            strRC &= ExportValue("RisikoStrasse", txtStrasse)
            strRC &= ExportValue("RisikoPLZ", txtPLZ)
            strRC &= ExportValue("RisikoOrt", txtOrt)

            strRC &= ExportValue("BesondereVereinbarungen", memoVereinbarungen)

            strRC &= ExportValue("Block1_Frage1", memoFrage01_01)
            strRC &= ExportValue("Block1_Frage2", optFrage01_03)
            strRC &= ExportValue("Block1_Frage2Anteil", perFrage01_04)
            strRC &= ExportValue("Block1_Frage2Wert", curFrage01_05)
            strRC &= ExportValue("Block1_Frage2Art", memoFrage01_06)

            ' Branches and boats are nested as a container element with one child per row, under
            ' the names LoadXMLFilialen and LoadXMLBoote are called with.
            strRC &= String.Format("<{1}>{0}</{1}>", GetXMLFilialen(), "Filialen") & vbNewLine
            strRC &= String.Format("<{1}>{0}</{1}>", GetXMLBoote(), "Boote") & vbNewLine

            strRC &= ExportValue("Block3_Frage1", optFrage03_01)
            strRC &= ExportValue("Block3_Frage1Welche", memoFrage03_01a)

            strRC &= ExportValue("Block3_Frage2", optFrage03_02)
            strRC &= ExportValue("Block3_Frage2Produkt", txtFrage03_02a1)
            strRC &= ExportValue("Block3_Frage2Land", txtFrage03_02a2)
            strRC &= ExportValue("Block3_Frage2Anteil", perFrage03_02a3)

            strRC &= ExportValue("Block4_Frage1", optFrage04_01)
            strRC &= ExportValue("Block4_Frage2", optFrage04_02)
            strRC &= ExportValue("Block4_Frage2Welche", txtFrage04_02a)
            strRC &= ExportValue("Block4_Frage3", optFrage04_03)
            strRC &= ExportValue("Block4_Frage3Welche", txtFrage04_03a)


            strRC &= ExportValue("VereinbarungBeitrag", txtVereinbarung1)
            strRC &= ExportValue("VereinbarungAnnahme", txtVereinbarung2)
        Catch ex As Exception

        End Try

        Return strRC
    End Function


    ''' <summary>
    ''' Writes one Filiale element per branch row 1 to AnzFilialen; a row whose fields yield no
    ''' output is left out, so the XML can hold fewer entries than AnzFilialen.
    ''' </summary>
    Private Function GetXMLFilialen() As String
        Dim RC As String = ""

        For Counter As Short = 1 To AnzFilialen
            Dim strTemp = ""
            With marrFilialen(Counter).Objekt
                strTemp &= ExportValue("Bezeichnung", .txtFilialeBezeichnung)
                strTemp &= ExportValue("Strasse", .txtFilialeStrasse)
                strTemp &= ExportValue("Zusatz", .txtFilialeZusatz)
                strTemp &= ExportValue("PLZ", .txtFilialePLZ)
                strTemp &= ExportValue("Ort", .txtFilialeOrt)
            End With

            If strTemp <> "" Then RC &= String.Format("<{1}>{0}</{1}>", strTemp, "Filiale") & vbNewLine
        Next
        Return RC

    End Function

    Private Function GetXMLBoote() As String
        Dim RC As String = ""

        For Counter As Short = 1 To AnzBoote
            Dim strTemp = ""
            With marrBoote(Counter).Objekt
                strTemp &= ExportValue("Bootsname", .txtName)
                strTemp &= ExportValue("Registrierungsdaten", .txtRegistrierung)
                strTemp &= ExportValue("Motor", .txtMotor)
            End With

            ' Each boat row is written as an element also named Boote, inside the outer Boote
            ' container.
            If strTemp <> "" Then RC &= String.Format("<{1}>{0}</{1}>", strTemp, "Boote") & vbNewLine
        Next
        Return RC

    End Function

    ''' <summary>
    ''' sBasenode is appended directly to the fixed root and then to each element name, so a
    ''' non-empty base has to end with a slash.
    ''' </summary>
    Public Sub LoadFromXML(ByRef oXMLDoc As Xml.XmlDocument, Optional ByVal sBasenode As String = "")
        ' A failing statement is printed to debug output and loading resumes with the next
        ' statement, so one bad value leaves only its control unchanged.
        On Error GoTo L0
        sBasenode = "/RENTADOR/Antrag/" & sBasenode

        ' Val turns empty or non-numeric text into 0, so an option group with a missing value
        ' selects its first item.
        optVertragsdauer.SelectedIndex = CInt(Val(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vertragsdauer"))))
        dtmVertragsbeginn.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vertragsbeginn"))
        dtmVertragsende.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vertragsende"))
        ' A missing end date is recalculated with CalcVertragsende instead of staying empty.
        If dtmVertragsende.EditValue Is Nothing Then
            CalcVertragsende()
        End If

        If dtmVertragsende.EditValue = "" Then
            CalcVertragsende()
        End If
        ' A stored start before today is moved to today and the end recalculated, overwriting the
        ' loaded end date.
        If dtmVertragsbeginn.EditValue < Today Then
            dtmVertragsbeginn.EditValue = Today
            CalcVertragsende()
        End If
        ' Laufzeit is raised after the dates are settled, so listeners receive Laufzeitrabatt for
        ' the final term.
        RaiseEvent Laufzeit(Laufzeitrabatt)

        optZahlweise.SelectedIndex = CInt(Val(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Zahlweise"))))
        optVertrag.SelectedIndex = CInt(Val(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Bestandsvertrag"))))

        txtVertrag.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Vertragsnummer"))
        optJagdBestätigung.SelectedIndex = CInt(Val(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "JagdhaftpflichtBestätigung"))))
        optJagdKünftig.SelectedIndex = CInt(Val(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "JagdhaftpflichtKünftig"))))
        txtStrasse.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "RisikoStrasse"))
        txtPLZ.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "RisikoPLZ"))
        txtOrt.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "RisikoOrt"))
        memoVereinbarungen.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "BesondereVereinbarungen"))
        memoFrage01_01.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block1_Frage1"))
        optFrage01_03.SelectedIndex = CInt(Val(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block1_Frage2"))))
        perFrage01_04.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block1_Frage2Anteil"))
        curFrage01_05.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block1_Frage2Wert"))
        memoFrage01_06.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block1_Frage2Art"))

        ' The lists are read at the same position where GetSaveXML writes them.
        LoadXMLFilialen(oXMLDoc, sBasenode & "Filialen")
        LoadXMLBoote(oXMLDoc, sBasenode & "Boote")

        optFrage03_01.SelectedIndex = CInt(Val(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block3_Frage1"))))
        memoFrage03_01a.Text = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block3_Frage1Welche"))

        optFrage03_02.SelectedIndex = CInt(Val(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block3_Frage2"))))
        txtFrage03_02a1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block3_Frage2Produkt"))
        txtFrage03_02a2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block3_Frage2Land"))
        perFrage03_02a3.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block3_Frage2Anteil"))

        optFrage04_01.SelectedIndex = CInt(Val(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block4_Frage1"))))

        optFrage04_02.SelectedIndex = CInt(Val(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block4_Frage2"))))
        txtFrage04_02a.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block4_Frage2Welche"))

        optFrage04_03.SelectedIndex = CInt(Val(GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block4_Frage3"))))
        txtFrage04_03a.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "Block4_Frage3Welche"))

        txtVereinbarung1.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "VereinbarungBeitrag"))
        txtVereinbarung2.EditValue = GetXMLValue(GetNodeText(oXMLDoc, sBasenode & "VereinbarungAnnahme"))


        Exit Sub
L0:
        Debug.Print(Err.Description)
        Resume Next
    End Sub

End Class

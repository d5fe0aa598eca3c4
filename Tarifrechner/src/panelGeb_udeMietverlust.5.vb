' Loads the panel's lists of business types, those inside the building and those in the
' neighbourhood, from XML into rows of ucBetriebsart controls, and turns the captured rows back
' into tab-formatted text and a combined enquiry flag. Two Boolean properties show or hide the
' hazard groups. A chain of Visible, Location and Size handlers stacks each group under the one
' before it, down to grp08Beitragsermittlung, whose moves raise SollHoeheChanged so the host can
' resize. Loading needs the first row of each list to already exist in its array, with its count
' at least 1.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Data.SqlClient
Imports System.Xml
Imports ChilkatDotNet2

Partial Public Class panelGebäudeMietverlust
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Backing field for HatZusGefahren. The setter also shows or hides grp04ZusGefahren and
    ''' re-stacks the groups below it.
    ''' </summary>
    Private m_bHatZusGefahren As Boolean
    Private m_bHatErfassungFeuergefBetriebe As Boolean

    ''' <summary>
    ''' Each child element of sBasenode becomes one row. The first child fills the last existing
    ''' row, at index AnzBetriebsartenInnerhalb - 1, so that row must exist already. Each later
    ''' child appends a new ucBetriebsart. A missing base node leaves Items as Nothing, and the loop
    ''' then throws.
    ''' </summary>
    Private Sub LoadXMLBetriebeImGebäude(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        Dim Items As System.Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim i As Short = 0
        For Each oNode As Xml.XmlElement In Items.ChildNodes
            i += 1

            ' Only from the second child on is a row created, because the first child reuses the
            ' row that already exists.
            If i > 1 Then
                Dim objListeBetriebsart As New ucBetriebsart
                With objListeBetriebsart
                    .Left = marrBetriebsartenInnerhalb(0).Left
                    ' Stacks the new row 8 px under the current last row. For example, a last row
                    ' with Top 20 and Height 30 gives Top 58.
                    .Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top + marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Height + 8
                    ' Takes the count before it is incremented, so the number is the zero-based
                    ' index the new row will get.
                    .LfdNummer = Me.AnzBetriebsartenInnerhalb
                    .ShowCaptionLine = False
                End With
                Me.AnzBetriebsartenInnerhalb += 1
                ' ReDim to the new count as upper bound leaves one spare slot. For example, a
                ' count going from 1 to 2 gives bounds 0..2, and the row is stored at index 1.
                ReDim Preserve marrBetriebsartenInnerhalb(Me.AnzBetriebsartenInnerhalb)
                Me.marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1) = objListeBetriebsart
                Me.grp05bBesGefahrenFeuer.Controls.Add(objListeBetriebsart)
                objListeBetriebsart.Visible = True
                ' Both lists share the BetriebsartChanged handler, but each list has its own
                ' DoDelete handler so deletions re-layout the right group.
                AddHandler objListeBetriebsart.BetriebsartChanged, AddressOf objListeBetriebsart_BetriebsartChanged
                AddHandler objListeBetriebsart.DoDelete, AddressOf objListeBetriebsartInnerhalb_DoDelete
            End If

            ' Fills the current last row: for the first child that is the pre-existing row,
            ' otherwise the row just added. Item returns Nothing for a missing element, so these
            ' four fields and Individueller_Zuschlag must be present or InnerText throws.
            With marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1)
                .cmbBetriebsart.EditValue = oNode.Item("Betriebsart").InnerText
                .txtAnteil.EditValue = oNode.Item("Anteil_über_50_Prozent").InnerText
                .txtTrennung.EditValue = oNode.Item("Bauliche_Trennung").InnerText
                .txtAFKlasse.EditValue = oNode.Item("Gefahrenkategorie").InnerText

                .perZuschlag.EditValue = oNode.Item("Individueller_Zuschlag").InnerText

                ' BANR and Anfrage are optional. A missing one throws inside the Try and is
                ' ignored, and when BANR is missing, Anfrage is skipped too.
                Try
                    .BANR = oNode.Item("BANR").InnerText
                    .FEAnfrageOderVerbot = oNode.Item("Anfrage").InnerText
                Catch ex As Exception

                End Try

            End With
        Next


        ' Indexes the last two rows, so it runs only when at least two rows exist. It pulls the last row
        ' up to 6 px below the one before it, which is tighter than the 8 px gap used while adding
        ' rows.
        If AnzBetriebsartenInnerhalb > 1 Then marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 2).Top + marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 2).Height + 6
        ' The add button sits 6 px under the last row. The group then ends 40 px below the
        ' button's top.
        Me.cmdAddBetriebsartInnerhalb.Top = marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Top + marrBetriebsartenInnerhalb(AnzBetriebsartenInnerhalb - 1).Height + 6

        ' This height change raises grp05bBesGefahrenFeuer.SizeChanged, which moves grp05c and so
        ' continues the layout chain.
        Me.grp05bBesGefahrenFeuer.Height = Me.cmdAddBetriebsartInnerhalb.Top + 40
    End Sub
    ''' <summary>
    ''' Works like LoadXMLBetriebeImGebäude for the neighbourhood list, with the same precondition
    ''' that a first row already exists, but it has no share field.
    ''' </summary>
    Private Sub LoadXMLBetriebeInUmgebung(ByRef oXMLDoc As XmlDocument, Optional ByVal sBasenode As String = "/RENTADOR/Antrag/")
        Dim Items As System.Xml.XmlElement = oXMLDoc.SelectSingleNode(sBasenode)
        Dim i As Short = 0
        For Each oNode As Xml.XmlElement In Items.ChildNodes
            i += 1

            If i > 1 Then
                Dim objListeBetriebsart As New ucBetriebsart
                With objListeBetriebsart
                    .Left = marrBetriebsartenNachbarschaft(0).Left
                    .Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + 8
                    .LfdNummer = Me.AnzBetriebsartenNachbarschaft
                    .ShowCaptionLine = False
                    ' Hides the share field. To match, txtAnteil is neither loaded nor written out
                    ' for this list.
                    .ShowAnteil = False
                End With
                Me.AnzBetriebsartenNachbarschaft += 1
                ReDim Preserve marrBetriebsartenNachbarschaft(Me.AnzBetriebsartenNachbarschaft)
                Me.marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1) = objListeBetriebsart
                Me.grp05cBesGefahrenFeuer.Controls.Add(objListeBetriebsart)
                objListeBetriebsart.Visible = True
                AddHandler objListeBetriebsart.BetriebsartChanged, AddressOf objListeBetriebsart_BetriebsartChanged
                AddHandler objListeBetriebsart.DoDelete, AddressOf objListeBetriebsartNachbarschaft_DoDelete
            End If

            With marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1)
                .cmbBetriebsart.EditValue = oNode.Item("Betriebsart").InnerText
                .txtTrennung.EditValue = oNode.Item("Bauliche_Trennung").InnerText
                .txtAFKlasse.EditValue = oNode.Item("Gefahrenkategorie").InnerText

                .perZuschlag.EditValue = oNode.Item("Individueller_Zuschlag").InnerText

                Try
                    .BANR = oNode.Item("BANR").InnerText
                    .FEAnfrageOderVerbot = oNode.Item("Anfrage").InnerText
                Catch ex As Exception

                End Try
            End With
        Next


        ' Indexes the last two rows, so it runs only when at least two rows exist. It pulls the last row
        ' up to 6 px below the one before it, which is tighter than the 8 px gap used while adding
        ' rows.
        If AnzBetriebsartenNachbarschaft > 1 Then marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 2).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 2).Height + 6
        Me.cmdAddBetriebsartUmgebung.Top = marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Top + marrBetriebsartenNachbarschaft(AnzBetriebsartenNachbarschaft - 1).Height + 6

        ' The new height moves grp08Beitragsermittlung through the grp05c handler, and that move
        ' ends in SollHoeheChanged.
        Me.grp05cBesGefahrenFeuer.Height = Me.cmdAddBetriebsartUmgebung.Top + 40
    End Sub
    ''' <summary>
    ''' Builds one text block per row whose DatensatzErfasst is set. Each line has the form Tab,
    ''' label, Tab, Tab, value, LF. For example, cmbBetriebsart text X gives Tab "Betriebsart:" Tab
    ''' Tab "X" LF. The result is an empty string when no row is captured.
    ''' </summary>
    Function GetBetriebeImGebäude() As String
        Dim strBetrieb As String
        GetBetriebeImGebäude = ""
        For i As Short = 0 To Me.AnzBetriebsartenInnerhalb - 1
            strBetrieb = ""
            With Me.marrBetriebsartenInnerhalb(i)
                If .DatensatzErfasst Then

                    strBetrieb &= String.Format("{1}Betriebsart:{1}{1}{0}{2}", .cmbBetriebsart.Text, vbTab, vbLf)
                    strBetrieb &= String.Format("{1}Anteil über 50%:{1}{1}{0}{2}", .txtAnteil.Text, vbTab, vbLf)
                    strBetrieb &= String.Format("{1}Bauliche Trennung:{1}{1}{0}{2}", .txtTrennung.Text, vbTab, vbLf)
                    strBetrieb &= String.Format("{1}Gefahrenkategorie:{1}{1}{0}{2}", .txtAFKlasse.Text, vbTab, vbLf)

                    ' The surcharge line is added only when text was entered, and it gets a
                    ' percent sign after the value.
                    If .perZuschlag.Text <> "" Then
                        strBetrieb &= String.Format("{1}Individueller Zuschlag:{1}{1}{0}%{2}", .perZuschlag.Text, vbTab, vbLf)
                    End If

                End If
            End With
            ' Rows that are not captured leave strBetrieb empty and add nothing. Each captured
            ' block is preceded by one LF.
            If strBetrieb <> "" Then GetBetriebeImGebäude &= vbLf & strBetrieb
        Next
    End Function
    ''' <summary>
    ''' Same text format as GetBetriebeImGebäude, without the share line, for the neighbourhood
    ''' rows.
    ''' </summary>
    Function GetBetriebeInUmgebung() As String
        Dim strBetrieb As String
        GetBetriebeInUmgebung = ""
        For i As Short = 0 To Me.AnzBetriebsartenNachbarschaft - 1
            strBetrieb = ""
            With Me.marrBetriebsartenNachbarschaft(i)
                If .DatensatzErfasst Then
                    strBetrieb &= String.Format("{1}Betriebsart:{1}{1}{0}{2}", .cmbBetriebsart.Text, vbTab, vbLf)
                    strBetrieb &= String.Format("{1}Bauliche Trennung:{1}{1}{0}{2}", .txtTrennung.Text, vbTab, vbLf)
                    strBetrieb &= String.Format("{1}Gefahrenkategorie:{1}{1}{0}{2}", .txtAFKlasse.Text, vbTab, vbLf)
                    If .perZuschlag.Text <> "" Then
                        strBetrieb &= String.Format("{1}Individueller Zuschlag:{1}{1}{0}%{2}", .perZuschlag.Text, vbTab, vbLf)
                    End If
                End If
            End With
            If strBetrieb <> "" Then GetBetriebeInUmgebung &= vbLf & strBetrieb
        Next
    End Function

    ''' <summary>
    ''' Declared without a type, so it returns Object. It ORs FEAnfrageOderVerbot over every inside
    ''' row, and with zero rows the result stays False.
    ''' </summary>
    ReadOnly Property AnfragepflichtWgBetriebenImGebäude()
        Get
            AnfragepflichtWgBetriebenImGebäude = False
            For i As Short = 0 To Me.AnzBetriebsartenInnerhalb - 1
                AnfragepflichtWgBetriebenImGebäude = AnfragepflichtWgBetriebenImGebäude Or Me.marrBetriebsartenInnerhalb(i).FEAnfrageOderVerbot
            Next
        End Get
    End Property
    ''' <summary>
    ''' Same OR over the neighbourhood rows.
    ''' </summary>
    ReadOnly Property AnfragepflichtWgBetriebenInUmgebung()
        Get
            AnfragepflichtWgBetriebenInUmgebung = False
            For i As Short = 0 To Me.AnzBetriebsartenNachbarschaft - 1
                AnfragepflichtWgBetriebenInUmgebung = AnfragepflichtWgBetriebenInUmgebung Or Me.marrBetriebsartenNachbarschaft(i).FEAnfrageOderVerbot
            Next
        End Get
    End Property

    ''' <summary>
    ''' The handler is called directly because assigning the Visible value the group already has
    ''' raises no VisibleChanged. The handler also reads this flag, which may have changed on its
    ''' own.
    ''' </summary>
    Property HatZusGefahren() As Boolean
        Get
            HatZusGefahren = m_bHatZusGefahren
        End Get
        Set(ByVal Value As Boolean)
            m_bHatZusGefahren = Value
            grp04ZusGefahren.Visible = Value
            grp04ZusGefahren_VisibleChanged(Nothing, Nothing)
        End Set
    End Property
    ''' <summary>
    ''' Sets all three fire-hazard groups and calls their handlers from top to bottom so each
    ''' following group is re-placed. It also enables or disables curGebäudeVSU.
    ''' </summary>
    Property HatErfassungFeuergefBetriebe() As Boolean
        Get
            HatErfassungFeuergefBetriebe = m_bHatErfassungFeuergefBetriebe
        End Get
        Set(ByVal Value As Boolean)
            m_bHatErfassungFeuergefBetriebe = Value
            grp05BesGefahren.Visible = Value
            grp05BesGefahren_VisibleChanged(Nothing, Nothing)
            grp05bBesGefahrenFeuer.Visible = Value
            grp05bBesGefahrenFeuer_VisibleChanged(Nothing, Nothing)
            grp05cBesGefahrenFeuer.Visible = Value
            grp05cBesGefahrenFeuer_VisibleChanged(Nothing, Nothing)
            curGebäudeVSU.Enabled = Value
        End Set
    End Property

    ''' <summary>
    ''' First link of the stacking chain grp04, grp05, grp05b, grp05c, grp08. If the group is shown
    ''' and its flag is set, the next group goes below it plus ABSTAND_GRUPPEN: Top 100 and Height
    ''' 50 give 150 plus the gap. Otherwise the next group takes the same Top, closing the gap. That
    ''' move raises the next group's LocationChanged, which carries the chain on.
    ''' </summary>
    Private Sub grp04ZusGefahren_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grp04ZusGefahren.VisibleChanged, grp04ZusGefahren.LocationChanged, grp04ZusGefahren.SizeChanged
        If grp04ZusGefahren.Visible And Me.HatZusGefahren Then
            grp05BesGefahren.Top = grp04ZusGefahren.Top + grp04ZusGefahren.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp05BesGefahren.Top = grp04ZusGefahren.Top
        End If
    End Sub
    ''' <summary>
    ''' Places grp05bBesGefahrenFeuer under grp05BesGefahren, using the HatErfassungFeuergefBetriebe
    ''' flag as the condition.
    ''' </summary>
    Private Sub grp05BesGefahren_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grp05BesGefahren.VisibleChanged, grp05BesGefahren.LocationChanged, grp05BesGefahren.SizeChanged
        If grp05BesGefahren.Visible And Me.HatErfassungFeuergefBetriebe Then
            grp05bBesGefahrenFeuer.Top = grp05BesGefahren.Top + grp05BesGefahren.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp05bBesGefahrenFeuer.Top = grp05BesGefahren.Top
        End If
    End Sub
    ''' <summary>
    ''' Places grp05cBesGefahrenFeuer under grp05bBesGefahrenFeuer with the same rule.
    ''' </summary>
    Private Sub grp05bBesGefahrenFeuer_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grp05bBesGefahrenFeuer.VisibleChanged, grp05bBesGefahrenFeuer.LocationChanged, grp05bBesGefahrenFeuer.SizeChanged
        If grp05bBesGefahrenFeuer.Visible And Me.HatErfassungFeuergefBetriebe Then
            grp05cBesGefahrenFeuer.Top = grp05bBesGefahrenFeuer.Top + grp05bBesGefahrenFeuer.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp05cBesGefahrenFeuer.Top = grp05bBesGefahrenFeuer.Top
        End If
    End Sub
    ''' <summary>
    ''' Last link of the chain: it moves grp08Beitragsermittlung, and that move raises
    ''' SollHoeheChanged.
    ''' </summary>
    Private Sub grp05cBesGefahrenFeuer_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grp05cBesGefahrenFeuer.VisibleChanged, grp05cBesGefahrenFeuer.LocationChanged, grp05cBesGefahrenFeuer.SizeChanged
        If grp05cBesGefahrenFeuer.Visible And Me.HatErfassungFeuergefBetriebe Then
            grp08Beitragsermittlung.Top = grp05cBesGefahrenFeuer.Top + grp05cBesGefahrenFeuer.Height + globalLayout.ABSTAND_GRUPPEN
        Else
            grp08Beitragsermittlung.Top = grp05cBesGefahrenFeuer.Top
        End If
    End Sub

    Public Event SollHoeheChanged As SollHoeheChangedEventHandler
    ''' <summary>
    ''' Despite its name, this handles only LocationChanged and SizeChanged of grp08, not
    ''' VisibleChanged.
    ''' </summary>
    Private Sub grp08Beitragsermittlung_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grp08Beitragsermittlung.LocationChanged, grp08Beitragsermittlung.SizeChanged
        RaiseEvent SollHoeheChanged(Me)
    End Sub
    ''' <summary>
    ''' Bottom edge of grp08 in panel coordinates. The Integer sum is narrowed to Short, so a value
    ''' above 32767 throws an OverflowException.
    ''' </summary>
    ReadOnly Property SollHoehe() As Short
        Get
            Return grp08Beitragsermittlung.Top + grp08Beitragsermittlung.Height
        End Get
    End Property

    ''' <summary>
    ''' Handler signatures. Most pass the panel as sender, DoCalcVertragsmindestbeitrag passes a
    ''' Short and VSUChanged passes nothing. SollHoeheChanged is the only one used here.
    ''' </summary>
    Public Delegate Sub BetriebÜber50ProzentEventHandler(ByVal sender As panelGebäudeMietverlust)
    Public Delegate Sub CalculatedEventHandler(ByVal sender As panelGebäudeMietverlust)
    Public Delegate Sub Calculated_FEEventHandler(ByVal sender As panelGebäudeMietverlust)
    Public Delegate Sub Calculated_LWEventHandler(ByVal sender As panelGebäudeMietverlust)
    Public Delegate Sub Calculated_STEventHandler(ByVal sender As panelGebäudeMietverlust)
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Delegate Sub DoCalcVertragsmindestbeitragEventHandler(ByVal i As Short)
    Public Delegate Sub RisikenChangedEventHandler(ByVal sender As panelGebäudeMietverlust)
    Public Delegate Sub SollHoeheChangedEventHandler(ByVal sender As panelGebäudeMietverlust)
    Public Delegate Sub VSUChangedEventHandler()
    Public Delegate Sub ZusGefahrenChangedEventHandler(ByVal sender As panelGebäudeMietverlust)

End Class

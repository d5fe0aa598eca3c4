Option Strict Off
Option Explicit On

''' <summary>
''' Ein Versicherungsort der Gebäudeversicherung: Anschrift mit Sparten (objRisikoOrt) und bis zu
''' MAX_GEBAEUDE Gebäude (marrGebaeude, das erste ist objGebaeude1). Meldet dem Formular jede Änderung,
''' damit es die Panels der Tarifierung (Slot (LfdNrRisikoort-1)*5 + Gebäude-1) einrichtet und rechnet.
''' </summary>
Public Class ucRisikoOrtMitGebaeude

    ''' <summary>
    ''' Both NeuesGebäude and AnordnenGebäude enforce this limit: the first refuses to add a
    ''' building once the count reaches it, and the second hides the add button at that count.
    ''' </summary>
    Public Const MAX_GEBAEUDE As Short = 5

    ''' <summary>
    ''' The Selbstbehalt text, hint and flags are raised only when IsLoading is False; a hauptwagnis
    ''' choice made while loading skips this event.
    ''' </summary>
    Public Event HauptwagnisChanged(ByVal sender As ucRisikoOrtMitGebaeude, ByVal oGebäude As ucDetailRisikoGebaeude, ByVal sSelbstbehalt As String, ByVal sAnnahmehinweis As String, ByVal bVerbot As Boolean, ByVal bAnfrage As Boolean, ByVal bSonderrisiko As Boolean)
    Public Event BSChanged(ByVal sender As ucRisikoOrtMitGebaeude, ByVal oGebäude As ucDetailRisikoGebaeude)
    Public Event RisikoGebäudeChanged(ByVal sender As ucRisikoOrtMitGebaeude, ByVal oGebäude As ucDetailRisikoGebaeude)
    Public Event AuswahlChanged(ByVal sender As ucRisikoOrtMitGebaeude, ByVal oGebäude As ucDetailRisikoGebaeude)
    Public Event RisikoOrtChanged(ByVal sender As ucRisikoOrtMitGebaeude)
    Public Event ElementarZoneChanged(ByVal sender As ucRisikoOrtMitGebaeude)
    Public Event GebäudeHinzugefuegt(ByVal sender As ucRisikoOrtMitGebaeude, ByVal iLfdGebäudeImRisikoort As Short)
    Public Event GebäudeGelöscht(ByVal sender As ucRisikoOrtMitGebaeude, ByVal iLfdGebäudeImRisikoort As Short)
    ''' <summary>
    ''' ObjektIndex is the 0-based building index, or -1 when the change applies to every building
    ''' at this location.
    ''' </summary>
    Public Event RisikenChanged(ByVal LfdNrRisikoort As Short, ByVal ObjektIndex As Short, ByVal RisikoGG As Boolean, ByVal RisikoMV As Boolean, ByVal RisikoGL As Boolean, ByVal AnzGebaeude As Short)
    Public Event FeuerrohbauChanged(ByVal LfdNrRisikoort As Short, ByVal ObjektIndex As Short, ByVal KannFeuerRohbau As Boolean)
    Public Event RisikoOrtValidated()
    Public Event DoDelete(ByVal ObjektIndex As Short)
    Public Event ClassMouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs)

    ''' <summary>
    ''' The array is 0-based and is kept at exactly AnzGebaeude entries, with upper bound
    ''' AnzGebaeude - 1. Slot 0 holds objGebaeude1 and is never removed.
    ''' </summary>
    Public marrGebaeude() As ucDetailRisikoGebaeude
    ''' <summary>
    ''' Defaults to 1, so the location is numbered 1 until the form assigns another number.
    ''' </summary>
    Private mLfdNrRisikoort As Short = 1

#Region "Eigenschaften"
    Public Property ObjektIndex() As Short
    Public Property AnzGebaeude() As Short = 1
    ''' <summary>
    ''' While True, Gebäude_HauptwagnisGewählt skips HauptwagnisChanged. ResetValues sets it around
    ''' its own work.
    ''' </summary>
    Public Property IsLoading() As Boolean
    Public Property IsOffen() As Boolean
    Public Property IsSilo() As Boolean

    Public Property LfdNrRisikoort() As Short
        Get
            Return mLfdNrRisikoort
        End Get
        Set(ByVal value As Short)
            mLfdNrRisikoort = value
            ' The title follows the number, for example 2 gives "2. Versicherungsort".
            lblTitel.Text = String.Format("{0}. Versicherungsort", value)
        End Set
    End Property

    Public ReadOnly Property Anschrift() As String
        Get
            Return objRisikoOrt.Anschrift
        End Get
    End Property
    Public ReadOnly Property ZoneLW() As Short
        Get
            Return objRisikoOrt.ZoneLW
        End Get
    End Property
    Public ReadOnly Property ZoneST() As Short
        Get
            Return objRisikoOrt.ZoneST
        End Get
    End Property
    Public ReadOnly Property ZoneErdbeben() As Short
        Get
            Return objRisikoOrt.ZoneErdbeben
        End Get
    End Property
    ''' <summary>Die Elementarzone folgt der Erdbebenzone der PLZ (eigene Zonendatei gibt es nicht).</summary>
    Public ReadOnly Property ElementarZone() As Short
        Get
            Return objRisikoOrt.ZoneErdbeben
        End Get
    End Property

    ''' <summary>Anschrift vollständig und jedes Gebäude vollständig erfasst (ohne Markierung).</summary>
    Public ReadOnly Property RisikoValid() As Boolean
        Get
            Dim bOK As Boolean = objRisikoOrt.AnschriftValid
            For i As Short = 0 To AnzGebaeude - 1
                ' And rather than AndAlso, so ValidateGebäude is called on every building even
                ' after one has failed.
                bOK = bOK And marrGebaeude(i).ValidateGebäude(False)
            Next
            Return bOK
        End Get
    End Property

    ''' <summary>Laufende Nummer des Gebäudes i (0-basiert) am Ort.</summary>
    Public ReadOnly Property LfdGebäude(ByVal i As Short) As Short
        Get
            Return i + 1
        End Get
    End Property
    ''' <summary>Hauptnutzung des Gebäudes i (0-basiert); leer für ein nicht erfasstes Gebäude.</summary>
    Public ReadOnly Property Gebäude(ByVal i As Short) As String
        Get
            If i >= AnzGebaeude Then Return ""
            Return marrGebaeude(i).cmbHauptwagnis.Text
        End Get
    End Property
    Public ReadOnly Property RKZ(ByVal i As Short) As String
        Get
            Return marrGebaeude(i).RKZ
        End Get
    End Property
    Public ReadOnly Property Navigator(ByVal i As Short) As String
        Get
            Return marrGebaeude(i).Navigator
        End Get
    End Property
#End Region

#Region "Gebäude"
    Private Sub InitGebäude()
        ' Discards any earlier entries and leaves only the designer-placed building, with the
        ' count set to match.
        ReDim marrGebaeude(0)
        marrGebaeude(0) = objGebaeude1
        AnzGebaeude = 1
        AnordnenGebäude()
    End Sub

    Private Sub AnmeldenGebäude(ByVal oGebäude As ucDetailRisikoGebaeude)
        AddHandler oGebäude.HauptwagnisGewählt, AddressOf Gebäude_HauptwagnisGewählt
        AddHandler oGebäude.GebäudeChanged, AddressOf Gebäude_GebäudeChanged
        AddHandler oGebäude.DoDelete, AddressOf Gebäude_DoDelete
    End Sub

    ''' <summary>Ordnet die Gebäudezeilen untereinander an; die Höhe des Ortes folgt (SizeChanged).</summary>
    Private Sub AnordnenGebäude()
        ' Each row sits 2 pixels below the one above it, starting under the caption label.
        Dim iTop As Integer = lblGebäudeCaption.Bottom + 2
        For i As Short = 0 To AnzGebaeude - 1
            With marrGebaeude(i)
                .Left = objGebaeude1.Left
                .Top = iTop
                ' Only buildings after the first can be deleted, which matches the guard in
                ' EntferneGebäude.
                .AllowDelete = i > 0
                iTop = .Bottom + 2
            End With
        Next
        ' The add button ends up 4 pixels below the last row. The control's own height then grows
        ' to the button's bottom plus 6.
        cmdAddGebäude.Top = iTop + 2
        cmdAddGebäude.Visible = AnzGebaeude < MAX_GEBAEUDE
        Me.Height = cmdAddGebäude.Bottom + 6
    End Sub

    ''' <summary>
    ''' This must run after every insert or removal. Each building reports its LfdNrGebäude through
    ''' DoDelete, so stale numbers would make EntferneGebäude remove the wrong entry.
    ''' </summary>
    Public Sub RenumRisiken()
        For i As Short = 0 To AnzGebaeude - 1
            marrGebaeude(i).LfdNrGebäude = i + 1
            marrGebaeude(i).ObjektIndex = i
            ' The label matches the 1-based number, for example index 2 shows "3.".
            marrGebaeude(i).lblNr.Text = String.Format("{0}.", i + 1)
        Next
    End Sub

    ''' <summary>Hängt ein Gebäude an und meldet es dem Formular, das dafür seine Panels einrichtet.</summary>
    Public Function NeuesGebäude() As ucDetailRisikoGebaeude
        ' Returns Nothing at the limit; both callers check for this before using the result.
        If AnzGebaeude >= MAX_GEBAEUDE Then Return Nothing
        Dim oGebäude As New ucDetailRisikoGebaeude
        oGebäude.AddBetriebsarten()
        AnzGebaeude += 1
        ' The count and array grow before RenumRisiken and AnordnenGebäude run, because both loop
        ' up to AnzGebaeude.
        ReDim Preserve marrGebaeude(AnzGebaeude - 1)
        marrGebaeude(AnzGebaeude - 1) = oGebäude
        Me.Controls.Add(oGebäude)
        AnmeldenGebäude(oGebäude)
        RenumRisiken()
        AnordnenGebäude()
        ' The events mix numbering schemes. GebäudeHinzugefuegt gets the 1-based number, while
        ' RisikenChanged and FeuerrohbauChanged get the 0-based index. For a second building that
        ' is 2 and then 1.
        RaiseEvent GebäudeHinzugefuegt(Me, AnzGebaeude)
        RisikenMelden(AnzGebaeude - 1)
        RaiseEvent FeuerrohbauChanged(LfdNrRisikoort, AnzGebaeude - 1, False)
        Return oGebäude
    End Function

    ''' <summary>Entfernt das Gebäude mit der laufenden Nummer iLfdNr; das erste Gebäude bleibt immer.</summary>
    Public Sub EntferneGebäude(ByVal iLfdNr As Short)
        ' Numbers below 2 or above the count are ignored, so the first building always stays.
        If iLfdNr < 2 Or iLfdNr > AnzGebaeude Then Exit Sub
        Me.Controls.Remove(marrGebaeude(iLfdNr - 1))
        ' Entries after the removed one shift down by one slot. For example, with 4 buildings and
        ' iLfdNr 2, slots 1 and 2 take what was in slots 2 and 3. The ReDim below then drops the
        ' duplicate left in slot 3.
        For i As Short = iLfdNr - 1 To AnzGebaeude - 2
            marrGebaeude(i) = marrGebaeude(i + 1)
        Next
        AnzGebaeude -= 1
        ReDim Preserve marrGebaeude(AnzGebaeude - 1)
        RenumRisiken()
        AnordnenGebäude()
        ' Carries the number the building had before renumbering.
        RaiseEvent GebäudeGelöscht(Me, iLfdNr)
        RaiseEvent RisikoOrtChanged(Me)
    End Sub

    ''' <summary>
    ''' Gebäude beim Laden: legt fehlende Gebäude bis iIndex an und übernimmt die Angaben. Die Sparten
    ''' gelten für den ganzen Ort.
    ''' </summary>
    Public Sub AddGebaude(ByVal iIndex As Short, ByVal sHauptwagnis As String, ByVal sGebaeudeTyp As String, ByVal sBaujahr As String, ByVal bSparteGG As Boolean, ByVal bSparteMV As Boolean, ByVal bSparteGL As Boolean, ByVal sBauweise As String)
        ' iIndex is 1-based. Buildings are created until the count reaches it. If the limit stops
        ' creation, the method returns without filling anything in.
        Do While AnzGebaeude < iIndex
            If NeuesGebäude() Is Nothing Then Exit Sub
        Loop
        With marrGebaeude(iIndex - 1)
            .txtGebaeudeBaujahr.Text = sBaujahr
            .cmbGebaeudeTyp.EditValue = sGebaeudeTyp
            .cmbBauweise.EditValue = sBauweise
            ' An empty hauptwagnis clears the selection with Nothing instead of setting an empty
            ' text.
            If sHauptwagnis = "" Then .cmbHauptwagnis.EditValue = Nothing Else .cmbHauptwagnis.EditValue = sHauptwagnis
        End With
    End Sub
#End Region

#Region "Methoden"
    ''' <summary>
    ''' Setzt den Ort auf ein leeres Gebäude zurück. Das Formular hat die Panels aller Gebäude bereits
    ''' entfernt; mit GebäudeHinzugefuegt(1) richtet es die Panels des ersten Gebäudes neu ein.
    ''' </summary>
    Public Sub ResetValues()
        IsLoading = True
        ' Runs backwards down to index 1, so the designer-placed building in slot 0 stays on the
        ' control.
        For i As Short = AnzGebaeude - 1 To 1 Step -1
            Me.Controls.Remove(marrGebaeude(i))
        Next
        AnzGebaeude = 1
        ' Preserve keeps slot 0, so objGebaeude1 remains the first entry.
        ReDim Preserve marrGebaeude(0)
        objGebaeude1.ResetValues()
        objRisikoOrt.ResetValues()
        IsOffen = False
        IsSilo = False
        RenumRisiken()
        AnordnenGebäude()
        IsLoading = False
        ' Raised after IsLoading is cleared, so listeners see a finished, single-building
        ' location.
        RaiseEvent GebäudeHinzugefuegt(Me, 1)
        RisikenMelden(0)
    End Sub

    ''' <summary>Meldet die Sparten des Ortes für ein Gebäude (0-basiert) oder mit -1 für alle Gebäude.</summary>
    Private Sub RisikenMelden(ByVal iObjektIndex As Short)
        ' The sparten checkboxes belong to the address control and apply to the whole location.
        ' AnzGebaeude is sent along so listeners know how many building slots are in use.
        RaiseEvent RisikenChanged(LfdNrRisikoort, iObjektIndex, objRisikoOrt.chkSparteGG.Checked, objRisikoOrt.chkSparteMV.Checked, objRisikoOrt.chkSparteGL.Checked, AnzGebaeude)
    End Sub

    ''' <summary>Prüft Anschrift und Gebäude und markiert fehlende Angaben.</summary>
    Public Function ValidateObjekt() As Boolean
        Dim bOK As Boolean = objRisikoOrt.ValidateAnschrift()
        For i As Short = 0 To AnzGebaeude - 1
            ' And rather than AndAlso, so every building gets its missing fields marked, not just
            ' the first one that fails.
            bOK = bOK And marrGebaeude(i).ValidateGebäude(True)
        Next
        Return bOK
    End Function

    ''' <summary>Versicherungsort[@Index] mit Anschrift, Sparten und den Gebäuden[@Index].</summary>
    Public Function GetSaveXML() As String
        Dim sGebäude As String = ""
        For i As Short = 0 To AnzGebaeude - 1
            With marrGebaeude(i)
                ' Buildings are numbered from 1 in the output. Hauptnutzung is written empty
                ' unless input was made for that building.
                sGebäude &= String.Format("<Gebaeude Index=""{0}"">", i + 1) & _
                    String.Format("<{0}>{1}</{0}>", "Hauptnutzung", ParseAttributeValue(If(.EingabeGemacht, .cmbHauptwagnis.Text, ""))) & _
                    String.Format("<{0}>{1}</{0}>", "Gebaeudetyp", ParseAttributeValue(.cmbGebaeudeTyp.Text)) & _
                    String.Format("<{0}>{1}</{0}>", "Baujahr", ParseAttributeValue(.txtGebaeudeBaujahr.Text)) & _
                    String.Format("<{0}>{1}</{0}>", "Bauweise", ParseAttributeValue(.cmbBauweise.Text)) & "</Gebaeude>"
            End With
        Next
        With objRisikoOrt
            Return String.Format("<Versicherungsort Index=""{0}"">", LfdNrRisikoort) & _
                String.Format("<{0}>{1}</{0}>", "PLZ", ParseAttributeValue(.txtRisikoPLZ.Text)) & _
                String.Format("<{0}>{1}</{0}>", "Ort", ParseAttributeValue(.txtRisikoOrt.Text)) & _
                String.Format("<{0}>{1}</{0}>", "Strasse", ParseAttributeValue(.txtRisikoStrasse.Text)) & _
                String.Format("<{0}>{1}</{0}>", "Nummer", ParseAttributeValue(.txtRisikoNr.Text)) & _
                String.Format("<{0}>{1}</{0}>", "SparteGebaeude", .chkSparteGG.Checked) & _
                String.Format("<{0}>{1}</{0}>", "SparteMietverlust", .chkSparteMV.Checked) & _
                String.Format("<{0}>{1}</{0}>", "SparteGlas", .chkSparteGL.Checked) & _
                sGebäude & "</Versicherungsort>"
        End With
    End Function

    Private Sub MerkmaleOrt()
        ' The flags are rebuilt from scratch on every call. If any one building is open or a silo,
        ' the location is marked as such.
        IsOffen = False : IsSilo = False
        For i As Short = 0 To AnzGebaeude - 1
            IsOffen = IsOffen Or marrGebaeude(i).IsOffen
            IsSilo = IsSilo Or marrGebaeude(i).IsSilo
        Next
    End Sub
#End Region

#Region "Ereignisse"
    Private Sub Gebäude_HauptwagnisGewählt(ByVal oGebäude As ucDetailRisikoGebaeude)
        ' The flags are recomputed first, so listeners of the events below read the current
        ' IsOffen and IsSilo.
        MerkmaleOrt()
        RisikenMelden(oGebäude.ObjektIndex)
        RaiseEvent BSChanged(Me, oGebäude)
        If Not IsLoading Then
            ' The text is filled only when the building has a tariff deductible; otherwise an
            ' empty string is passed.
            Dim sSB As String = If(oGebäude.HatSBgemäßTarif, "Selbstbehalt gemäß Tarif: " & oGebäude.Selbstbehalt, "")
            RaiseEvent HauptwagnisChanged(Me, oGebäude, sSB, oGebäude.Annahmehinweis, oGebäude.Verbot, oGebäude.Anfragepflicht, oGebäude.Feuerrisiko = "Sonderrisiko")
        End If
        RaiseEvent RisikoGebäudeChanged(Me, oGebäude)
        RaiseEvent AuswahlChanged(Me, oGebäude)
        RaiseEvent RisikoOrtChanged(Me)
        RaiseEvent RisikoOrtValidated()
    End Sub

    Private Sub Gebäude_GebäudeChanged(ByVal oGebäude As ucDetailRisikoGebaeude)
        MerkmaleOrt()
        ' The BS is only reported for buildings where input has been made.
        If oGebäude.EingabeGemacht Then RaiseEvent BSChanged(Me, oGebäude)
        RaiseEvent RisikoGebäudeChanged(Me, oGebäude)
        RaiseEvent RisikoOrtValidated()
    End Sub

    Private Sub Gebäude_DoDelete(ByVal iLfdNr As Short)
        ' Receives the building's 1-based LfdNrGebäude, which RenumRisiken keeps matched to its
        ' array position.
        EntferneGebäude(iLfdNr)
    End Sub

    Private Sub objRisikoOrt_AnschriftChanged(ByVal sender As ucRisikoOrt) Handles objRisikoOrt.AnschriftChanged
        RaiseEvent RisikoOrtChanged(Me)
        RaiseEvent RisikoOrtValidated()
    End Sub

    ''' <summary>Neue Zonen gehen an die Panels: über ElementarZoneChanged und je erfasstem Gebäude über BSChanged.</summary>
    Private Sub objRisikoOrt_ZonenChanged(ByVal sender As ucRisikoOrt) Handles objRisikoOrt.ZonenChanged
        RaiseEvent ElementarZoneChanged(Me)
        For i As Short = 0 To AnzGebaeude - 1
            If marrGebaeude(i).EingabeGemacht Then RaiseEvent BSChanged(Me, marrGebaeude(i))
        Next
        RaiseEvent RisikoOrtValidated()
    End Sub

    Private Sub objRisikoOrt_SparteChanged(ByVal sender As ucRisikoOrt) Handles objRisikoOrt.SparteChanged
        ' -1 because a sparten change applies to every building at this location.
        RisikenMelden(-1)
        RaiseEvent RisikoOrtValidated()
    End Sub

    Private Sub cmdAddGebäude_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAddGebäude.Click
        Dim oGebäude As ucDetailRisikoGebaeude = NeuesGebäude()
        ' Focus moves only when a building was actually added, so clicking at the limit does
        ' nothing.
        If Not oGebäude Is Nothing Then oGebäude.cmbHauptwagnis.Focus()
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdDelete.Click
        ' Removing the location itself is left to whoever handles DoDelete; this control only
        ' reports its ObjektIndex.
        RaiseEvent DoDelete(ObjektIndex)
    End Sub

    Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
        ' The base handling runs first. The wheel event is then passed on so the containing form
        ' can react, for example by scrolling.
        MyBase.OnMouseWheel(e)
        RaiseEvent ClassMouseWheel(Me, e)
    End Sub
#End Region

End Class

' Partial user-control code for a questionnaire panel that decides which answer fields are
' editable and whether the form counts as filled in. Radio-group change handlers enable a
' follow-up field only while the parent question has its first choice (index 0). For nested items,
' the child must also have its second choice (index 1). Ausgefuellt runs ValidObjekt over every
' field, and ValidObjekt checks only enabled controls, so the handlers' enabling decides what is
' mandatory. The Sicherungsklasse and VSU setters both call EnableFrage, which recomputes the ED
' door, gate, window and skylight inputs from both values, so either may be set first.
Partial Public Class panelFragebogenED
    Inherits System.Windows.Forms.UserControl

#Region "propertys"

    Public ReadOnly Property AusgefuelltEMA() As Boolean
        Get
            ' Starts True and is ANDed with each condition, so any single failing condition makes
            ' the result False.
            AusgefuelltEMA = True

            '   EMA
            AusgefuelltEMA = AusgefuelltEMA And (Me.optFB_FrageB1.SelectedIndex <> -1)
            ' Choice 0 also needs a non-empty txtFB_FrageB1_1, while any other choice passes on
            ' its own. For example, index 0 with empty text gives False, and index 1 with empty
            ' text gives True.
            AusgefuelltEMA = AusgefuelltEMA And ((Me.optFB_FrageB1.SelectedIndex <> 0) Or (Me.txtFB_FrageB1_1.Text <> ""))
        End Get
    End Property

    ' RadioButton
    Public Function ValidObjekt(ByRef o As DevExpress.XtraEditors.RadioGroup) As Boolean
        ' A disabled control counts as valid without running its check, so a field switched off by
        ' a handler or by EnableFrage never blocks completion.
        ValidObjekt = True
        ' nur prüfen, wenn Pflicheingabe
        If o.Enabled Then ValidObjekt = ValidateOption(o)
    End Function
    ' ComboBox
    Public Function ValidObjekt(ByRef o As DevExpress.XtraEditors.ComboBoxEdit) As Boolean
        ' Same rule as the RadioGroup overload: the combo is checked only while it is enabled.
        ValidObjekt = True
        ' nur prüfen, wenn Pflicheingabe
        If o.Enabled Then ValidObjekt = ValidateCombo(o)
    End Function
    ' DateEdit
    Public Function ValidObjekt(ByRef o As DevExpress.XtraEditors.DateEdit) As Boolean
        ' A date field is checked only while it is enabled, otherwise it counts as valid.
        ValidObjekt = True
        ' nur prüfen, wenn Pflicheingabe
        If o.Enabled Then ValidObjekt = ValidateDate(o)
    End Function
    ' TextEdit
    Public Function ValidObjekt(ByRef o As DevExpress.XtraEditors.TextEdit) As Boolean
        ' A text field is checked only while it is enabled, otherwise it counts as valid.
        ValidObjekt = True
        ' nur prüfen, wenn Pflicheingabe
        If o.Enabled Then ValidObjekt = ValidateText(o)
    End Function
    ' ComboBox exklusiv Leereingabe zulassen
    Public Function ValidObjekt(ByRef o As genComboBox) As Boolean
        ' Chosen by overload resolution when the argument's declared type is genComboBox, and
        ' routes it to ValidateCombo under the same enabled-only rule.
        ValidObjekt = True
        ' nur prüfen, wenn Pflicheingabe
        If o.Enabled Then ValidObjekt = ValidateCombo(o)
    End Function

    Public ReadOnly Property Ausgefuellt() As Boolean
        Get
            ' VB And does not short-circuit, so every ValidObjekt call below runs even after an
            ' earlier one has returned False.
            Ausgefuellt = True

            ' EMA
            Ausgefuellt = Ausgefuellt And ValidObjekt(optFB_FrageB1)
            ' Enabled only while optFB_FrageB1 is at index 0, so it is checked only in that case.
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB1_1)
            Ausgefuellt = Ausgefuellt And ValidObjekt(optFB_FrageB1_2)
            ' Enabled, and so checked, only when optFB_FrageB1 is 0 and optFB_FrageB1_2 is 1.
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB1_2_1)
            Ausgefuellt = Ausgefuellt And ValidObjekt(optFB_FrageB1_3)
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB1_3_1)
            Ausgefuellt = Ausgefuellt And ValidObjekt(optFB_FrageB1_4)
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB1_4_1)

            ' EMZ
            Ausgefuellt = Ausgefuellt And ValidObjekt(optFB_FrageB2)
            ' Follows optFB_FrageB2 the same way the B1 fields follow optFB_FrageB1.
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB2_1)
            Ausgefuellt = Ausgefuellt And ValidObjekt(optFB_FrageB2_2)
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB2_2_1)
            Ausgefuellt = Ausgefuellt And ValidObjekt(optFB_FrageB2_3)
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB2_3_1)

            ' KZ
            Ausgefuellt = Ausgefuellt And ValidObjekt(optFB_FrageB3)
            ' Both KZ sub-questions are enabled only while optFB_FrageB3 is at index 0.
            Ausgefuellt = Ausgefuellt And ValidObjekt(optFB_FrageB3_1)
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB3_1_1)
            Ausgefuellt = Ausgefuellt And ValidObjekt(optFB_FrageB3_2)
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB3_2_1)

            ' Namen und Postadresse der Filialen
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB4)
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB5)
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB6)
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB7)

            ' Gesamtsumme Lager
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB8)

            ' Gesamtsumme Betriebseinrichtungen und Maschienen
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB9)

            'Waren mit weiteren Versicherungen
            Ausgefuellt = Ausgefuellt And ValidObjekt(optFB_FrageB10)
            ' When optFB_FrageB10 is at index 1, this box is disabled and filled with "keine", so
            ' it passes.
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB10_1)

            ' Höhe unmittelbar an die öffentliche Straße bzw. Weg angrenzenden Fassade
            Ausgefuellt = Ausgefuellt And ValidObjekt(optFB_FrageB11)
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB11_1)
            ' No handler here changes the B12 boxes, so they are checked whenever they are
            ' enabled.
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB12_1)
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB12_2)
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB12_3)

            ' Übliche Abwesenheiten
            Ausgefuellt = Ausgefuellt And ValidObjekt(optFB_FrageB13)
            ' Enabled only while optFB_FrageB13 is at index 0, and unlike B10 and B11 it gets no
            ' filler text.
            Ausgefuellt = Ausgefuellt And ValidObjekt(txtFB_FrageB13_1)

        End Get
    End Property

    Property EMA() As Boolean
        Get
            ' Read by the B1 handler to decide whether the EMA-required marker shows.
            Return mbEMA
        End Get
        Set(ByVal Value As Boolean)
            ' The marker is refreshed here because no SelectedIndexChanged event fires when only
            ' the flag changes.
            mbEMA = Value
            ' Errormarker 
            Me.lblEMAerforderlich.Visible = EMA And (Me.optFB_FrageB1.SelectedIndex <> 0)
        End Set
    End Property

    ''' <summary>
    ''' Recalculates field enabling on every assignment because several ED rules depend on a
    ''' threshold of this value.
    ''' </summary>
    Property VSU() As Double
        Get
            Return mnVSU
        End Get
        Set(ByVal Value As Double)
            mnVSU = Value
            ' Reruns the enabling rules with the new value and the current Sicherungsklasse.
            EnableFrage()
        End Set
    End Property

    Private Sub EnableFrage()

        ' Each group is enabled when either of the two tiers used below holds: tier A is class 2,
        ' or class 1 with VSU of at least 1,000,000, and tier B is class 3, or class 2 with VSU of
        ' at least 250,000. For example, class 2 with VSU 100,000 enables this group and the
        ' tier-A rows such as ED1_3, but not the tier-B rows such as ED1_1. Any class other than
        ' 1, 2 or 3, including the default 0, disables everything here.
        Me.grpED_Tueren.Enabled = (Sicherungsklasse = 2) Or (Sicherungsklasse = 3) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))

        ' Tier-B row. With class 3, this row is enabled even though the tier-A rows such as ED1_3
        ' stay disabled.
        Me.txtED1_1_Anz.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.txtED1_1_Lage.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.optED1_1_SK.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))

        Me.txtED1_2_Anz.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.txtED1_2_Lage.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.optED1_2_SK.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))

        ' Tier-A row. With class 1 and VSU 1,000,000 it is enabled, while the tier-B rows stay off
        ' because VSU matters for them only in class 2.
        Me.txtED1_3_Anz.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))
        Me.txtED1_3_Lage.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))
        Me.optED1_3_SK.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))

        Me.txtED1_4_Anz.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.txtED1_4_Lage.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.optED1_4_SK.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))

        Me.txtED1_9_Anz.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))
        Me.txtED1_9_Lage.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))
        Me.optED1_9_SK.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))

        Me.txtED1_10_Anz.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.txtED1_10_Lage.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.optED1_10_SK.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))

        ' Uses the same union of both tiers as the door group, so the group is on whenever any of
        ' its rows can be.
        Me.grpED_Tore.Enabled = (Sicherungsklasse = 2) Or (Sicherungsklasse = 3) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))

        Me.txtED2_1_Anz.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))
        Me.txtED2_1_Lage.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))
        Me.optED2_1_SK.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))

        Me.txtED2_2_Anz.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.txtED2_2_Lage.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.optED2_2_SK.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))

        Me.txtED2_3_Anz.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.txtED2_3_Lage.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.optED2_3_SK.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))

        ' Uses the same union rule as the door and gate groups.
        Me.grpED_Schaufenster.Enabled = (Sicherungsklasse = 2) Or (Sicherungsklasse = 3) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))

        Me.txtED3_1_Anz.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))
        Me.txtED3_1_Lage.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))
        Me.optED3_1_SK.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))

        Me.txtED3_2_Anz.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.txtED3_2_Lage.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.optED3_2_SK.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))

        Me.txtED3_5_Anz.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.txtED3_5_Lage.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.optED3_5_SK.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))

        ' The cellar, roof and other window groups use the same union rule, and only the
        ' other-windows group has rows set here.
        Me.grpED_Kellerfenster.Enabled = (Sicherungsklasse = 2) Or (Sicherungsklasse = 3) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))

        Me.grpED_Dachfenster.Enabled = (Sicherungsklasse = 2) Or (Sicherungsklasse = 3) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))

        Me.grpED_Anderefenster.Enabled = (Sicherungsklasse = 2) Or (Sicherungsklasse = 3) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))

        Me.txtED6_1_Anz.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))
        Me.txtED6_1_Lage.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))
        Me.optED6_1_SK.Enabled = (Sicherungsklasse = 2) Or ((Sicherungsklasse = 1) And (VSU >= 1000000))

        Me.txtED6_2_Anz.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.txtED6_2_Lage.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
        Me.optED6_2_SK.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))

        ' Unlike the other groups, the skylight group uses tier B only, so it stays disabled for
        ' class 1 at any VSU and for class 2 below 250,000.
        Me.grpED_Lichtkuppeln.Enabled = (Sicherungsklasse = 3) Or ((Sicherungsklasse = 2) And (VSU >= 250000))
    End Sub

    ''' <summary>
    ''' Setting either this or VSU recomputes all ED enabling, so the panel's state always reflects
    ''' the latest pair of values.
    ''' </summary>
    Property Sicherungsklasse() As Int16
        Get
            Return miSK
        End Get
        Set(ByVal Value As Int16)
            miSK = Value
            EnableFrage()
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Index -1 (nothing chosen) also shows the marker, because only choice 0 hides it.
    ''' </summary>
    Private Sub optFB_FrageB1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFB_FrageB1.SelectedIndexChanged
        Me.lblEMAerforderlich.Visible = EMA And (optFB_FrageB1.SelectedIndex <> 0)
        ' Choosing anything but 0 disables the follow-ups, which drops them from the Ausgefuellt
        ' check while their contents stay in place.
        Me.txtFB_FrageB1_1.Enabled = (optFB_FrageB1.SelectedIndex = 0)
        Me.optFB_FrageB1_2.Enabled = (optFB_FrageB1.SelectedIndex = 0)
        Me.optFB_FrageB1_3.Enabled = (optFB_FrageB1.SelectedIndex = 0)
        Me.optFB_FrageB1_4.Enabled = (optFB_FrageB1.SelectedIndex = 0)
    End Sub

    Private Sub optFB_FrageB2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFB_FrageB2.SelectedIndexChanged
        ' Same parent-controls-children pattern as B1, without an error marker.
        Me.txtFB_FrageB2_1.Enabled = (optFB_FrageB2.SelectedIndex = 0)
        Me.optFB_FrageB2_2.Enabled = (optFB_FrageB2.SelectedIndex = 0)
        Me.optFB_FrageB2_3.Enabled = (optFB_FrageB2.SelectedIndex = 0)
    End Sub

    Private Sub optFB_FrageB3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFB_FrageB3.SelectedIndexChanged
        ' Only the two sub-options are switched here. Their text boxes are handled by the handlers
        ' that also listen to optFB_FrageB3.
        Me.optFB_FrageB3_1.Enabled = (optFB_FrageB3.SelectedIndex = 0)
        Me.optFB_FrageB3_2.Enabled = (optFB_FrageB3.SelectedIndex = 0)
    End Sub

    Private Sub optFB_FrageB10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFB_FrageB10.SelectedIndexChanged
        ' Switching back to index 0 re-enables the box but leaves "keine" in it if choice 1 had
        ' filled it.
        Me.txtFB_FrageB10_1.Enabled = (optFB_FrageB10.SelectedIndex = 0)
        If optFB_FrageB10.SelectedIndex = 1 Then Me.txtFB_FrageB10_1.Text = "keine"
    End Sub

    Private Sub optFB_FrageB11_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFB_FrageB11.SelectedIndexChanged
        ' Same enable-and-fill behaviour as B10, applied to the B11 box.
        Me.txtFB_FrageB11_1.Enabled = (optFB_FrageB11.SelectedIndex = 0)
        If optFB_FrageB11.SelectedIndex = 1 Then Me.txtFB_FrageB11_1.Text = "keine"
    End Sub

    Private Sub optFB_FrageB13_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFB_FrageB13.SelectedIndexChanged
        ' Only enabling changes here. Choice 1 leaves any earlier text untouched.
        Me.txtFB_FrageB13_1.Enabled = (optFB_FrageB13.SelectedIndex = 0)
    End Sub

    ''' <summary>
    ''' Also listens to the parent, so the detail box switches off as soon as optFB_FrageB1 leaves
    ''' index 0, even if the child still shows 1.
    ''' </summary>
    Private Sub optFB_FrageB1_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFB_FrageB1.SelectedIndexChanged, optFB_FrageB1_2.SelectedIndexChanged
        Me.txtFB_FrageB1_2_1.Enabled = (optFB_FrageB1_2.SelectedIndex = 1) And (optFB_FrageB1.SelectedIndex = 0)
    End Sub

    ''' <summary>
    ''' Same two-event rule as B1_2: the parent must be 0 and the child must be 1.
    ''' </summary>
    Private Sub optFB_FrageB1_3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFB_FrageB1.SelectedIndexChanged, optFB_FrageB1_3.SelectedIndexChanged
        Me.txtFB_FrageB1_3_1.Enabled = (optFB_FrageB1_3.SelectedIndex = 1) And (optFB_FrageB1.SelectedIndex = 0)
    End Sub

    ''' <summary>
    ''' Same two-event rule as B1_2, applied to the B1_4 detail box.
    ''' </summary>
    Private Sub optFB_FrageB1_4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFB_FrageB1.SelectedIndexChanged, optFB_FrageB1_4.SelectedIndexChanged
        Me.txtFB_FrageB1_4_1.Enabled = (optFB_FrageB1_4.SelectedIndex = 1) And (optFB_FrageB1.SelectedIndex = 0)
    End Sub

    ''' <summary>
    ''' The detail box follows both optFB_FrageB2 and its own option, needing 0 and 1 respectively.
    ''' </summary>
    Private Sub optFB_FrageB2_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFB_FrageB2_2.SelectedIndexChanged, optFB_FrageB2.SelectedIndexChanged
        Me.txtFB_FrageB2_2_1.Enabled = (optFB_FrageB2_2.SelectedIndex = 1) And (optFB_FrageB2.SelectedIndex = 0)
    End Sub

    Private Sub optFB_FrageB2_3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFB_FrageB2_3.SelectedIndexChanged, optFB_FrageB2.SelectedIndexChanged
        ' Same rule as B2_2, applied to the B2_3 detail box.
        Me.txtFB_FrageB2_3_1.Enabled = (optFB_FrageB2_3.SelectedIndex = 1) And (optFB_FrageB2.SelectedIndex = 0)
    End Sub

    Private Sub optFB_FrageB3_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFB_FrageB3_1.SelectedIndexChanged, optFB_FrageB3.SelectedIndexChanged
        ' The detail box follows both optFB_FrageB3 and its own option.
        Me.txtFB_FrageB3_1_1.Enabled = (optFB_FrageB3_1.SelectedIndex = 1) And (optFB_FrageB3.SelectedIndex = 0)
    End Sub

    Private Sub optFB_FrageB3_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFB_FrageB3_2.SelectedIndexChanged, optFB_FrageB3.SelectedIndexChanged
        ' Same rule as B3_1, applied to the B3_2 detail box.
        Me.txtFB_FrageB3_2_1.Enabled = (optFB_FrageB3_2.SelectedIndex = 1) And (optFB_FrageB3.SelectedIndex = 0)
    End Sub

    ''' <summary>
    ''' Wired to txtFB_FrageB1_1, which must therefore be a ComboBoxEdit for the cast below to work.
    ''' </summary>
    Private Sub cmbBetriebEtage_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFB_FrageB1_1.Validating
        Dim cmbCurrent As DevExpress.XtraEditors.ComboBoxEdit = sender
        ' SelectedIndex -1 with non-empty text means typed text that matches no list entry. Empty
        ' text passes, so leaving the field blank is left to the Ausgefuellt checks.
        If (cmbCurrent.SelectedIndex = -1) And (cmbCurrent.Text <> "") Then
            ' kein Eintrag in der Liste
            cmbCurrent.ErrorText = "nur Listeneinträge sind gültig"
            ' Cancelling validation keeps focus in the combo until the text matches a list entry
            ' or is cleared.
            e.Cancel = True
        End If
    End Sub


End Class

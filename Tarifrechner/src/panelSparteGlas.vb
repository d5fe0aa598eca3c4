' Collects tariff inputs from check boxes, numeric edits and a deductible combo box, and writes
' them into the Tarifierung object, a clsGewerbeGL. A change to any input reaches
' eingaben_EditValueChanged, which calls DoCalc. DoCalc copies the control values into Tarifierung
' with SetValues, runs GetCalc, and raises Calculated so listeners can read the new figures. The
' public properties read and write Tarifierung directly, and their setters then either recalculate
' or only raise Calculated. While IsLoading is set, input changes are not calculated; clearing the
' flag runs one DoCalc, so Tarifierung must be assigned before any property or input is touched.
Partial Public Class panelSparteGlas
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents GenLabelEUR27 As genLabelEUR
    Friend WithEvents GenLabelEUR26 As genLabelEUR
    Friend WithEvents GenLabelEUR25 As genLabelEUR
    Friend WithEvents GenLabelEUR24 As genLabelEUR
    Friend WithEvents GenLabelEUR23 As genLabelEUR
    Friend WithEvents GenLabelEUR22 As genLabelEUR
    Friend WithEvents GenLabelEUR21 As genLabelEUR
    Friend WithEvents GenLabelEUR20 As genLabelEUR
    Friend WithEvents GenLabelEUR19 As genLabelEUR
    Friend WithEvents GenLabelEUR18 As genLabelEUR
    Friend WithEvents GenLabelEUR17 As genLabelEUR
    Friend WithEvents GenLabelEUR16 As genLabelEUR
    Friend WithEvents GenLabelEUR15 As genLabelEUR
    Friend WithEvents GenLabelEUR14 As genLabelEUR
    Friend WithEvents GenLabelEUR13 As genLabelEUR
    Friend WithEvents GenLabelEUR12 As genLabelEUR
    Friend WithEvents GenLabelEUR11 As genLabelEUR
    Friend WithEvents GenLabelEUR30 As genLabelEUR
    Friend WithEvents GenLabelEUR29 As genLabelEUR
    Friend WithEvents GenLabelEUR34 As genLabelEUR
    Friend WithEvents GenLabelEUR33 As genLabelEUR
    Friend WithEvents GenLabelEUR32 As genLabelEUR
    Friend WithEvents GenLabelEUR31 As genLabelEUR
    Friend WithEvents GenLabelEUR35 As genLabelEUR
    Friend WithEvents GenLabelEUR44 As genLabelEUR
    Friend WithEvents GenLabelEUR43 As genLabelEUR
    Friend WithEvents GenLabelEUR42 As genLabelEUR
    Friend WithEvents GenLabelEUR41 As genLabelEUR
    Friend WithEvents GenLabelEUR40 As genLabelEUR
    Friend WithEvents GenLabelEUR39 As genLabelEUR
    Friend WithEvents GenLabelEUR38 As genLabelEUR
    Friend WithEvents GenLabelEUR37 As genLabelEUR
    Friend WithEvents GenLabelEUR36 As genLabelEUR
    Friend WithEvents lblRisikozuschlag As genLabel
    Friend WithEvents perRisikozuschlag As genNumericEdit
    Friend WithEvents GenLabel2 As genLabel
    Friend WithEvents GenLabel1 As genLabel
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Every property getter and setter dereferences this object without a null check, so the owner
    ''' must assign it before the control is shown or configured.
    ''' </summary>
    Public Tarifierung As clsGewerbeGL

    ''' <summary>
    ''' Raised after each full or partial recalculation, and also by setters that only store a value
    ''' without recalculating.
    ''' </summary>
    Public Event Calculated As CalculatedEventHandler
    Public Event StatusBarMsg As StatusBarMsgEventHandler

    ''' <summary>
    ''' The setter runs GetCalc on the values already in Tarifierung and does not call SetValues, so
    ''' control edits not yet copied over are not included.
    ''' </summary>
    Public Property SparteAusgewaehlt() As Boolean
        Get
            Return Tarifierung.ProduktAktiv
        End Get
        Set(ByVal Value As Boolean)
            Tarifierung.ProduktAktiv = Value
            GetCalc()
            RaiseEvent Calculated()
        End Set
    End Property

    Public Property Dauernachlass() As Boolean
        Get
            Return Tarifierung.Dauernachlass
        End Get
        Set(ByVal Value As Boolean)
            Tarifierung.Dauernachlass = Value
            GetCalc()
            RaiseEvent Calculated()
        End Set
    End Property


    ''' <summary>
    ''' Unlike the flag setters, this one does not call GetCalc; it only stores the value and raises
    ''' Calculated.
    ''' </summary>
    Public Property Zahlweise() As clsPraemien.enumZahlweise
        Get
            Return Tarifierung.Zahlweise
        End Get
        Set(ByVal Value As clsPraemien.enumZahlweise)
            Tarifierung.Zahlweise = Value
            RaiseEvent Calculated()
        End Set
    End Property

    Public Property Ratenzuschlag() As Boolean
        Get
            Return Tarifierung.Ratenzuschlag
        End Get
        Set(ByVal value As Boolean)
            Tarifierung.Ratenzuschlag = value
            RaiseEvent Calculated()
        End Set
    End Property

    ''' <summary>
    ''' A Nothing value is ignored and leaves the previous Betriebsart in place without
    ''' recalculating; otherwise DisableCalulation runs before a full DoCalc.
    ''' </summary>
    Public Property Betriebsart() As String
        Get
            Return Tarifierung.Betriebsart
        End Get
        Set(ByVal Value As String)
            If IsNothing(Value) = False Then
                Tarifierung.Betriebsart = Value
                DisableCalulation()
                DoCalc()
            End If
        End Set
    End Property

    Public Property Existenzgründer() As Boolean
        Get
            Return Tarifierung.Existenzgruendernachlass
        End Get
        Set(ByVal Value As Boolean)
            Tarifierung.Existenzgruendernachlass = Value
            GetCalc()
            RaiseEvent Calculated()
        End Set
    End Property

    Public Property Bündel() As Boolean
        Get
            Return Tarifierung.Buendelnachlass
        End Get
        Set(ByVal Value As Boolean)
            Tarifierung.Buendelnachlass = Value
            GetCalc()
            RaiseEvent Calculated()
        End Set
    End Property


    ''' <summary>
    ''' The value is the combined factor written by SetValues, not the raw discount field. For
    ''' example, a 20% discount with a 25% surcharge gives 0.8 × 1.25 = 1, so the factor is 0 and
    ''' this returns False.
    ''' </summary>
    Public ReadOnly Property HatSondernachlass() As Boolean
        Get
            Return (Tarifierung.Tarifnachlass <> 0)
        End Get
    End Property


    ''' <summary>
    ''' The setter acts only when the value actually changes. A switch from True to False triggers
    ''' one DoCalc, which picks up every control change made while loading.
    ''' </summary>
    Public Property IsLoading() As Boolean
        Get
            Return mbIsLoading
        End Get
        Set(ByVal Value As Boolean)
            If mbIsLoading <> Value Then
                mbIsLoading = Value
                If Value = False Then
                    DoCalc()
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Check boxes, the combo box and the discount field recalculate as soon as they change, but
    ''' the amount and area fields trigger only on Validated. A typed value therefore counts only
    ''' after focus leaves the field.
    ''' </summary>
    Private Sub eingaben_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGlasSB.SelectedIndexChanged, chkGlasIV.CheckedChanged, chkGlasIII.CheckedChanged, chkGlasII.CheckedChanged, perSondernachlass.EditValueChanged, chkGlasI.CheckedChanged, chkEinschluss9.CheckedChanged, chkEinschluss8.CheckedChanged, chkEinschluss7.CheckedChanged, chkEinschluss6.CheckedChanged, chkEinschluss5.CheckedChanged, chkEinschluss4.CheckedChanged, chkEinschluss3.CheckedChanged, chkEinschluss2.CheckedChanged, chkEinschluss1.CheckedChanged, chkGlasWerbeanlagen.CheckedChanged, chkGlasSonnenkollektoren.CheckedChanged, chkGlasSonderkosten.CheckedChanged, intFlaecheIV.Validated, intFlaecheII.Validated, intFlaecheI.Validated, curVSUIII.Validated, curGlasSonderkostenErhoehung.Validated, curErhoehungWerbeanlagen.Validated, curEinschlussWerbeanlagen.Validated, curErhoehungSonnenkollektoren.Validated, curEinschlussSonnenkollektoren.Validated, curErhoehung9.Validated, curErhoehung8.Validated, curErhoehung7.Validated, curErhoehung6.Validated, curErhoehung5.Validated, curErhoehung4.Validated, curErhoehung3.Validated, curErhoehung2.Validated, curErhoehung1.Validated, perRisikozuschlag.Validated
        If IsLoading = False Then
            DoCalc()
        End If
    End Sub

    ''' <summary>
    ''' SetValues must run before GetCalc, or the calculation would use stale inputs from
    ''' Tarifierung.
    ''' </summary>
    Public Sub DoCalc()
        SetValues()
        GetCalc()
        RaiseEvent Calculated()
    End Sub

    ''' <summary>
    ''' Setting IsLoading first keeps each reset below from starting its own calculation through the
    ''' change handler. Clearing it at the end runs a single DoCalc on the cleared inputs.
    ''' </summary>
    Public Sub KalkulationZuruecksetzen()
        IsLoading = True

        Me.chkGlasI.Checked = False
        Me.chkGlasII.Checked = False
        Me.chkGlasIII.Checked = False
        Me.chkGlasIV.Checked = False
        Me.intFlaecheI.DecimalValue = 0
        Me.intFlaecheII.DecimalValue = 0
        Me.curVSUIII.DecimalValue = 0
        Me.intFlaecheIV.DecimalValue = 0

        Me.chkEinschluss1.Checked = False
        Me.curErhoehung1.DecimalValue = 0
        Me.chkEinschluss2.Checked = False
        Me.curErhoehung2.DecimalValue = 0
        Me.chkEinschluss3.Checked = False
        Me.curErhoehung3.DecimalValue = 0
        Me.chkEinschluss4.Checked = False
        Me.curErhoehung4.DecimalValue = 0
        Me.chkEinschluss5.Checked = False
        Me.curErhoehung5.DecimalValue = 0
        Me.chkEinschluss6.Checked = False
        Me.curErhoehung6.DecimalValue = 0
        Me.chkEinschluss7.Checked = False
        Me.curErhoehung7.DecimalValue = 0
        Me.chkEinschluss8.Checked = False
        Me.curErhoehung8.DecimalValue = 0
        Me.chkEinschluss9.Checked = False
        Me.curErhoehung9.DecimalValue = 0

        Me.chkGlasSonnenkollektoren.Checked = False
        Me.curErhoehungSonnenkollektoren.DecimalValue = 0

        Me.chkGlasWerbeanlagen.Checked = False
        Me.curErhoehungWerbeanlagen.DecimalValue = 0

        Me.chkGlasSonderkosten.Checked = False
        Me.curGlasSonderkostenErhoehung.DecimalValue = 0

        ' Index 0 is the first deductible entry. SetValues passes this index straight to
        ' Selbstbehalt.
        Me.cmbGlasSB.SelectedIndex = 0

        Me.perSondernachlass.DecimalValue = 0
        Me.perRisikozuschlag.DecimalValue = 0

        IsLoading = False
    End Sub


    ''' <summary>
    ''' Copies the full control state into Tarifierung on every call, so the result does not depend
    ''' on which control changed.
    ''' </summary>
    Private Sub SetValues()
        Dim decNachlass As Decimal, decZuschlag As Decimal, decAuslastung As Decimal
        With Tarifierung
            ' Reset to 1 on every pass, so any other factor previously stored in Tarifierung is
            ' overwritten before GetCalc.
            .VertragsmindestbeitragFaktor = 1
            .Glas1 = Me.chkGlasI.Checked
            .Glas2 = Me.chkGlasII.Checked
            .Glas3 = Me.chkGlasIII.Checked
            .Glas4 = Me.chkGlasIV.Checked
            .VSU1 = intFlaecheI.DecimalValue
            .VSU2 = intFlaecheII.DecimalValue
            .VSU3 = curVSUIII.DecimalValue
            .VSU4 = intFlaecheIV.DecimalValue
            .Einschluss1 = chkEinschluss1.Checked
            .VSUEinschluss1 = Me.curErhoehung1.DecimalValue
            .Einschluss2 = chkEinschluss2.Checked
            .VSUEinschluss2 = Me.curErhoehung2.DecimalValue
            .Einschluss3 = chkEinschluss3.Checked
            .VSUEinschluss3 = Me.curErhoehung3.DecimalValue
            .Einschluss4 = chkEinschluss4.Checked
            .VSUEinschluss4 = Me.curErhoehung4.DecimalValue
            .Einschluss5 = chkEinschluss5.Checked
            .VSUEinschluss5 = Me.curErhoehung5.DecimalValue
            .Einschluss6 = chkEinschluss6.Checked
            .VSUEinschluss6 = Me.curErhoehung6.DecimalValue
            .Einschluss7 = chkEinschluss7.Checked
            .VSUEinschluss7 = Me.curErhoehung7.DecimalValue
            .Einschluss8 = chkEinschluss8.Checked
            .VSUEinschluss8 = Me.curErhoehung8.DecimalValue
            .Einschluss9 = chkEinschluss9.Checked
            .VSUEinschluss9 = Me.curErhoehung9.DecimalValue

            .EinschlussSK = chkGlasSonnenkollektoren.Checked
            .VSUEinschlussSK = curErhoehungSonnenkollektoren.DecimalValue

            .EinschlussWA = chkGlasWerbeanlagen.Checked
            .VSUEinschlussWA = curErhoehungWerbeanlagen.DecimalValue

            .EinschlussSOKO = chkGlasSonderkosten.Checked
            .VSUEinschlussSOKO = curGlasSonderkostenErhoehung.DecimalValue

            ' The stored value is the combo box position, not its text. If nothing is selected,
            ' SelectedIndex is -1 and that value is passed on.
            .Selbstbehalt = CShort(cmbGlasSB.SelectedIndex)

            ' Both percentage fields are entered as whole percentages and divided by 100 here.
            decNachlass = perSondernachlass.DecimalValue / 100
            decZuschlag = perRisikozuschlag.DecimalValue / 100
            ' The discount and surcharge are combined multiplicatively into one factor. With 10%
            ' discount and 20% surcharge: 1 - (0.9 × 1.2) = -0.08, a net surcharge stored as a
            ' negative discount. With 10% and 10%: 1 - 0.99 = 0.01. With both fields at 0 the
            ' factor is 0.
            decAuslastung = 1 - ((1 - decNachlass) * (1 + decZuschlag))
            .Tarifnachlass = decAuslastung

        End With
    End Sub

End Class

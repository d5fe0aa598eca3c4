' Positions the annual amount rows of panelSparteGewerbe, reacts to the risk checkboxes and sum
' edits, and applies a contract-wide minimum to the calculated amounts. Each checkbox handler
' either recalculates through a Calc_ method or, while IsLoading is set, copies checkbox and sum
' values straight into the matching Tarifierung object. In both cases it then raises an event for
' listeners. CalcVertragsmindestbeitrag counts the active risks and compares a minimum with the
' summed NettojahresBeitragVorVertragsmindestbeitrag of all Tarifierung objects. It then pushes
' one scale factor back into each of them, and any change of GlasBeitrag reruns it.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Partial Public Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Controls for the extra checkbox, the EUR unit labels and the two rows of annual amounts
    ''' (curJNB_* and curJBB_*) that SetPositionJahresbeiträge moves together.
    ''' </summary>
    Friend WithEvents chkVSeKlauselTerror As genCheckEdit
    Friend WithEvents GenLabelEUR16 As genLabelEUR
    Friend WithEvents GenLabelEUR17 As genLabelEUR
    Friend WithEvents GenLabelEUR18 As genLabelEUR
    Friend WithEvents GenLabelEUR19 As genLabelEUR
    Friend WithEvents GenLabelEUR25 As genLabelEUR
    Friend WithEvents GenLabelEUR26 As genLabelEUR
    Friend WithEvents GenLabelEUR36 As genLabelEUR
    Friend WithEvents GenLabelEUR37 As genLabelEUR
    Friend WithEvents curJBB_FE As genNumericEdit
    Friend WithEvents curJBB_LW As genNumericEdit
    Friend WithEvents GenLabel10 As genLabel
    Friend WithEvents curJBB_ED As genNumericEdit
    Friend WithEvents curJNB_FE As genNumericEdit
    Friend WithEvents curJNB_LW As genNumericEdit
    Friend WithEvents GenLabel11 As genLabel
    Friend WithEvents curJNB_ED As genNumericEdit

    ''' <summary>
    ''' These objects' net amounts are added into the sum in CalcVertragsmindestbeitrag, and each
    ''' receives the same VertragsmindestbeitragFaktor as the others. TarifierungFEBU uses
    ''' clsGewerbeFEBU; the other two use clsGewerbeBU.
    ''' </summary>
    Public TarifierungFEBU As New clsGewerbeFEBU
    Public TarifierungEDBU As New clsGewerbeBU
    Public TarifierungLWBU As New clsGewerbeBU

    Private Sub SetPositionJahresbeiträge()
        ' Rows are 33 pixels apart. The first amount row starts one row below perCalc_DN_F and
        ' moves down one more row for each optional row shown above it. Example: perCalc_DN_F.Top
        ' = 100 gives 133, or 199 when both conditions below hold.
        Dim iTopPosJahresbeiträge As Int16 = Me.perCalc_DN_F.Top + 33

        If chkVSeKlauselTerror.Enabled And chkVSeKlauselTerror.Checked And chkCalc_F.Checked And SparteAusgewaehlt Then
            iTopPosJahresbeiträge = iTopPosJahresbeiträge + 33
        End If

        ' This second shift repeats every condition of the first and adds chkGG_BU_F together with
        ' KleinBU or MittlereBU, so it can only apply on top of the first shift.
        If chkVSeKlauselTerror.Enabled And chkVSeKlauselTerror.Checked And chkCalc_F.Checked And SparteAusgewaehlt And chkGG_BU_F.Checked And (KleinBU Or MittlereBU) Then
            iTopPosJahresbeiträge = iTopPosJahresbeiträge + 33
        End If

        ' Labels sit 5 pixels below the edits of the same row so their text lines up, and the
        ' second row is always 33 pixels below the first.
        Me.GenLabel11.Top = iTopPosJahresbeiträge + 5
        Me.GenLabel10.Top = iTopPosJahresbeiträge + 33 + 5

        Me.curJNB_FE.Top = iTopPosJahresbeiträge
        Me.curJBB_FE.Top = iTopPosJahresbeiträge + 33
        Me.curJNB_ED.Top = iTopPosJahresbeiträge
        Me.curJBB_ED.Top = iTopPosJahresbeiträge + 33
        Me.curJNB_LW.Top = iTopPosJahresbeiträge
        Me.curJBB_LW.Top = iTopPosJahresbeiträge + 33
        Me.curJNB_ST.Top = iTopPosJahresbeiträge
        Me.curJBB_ST.Top = iTopPosJahresbeiträge + 33

        Me.GenLabelEUR37.Top = iTopPosJahresbeiträge + 5
        Me.GenLabelEUR36.Top = iTopPosJahresbeiträge + 33 + 5
        Me.GenLabelEUR26.Top = iTopPosJahresbeiträge + 5
        Me.GenLabelEUR25.Top = iTopPosJahresbeiträge + 33 + 5
        Me.GenLabelEUR19.Top = iTopPosJahresbeiträge + 5
        Me.GenLabelEUR18.Top = iTopPosJahresbeiträge + 33 + 5
        Me.GenLabelEUR17.Top = iTopPosJahresbeiträge + 5
        Me.GenLabelEUR16.Top = iTopPosJahresbeiträge + 33 + 5

        ' The group box ends 40 pixels below the second amount row, so it grows and shrinks with
        ' the shifts above.
        Me.grpCalc_12_Nachlässe.Height = Me.curJBB_FE.Top + 40

    End Sub

    ''' <summary>
    ''' Recalculates, then tells listeners that both the sum and the risks changed. The same edit
    ''' event is also routed to chkCalc_F_CheckedChanged.
    ''' </summary>
    Private Sub curCalc_GG_VSU_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curCalc_GG_VSU.EditValueChanged
        DoCalc()
        RaiseEvent VSUChanged(sender, e)
        RaiseEvent RisikenChanged(sender, e)
    End Sub

    Private Sub chkCalc_F_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_F.CheckedChanged, curCalc_GG_VSU.EditValueChanged
        ' Loading path: no calculation runs. The four sum edits are copied as DecimalValue into
        ' TarifierungFE, and ProduktAktiv needs both SparteAusgewaehlt and the checkbox. The
        ' selection event is raised either way.
        If Not IsLoading Then
            Calc_FE()
        Else
            Me.TarifierungFE.ProduktAktiv = Me.SparteAusgewaehlt And Me.chkCalc_F.Checked
            Me.TarifierungFE.VSU_Betriebseinrichtung = Me.curCalc_GG_VSU1.DecimalValue
            Me.TarifierungFE.VSU_Vorraete = Me.curCalc_GG_VSU2.DecimalValue
            Me.TarifierungFE.VSU_Vorsorge = Me.curCalc_GG_VSU3.DecimalValue
            Me.TarifierungFE.VSU_InEinerPosition = Me.curCalc_GG_VSU4.DecimalValue
        End If
        RaiseEvent RisikoFESelectedChanged(sender, e)
    End Sub

    Private Sub chkCalc_ED_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_ED.CheckedChanged
        If Not IsLoading Then
            Calc_ED()
        Else
            Me.TarifierungED.ProduktAktiv = Me.SparteAusgewaehlt And Me.chkCalc_ED.Checked
        End If
        RaiseEvent RisikoEDSelectedChanged(sender, e)
    End Sub

    Private Sub chkCalc_LW_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_LW.CheckedChanged
        If Not IsLoading Then
            Calc_LW()
        Else
            Me.TarifierungLW.ProduktAktiv = Me.SparteAusgewaehlt And Me.chkCalc_LW.Checked
        End If
        RaiseEvent RisikoLWSelectedChanged(sender, e)
    End Sub

    Private Sub chkCalc_ST_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_ST.CheckedChanged
        If Not IsLoading Then
            Calc_ST()
        Else
            Me.TarifierungST.ProduktAktiv = Me.SparteAusgewaehlt And Me.chkCalc_ST.Checked
        End If
        RaiseEvent RisikoSTSelectedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' The Elementar checkbox recalculates through Calc_ST. While loading, it sets
    ''' TarifierungST.Elementar as well as the ProduktAktiv flag.
    ''' </summary>
    Private Sub chkCalc_Elementar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCalc_Opt3_Elementar.CheckedChanged
        If Not IsLoading Then
            Calc_ST()
        Else
            Me.TarifierungST.ProduktAktiv = Me.SparteAusgewaehlt And Me.chkCalc_ST.Checked
            Me.TarifierungST.Elementar = Me.chkCalc_Opt3_Elementar.Checked
        End If
        RaiseEvent RisikoElementarSelectedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Hooked to Validated rather than a value-change event, so SonstigeVSUChanged fires only after
    ''' one of the two edits has been validated.
    ''' </summary>
    Private Sub curCalc_VSU_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curCalc345_VSU.Validated, curCalc346_VSU.Validated
        RaiseEvent SonstigeVSUChanged(sender, e)
    End Sub

    Private Sub optVSeKlausel2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkVSeKlausel2.CheckedChanged
        RaiseEvent WertzuschlagsklauselChanged(sender, e)
    End Sub


    Public Property RisikoGlas As Boolean

    ''' <summary>
    ''' Recomputed on every read. It adds one for RisikoGlas, one for each Tarifierung object with
    ''' ProduktAktiv, and one more when GlasBeitrag is positive, so the two glass conditions each
    ''' add separately. It starts at 0 and only increases.
    ''' </summary>
    Public ReadOnly Property AnzahlRisiken As Int16
        Get
            AnzahlRisiken = 0

            If Me.RisikoGlas Then AnzahlRisiken = AnzahlRisiken + 1
            If Me.TarifierungFE.ProduktAktiv Then AnzahlRisiken = AnzahlRisiken + 1
            If Me.TarifierungED.ProduktAktiv Then AnzahlRisiken = AnzahlRisiken + 1
            If Me.TarifierungLW.ProduktAktiv Then AnzahlRisiken = AnzahlRisiken + 1
            If Me.TarifierungST.ProduktAktiv Then AnzahlRisiken = AnzahlRisiken + 1

            If GlasBeitrag > 0 Then AnzahlRisiken = AnzahlRisiken + 1

        End Get
    End Property

    Private m_yGlasBeitrag As Decimal
    Public Property GlasBeitrag As Decimal
        Get
            GlasBeitrag = m_yGlasBeitrag
        End Get
        Set(ByVal Value As Decimal)
            ' Only a real change recalculates. GlasBeitrag feeds both AnzahlRisiken and the amount
            ' sum, so the factor has to be refreshed after each change.
            If m_yGlasBeitrag <> Value Then
                m_yGlasBeitrag = Value
                CalcVertragsmindestbeitrag()
            End If
        End Set
    End Property

    Public Sub CalcVertragsmindestbeitrag()

        Dim yVMB_Tmp As Decimal
        Dim bVertragsmindestbeitragFaktorChanged As Boolean

        'Anzahl Risiken
        If Me.AnzahlRisiken = 0 Then
            yVMB_Tmp = 0
        ElseIf Me.AnzahlRisiken > 1 And Not Me.Dauernachlass Then
            yVMB_Tmp = 75
        ElseIf Me.AnzahlRisiken = 1 And Not Me.Dauernachlass Then
            yVMB_Tmp = 60
        ElseIf Me.AnzahlRisiken > 1 And Me.Dauernachlass Then
            yVMB_Tmp = 67.5D
        ElseIf Me.AnzahlRisiken = 1 And Me.Dauernachlass Then
            yVMB_Tmp = 54
        ElseIf Me.Dauernachlass Then
            yVMB_Tmp = 67.5D
        Else
            yVMB_Tmp = 75
        End If


        ' Sum of all net amounts before the minimum is applied, including the BU objects,
        ' TarifierungElementarBU and GlasBeitrag.
        Dim yBeitrag_Tmp As Decimal = Me.TarifierungFE.NettojahresBeitragVorVertragsmindestbeitrag + Me.TarifierungFEBU.NettojahresBeitragVorVertragsmindestbeitrag + _
                                                Me.TarifierungED.NettojahresBeitragVorVertragsmindestbeitrag + Me.TarifierungEDBU.NettojahresBeitragVorVertragsmindestbeitrag + _
                                                Me.TarifierungLW.NettojahresBeitragVorVertragsmindestbeitrag + Me.TarifierungLWBU.NettojahresBeitragVorVertragsmindestbeitrag + _
                                                Me.TarifierungST.NettojahresBeitragVorVertragsmindestbeitrag + Me.TarifierungSTBU.NettojahresBeitragVorVertragsmindestbeitrag + _
                                                Me.TarifierungElementarBU.NettojahresBeitragVorVertragsmindestbeitrag + _
                                                Me.GlasBeitrag

        Dim yGewichtetVertragsmindestbeitrag_Tmp As Decimal = 1D

        ' The factor stays 1 unless the sum is positive and below the minimum, which also avoids
        ' dividing by zero. Example: two risks without Dauernachlass and a sum of 50 give 75 / 50
        ' = 1.5, while a sum of 100 keeps 1. The factor is then written into every Tarifierung
        ' object.
        If yBeitrag_Tmp > 0 And yVMB_Tmp > yBeitrag_Tmp Then
            yGewichtetVertragsmindestbeitrag_Tmp = yVMB_Tmp / yBeitrag_Tmp
        End If

        'Aufteilung auf Teilsparten
        Me.TarifierungFE.VertragsmindestbeitragFaktor = yGewichtetVertragsmindestbeitrag_Tmp
        Me.TarifierungFEBU.VertragsmindestbeitragFaktor = yGewichtetVertragsmindestbeitrag_Tmp
        Me.TarifierungED.VertragsmindestbeitragFaktor = yGewichtetVertragsmindestbeitrag_Tmp
        Me.TarifierungEDBU.VertragsmindestbeitragFaktor = yGewichtetVertragsmindestbeitrag_Tmp
        Me.TarifierungLW.VertragsmindestbeitragFaktor = yGewichtetVertragsmindestbeitrag_Tmp
        Me.TarifierungLWBU.VertragsmindestbeitragFaktor = yGewichtetVertragsmindestbeitrag_Tmp
        Me.TarifierungST.VertragsmindestbeitragFaktor = yGewichtetVertragsmindestbeitrag_Tmp
        Me.TarifierungSTBU.VertragsmindestbeitragFaktor = yGewichtetVertragsmindestbeitrag_Tmp
        Me.TarifierungElementarBU.VertragsmindestbeitragFaktor = yGewichtetVertragsmindestbeitrag_Tmp

        ' The change flag must be read before the property is overwritten. Otherwise it would
        ' always be False, and a rising factor would never raise CalculatedVertragsmindestbeitrag.
        bVertragsmindestbeitragFaktorChanged = (Me.VertragsmindestbeitragFaktor <> yGewichtetVertragsmindestbeitrag_Tmp)
        Me.VertragsmindestbeitragFaktor = yGewichtetVertragsmindestbeitrag_Tmp

        ' With no active risks, the flag is cleared and the factor reset to 1 without an event.
        ' The event is raised when a factor above 1 is new, or when the factor falls to 1 or below
        ' after having been applied. An unchanged factor above 1 raises nothing.
        If Me.AnzahlRisiken = 0 Then
            Me.VertragsmindestbeitragAngewendet = False
            Me.VertragsmindestbeitragFaktor = 1D
        ElseIf Me.VertragsmindestbeitragFaktor > 1D And bVertragsmindestbeitragFaktorChanged Then
            Me.VertragsmindestbeitragAngewendet = True
            RaiseEvent CalculatedVertragsmindestbeitrag()
        ElseIf Me.VertragsmindestbeitragFaktor <= 1D Then
            If Me.VertragsmindestbeitragAngewendet Then
                Me.VertragsmindestbeitragAngewendet = False
                RaiseEvent CalculatedVertragsmindestbeitrag()
            End If
        End If


    End Sub


    ''' <summary>
    ''' Hold the last result of CalcVertragsmindestbeitrag; the stored factor is what the next run
    ''' compares against.
    ''' </summary>
    Public Property VertragsmindestbeitragFaktor As Decimal
    Public Property VertragsmindestbeitragAngewendet As Boolean

End Class

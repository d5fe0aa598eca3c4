' Arranges the liability panel's layout vertically. SetPosition lines up the controls of risk rows
' 3 and 4 with the tops of row 1. It puts row 5 either on row 1's line or 33 pixels lower,
' depending on the two visibility flags, then stacks the branch checkbox and count field beneath
' row 5. Moving the count field sets off a chain of LocationChanged and SizeChanged handlers: the
' first group grows to fit it, each later group is placed below the one before with a fixed gap,
' and the panel's own height ends at the last group. SetPosition reads only the two flags, so they
' must hold their current values before it is called.
Partial Public Class panelSparteHaftpflicht
    Inherits System.Windows.Forms.UserControl

    Public Delegate Sub CalculatedEventHandler()
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Delegate Sub FilialenClickedEventHandler(ByVal bHatFilialen As Boolean)
    Public Delegate Sub RentadorGewerbeMoeglichEventHandler(ByVal bMoeglich As Boolean)
    Public Delegate Sub RisikenChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Delegate Sub StatusBarMsgEventHandler(ByVal sMsg As String)

    ''' <summary>
    ''' Only when this and bVSUSonstvisible are both True does SetPosition give row 5 its own line
    ''' below row 1.
    ''' </summary>
    Private bVSULGSvisible As Boolean

    Private bVSUSonstvisible As Boolean

    Private Sub SetPosition()

        lblWagnis3.Top = lblWagnis1.Top
        txtWagnis3.Top = txtWagnis1.Top
        intMenge3.Top = curMenge1.Top
        GenLabelEUR3.Top = GenLabelEUR2.Top
        bsHaft3.Top = bsHaft1.Top
        GenLabelEUR7.Top = unitHaft1.Top
        curMindestbeitrag3.Top = curMindestbeitrag1.Top
        GenLabelEUR6.Top = GenLabelEUR5.Top
        curBeitrag3.Top = curBeitrag1.Top
        GenLabelEUR4.Top = GenLabelEUR1.Top

        lblWagnis4.Top = lblWagnis1.Top
        txtWagnis4.Top = txtWagnis1.Top
        curMenge4.Top = curMenge1.Top
        GenLabelEUR8.Top = GenLabelEUR2.Top
        bsHaft4.Top = bsHaft1.Top
        unitHaft4.Top = unitHaft1.Top
        curMindestbeitrag4.Top = curMindestbeitrag1.Top
        GenLabelEUR10.Top = GenLabelEUR5.Top
        curBeitrag4.Top = curBeitrag1.Top
        GenLabelEUR9.Top = GenLabelEUR1.Top

        ' Example: with lblWagnis1.Top at 20, row 5 moves to 53 when both flags are set, and
        ' otherwise stays at 20 on row 1's line.
        If bVSULGSvisible And bVSUSonstvisible Then
            lblWagnis5.Top = lblWagnis1.Top + 33
            txtWagnis5.Top = txtWagnis1.Top + 33
            curMenge5.Top = curMenge1.Top + 33
            GenLabelEUR11.Top = GenLabelEUR2.Top + 33
            bsHaft5.Top = bsHaft1.Top + 33
            unitHaft5.Top = unitHaft1.Top + 33
            curMindestbeitrag5.Top = curMindestbeitrag1.Top + 33
            GenLabelEUR13.Top = GenLabelEUR5.Top + 33
            curBeitrag5.Top = curBeitrag1.Top + 33
            GenLabelEUR12.Top = GenLabelEUR1.Top + 33
        Else
            lblWagnis5.Top = lblWagnis1.Top
            txtWagnis5.Top = txtWagnis1.Top
            curMenge5.Top = curMenge1.Top
            GenLabelEUR11.Top = GenLabelEUR2.Top
            bsHaft5.Top = bsHaft1.Top
            unitHaft5.Top = unitHaft1.Top
            curMindestbeitrag5.Top = curMindestbeitrag1.Top
            GenLabelEUR13.Top = GenLabelEUR5.Top
            curBeitrag5.Top = curBeitrag1.Top
            GenLabelEUR12.Top = GenLabelEUR1.Top
        End If

        ' Continuing the example with both flags set, the checkbox lands at 86 and the count field
        ' at 119. The two labels sit 5 pixels lower than the field so their text lines up with it.
        chkFilialen.Top = lblWagnis5.Top + 33
        intAnzFilialen.Top = chkFilialen.Top + 33
        LabelControl7.Top = intAnzFilialen.Top + 5
        GenLabelEUR32.Top = intAnzFilialen.Top + 5

    End Sub ' SetPosition

    Private Sub intAnzFilialen_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles intAnzFilialen.LocationChanged
        ' Setting this height fires the group's SizeChanged handler, which then shifts every
        ' following group and finally the panel height.
        grp01Versicherungsumfang.Height = intAnzFilialen.Top + 40

    End Sub

    Private Sub grp01Versicherungsumfang_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp01Versicherungsumfang.LocationChanged, grp01Versicherungsumfang.SizeChanged
        ' Each group handler reacts to both moves and resizes, so any change re-stacks all the
        ' groups below it.
        grp02PrivateRisiken.Top = grp01Versicherungsumfang.Top + grp01Versicherungsumfang.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub

    Private Sub grp02PrivateRisiken_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp02PrivateRisiken.LocationChanged, grp02PrivateRisiken.SizeChanged
        grp03Zusatzrisiken.Top = grp02PrivateRisiken.Top + grp02PrivateRisiken.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub

    Private Sub grp03Zusatzrisiken_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp03Zusatzrisiken.LocationChanged, grp03Zusatzrisiken.SizeChanged
        grp04Gesamtbeitrag.Top = grp03Zusatzrisiken.Top + grp03Zusatzrisiken.Height + globalLayout.ABSTAND_GRUPPEN
    End Sub

    Private Sub grp04Gesamtbeitrag_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grp04Gesamtbeitrag.LocationChanged, grp04Gesamtbeitrag.SizeChanged
        ' The panel ends exactly at the bottom of the last group, with no margin below it.
        Me.Height = grp04Gesamtbeitrag.Top + grp04Gesamtbeitrag.Height
    End Sub

End Class

' Keeps the enabled state of dependent editors in step with three checkboxes, chkFE, chkLW and
' chkST. Each CheckedChanged handler turns on that box's own editors only while it is checked.
' chkGefahr04 is shared by all three boxes, so every handler recomputes it from all of them.
Partial Public Class ucGebaeude
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents GenLabelEUR20 As genLabelEUR
    Friend WithEvents GenNumericEdit3 As genNumericEdit
    Friend WithEvents GenLabel11 As genLabel
    Friend WithEvents GenLabelEUR19 As genLabelEUR
    Friend WithEvents GenNumericEdit2 As genNumericEdit
    Friend WithEvents GenLabel16 As genLabel
    Friend WithEvents GenNumericEdit1 As genNumericEdit
    Friend WithEvents GenLabelEUR18 As genLabelEUR
    Friend WithEvents GenCheckEdit6 As genCheckEdit
    Friend WithEvents GenCheckEdit5 As genCheckEdit
    Friend WithEvents GenLabel15 As genLabel
    Friend WithEvents GenNumericEdit6 As genNumericEdit
    Friend WithEvents GenLabelEUR23 As genLabelEUR
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents dtmFertigstellung As DevExpress.XtraEditors.DateEdit

#Region "******************************** Events ********************************"

    Private Sub chkFE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFE.CheckedChanged
        Me.bsManuellFE.Enabled = Me.chkFE.Checked
        Me.chkGefahr01.Enabled = Me.chkFE.Checked
        Me.chkGefahr02.Enabled = Me.chkFE.Checked
        Me.chkGefahr03.Enabled = Me.chkFE.Checked
        ' Recomputed from all three boxes, not chkFE alone. For example, unchecking chkFE while
        ' chkST stays checked leaves chkGefahr04 enabled.
        Me.chkGefahr04.Enabled = Me.chkFE.Checked Or Me.chkLW.Checked Or Me.chkST.Checked
    End Sub

    Private Sub chkLW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLW.CheckedChanged
        Me.bsManuellLW.Enabled = Me.chkLW.Checked
        Me.cmbSelbstbehaltLW.Enabled = Me.chkLW.Checked
        ' Uses the same OR as the other two handlers, so the result does not depend on which box
        ' changed last.
        Me.chkGefahr04.Enabled = Me.chkFE.Checked Or Me.chkLW.Checked Or Me.chkST.Checked
    End Sub

    Private Sub chkST_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkST.CheckedChanged
        Me.bsManuellST.Enabled = Me.chkST.Checked
        Me.cmbSelbstbehaltST.Enabled = Me.chkST.Checked
        Me.chkGefahr04.Enabled = Me.chkFE.Checked Or Me.chkLW.Checked Or Me.chkST.Checked
        ' chkGefahr05 and chkGefahr06 depend only on chkST, unlike chkGefahr04.
        Me.chkGefahr05.Enabled = Me.chkST.Checked
        Me.chkGefahr06.Enabled = Me.chkST.Checked
    End Sub

#End Region

End Class

Partial Class ucHaftZusatzwagnis

    Friend WithEvents chkRisiko As genCheckEdit
    Friend WithEvents picInfo As System.Windows.Forms.PictureBox
    Friend WithEvents lblMenge As genLabel
    Friend WithEvents intMenge As genNumericEdit
    Friend WithEvents lblSuffixMenge As genLabel
    Friend WithEvents lblBS As genLabel
    Friend WithEvents curBeitragssatz As genNumericEdit
    Friend WithEvents lblSuffixBS As genLabel
    Friend WithEvents lblMindestbeitrag As genLabel
    Friend WithEvents curMindestbeitrag As genNumericEdit
    Friend WithEvents lblBeitrag As genLabel
    Friend WithEvents curBeitrag As genNumericEdit
    Private ttInfo As System.Windows.Forms.ToolTip

    Private Sub InitializeComponent()
        Me.chkRisiko = New genCheckEdit
        Me.picInfo = New System.Windows.Forms.PictureBox
        Me.lblMenge = New genLabel
        Me.intMenge = New genNumericEdit
        Me.lblSuffixMenge = New genLabel
        Me.lblBS = New genLabel
        Me.curBeitragssatz = New genNumericEdit
        Me.lblSuffixBS = New genLabel
        Me.lblMindestbeitrag = New genLabel
        Me.curMindestbeitrag = New genNumericEdit
        Me.lblBeitrag = New genLabel
        Me.curBeitrag = New genNumericEdit
        Me.ttInfo = New System.Windows.Forms.ToolTip

        Me.chkRisiko.SetBounds(0, 0, 880, 20)
        Me.picInfo.SetBounds(890, 0, 16, 16)
        Me.picInfo.Image = System.Drawing.SystemIcons.Information.ToBitmap
        Me.picInfo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.lblMenge.SetBounds(25, 26, 150, 16)
        Me.intMenge.SetBounds(25, 44, 110, 20)
        Me.intMenge.Precision = 0
        Me.intMenge.NumericFormat = "n0"
        Me.lblSuffixMenge.SetBounds(140, 47, 110, 16)
        Me.lblBS.SetBounds(260, 26, 150, 16)
        Me.curBeitragssatz.SetBounds(260, 44, 90, 20)
        Me.curBeitragssatz.NumericFormat = "n2"
        Me.lblSuffixBS.SetBounds(355, 47, 150, 16)
        Me.lblMindestbeitrag.SetBounds(520, 26, 120, 16)
        Me.lblMindestbeitrag.Text = "Mindestbeitrag"
        Me.curMindestbeitrag.SetBounds(520, 44, 100, 20)
        Me.curMindestbeitrag.NumericFormat = "n2"
        Me.curMindestbeitrag.IsReadOnly = True
        Me.lblBeitrag.SetBounds(660, 26, 120, 16)
        Me.lblBeitrag.Text = "Beitrag"
        Me.curBeitrag.SetBounds(660, 44, 110, 20)
        Me.curBeitrag.NumericFormat = "n2"
        Me.curBeitrag.IsReadOnly = True

        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkRisiko, Me.picInfo, Me.lblMenge, Me.intMenge, Me.lblSuffixMenge, Me.lblBS, Me.curBeitragssatz, Me.lblSuffixBS, Me.lblMindestbeitrag, Me.curMindestbeitrag, Me.lblBeitrag, Me.curBeitrag})
        Me.Size = New System.Drawing.Size(928, 70)
    End Sub

End Class

Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'WICHTIG: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteGewerbe))
        Me.infoCalc_GG_VSU1.Size = New System.Drawing.Size(14, 14)
        Me.infoCalc_GG_VSU1.TabIndex = 455
        Me.infoCalc_GG_VSU1.TabStop = False
        Me.objToolTipController.SetTitle(Me.infoCalc_GG_VSU1, "Betriebseinrichtung")
        Me.objToolTipController.SetToolTip(Me.infoCalc_GG_VSU1, "Betriebseinrichtung")
        Me.objToolTipController.SetToolTipIconType(Me.infoCalc_GG_VSU1, DevExpress.Utils.ToolTipIconType.Information)
        Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        Me.PictureBox31.Location = New System.Drawing.Point(243, 68)
        Me.PictureBox31.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox31.TabIndex = 457
        Me.PictureBox31.TabStop = False
        Me.objToolTipController.SetTitle(Me.PictureBox31, "Betriebseinrichtung")
        Me.objToolTipController.SetToolTip(Me.PictureBox31, "Betriebseinrichtung")
        Me.objToolTipController.SetToolTipIconType(Me.PictureBox31, DevExpress.Utils.ToolTipIconType.Information)
        Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.objErrorProvider.ContainerControl = Me
        '
        'grpCalc_1_VSU
        '
        Me.grpCalc_1_VSU.AktivesPanel = False
        Me.grpCalc_1_VSU.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpCalc_1_VSU.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpCalc_1_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_1_VSU.Appearance.Options.UseBackColor = True
        Me.grpCalc_1_VSU.Appearance.Options.UseBorderColor = True
        Me.grpCalc_1_VSU.Appearance.Options.UseFont = True
        Me.grpCalc_1_VSU.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_1_VSU.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpCalc_1_VSU.AppearanceCaption.Options.UseFont = True
        Me.grpCalc_1_VSU.AppearanceCaption.Options.UseForeColor = True
        Me.grpCalc_1_VSU.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpCalc_1_VSU.Controls.Add(Me.PictureBox31)
        Me.grpCalc_1_VSU.Controls.Add(Me.cmdEdit)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenNumericEdit1)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenNumericEdit2)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenNumericEdit3)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenNumericEdit4)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenNumericEdit5)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenNumericEdit6)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenNumericEdit7)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenNumericEdit8)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabel22)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabelEUR43)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabel21)
        Me.grpCalc_1_VSU.Controls.Add(Me.curCalc_GG_VSU2_9)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabelEUR42)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabel20)
        Me.grpCalc_1_VSU.Controls.Add(Me.curCalc_GG_VSU2_8)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabelEUR41)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabel19)
        Me.grpCalc_1_VSU.Controls.Add(Me.curCalc_GG_VSU2_7)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabelEUR40)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabel18)
        Me.grpCalc_1_VSU.Controls.Add(Me.curCalc_GG_VSU2_6)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabelEUR39)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabel17)
        Me.grpCalc_1_VSU.Controls.Add(Me.curCalc_GG_VSU2_5)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabelEUR38)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabel16)
        Me.grpCalc_1_VSU.Controls.Add(Me.curCalc_GG_VSU2_4)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabelEUR35)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabel14)
        Me.grpCalc_1_VSU.Controls.Add(Me.curCalc_GG_VSU2_3)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabelEUR34)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabel13)
        Me.grpCalc_1_VSU.Controls.Add(Me.curCalc_GG_VSU2_2)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabelEUR33)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabel12)
        Me.grpCalc_1_VSU.Controls.Add(Me.curCalc_GG_VSU2_1)
        Me.grpCalc_1_VSU.Controls.Add(Me.infoCalc_GG_VSU3)
        Me.grpCalc_1_VSU.Controls.Add(Me.infoCalc_GG_VSU1)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabelEUR4)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabelEUR7)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabelEUR6)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabelEUR3)
        Me.grpCalc_1_VSU.Controls.Add(Me.GenLabelEUR2)
        Me.grpCalc_1_VSU.Controls.Add(Me.curCalc_GG_VSU3)
        Me.grpCalc_1_VSU.Controls.Add(Me.lblCalc_GG_VSU1)
        Me.grpCalc_1_VSU.Controls.Add(Me.lblCalc_GG_VSU2)
        Me.grpCalc_1_VSU.Controls.Add(Me.curCalc_GG_VSU1)
        Me.grpCalc_1_VSU.Controls.Add(Me.lblCalc_GG_VSU3)
        Me.grpCalc_1_VSU.Controls.Add(Me.curCalc_GG_VSU2)
        Me.grpCalc_1_VSU.Controls.Add(Me.lblCalc_GG_VSU)
        Me.grpCalc_1_VSU.Controls.Add(Me.curCalc_GG_VSU4)
        Me.grpCalc_1_VSU.Controls.Add(Me.curCalc_GG_VSU)
        Me.grpCalc_1_VSU.Controls.Add(Me.lblCalc_GG_VSU4)
        Me.grpCalc_1_VSU.Enabled = False
        Me.grpCalc_1_VSU.FireScrollEventOnMouseWheel = True
        Me.grpCalc_1_VSU.Label = "Versicherungssumme"
        Me.grpCalc_1_VSU.Location = New System.Drawing.Point(0, 0)
        Me.grpCalc_1_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpCalc_1_VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCalc_1_VSU.Margin = New System.Windows.Forms.Padding(5)
        Me.grpCalc_1_VSU.Name = "grpCalc_1_VSU"
        Me.grpCalc_1_VSU.Padding = New System.Windows.Forms.Padding(5)
        Me.grpCalc_1_VSU.Size = New System.Drawing.Size(944, 190)
        Me.grpCalc_1_VSU.TabIndex = 0
        Me.grpCalc_1_VSU.UseDisabledStatePainter = False
        '
        'cmdEdit
        '
        Me.cmdEdit.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdEdit.Appearance.Options.UseBackColor = True
        Me.cmdEdit.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdEdit.Image = CType(resources.GetObject("cmdEdit.Image"), System.Drawing.Image)
        Me.cmdEdit.Location = New System.Drawing.Point(454, 73)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(25, 25)
        Me.cmdEdit.TabIndex = 6
        Me.cmdEdit.TabStop = False
        Me.cmdEdit.ToolTip = "öffnet den Dialog zum Bearbeiten des Wagnisses"
        Me.cmdEdit.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Exclamation
        Me.cmdEdit.ToolTipTitle = "Bearbeiten"
        '
        'GenNumericEdit1
        '
        Me.GenNumericEdit1.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit1.EditValue = ""
        Me.GenNumericEdit1.Fehlermeldung = Nothing
        Me.GenNumericEdit1.HideValueByDisabling = True
        Me.GenNumericEdit1.IsError = False
        Me.GenNumericEdit1.IsPflichtfeld = False
        Me.GenNumericEdit1.IsReadOnly = False
        Me.GenNumericEdit1.KillValueByDisabling = False
        Me.GenNumericEdit1.Location = New System.Drawing.Point(863, 338)
        Me.GenNumericEdit1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit1.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit1.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit1.Name = "GenNumericEdit1"
        Me.GenNumericEdit1.NullByDisabled = True
        Me.GenNumericEdit1.NumericFormat = "n0"
        Me.GenNumericEdit1.Precision = 0
        Me.GenNumericEdit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit1.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit1.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit1.Properties.AutoHeight = False
        Me.GenNumericEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit1.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit1.Round1000 = False
        Me.GenNumericEdit1.ShowErrorMsg = True
        Me.GenNumericEdit1.ShowZeroValue = False
        Me.GenNumericEdit1.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit1.TabIndex = 42
        Me.GenNumericEdit1.Tag = "Save"
        Me.GenNumericEdit1.Visible = False
        '
        'GenNumericEdit2
        '
        Me.GenNumericEdit2.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit2.EditValue = ""
        Me.GenNumericEdit2.Fehlermeldung = Nothing
        Me.GenNumericEdit2.HideValueByDisabling = True
        Me.GenNumericEdit2.IsError = False
        Me.GenNumericEdit2.IsPflichtfeld = False
        Me.GenNumericEdit2.IsReadOnly = False
        Me.GenNumericEdit2.KillValueByDisabling = False
        Me.GenNumericEdit2.Location = New System.Drawing.Point(863, 305)
        Me.GenNumericEdit2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit2.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit2.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit2.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit2.Name = "GenNumericEdit2"
        Me.GenNumericEdit2.NullByDisabled = True
        Me.GenNumericEdit2.NumericFormat = "n0"
        Me.GenNumericEdit2.Precision = 0
        Me.GenNumericEdit2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit2.Properties.AutoHeight = False
        Me.GenNumericEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit2.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit2.Round1000 = False
        Me.GenNumericEdit2.ShowErrorMsg = True
        Me.GenNumericEdit2.ShowZeroValue = False
        Me.GenNumericEdit2.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit2.TabIndex = 37
        Me.GenNumericEdit2.Tag = "Save"
        Me.GenNumericEdit2.Visible = False
        '
        'GenNumericEdit3
        '
        Me.GenNumericEdit3.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit3.EditValue = ""
        Me.GenNumericEdit3.Fehlermeldung = Nothing
        Me.GenNumericEdit3.HideValueByDisabling = True
        Me.GenNumericEdit3.IsError = False
        Me.GenNumericEdit3.IsPflichtfeld = False
        Me.GenNumericEdit3.IsReadOnly = False
        Me.GenNumericEdit3.KillValueByDisabling = False
        Me.GenNumericEdit3.Location = New System.Drawing.Point(863, 236)
        Me.GenNumericEdit3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit3.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit3.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit3.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit3.Name = "GenNumericEdit3"
        Me.GenNumericEdit3.NullByDisabled = True
        Me.GenNumericEdit3.NumericFormat = "n0"
        Me.GenNumericEdit3.Precision = 0
        Me.GenNumericEdit3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit3.Properties.AutoHeight = False
        Me.GenNumericEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit3.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit3.Round1000 = False
        Me.GenNumericEdit3.ShowErrorMsg = True
        Me.GenNumericEdit3.ShowZeroValue = False
        Me.GenNumericEdit3.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit3.TabIndex = 32
        Me.GenNumericEdit3.Tag = "Save"
        Me.GenNumericEdit3.Visible = False
        '
        'GenNumericEdit4
        '
        Me.GenNumericEdit4.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit4.EditValue = ""
        Me.GenNumericEdit4.Fehlermeldung = Nothing
        Me.GenNumericEdit4.HideValueByDisabling = True
        Me.GenNumericEdit4.IsError = False
        Me.GenNumericEdit4.IsPflichtfeld = False
        Me.GenNumericEdit4.IsReadOnly = False
        Me.GenNumericEdit4.KillValueByDisabling = False
        Me.GenNumericEdit4.Location = New System.Drawing.Point(863, 203)
        Me.GenNumericEdit4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit4.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit4.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit4.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit4.Name = "GenNumericEdit4"
        Me.GenNumericEdit4.NullByDisabled = True
        Me.GenNumericEdit4.NumericFormat = "n0"
        Me.GenNumericEdit4.Precision = 0
        Me.GenNumericEdit4.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit4.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit4.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit4.Properties.AutoHeight = False
        Me.GenNumericEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit4.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit4.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit4.Round1000 = False
        Me.GenNumericEdit4.ShowErrorMsg = True
        Me.GenNumericEdit4.ShowZeroValue = False
        Me.GenNumericEdit4.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit4.TabIndex = 27
        Me.GenNumericEdit4.Tag = "Save"
        Me.GenNumericEdit4.Visible = False
        '
        'GenNumericEdit5
        '
        Me.GenNumericEdit5.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit5.EditValue = ""
        Me.GenNumericEdit5.Fehlermeldung = Nothing
        Me.GenNumericEdit5.HideValueByDisabling = True
        Me.GenNumericEdit5.IsError = False
        Me.GenNumericEdit5.IsPflichtfeld = False
        Me.GenNumericEdit5.IsReadOnly = False
        Me.GenNumericEdit5.KillValueByDisabling = False
        Me.GenNumericEdit5.Location = New System.Drawing.Point(863, 170)
        Me.GenNumericEdit5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit5.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit5.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit5.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit5.Name = "GenNumericEdit5"
        Me.GenNumericEdit5.NullByDisabled = True
        Me.GenNumericEdit5.NumericFormat = "n0"
        Me.GenNumericEdit5.Precision = 0
        Me.GenNumericEdit5.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit5.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit5.Properties.AutoHeight = False
        Me.GenNumericEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit5.Properties.DisplayFormat.FormatString = "c2"
        Me.GenNumericEdit5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit5.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit5.Round1000 = False
        Me.GenNumericEdit5.ShowErrorMsg = True
        Me.GenNumericEdit5.ShowZeroValue = False
        Me.GenNumericEdit5.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit5.TabIndex = 22
        Me.GenNumericEdit5.Tag = "Save"
        Me.GenNumericEdit5.Visible = False
        '
        'GenNumericEdit6
        '
        Me.GenNumericEdit6.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit6.EditValue = ""
        Me.GenNumericEdit6.Fehlermeldung = Nothing
        Me.GenNumericEdit6.HideValueByDisabling = True
        Me.GenNumericEdit6.IsError = False
        Me.GenNumericEdit6.IsPflichtfeld = False
        Me.GenNumericEdit6.IsReadOnly = False
        Me.GenNumericEdit6.KillValueByDisabling = False
        Me.GenNumericEdit6.Location = New System.Drawing.Point(863, 137)
        Me.GenNumericEdit6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenNumericEdit6.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GenNumericEdit6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GenNumericEdit6.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.GenNumericEdit6.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.GenNumericEdit6.Name = "GenNumericEdit6"
        Me.GenNumericEdit6.NullByDisabled = True
        Me.GenNumericEdit6.NumericFormat = "n0"
        Me.GenNumericEdit6.Precision = 0
        Me.GenNumericEdit6.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.GenNumericEdit6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.Appearance.Options.UseFont = True
        Me.GenNumericEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.GenNumericEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit6.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.GenNumericEdit6.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit6.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit6.Properties.AutoHeight = False
        Me.GenNumericEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GenNumericEdit6.Properties.DisplayFormat.FormatString = "c2"
    End Sub

End Class

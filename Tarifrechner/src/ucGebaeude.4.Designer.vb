Partial Class ucGebaeude
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucGebaeude))
        Me.GenNumericEdit15.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit15.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit15.Properties.AppearanceFocused.Options.UseFont = True
        Me.GenNumericEdit15.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.GenNumericEdit15.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.GenNumericEdit15.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.BackColor = globalLayout.READONLY_COLOR
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GenNumericEdit15.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenNumericEdit15.Properties.AutoHeight = False
        Me.GenNumericEdit15.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit15.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit15.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit15.Properties.MaxLength = 2
        Me.GenNumericEdit15.Properties.ReadOnly = True
        Me.GenNumericEdit15.Round1000 = False
        Me.GenNumericEdit15.ShowErrorMsg = True
        Me.GenNumericEdit15.ShowZeroValue = False
        Me.GenNumericEdit15.Size = New System.Drawing.Size(65, 25)
        Me.GenNumericEdit15.TabIndex = 4
        Me.GenNumericEdit15.TabStop = False
        '
        'GenLabelEUR16
        '
        Me.GenLabelEUR16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR16.Location = New System.Drawing.Point(373, 67)
        Me.GenLabelEUR16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR16.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR16.Name = "GenLabelEUR16"
        Me.GenLabelEUR16.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR16.TabIndex = 5
        Me.GenLabelEUR16.Text = "%"
        '
        'GenLabelEUR11
        '
        Me.GenLabelEUR11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR11.Location = New System.Drawing.Point(373, 99)
        Me.GenLabelEUR11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR11.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR11.Name = "GenLabelEUR11"
        Me.GenLabelEUR11.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR11.TabIndex = 8
        Me.GenLabelEUR11.Text = "%"
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(871, 18)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox3.TabIndex = 19
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'grpGeb03SB
        '
        Me.grpGeb03SB.AktivesPanel = True
        Me.grpGeb03SB.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpGeb03SB.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpGeb03SB.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGeb03SB.Appearance.Options.UseBackColor = True
        Me.grpGeb03SB.Appearance.Options.UseBorderColor = True
        Me.grpGeb03SB.Appearance.Options.UseFont = True
        Me.grpGeb03SB.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGeb03SB.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpGeb03SB.AppearanceCaption.Options.UseFont = True
        Me.grpGeb03SB.AppearanceCaption.Options.UseForeColor = True
        Me.grpGeb03SB.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpGeb03SB.Controls.Add(Me.cmbSelbstbehaltST)
        Me.grpGeb03SB.Controls.Add(Me.GenLabel13)
        Me.grpGeb03SB.Controls.Add(Me.GenLabel12)
        Me.grpGeb03SB.Controls.Add(Me.cmbSelbstbehaltLW)
        Me.grpGeb03SB.Controls.Add(Me.perSBRabattST)
        Me.grpGeb03SB.Controls.Add(Me.GenLabelEUR10)
        Me.grpGeb03SB.Controls.Add(Me.perSBRabattLW)
        Me.grpGeb03SB.Controls.Add(Me.GenLabelEUR13)
        Me.grpGeb03SB.Controls.Add(Me.GenLabel8)
        Me.grpGeb03SB.Controls.Add(Me.GenLabel9)
        Me.grpGeb03SB.Controls.Add(Me.PictureBox2)
        Me.grpGeb03SB.FireScrollEventOnMouseWheel = True
        Me.grpGeb03SB.Label = "Selbstbehaltvarianten (gemäß Ziffer 4.3)"
        Me.grpGeb03SB.Location = New System.Drawing.Point(0, 348)
        Me.grpGeb03SB.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpGeb03SB.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGeb03SB.Margin = New System.Windows.Forms.Padding(5)
        Me.grpGeb03SB.Name = "grpGeb03SB"
        Me.grpGeb03SB.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGeb03SB.Size = New System.Drawing.Size(892, 137)
        Me.grpGeb03SB.TabIndex = 2
        '
        'cmbSelbstbehaltST
        '
        Me.cmbSelbstbehaltST.EditValue = ""
        Me.cmbSelbstbehaltST.Enabled = False
        Me.cmbSelbstbehaltST.Fehlermeldung = Nothing
        Me.cmbSelbstbehaltST.IsError = False
        Me.cmbSelbstbehaltST.IsPflichtfeld = False
        Me.cmbSelbstbehaltST.IsReadOnly = False
        Me.cmbSelbstbehaltST.Location = New System.Drawing.Point(550, 63)
        Me.cmbSelbstbehaltST.Margin = New System.Windows.Forms.Padding(10, 4, 10, 15)
        Me.cmbSelbstbehaltST.Name = "cmbSelbstbehaltST"
        Me.cmbSelbstbehaltST.OnlyListentries = True
        Me.cmbSelbstbehaltST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.cmbSelbstbehaltST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbSelbstbehaltST.Properties.Appearance.Options.UseFont = True
        Me.cmbSelbstbehaltST.Properties.Appearance.Options.UseForeColor = True
        Me.cmbSelbstbehaltST.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbSelbstbehaltST.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbSelbstbehaltST.Properties.AppearanceDisabled.BackColor = globalLayout.DISABLED_COLOR
        Me.cmbSelbstbehaltST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelbstbehaltST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbSelbstbehaltST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbSelbstbehaltST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbSelbstbehaltST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbSelbstbehaltST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbSelbstbehaltST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbSelbstbehaltST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelbstbehaltST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbSelbstbehaltST.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbSelbstbehaltST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbSelbstbehaltST.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbSelbstbehaltST.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbSelbstbehaltST.Properties.AppearanceReadOnly.BackColor = globalLayout.READONLY_COLOR
        Me.cmbSelbstbehaltST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelbstbehaltST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbSelbstbehaltST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbSelbstbehaltST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbSelbstbehaltST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbSelbstbehaltST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbSelbstbehaltST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbSelbstbehaltST.Properties.AutoHeight = False
        Me.cmbSelbstbehaltST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbSelbstbehaltST.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.cmbSelbstbehaltST.Properties.Items.AddRange(New Object() {"500 €", "1.000 €", "1.500 €", "2.500 €"})
        Me.cmbSelbstbehaltST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbSelbstbehaltST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbSelbstbehaltST.ShowErrorMsg = True
        Me.cmbSelbstbehaltST.Size = New System.Drawing.Size(82, 25)
        Me.cmbSelbstbehaltST.TabIndex = 5
        '
        'GenLabel13
        '
        Me.GenLabel13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel13.Location = New System.Drawing.Point(550, 35)
        Me.GenLabel13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel13.Margin = New System.Windows.Forms.Padding(10, 8, 4, 0)
        Me.GenLabel13.Name = "GenLabel13"
        Me.GenLabel13.Size = New System.Drawing.Size(65, 16)
        Me.GenLabel13.TabIndex = 2
        Me.GenLabel13.Text = "ST"
        '
        'GenLabel12
        '
        Me.GenLabel12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel12.Location = New System.Drawing.Point(427, 35)
        Me.GenLabel12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel12.Margin = New System.Windows.Forms.Padding(10, 8, 4, 0)
        Me.GenLabel12.Name = "GenLabel12"
        Me.GenLabel12.Size = New System.Drawing.Size(65, 16)
        Me.GenLabel12.TabIndex = 1
        Me.GenLabel12.Text = "LW"
        '
        'cmbSelbstbehaltLW
        '
        Me.cmbSelbstbehaltLW.EditValue = ""
        Me.cmbSelbstbehaltLW.Enabled = False
        Me.cmbSelbstbehaltLW.Fehlermeldung = Nothing
        Me.cmbSelbstbehaltLW.IsError = False
        Me.cmbSelbstbehaltLW.IsPflichtfeld = False
        Me.cmbSelbstbehaltLW.IsReadOnly = False
        Me.cmbSelbstbehaltLW.Location = New System.Drawing.Point(427, 63)
        Me.cmbSelbstbehaltLW.Margin = New System.Windows.Forms.Padding(10, 4, 10, 15)
        Me.cmbSelbstbehaltLW.Name = "cmbSelbstbehaltLW"
        Me.cmbSelbstbehaltLW.OnlyListentries = True
        Me.cmbSelbstbehaltLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.cmbSelbstbehaltLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbSelbstbehaltLW.Properties.Appearance.Options.UseFont = True
        Me.cmbSelbstbehaltLW.Properties.Appearance.Options.UseForeColor = True
        Me.cmbSelbstbehaltLW.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbSelbstbehaltLW.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbSelbstbehaltLW.Properties.AppearanceDisabled.BackColor = globalLayout.DISABLED_COLOR
        Me.cmbSelbstbehaltLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelbstbehaltLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbSelbstbehaltLW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbSelbstbehaltLW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbSelbstbehaltLW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbSelbstbehaltLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbSelbstbehaltLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbSelbstbehaltLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelbstbehaltLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbSelbstbehaltLW.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbSelbstbehaltLW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbSelbstbehaltLW.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbSelbstbehaltLW.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbSelbstbehaltLW.Properties.AppearanceReadOnly.BackColor = globalLayout.READONLY_COLOR
        Me.cmbSelbstbehaltLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelbstbehaltLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbSelbstbehaltLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbSelbstbehaltLW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbSelbstbehaltLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbSelbstbehaltLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbSelbstbehaltLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbSelbstbehaltLW.Properties.AutoHeight = False
        Me.cmbSelbstbehaltLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbSelbstbehaltLW.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Up)})
        Me.cmbSelbstbehaltLW.Properties.Items.AddRange(New Object() {"500 €", "1.000 €", "1.500 €", "2.500 €"})
        Me.cmbSelbstbehaltLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbSelbstbehaltLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbSelbstbehaltLW.ShowErrorMsg = True
        Me.cmbSelbstbehaltLW.Size = New System.Drawing.Size(82, 25)
        Me.cmbSelbstbehaltLW.TabIndex = 4
        '
        'perSBRabattST
        '
        Me.perSBRabattST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSBRabattST.EditValue = ""
        Me.perSBRabattST.Fehlermeldung = Nothing
        Me.perSBRabattST.HideValueByDisabling = True
        Me.perSBRabattST.IsError = False
        Me.perSBRabattST.IsPflichtfeld = False
        Me.perSBRabattST.IsReadOnly = True
        Me.perSBRabattST.KillValueByDisabling = False
        Me.perSBRabattST.Location = New System.Drawing.Point(550, 95)
        Me.perSBRabattST.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perSBRabattST.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perSBRabattST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSBRabattST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perSBRabattST.MsgOutOfRange = "Bitte geben Sie unter Beachtung ihrer Kompetenzen einen Wert im Bereich {0} bis {1}" & _
            " ein!"
        Me.perSBRabattST.Name = "perSBRabattST"
        Me.perSBRabattST.NullByDisabled = True
        Me.perSBRabattST.NumericFormat = "n0"
        Me.perSBRabattST.Precision = 0
        Me.perSBRabattST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perSBRabattST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSBRabattST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perSBRabattST.Properties.Appearance.Options.UseFont = True
        Me.perSBRabattST.Properties.Appearance.Options.UseForeColor = True
        Me.perSBRabattST.Properties.Appearance.Options.UseTextOptions = True
        Me.perSBRabattST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perSBRabattST.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSBRabattST.Properties.AppearanceDisabled.BackColor = globalLayout.DISABLED_COLOR
        Me.perSBRabattST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSBRabattST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perSBRabattST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perSBRabattST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perSBRabattST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perSBRabattST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perSBRabattST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSBRabattST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSBRabattST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perSBRabattST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perSBRabattST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perSBRabattST.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.perSBRabattST.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSBRabattST.Properties.AppearanceReadOnly.BackColor = globalLayout.READONLY_COLOR
        Me.perSBRabattST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSBRabattST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perSBRabattST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perSBRabattST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perSBRabattST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perSBRabattST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perSBRabattST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perSBRabattST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSBRabattST.Properties.AutoHeight = False
        Me.perSBRabattST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perSBRabattST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perSBRabattST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perSBRabattST.Properties.MaxLength = 2
        Me.perSBRabattST.Properties.ReadOnly = True
        Me.perSBRabattST.Round1000 = False
        Me.perSBRabattST.ShowErrorMsg = True
        Me.perSBRabattST.ShowZeroValue = False
        Me.perSBRabattST.Size = New System.Drawing.Size(65, 25)
        Me.perSBRabattST.TabIndex = 9
        Me.perSBRabattST.TabStop = False
        '
        'GenLabelEUR10
        '
        Me.GenLabelEUR10.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR10.Location = New System.Drawing.Point(619, 99)
        Me.GenLabelEUR10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR10.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR10.Name = "GenLabelEUR10"
        Me.GenLabelEUR10.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR10.TabIndex = 10
        Me.GenLabelEUR10.Text = "%"
        '
        'perSBRabattLW
        '
        Me.perSBRabattLW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSBRabattLW.EditValue = ""
        Me.perSBRabattLW.Fehlermeldung = Nothing
        Me.perSBRabattLW.HideValueByDisabling = True
        Me.perSBRabattLW.IsError = False
        Me.perSBRabattLW.IsPflichtfeld = False
        Me.perSBRabattLW.IsReadOnly = True
        Me.perSBRabattLW.KillValueByDisabling = False
        Me.perSBRabattLW.Location = New System.Drawing.Point(427, 95)
        Me.perSBRabattLW.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.perSBRabattLW.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perSBRabattLW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSBRabattLW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perSBRabattLW.MsgOutOfRange = "Bitte geben Sie unter Beachtung ihrer Kompetenzen einen Wert im Bereich {0} bis {1}" & _
            " ein!"
        Me.perSBRabattLW.Name = "perSBRabattLW"
        Me.perSBRabattLW.NullByDisabled = True
        Me.perSBRabattLW.NumericFormat = "n0"
        Me.perSBRabattLW.Precision = 0
        Me.perSBRabattLW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perSBRabattLW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSBRabattLW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perSBRabattLW.Properties.Appearance.Options.UseFont = True
        Me.perSBRabattLW.Properties.Appearance.Options.UseForeColor = True
        Me.perSBRabattLW.Properties.Appearance.Options.UseTextOptions = True
        Me.perSBRabattLW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perSBRabattLW.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSBRabattLW.Properties.AppearanceDisabled.BackColor = globalLayout.DISABLED_COLOR
        Me.perSBRabattLW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSBRabattLW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perSBRabattLW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perSBRabattLW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perSBRabattLW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perSBRabattLW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perSBRabattLW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSBRabattLW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSBRabattLW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perSBRabattLW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perSBRabattLW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perSBRabattLW.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.perSBRabattLW.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSBRabattLW.Properties.AppearanceReadOnly.BackColor = globalLayout.READONLY_COLOR
        Me.perSBRabattLW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perSBRabattLW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perSBRabattLW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perSBRabattLW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perSBRabattLW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perSBRabattLW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perSBRabattLW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perSBRabattLW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.perSBRabattLW.Properties.AutoHeight = False
        Me.perSBRabattLW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perSBRabattLW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perSBRabattLW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perSBRabattLW.Properties.MaxLength = 2
        Me.perSBRabattLW.Properties.ReadOnly = True
        Me.perSBRabattLW.Round1000 = False
        Me.perSBRabattLW.ShowErrorMsg = True
        Me.perSBRabattLW.ShowZeroValue = False
        Me.perSBRabattLW.Size = New System.Drawing.Size(65, 25)
        Me.perSBRabattLW.TabIndex = 7
        Me.perSBRabattLW.TabStop = False
        '
        'GenLabelEUR13
        '
        Me.GenLabelEUR13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR13.Location = New System.Drawing.Point(496, 99)
        Me.GenLabelEUR13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR13.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR13.Name = "GenLabelEUR13"
        Me.GenLabelEUR13.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR13.TabIndex = 8
        Me.GenLabelEUR13.Text = "%"
        '
        'GenLabel8
        '
        Me.GenLabel8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel8.Location = New System.Drawing.Point(17, 99)
        Me.GenLabel8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel8.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel8.Name = "GenLabel8"
        Me.GenLabel8.Size = New System.Drawing.Size(250, 16)
        Me.GenLabel8.TabIndex = 6
        Me.GenLabel8.Text = "Selbstbehalt-Rabatt"
        '
        'GenLabel9
        '
        Me.GenLabel9.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabel9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel9.Location = New System.Drawing.Point(17, 67)
        Me.GenLabel9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel9.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel9.Name = "GenLabel9"
        Me.GenLabel9.Size = New System.Drawing.Size(274, 16)
        Me.GenLabel9.TabIndex = 3
        Me.GenLabel9.Text = "Selbstbehalt"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(871, 18)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox2.TabIndex = 19
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'grpGeb02BS
        '
        Me.grpGeb02BS.AktivesPanel = True
        Me.grpGeb02BS.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpGeb02BS.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpGeb02BS.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGeb02BS.Appearance.Options.UseBackColor = True
        Me.grpGeb02BS.Appearance.Options.UseBorderColor = True
        Me.grpGeb02BS.Appearance.Options.UseFont = True
        Me.grpGeb02BS.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpGeb02BS.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpGeb02BS.AppearanceCaption.Options.UseFont = True
        Me.grpGeb02BS.AppearanceCaption.Options.UseForeColor = True
        Me.grpGeb02BS.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpGeb02BS.Controls.Add(Me.GenLabelEUR5)
        Me.grpGeb02BS.Controls.Add(Me.bsManuellST)
        Me.grpGeb02BS.Controls.Add(Me.perAbweichungST)
        Me.grpGeb02BS.Controls.Add(Me.GenLabelEUR6)
        Me.grpGeb02BS.Controls.Add(Me.bsST)
        Me.grpGeb02BS.Controls.Add(Me.GenLabelEUR7)
        Me.grpGeb02BS.Controls.Add(Me.chkST)
        Me.grpGeb02BS.Controls.Add(Me.GenLabelEUR2)
        Me.grpGeb02BS.Controls.Add(Me.bsManuellLW)
        Me.grpGeb02BS.Controls.Add(Me.perAbweichungLW)
        Me.grpGeb02BS.Controls.Add(Me.GenLabelEUR3)
        Me.grpGeb02BS.Controls.Add(Me.bsLW)
        Me.grpGeb02BS.Controls.Add(Me.GenLabelEUR4)
        Me.grpGeb02BS.Controls.Add(Me.chkLW)
        Me.grpGeb02BS.Controls.Add(Me.GenLabelEUR1)
        Me.grpGeb02BS.Controls.Add(Me.bsManuellFE)
        Me.grpGeb02BS.Controls.Add(Me.perAbweichungFE)
        Me.grpGeb02BS.Controls.Add(Me.sufBSWagnisAlternativ)
        Me.grpGeb02BS.Controls.Add(Me.bsFE)
        Me.grpGeb02BS.Controls.Add(Me.suffixSondernachlass)
        Me.grpGeb02BS.Controls.Add(Me.chkFE)
        Me.grpGeb02BS.Controls.Add(Me.GenLabel3)
        Me.grpGeb02BS.Controls.Add(Me.GenLabel5)
        Me.grpGeb02BS.Controls.Add(Me.GenLabel6)
        Me.grpGeb02BS.Controls.Add(Me.GenLabel7)
        Me.grpGeb02BS.Controls.Add(Me.PictureBox1)
        Me.grpGeb02BS.FireScrollEventOnMouseWheel = True
        Me.grpGeb02BS.Label = "Grundbeitragssatz"
        Me.grpGeb02BS.Location = New System.Drawing.Point(0, 174)
        Me.grpGeb02BS.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpGeb02BS.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpGeb02BS.Margin = New System.Windows.Forms.Padding(5)
        Me.grpGeb02BS.Name = "grpGeb02BS"
        Me.grpGeb02BS.Padding = New System.Windows.Forms.Padding(5)
        Me.grpGeb02BS.Size = New System.Drawing.Size(892, 164)
        Me.grpGeb02BS.TabIndex = 1
        '
        'GenLabelEUR5
        '
        Me.GenLabelEUR5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR5.Location = New System.Drawing.Point(619, 99)
        Me.GenLabelEUR5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR5.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR5.Name = "GenLabelEUR5"
        Me.GenLabelEUR5.Size = New System.Drawing.Size(20, 16)
        Me.GenLabelEUR5.TabIndex = 17
        Me.GenLabelEUR5.Text = "‰"
        '
        'bsManuellST
        '
        Me.bsManuellST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsManuellST.EditValue = ""
        Me.bsManuellST.Enabled = False
        Me.bsManuellST.Fehlermeldung = Nothing
        Me.bsManuellST.HideValueByDisabling = False
        Me.bsManuellST.IsError = False
        Me.bsManuellST.IsPflichtfeld = False
        Me.bsManuellST.IsReadOnly = False
        Me.bsManuellST.KillValueByDisabling = True
        Me.bsManuellST.Location = New System.Drawing.Point(550, 95)
        Me.bsManuellST.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.bsManuellST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsManuellST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsManuellST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsManuellST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsManuellST.Name = "bsManuellST"
        Me.bsManuellST.NullByDisabled = True
        Me.bsManuellST.NumericFormat = "n3"
        Me.bsManuellST.Precision = 3
        Me.bsManuellST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.bsManuellST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)

    End Sub

End Class

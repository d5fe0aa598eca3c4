Partial Class panelSparteLandwirtschaftFE
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteLandwirtschaftFE))
        '
        'optCalcGefahren_Zuschlag1
        '
        Me.optCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optCalcGefahren_Zuschlag1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optCalcGefahren_Zuschlag1.Size = New System.Drawing.Size(100, 25)
        Me.optCalcGefahren_Zuschlag1.TabIndex = 1
        '
        'GenLabel27
        '
        Me.GenLabel27.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel27.Location = New System.Drawing.Point(12, 42)
        Me.GenLabel27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel27.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel27.Name = "GenLabel27"
        Me.GenLabel27.Size = New System.Drawing.Size(229, 28)
        Me.GenLabel27.TabIndex = 0
        Me.GenLabel27.Text = "Außenwände überwiegend aus Holz und/oder Dach weich"
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(249, 75)
        Me.PictureBox20.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox20.TabIndex = 466
        Me.PictureBox20.TabStop = False
        Me.PictureBox20.Visible = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(249, 42)
        Me.PictureBox17.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox17.TabIndex = 463
        Me.PictureBox17.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox4.TabIndex = 460
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'unitCalc_Zuschlag4_F
        '
        Me.unitCalc_Zuschlag4_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag4_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag4_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag4_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag4_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag4_F.Location = New System.Drawing.Point(464, 76)
        Me.unitCalc_Zuschlag4_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag4_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag4_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag4_F.Name = "unitCalc_Zuschlag4_F"
        Me.unitCalc_Zuschlag4_F.Size = New System.Drawing.Size(19, 14)
        Me.unitCalc_Zuschlag4_F.TabIndex = 7
        Me.unitCalc_Zuschlag4_F.Text = "‰"
        '
        'perCalc_Zuschlag4_F
        '
        Me.perCalc_Zuschlag4_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag4_F.EditValue = ""
        Me.perCalc_Zuschlag4_F.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag4_F.HideValueByDisabling = False
        Me.perCalc_Zuschlag4_F.IsError = False
        Me.perCalc_Zuschlag4_F.IsPflichtfeld = False
        Me.perCalc_Zuschlag4_F.IsReadOnly = True
        Me.perCalc_Zuschlag4_F.KillValueByDisabling = True
        Me.perCalc_Zuschlag4_F.Location = New System.Drawing.Point(400, 71)
        Me.perCalc_Zuschlag4_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag4_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag4_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag4_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag4_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag4_F.Name = "perCalc_Zuschlag4_F"
        Me.perCalc_Zuschlag4_F.NullByDisabled = True
        Me.perCalc_Zuschlag4_F.NumericFormat = "n2"
        Me.perCalc_Zuschlag4_F.Precision = 2
        Me.perCalc_Zuschlag4_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag4_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Zuschlag4_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_F.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag4_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag4_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag4_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag4_F.Properties.AutoHeight = False
        Me.perCalc_Zuschlag4_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_Zuschlag4_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag4_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag4_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag4_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag4_F.Properties.ReadOnly = True
        Me.perCalc_Zuschlag4_F.Round1000 = False
        Me.perCalc_Zuschlag4_F.ShowErrorMsg = True
        Me.perCalc_Zuschlag4_F.ShowZeroValue = False
        Me.perCalc_Zuschlag4_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag4_F.TabIndex = 6
        Me.perCalc_Zuschlag4_F.TabStop = False
        '
        'unitCalc_Zuschlag1_F
        '
        Me.unitCalc_Zuschlag1_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag1_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag1_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag1_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag1_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag1_F.Location = New System.Drawing.Point(464, 43)
        Me.unitCalc_Zuschlag1_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag1_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag1_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag1_F.Name = "unitCalc_Zuschlag1_F"
        Me.unitCalc_Zuschlag1_F.Size = New System.Drawing.Size(19, 14)
        Me.unitCalc_Zuschlag1_F.TabIndex = 3
        Me.unitCalc_Zuschlag1_F.Text = "‰"
        '
        'perCalc_Zuschlag1_F
        '
        Me.perCalc_Zuschlag1_F.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag1_F.EditValue = ""
        Me.perCalc_Zuschlag1_F.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag1_F.HideValueByDisabling = False
        Me.perCalc_Zuschlag1_F.IsError = False
        Me.perCalc_Zuschlag1_F.IsPflichtfeld = False
        Me.perCalc_Zuschlag1_F.IsReadOnly = True
        Me.perCalc_Zuschlag1_F.KillValueByDisabling = True
        Me.perCalc_Zuschlag1_F.Location = New System.Drawing.Point(400, 38)
        Me.perCalc_Zuschlag1_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag1_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag1_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag1_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag1_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag1_F.Name = "perCalc_Zuschlag1_F"
        Me.perCalc_Zuschlag1_F.NullByDisabled = True
        Me.perCalc_Zuschlag1_F.NumericFormat = "n2"
        Me.perCalc_Zuschlag1_F.Precision = 2
        Me.perCalc_Zuschlag1_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag1_F.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_F.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag1_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag1_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag1_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag1_F.Properties.AutoHeight = False
        Me.perCalc_Zuschlag1_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_Zuschlag1_F.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag1_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag1_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag1_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag1_F.Properties.ReadOnly = True
        Me.perCalc_Zuschlag1_F.Round1000 = False
        Me.perCalc_Zuschlag1_F.ShowErrorMsg = True
        Me.perCalc_Zuschlag1_F.ShowZeroValue = False
        Me.perCalc_Zuschlag1_F.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag1_F.TabIndex = 2
        Me.perCalc_Zuschlag1_F.TabStop = False
        '
        'chkCalcGefahren_Zuschlag4
        '
        Me.chkCalcGefahren_Zuschlag4.Fehlermeldung = Nothing
        Me.chkCalcGefahren_Zuschlag4.IsError = False
        Me.chkCalcGefahren_Zuschlag4.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag4.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag4.Location = New System.Drawing.Point(583, 70)
        Me.chkCalcGefahren_Zuschlag4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag4.Name = "chkCalcGefahren_Zuschlag4"
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag4.Properties.AutoWidth = True
        Me.chkCalcGefahren_Zuschlag4.Properties.Caption = "Angrenzende Weichdachgebäude"
        Me.chkCalcGefahren_Zuschlag4.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalcGefahren_Zuschlag4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag4.Size = New System.Drawing.Size(235, 19)
        Me.chkCalcGefahren_Zuschlag4.TabIndex = 3
        Me.chkCalcGefahren_Zuschlag4.Tag = "Save"
        Me.chkCalcGefahren_Zuschlag4.Visible = False
        '
        'chkCalcGefahren_Zuschlag1
        '
        Me.chkCalcGefahren_Zuschlag1.Fehlermeldung = Nothing
        Me.chkCalcGefahren_Zuschlag1.IsError = False
        Me.chkCalcGefahren_Zuschlag1.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag1.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag1.Location = New System.Drawing.Point(583, 37)
        Me.chkCalcGefahren_Zuschlag1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag1.Name = "chkCalcGefahren_Zuschlag1"
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag1.Properties.AutoWidth = True
        Me.chkCalcGefahren_Zuschlag1.Properties.Caption = ""
        Me.chkCalcGefahren_Zuschlag1.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalcGefahren_Zuschlag1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag1.Size = New System.Drawing.Size(23, 19)
        Me.chkCalcGefahren_Zuschlag1.TabIndex = 0
        Me.chkCalcGefahren_Zuschlag1.Tag = "Save"
        Me.chkCalcGefahren_Zuschlag1.Visible = False
        '
        'grp01_VSU
        '
        Me.grp01_VSU.AktivesPanel = False
        Me.grp01_VSU.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grp01_VSU.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grp01_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp01_VSU.Appearance.Options.UseBackColor = True
        Me.grp01_VSU.Appearance.Options.UseBorderColor = True
        Me.grp01_VSU.Appearance.Options.UseFont = True
        Me.grp01_VSU.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp01_VSU.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grp01_VSU.AppearanceCaption.Options.UseFont = True
        Me.grp01_VSU.AppearanceCaption.Options.UseForeColor = True
        Me.grp01_VSU.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01_VSU.Controls.Add(Me.PictureBox5)
        Me.grp01_VSU.Controls.Add(Me.optProduktvariante)
        Me.grp01_VSU.Controls.Add(Me.infoFeuerBetrieb)
        Me.grp01_VSU.Controls.Add(Me.lblFeuerBetrieb)
        Me.grp01_VSU.Controls.Add(Me.infoCalc_GG_VSU1)
        Me.grp01_VSU.Controls.Add(Me.GenLabelEUR7)
        Me.grp01_VSU.Controls.Add(Me.GenLabelEUR3)
        Me.grp01_VSU.Controls.Add(Me.GenLabelEUR2)
        Me.grp01_VSU.Controls.Add(Me.lblCalc_GG_VSU1)
        Me.grp01_VSU.Controls.Add(Me.lblCalc_GG_VSU2)
        Me.grp01_VSU.Controls.Add(Me.intFläche_ha)
        Me.grp01_VSU.Controls.Add(Me.curVSUabweichend)
        Me.grp01_VSU.Controls.Add(Me.lblCalc_GG_VSU)
        Me.grp01_VSU.Controls.Add(Me.curVSU)
        Me.grp01_VSU.Enabled = False
        Me.grp01_VSU.FireScrollEventOnMouseWheel = True
        Me.grp01_VSU.Label = "ha-Modell Feuer-Inhalt"
        Me.grp01_VSU.Location = New System.Drawing.Point(0, 0)
        Me.grp01_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01_VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01_VSU.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01_VSU.Name = "grp01_VSU"
        Me.grp01_VSU.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01_VSU.Size = New System.Drawing.Size(944, 218)
        Me.grp01_VSU.TabIndex = 0
        Me.grp01_VSU.UseDisabledStatePainter = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(154, 151)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox5.TabIndex = 468
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'optProduktvariante
        '
        Me.optProduktvariante.EditValue = CType(1, Short)
        Me.optProduktvariante.Location = New System.Drawing.Point(400, 29)
        Me.optProduktvariante.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optProduktvariante.Name = "optProduktvariante"
        Me.optProduktvariante.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optProduktvariante.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optProduktvariante.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optProduktvariante.Properties.Appearance.Options.UseBackColor = True
        Me.optProduktvariante.Properties.Appearance.Options.UseFont = True
        Me.optProduktvariante.Properties.Appearance.Options.UseForeColor = True
        Me.optProduktvariante.Properties.Appearance.Options.UseTextOptions = True
        Me.optProduktvariante.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optProduktvariante.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optProduktvariante.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optProduktvariante.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optProduktvariante.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optProduktvariante.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optProduktvariante.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optProduktvariante.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optProduktvariante.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optProduktvariante.Properties.AppearanceFocused.Options.UseFont = True
        Me.optProduktvariante.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optProduktvariante.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optProduktvariante.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optProduktvariante.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optProduktvariante.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optProduktvariante.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optProduktvariante.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optProduktvariante.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optProduktvariante.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optProduktvariante.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optProduktvariante.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Komfortschutz"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Basisschutz")})
        Me.optProduktvariante.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optProduktvariante.Size = New System.Drawing.Size(271, 56)
        Me.optProduktvariante.TabIndex = 1
        '
        'infoFeuerBetrieb
        '
        Me.infoFeuerBetrieb.Image = CType(resources.GetObject("infoFeuerBetrieb.Image"), System.Drawing.Image)
        Me.infoFeuerBetrieb.Location = New System.Drawing.Point(117, 36)
        Me.infoFeuerBetrieb.Margin = New System.Windows.Forms.Padding(0)
        Me.infoFeuerBetrieb.Name = "infoFeuerBetrieb"
        Me.infoFeuerBetrieb.Size = New System.Drawing.Size(14, 14)
        Me.infoFeuerBetrieb.TabIndex = 467
        Me.infoFeuerBetrieb.TabStop = False
        Me.infoFeuerBetrieb.Visible = False
        '
        'lblFeuerBetrieb
        '
        Me.lblFeuerBetrieb.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFeuerBetrieb.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFeuerBetrieb.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFeuerBetrieb.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFeuerBetrieb.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFeuerBetrieb.Location = New System.Drawing.Point(11, 36)
        Me.lblFeuerBetrieb.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblFeuerBetrieb.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFeuerBetrieb.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFeuerBetrieb.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.lblFeuerBetrieb.Name = "lblFeuerBetrieb"
        Me.lblFeuerBetrieb.Size = New System.Drawing.Size(101, 14)
        Me.lblFeuerBetrieb.TabIndex = 0
        Me.lblFeuerBetrieb.Text = "Produktvariante"
        '
        'infoCalc_GG_VSU1
        '
        Me.infoCalc_GG_VSU1.Image = CType(resources.GetObject("infoCalc_GG_VSU1.Image"), System.Drawing.Image)
        Me.infoCalc_GG_VSU1.Location = New System.Drawing.Point(923, 18)
        Me.infoCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(0)
        Me.infoCalc_GG_VSU1.Name = "infoCalc_GG_VSU1"
        Me.infoCalc_GG_VSU1.Size = New System.Drawing.Size(14, 14)
        Me.infoCalc_GG_VSU1.TabIndex = 455
        Me.infoCalc_GG_VSU1.TabStop = False
        '
        'GenLabelEUR7
        '
        Me.GenLabelEUR7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR7.Location = New System.Drawing.Point(495, 151)
        Me.GenLabelEUR7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR7.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR7.Name = "GenLabelEUR7"
        Me.GenLabelEUR7.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR7.TabIndex = 7
        Me.GenLabelEUR7.Text = "€"
        '
        'GenLabelEUR3
        '
        Me.GenLabelEUR3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR3.Location = New System.Drawing.Point(495, 187)
        Me.GenLabelEUR3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR3.Name = "GenLabelEUR3"
        Me.GenLabelEUR3.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR3.TabIndex = 10
        Me.GenLabelEUR3.Text = "€"
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR2.Location = New System.Drawing.Point(495, 96)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(16, 14)
        Me.GenLabelEUR2.TabIndex = 4
        Me.GenLabelEUR2.Text = "ha"
        '
        'lblCalc_GG_VSU1
        '
        Me.lblCalc_GG_VSU1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_GG_VSU1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_GG_VSU1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_GG_VSU1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_GG_VSU1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalc_GG_VSU1.Location = New System.Drawing.Point(11, 96)
        Me.lblCalc_GG_VSU1.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc_GG_VSU1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_GG_VSU1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_GG_VSU1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalc_GG_VSU1.Name = "lblCalc_GG_VSU1"
        Me.lblCalc_GG_VSU1.Size = New System.Drawing.Size(379, 32)
        Me.lblCalc_GG_VSU1.TabIndex = 2
        Me.lblCalc_GG_VSU1.Text = "Umfang der bewirtschafteten landwirtschaftlichen Betriebs-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "fläche  einschl." & _
            " gepachteter und stillgelegter Flächen"
        '
        'lblCalc_GG_VSU2
        '
        Me.lblCalc_GG_VSU2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc_GG_VSU2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc_GG_VSU2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc_GG_VSU2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc_GG_VSU2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc_GG_VSU2.Location = New System.Drawing.Point(11, 187)
        Me.lblCalc_GG_VSU2.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc_GG_VSU2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc_GG_VSU2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc_GG_VSU2.Margin = New System.Windows.Forms.Padding(5, 7, 5, 0)
        Me.lblCalc_GG_VSU2.Name = "lblCalc_GG_VSU2"
        Me.lblCalc_GG_VSU2.Size = New System.Drawing.Size(263, 14)
        Me.lblCalc_GG_VSU2.TabIndex = 8
        Me.lblCalc_GG_VSU2.Text = "Abweichend höhere Versicherungssumme"
    End Sub

End Class

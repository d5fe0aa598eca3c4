Partial Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeVersicherung))
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag5_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag5_FE.Properties.AutoHeight = False
        Me.perCalc_Zuschlag5_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_Zuschlag5_FE.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag5_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag5_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag5_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag5_FE.Properties.ReadOnly = True
        Me.perCalc_Zuschlag5_FE.Round1000 = False
        Me.perCalc_Zuschlag5_FE.ShowErrorMsg = True
        Me.perCalc_Zuschlag5_FE.ShowZeroValue = False
        Me.perCalc_Zuschlag5_FE.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag5_FE.TabIndex = 467
        Me.perCalc_Zuschlag5_FE.TabStop = False
        Me.perCalc_Zuschlag5_FE.Visible = False
        '
        'optCalcGefahren_Zuschlag6
        '
        Me.optCalcGefahren_Zuschlag6.Location = New System.Drawing.Point(232, 143)
        Me.optCalcGefahren_Zuschlag6.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optCalcGefahren_Zuschlag6.Name = "optCalcGefahren_Zuschlag6"
        Me.optCalcGefahren_Zuschlag6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optCalcGefahren_Zuschlag6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag6.Properties.Appearance.Options.UseBackColor = True
        Me.optCalcGefahren_Zuschlag6.Properties.Appearance.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag6.Properties.AppearanceFocused.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optCalcGefahren_Zuschlag6.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optCalcGefahren_Zuschlag6.Size = New System.Drawing.Size(100, 25)
        Me.optCalcGefahren_Zuschlag6.TabIndex = 18
        '
        'optCalcGefahren_Zuschlag2
        '
        Me.optCalcGefahren_Zuschlag2.Location = New System.Drawing.Point(232, 111)
        Me.optCalcGefahren_Zuschlag2.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optCalcGefahren_Zuschlag2.Name = "optCalcGefahren_Zuschlag2"
        Me.optCalcGefahren_Zuschlag2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optCalcGefahren_Zuschlag2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag2.Properties.Appearance.Options.UseBackColor = True
        Me.optCalcGefahren_Zuschlag2.Properties.Appearance.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag2.Properties.AppearanceFocused.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optCalcGefahren_Zuschlag2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optCalcGefahren_Zuschlag2.Size = New System.Drawing.Size(100, 25)
        Me.optCalcGefahren_Zuschlag2.TabIndex = 14
        '
        'GenLabel29
        '
        Me.GenLabel29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel29.Location = New System.Drawing.Point(12, 116)
        Me.GenLabel29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel29.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel29.Name = "GenLabel29"
        Me.GenLabel29.Size = New System.Drawing.Size(217, 14)
        Me.GenLabel29.TabIndex = 13
        Me.GenLabel29.Text = "Angrenzende Weichdachgebäude"
        '
        'optCalcGefahren_Zuschlag5
        '
        Me.optCalcGefahren_Zuschlag5.Location = New System.Drawing.Point(232, 79)
        Me.optCalcGefahren_Zuschlag5.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optCalcGefahren_Zuschlag5.Name = "optCalcGefahren_Zuschlag5"
        Me.optCalcGefahren_Zuschlag5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optCalcGefahren_Zuschlag5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag5.Properties.Appearance.Options.UseBackColor = True
        Me.optCalcGefahren_Zuschlag5.Properties.Appearance.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag5.Properties.AppearanceFocused.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optCalcGefahren_Zuschlag5.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optCalcGefahren_Zuschlag5.Size = New System.Drawing.Size(100, 25)
        Me.optCalcGefahren_Zuschlag5.TabIndex = 10
        '
        'GenLabel28
        '
        Me.GenLabel28.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel28.Location = New System.Drawing.Point(12, 84)
        Me.GenLabel28.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel28.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel28.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel28.Name = "GenLabel28"
        Me.GenLabel28.Size = New System.Drawing.Size(176, 14)
        Me.GenLabel28.TabIndex = 9
        Me.GenLabel28.Text = "Gebäude mit offenen Seiten"
        '
        'optCalcGefahren_Zuschlag1
        '
        Me.optCalcGefahren_Zuschlag1.Location = New System.Drawing.Point(232, 47)
        Me.optCalcGefahren_Zuschlag1.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optCalcGefahren_Zuschlag1.Name = "optCalcGefahren_Zuschlag1"
        Me.optCalcGefahren_Zuschlag1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optCalcGefahren_Zuschlag1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag1.Properties.Appearance.Options.UseBackColor = True
        Me.optCalcGefahren_Zuschlag1.Properties.Appearance.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag1.Properties.AppearanceFocused.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optCalcGefahren_Zuschlag1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optCalcGefahren_Zuschlag1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optCalcGefahren_Zuschlag1.Size = New System.Drawing.Size(100, 25)
        Me.optCalcGefahren_Zuschlag1.TabIndex = 1
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(218, 52)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox9.TabIndex = 466
        Me.PictureBox9.TabStop = False
        '
        'GenLabel27
        '
        Me.GenLabel27.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel27.Location = New System.Drawing.Point(12, 46)
        Me.GenLabel27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel27.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel27.Name = "GenLabel27"
        Me.GenLabel27.Size = New System.Drawing.Size(212, 28)
        Me.GenLabel27.TabIndex = 0
        Me.GenLabel27.Text = "Außenwände überwiegend aus Holz und/oder Dach weich"
        '
        'GenLabel26
        '
        Me.GenLabel26.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel26.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel26.Location = New System.Drawing.Point(644, 54)
        Me.GenLabel26.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel26.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel26.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel26.Name = "GenLabel26"
        Me.GenLabel26.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel26.TabIndex = 8
        Me.GenLabel26.Text = "%"
        Me.GenLabel26.Visible = False
        '
        'perCalc_Zuschlag1_ST
        '
        Me.perCalc_Zuschlag1_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag1_ST.EditValue = ""
        Me.perCalc_Zuschlag1_ST.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag1_ST.HideValueByDisabling = False
        Me.perCalc_Zuschlag1_ST.IsError = False
        Me.perCalc_Zuschlag1_ST.IsPflichtfeld = False
        Me.perCalc_Zuschlag1_ST.IsReadOnly = True
        Me.perCalc_Zuschlag1_ST.KillValueByDisabling = True
        Me.perCalc_Zuschlag1_ST.Location = New System.Drawing.Point(580, 49)
        Me.perCalc_Zuschlag1_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag1_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag1_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag1_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag1_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag1_ST.Name = "perCalc_Zuschlag1_ST"
        Me.perCalc_Zuschlag1_ST.NullByDisabled = True
        Me.perCalc_Zuschlag1_ST.NumericFormat = "n0"
        Me.perCalc_Zuschlag1_ST.Precision = 0
        Me.perCalc_Zuschlag1_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag1_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalc_Zuschlag1_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Zuschlag1_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag1_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag1_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag1_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag1_ST.Properties.AutoHeight = False
        Me.perCalc_Zuschlag1_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalc_Zuschlag1_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag1_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag1_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag1_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag1_ST.Properties.ReadOnly = True
        Me.perCalc_Zuschlag1_ST.Round1000 = False
        Me.perCalc_Zuschlag1_ST.ShowErrorMsg = True
        Me.perCalc_Zuschlag1_ST.ShowZeroValue = False
        Me.perCalc_Zuschlag1_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag1_ST.TabIndex = 7
        Me.perCalc_Zuschlag1_ST.TabStop = False
        Me.perCalc_Zuschlag1_ST.Visible = False
        '
        'infoCalcGefahren_Zuschlag6
        '
        Me.infoCalcGefahren_Zuschlag6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.infoCalcGefahren_Zuschlag6.Image = CType(resources.GetObject("infoCalcGefahren_Zuschlag6.Image"), System.Drawing.Image)
        Me.infoCalcGefahren_Zuschlag6.Location = New System.Drawing.Point(218, 148)
        Me.infoCalcGefahren_Zuschlag6.Margin = New System.Windows.Forms.Padding(0)
        Me.infoCalcGefahren_Zuschlag6.Name = "infoCalcGefahren_Zuschlag6"
        Me.infoCalcGefahren_Zuschlag6.Size = New System.Drawing.Size(14, 14)
        Me.infoCalcGefahren_Zuschlag6.TabIndex = 462
        Me.infoCalcGefahren_Zuschlag6.TabStop = False
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel2.Location = New System.Drawing.Point(644, 213)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel2.TabIndex = 22
        Me.GenLabel2.Text = "%"
        Me.GenLabel2.Visible = False
        '
        'lblCalcGefahren_Zuschlag6
        '
        Me.lblCalcGefahren_Zuschlag6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcGefahren_Zuschlag6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcGefahren_Zuschlag6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcGefahren_Zuschlag6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcGefahren_Zuschlag6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcGefahren_Zuschlag6.Location = New System.Drawing.Point(12, 142)
        Me.lblCalcGefahren_Zuschlag6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcGefahren_Zuschlag6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcGefahren_Zuschlag6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcGefahren_Zuschlag6.Name = "lblCalcGefahren_Zuschlag6"
        Me.lblCalcGefahren_Zuschlag6.Size = New System.Drawing.Size(212, 28)
        Me.lblCalcGefahren_Zuschlag6.TabIndex = 17
        Me.lblCalcGefahren_Zuschlag6.Text = "Gebäude mit Sonnenkollektoren /Photovoltaikanlagen"
        '
        'perCalc_Zuschlag4_ST
        '
        Me.perCalc_Zuschlag4_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag4_ST.EditValue = ""
        Me.perCalc_Zuschlag4_ST.Enabled = False
        Me.perCalc_Zuschlag4_ST.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag4_ST.HideValueByDisabling = True
        Me.perCalc_Zuschlag4_ST.IsError = False
        Me.perCalc_Zuschlag4_ST.IsPflichtfeld = False
        Me.perCalc_Zuschlag4_ST.IsReadOnly = False
        Me.perCalc_Zuschlag4_ST.KillValueByDisabling = False
        Me.perCalc_Zuschlag4_ST.Location = New System.Drawing.Point(580, 208)
        Me.perCalc_Zuschlag4_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag4_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag4_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag4_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag4_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag4_ST.Name = "perCalc_Zuschlag4_ST"
        Me.perCalc_Zuschlag4_ST.NullByDisabled = True
        Me.perCalc_Zuschlag4_ST.NumericFormat = "n1"
        Me.perCalc_Zuschlag4_ST.Precision = 1
        Me.perCalc_Zuschlag4_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag4_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag4_ST.Properties.AutoHeight = False
        Me.perCalc_Zuschlag4_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag4_ST.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag4_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag4_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag4_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag4_ST.Round1000 = False
        Me.perCalc_Zuschlag4_ST.ShowErrorMsg = True
        Me.perCalc_Zuschlag4_ST.ShowZeroValue = False
        Me.perCalc_Zuschlag4_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag4_ST.TabIndex = 21
        Me.perCalc_Zuschlag4_ST.Visible = False
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel1.Location = New System.Drawing.Point(524, 213)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(13, 14)
        Me.GenLabel1.TabIndex = 20
        Me.GenLabel1.Text = "%"
        Me.GenLabel1.Visible = False
        '
        'perCalc_Zuschlag4_LW
        '
        Me.perCalc_Zuschlag4_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag4_LW.EditValue = ""
        Me.perCalc_Zuschlag4_LW.Enabled = False
        Me.perCalc_Zuschlag4_LW.Fehlermeldung = Nothing
        Me.perCalc_Zuschlag4_LW.HideValueByDisabling = True
        Me.perCalc_Zuschlag4_LW.IsError = False
        Me.perCalc_Zuschlag4_LW.IsPflichtfeld = False
        Me.perCalc_Zuschlag4_LW.IsReadOnly = False
        Me.perCalc_Zuschlag4_LW.KillValueByDisabling = False
        Me.perCalc_Zuschlag4_LW.Location = New System.Drawing.Point(460, 208)
        Me.perCalc_Zuschlag4_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Zuschlag4_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Zuschlag4_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Zuschlag4_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Zuschlag4_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Zuschlag4_LW.Name = "perCalc_Zuschlag4_LW"
        Me.perCalc_Zuschlag4_LW.NullByDisabled = True
        Me.perCalc_Zuschlag4_LW.NumericFormat = "n1"
        Me.perCalc_Zuschlag4_LW.Precision = 1
        Me.perCalc_Zuschlag4_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalc_Zuschlag4_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Zuschlag4_LW.Properties.AutoHeight = False
        Me.perCalc_Zuschlag4_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Zuschlag4_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalc_Zuschlag4_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Zuschlag4_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Zuschlag4_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Zuschlag4_LW.Round1000 = False
        Me.perCalc_Zuschlag4_LW.ShowErrorMsg = True
        Me.perCalc_Zuschlag4_LW.ShowZeroValue = False
        Me.perCalc_Zuschlag4_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Zuschlag4_LW.TabIndex = 19
        Me.perCalc_Zuschlag4_LW.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(885, 25)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox4.TabIndex = 460
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'unitCalc_Zuschlag5_F
        '
        Me.unitCalc_Zuschlag5_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag5_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag5_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag5_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag5_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalc_Zuschlag5_F.Location = New System.Drawing.Point(644, 84)
        Me.unitCalc_Zuschlag5_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalc_Zuschlag5_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalc_Zuschlag5_F.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalc_Zuschlag5_F.Name = "unitCalc_Zuschlag5_F"
        Me.unitCalc_Zuschlag5_F.Size = New System.Drawing.Size(19, 17)
        Me.unitCalc_Zuschlag5_F.TabIndex = 12
        Me.unitCalc_Zuschlag5_F.Text = "‰"
        '
        'unitCalc_Zuschlag4_F
        '
        Me.unitCalc_Zuschlag4_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalc_Zuschlag4_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalc_Zuschlag4_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalc_Zuschlag4_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalc_Zuschlag4_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None

    End Sub

End Class

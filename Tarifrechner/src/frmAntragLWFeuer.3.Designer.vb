Partial Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.GenLabelEUR119.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR119.Location = New System.Drawing.Point(606, 102)
        Me.GenLabelEUR119.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR119.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR119.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR119.Name = "GenLabelEUR119"
        Me.GenLabelEUR119.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR119.TabIndex = 540
        Me.GenLabelEUR119.Text = "€"
        '
        'GenLabelEUR120
        '
        Me.GenLabelEUR120.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR120.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR120.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR120.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR120.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR120.Location = New System.Drawing.Point(500, 102)
        Me.GenLabelEUR120.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR120.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR120.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR120.Name = "GenLabelEUR120"
        Me.GenLabelEUR120.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR120.TabIndex = 539
        Me.GenLabelEUR120.Text = "€"
        '
        'GenLabelEUR121
        '
        Me.GenLabelEUR121.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR121.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR121.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR121.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR121.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR121.Location = New System.Drawing.Point(394, 102)
        Me.GenLabelEUR121.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR121.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR121.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR121.Name = "GenLabelEUR121"
        Me.GenLabelEUR121.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR121.TabIndex = 538
        Me.GenLabelEUR121.Text = "€"
        '
        'unitRechenweg_ZS8_ED_BU
        '
        Me.unitRechenweg_ZS8_ED_BU.Location = New System.Drawing.Point(474, 293)
        Me.unitRechenweg_ZS8_ED_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.unitRechenweg_ZS8_ED_BU.Name = "unitRechenweg_ZS8_ED_BU"
        Me.unitRechenweg_ZS8_ED_BU.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_ED_BU.TabIndex = 535
        Me.unitRechenweg_ZS8_ED_BU.Text = "%"
        '
        'unitRechenweg_ZS8_Elem_BU
        '
        Me.unitRechenweg_ZS8_Elem_BU.Location = New System.Drawing.Point(792, 293)
        Me.unitRechenweg_ZS8_Elem_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.unitRechenweg_ZS8_Elem_BU.Name = "unitRechenweg_ZS8_Elem_BU"
        Me.unitRechenweg_ZS8_Elem_BU.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_Elem_BU.TabIndex = 537
        Me.unitRechenweg_ZS8_Elem_BU.Text = "%"
        '
        'unitRechenweg_ZS8_ST_BU
        '
        Me.unitRechenweg_ZS8_ST_BU.Location = New System.Drawing.Point(686, 293)
        Me.unitRechenweg_ZS8_ST_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.unitRechenweg_ZS8_ST_BU.Name = "unitRechenweg_ZS8_ST_BU"
        Me.unitRechenweg_ZS8_ST_BU.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_ST_BU.TabIndex = 536
        Me.unitRechenweg_ZS8_ST_BU.Text = "%"
        '
        'unitRechenweg_ZS8_LW_BU
        '
        Me.unitRechenweg_ZS8_LW_BU.Location = New System.Drawing.Point(580, 293)
        Me.unitRechenweg_ZS8_LW_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.unitRechenweg_ZS8_LW_BU.Name = "unitRechenweg_ZS8_LW_BU"
        Me.unitRechenweg_ZS8_LW_BU.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_LW_BU.TabIndex = 534
        Me.unitRechenweg_ZS8_LW_BU.Text = "%"
        '
        'curRechenweg_ZS7a_Elem_BU
        '
        Me.curRechenweg_ZS7a_Elem_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_ZS7a_Elem_BU.EditValue = ""
        Me.curRechenweg_ZS7a_Elem_BU.Fehlermeldung = Nothing
        Me.curRechenweg_ZS7a_Elem_BU.HideValueByDisabling = False
        Me.curRechenweg_ZS7a_Elem_BU.IsError = False
        Me.curRechenweg_ZS7a_Elem_BU.IsPflichtfeld = False
        Me.curRechenweg_ZS7a_Elem_BU.IsReadOnly = True
        Me.curRechenweg_ZS7a_Elem_BU.KillValueByDisabling = True
        Me.curRechenweg_ZS7a_Elem_BU.Location = New System.Drawing.Point(726, 161)
        Me.curRechenweg_ZS7a_Elem_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_ZS7a_Elem_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_ZS7a_Elem_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_ZS7a_Elem_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_ZS7a_Elem_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_ZS7a_Elem_BU.Name = "curRechenweg_ZS7a_Elem_BU"
        Me.curRechenweg_ZS7a_Elem_BU.NullByDisabled = True
        Me.curRechenweg_ZS7a_Elem_BU.NumericFormat = "n2"
        Me.curRechenweg_ZS7a_Elem_BU.Precision = 2
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AutoHeight = False
        Me.curRechenweg_ZS7a_Elem_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curRechenweg_ZS7a_Elem_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_ZS7a_Elem_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_ZS7a_Elem_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_ZS7a_Elem_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_ZS7a_Elem_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_ZS7a_Elem_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_ZS7a_Elem_BU.Properties.ReadOnly = True
        Me.curRechenweg_ZS7a_Elem_BU.Round1000 = False
        Me.curRechenweg_ZS7a_Elem_BU.ShowErrorMsg = True
        Me.curRechenweg_ZS7a_Elem_BU.ShowZeroValue = False
        Me.curRechenweg_ZS7a_Elem_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_ZS7a_Elem_BU.TabIndex = 532
        Me.curRechenweg_ZS7a_Elem_BU.TabStop = False
        '
        'unitRechenweg_ZS8_F_BU
        '
        Me.unitRechenweg_ZS8_F_BU.Location = New System.Drawing.Point(365, 293)
        Me.unitRechenweg_ZS8_F_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.unitRechenweg_ZS8_F_BU.Name = "unitRechenweg_ZS8_F_BU"
        Me.unitRechenweg_ZS8_F_BU.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_F_BU.TabIndex = 533
        Me.unitRechenweg_ZS8_F_BU.Text = "%"
        '
        'lblRechenweg_Elem_BU
        '
        Me.lblRechenweg_Elem_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_Elem_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_Elem_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_Elem_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_Elem_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRechenweg_Elem_BU.Location = New System.Drawing.Point(726, 32)
        Me.lblRechenweg_Elem_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_Elem_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_Elem_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_Elem_BU.Name = "lblRechenweg_Elem_BU"
        Me.lblRechenweg_Elem_BU.Size = New System.Drawing.Size(64, 14)
        Me.lblRechenweg_Elem_BU.TabIndex = 530
        Me.lblRechenweg_Elem_BU.Text = "Elementar"
        '
        'curRechenweg_NB_Elem_BU
        '
        Me.curRechenweg_NB_Elem_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_NB_Elem_BU.EditValue = ""
        Me.curRechenweg_NB_Elem_BU.Fehlermeldung = Nothing
        Me.curRechenweg_NB_Elem_BU.HideValueByDisabling = False
        Me.curRechenweg_NB_Elem_BU.IsError = False
        Me.curRechenweg_NB_Elem_BU.IsPflichtfeld = False
        Me.curRechenweg_NB_Elem_BU.IsReadOnly = True
        Me.curRechenweg_NB_Elem_BU.KillValueByDisabling = True
        Me.curRechenweg_NB_Elem_BU.Location = New System.Drawing.Point(726, 225)
        Me.curRechenweg_NB_Elem_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_NB_Elem_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_NB_Elem_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_NB_Elem_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_NB_Elem_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_NB_Elem_BU.Name = "curRechenweg_NB_Elem_BU"
        Me.curRechenweg_NB_Elem_BU.NullByDisabled = True
        Me.curRechenweg_NB_Elem_BU.NumericFormat = "n2"
        Me.curRechenweg_NB_Elem_BU.Precision = 2
        Me.curRechenweg_NB_Elem_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_NB_Elem_BU.Properties.AutoHeight = False
        Me.curRechenweg_NB_Elem_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curRechenweg_NB_Elem_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_NB_Elem_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_NB_Elem_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_NB_Elem_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_NB_Elem_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_NB_Elem_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_NB_Elem_BU.Properties.ReadOnly = True
        Me.curRechenweg_NB_Elem_BU.Round1000 = False
        Me.curRechenweg_NB_Elem_BU.ShowErrorMsg = True
        Me.curRechenweg_NB_Elem_BU.ShowZeroValue = False
        Me.curRechenweg_NB_Elem_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_NB_Elem_BU.TabIndex = 529
        Me.curRechenweg_NB_Elem_BU.TabStop = False
        '
        'curRechenweg_DN_Elem_BU
        '
        Me.curRechenweg_DN_Elem_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_DN_Elem_BU.EditValue = ""
        Me.curRechenweg_DN_Elem_BU.Fehlermeldung = Nothing
        Me.curRechenweg_DN_Elem_BU.HideValueByDisabling = False
        Me.curRechenweg_DN_Elem_BU.IsError = False
        Me.curRechenweg_DN_Elem_BU.IsPflichtfeld = False
        Me.curRechenweg_DN_Elem_BU.IsReadOnly = True
        Me.curRechenweg_DN_Elem_BU.KillValueByDisabling = True
        Me.curRechenweg_DN_Elem_BU.Location = New System.Drawing.Point(726, 193)
        Me.curRechenweg_DN_Elem_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_DN_Elem_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_DN_Elem_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_DN_Elem_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_DN_Elem_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_DN_Elem_BU.Name = "curRechenweg_DN_Elem_BU"
        Me.curRechenweg_DN_Elem_BU.NullByDisabled = True
        Me.curRechenweg_DN_Elem_BU.NumericFormat = "n2"
        Me.curRechenweg_DN_Elem_BU.Precision = 2
        Me.curRechenweg_DN_Elem_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_DN_Elem_BU.Properties.AutoHeight = False
        Me.curRechenweg_DN_Elem_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curRechenweg_DN_Elem_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_DN_Elem_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_DN_Elem_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_DN_Elem_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_DN_Elem_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_DN_Elem_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_DN_Elem_BU.Properties.ReadOnly = True
        Me.curRechenweg_DN_Elem_BU.Round1000 = False
        Me.curRechenweg_DN_Elem_BU.ShowErrorMsg = True
        Me.curRechenweg_DN_Elem_BU.ShowZeroValue = False
        Me.curRechenweg_DN_Elem_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_DN_Elem_BU.TabIndex = 528
        Me.curRechenweg_DN_Elem_BU.TabStop = False
        '
        'curRechenweg_SN_Elem_BU
        '
        Me.curRechenweg_SN_Elem_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_SN_Elem_BU.EditValue = ""
        Me.curRechenweg_SN_Elem_BU.Fehlermeldung = Nothing
        Me.curRechenweg_SN_Elem_BU.HideValueByDisabling = False
        Me.curRechenweg_SN_Elem_BU.IsError = False
        Me.curRechenweg_SN_Elem_BU.IsPflichtfeld = False
        Me.curRechenweg_SN_Elem_BU.IsReadOnly = True
        Me.curRechenweg_SN_Elem_BU.KillValueByDisabling = True
        Me.curRechenweg_SN_Elem_BU.Location = New System.Drawing.Point(726, 257)
        Me.curRechenweg_SN_Elem_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_SN_Elem_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_SN_Elem_BU.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147352576})
        Me.curRechenweg_SN_Elem_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_SN_Elem_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_SN_Elem_BU.Name = "curRechenweg_SN_Elem_BU"
        Me.curRechenweg_SN_Elem_BU.NullByDisabled = True
        Me.curRechenweg_SN_Elem_BU.NumericFormat = "n2"
        Me.curRechenweg_SN_Elem_BU.Precision = 2
        Me.curRechenweg_SN_Elem_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_SN_Elem_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_SN_Elem_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_SN_Elem_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_SN_Elem_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_SN_Elem_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_SN_Elem_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_SN_Elem_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_SN_Elem_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_SN_Elem_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_SN_Elem_BU.Properties.AutoHeight = False
        Me.curRechenweg_SN_Elem_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curRechenweg_SN_Elem_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_SN_Elem_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_SN_Elem_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_SN_Elem_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_SN_Elem_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_SN_Elem_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_SN_Elem_BU.Properties.ReadOnly = True
        Me.curRechenweg_SN_Elem_BU.Round1000 = False
        Me.curRechenweg_SN_Elem_BU.ShowErrorMsg = True
        Me.curRechenweg_SN_Elem_BU.ShowZeroValue = False
        Me.curRechenweg_SN_Elem_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_SN_Elem_BU.TabIndex = 526
        Me.curRechenweg_SN_Elem_BU.TabStop = False
        '
        'curRechenweg_ZS8_Elem_BU
        '
        Me.curRechenweg_ZS8_Elem_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_ZS8_Elem_BU.EditValue = ""
        Me.curRechenweg_ZS8_Elem_BU.Fehlermeldung = Nothing
        Me.curRechenweg_ZS8_Elem_BU.HideValueByDisabling = False
        Me.curRechenweg_ZS8_Elem_BU.IsError = False
        Me.curRechenweg_ZS8_Elem_BU.IsPflichtfeld = False
        Me.curRechenweg_ZS8_Elem_BU.IsReadOnly = True
        Me.curRechenweg_ZS8_Elem_BU.KillValueByDisabling = True
        Me.curRechenweg_ZS8_Elem_BU.Location = New System.Drawing.Point(726, 289)
        Me.curRechenweg_ZS8_Elem_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_ZS8_Elem_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_ZS8_Elem_BU.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147352576})
        Me.curRechenweg_ZS8_Elem_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_ZS8_Elem_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_ZS8_Elem_BU.Name = "curRechenweg_ZS8_Elem_BU"
        Me.curRechenweg_ZS8_Elem_BU.NullByDisabled = True
        Me.curRechenweg_ZS8_Elem_BU.NumericFormat = "n1"
        Me.curRechenweg_ZS8_Elem_BU.Precision = 1
        Me.curRechenweg_ZS8_Elem_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_ZS8_Elem_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_ZS8_Elem_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS8_Elem_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS8_Elem_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_ZS8_Elem_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_ZS8_Elem_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_ZS8_Elem_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_ZS8_Elem_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_ZS8_Elem_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_ZS8_Elem_BU.Properties.AutoHeight = False
        Me.curRechenweg_ZS8_Elem_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.curRechenweg_ZS8_Elem_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_ZS8_Elem_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_ZS8_Elem_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_ZS8_Elem_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_ZS8_Elem_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_ZS8_Elem_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_ZS8_Elem_BU.Properties.ReadOnly = True
        Me.curRechenweg_ZS8_Elem_BU.Round1000 = False
        Me.curRechenweg_ZS8_Elem_BU.ShowErrorMsg = True
        Me.curRechenweg_ZS8_Elem_BU.ShowZeroValue = False
        Me.curRechenweg_ZS8_Elem_BU.Size = New System.Drawing.Size(60, 25)
        Me.curRechenweg_ZS8_Elem_BU.TabIndex = 525
        Me.curRechenweg_ZS8_Elem_BU.TabStop = False
        '
        'curRechenweg_B_Elem_BU
        '
        Me.curRechenweg_B_Elem_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_Elem_BU.EditValue = ""
        Me.curRechenweg_B_Elem_BU.Fehlermeldung = Nothing
        Me.curRechenweg_B_Elem_BU.HideValueByDisabling = False
        Me.curRechenweg_B_Elem_BU.IsError = False
        Me.curRechenweg_B_Elem_BU.IsPflichtfeld = False
        Me.curRechenweg_B_Elem_BU.IsReadOnly = True
        Me.curRechenweg_B_Elem_BU.KillValueByDisabling = True
        Me.curRechenweg_B_Elem_BU.Location = New System.Drawing.Point(726, 97)
        Me.curRechenweg_B_Elem_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_B_Elem_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_B_Elem_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_Elem_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_B_Elem_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_B_Elem_BU.Name = "curRechenweg_B_Elem_BU"
        Me.curRechenweg_B_Elem_BU.NullByDisabled = True
        Me.curRechenweg_B_Elem_BU.NumericFormat = "n2"
        Me.curRechenweg_B_Elem_BU.Precision = 2
        Me.curRechenweg_B_Elem_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_B_Elem_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_B_Elem_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_Elem_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_Elem_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_B_Elem_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_B_Elem_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_B_Elem_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_B_Elem_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_Elem_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
    End Sub

End Class

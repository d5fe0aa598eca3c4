Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    ' Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    ' Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    ' Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart37()
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_LW.Properties.AutoHeight = False
        Me.perCalcSB_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalcSB_LW.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalcSB_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalcSB_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalcSB_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalcSB_LW.Properties.ReadOnly = True
        Me.perCalcSB_LW.Round1000 = False
        Me.perCalcSB_LW.ShowErrorMsg = True
        Me.perCalcSB_LW.ShowZeroValue = False
        Me.perCalcSB_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalcSB_LW.TabIndex = 10
        Me.perCalcSB_LW.TabStop = False
        Me.unitCalcSB_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitCalcSB_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitCalcSB_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitCalcSB_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitCalcSB_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitCalcSB_ED.Location = New System.Drawing.Point(524, 84)
        Me.unitCalcSB_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitCalcSB_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitCalcSB_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.unitCalcSB_ED.Name = "unitCalcSB_ED"
        Me.unitCalcSB_ED.Size = New System.Drawing.Size(13, 14)
        Me.unitCalcSB_ED.TabIndex = 9
        Me.unitCalcSB_ED.Text = "%"
        Me.perCalcSB_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_ED.EditValue = ""
        Me.perCalcSB_ED.Fehlermeldung = Nothing
        Me.perCalcSB_ED.HideValueByDisabling = False
        Me.perCalcSB_ED.IsError = False
        Me.perCalcSB_ED.IsPflichtfeld = False
        Me.perCalcSB_ED.IsReadOnly = True
        Me.perCalcSB_ED.KillValueByDisabling = True
        Me.perCalcSB_ED.Location = New System.Drawing.Point(460, 79)
        Me.perCalcSB_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalcSB_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalcSB_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalcSB_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalcSB_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalcSB_ED.Name = "perCalcSB_ED"
        Me.perCalcSB_ED.NullByDisabled = True
        Me.perCalcSB_ED.NumericFormat = "n0"
        Me.perCalcSB_ED.Precision = 0
        Me.perCalcSB_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalcSB_ED.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.perCalcSB_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ED.Properties.Appearance.Options.UseBackColor = True
        Me.perCalcSB_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalcSB_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalcSB_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalcSB_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalcSB_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalcSB_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalcSB_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalcSB_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalcSB_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalcSB_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perCalcSB_ED.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalcSB_ED.Properties.AutoHeight = False
        Me.perCalcSB_ED.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.perCalcSB_ED.Properties.DisplayFormat.FormatString = "n2"
        Me.perCalcSB_ED.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalcSB_ED.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalcSB_ED.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalcSB_ED.Properties.ReadOnly = True
        Me.perCalcSB_ED.Round1000 = False
        Me.perCalcSB_ED.ShowErrorMsg = True
        Me.perCalcSB_ED.ShowZeroValue = False
        Me.perCalcSB_ED.Size = New System.Drawing.Size(60, 25)
        Me.perCalcSB_ED.TabIndex = 8
        Me.perCalcSB_ED.TabStop = False
        Me.lblCalcSBRabatt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcSBRabatt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcSBRabatt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcSBRabatt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcSBRabatt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcSBRabatt.Location = New System.Drawing.Point(12, 87)
        Me.lblCalcSBRabatt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcSBRabatt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcSBRabatt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcSBRabatt.Name = "lblCalcSBRabatt"
        Me.lblCalcSBRabatt.Size = New System.Drawing.Size(126, 14)
        Me.lblCalcSBRabatt.TabIndex = 7
        Me.lblCalcSBRabatt.Text = "Selbstbehalt-Rabatt"
        Me.lblCalcSB_ST.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcSB_ST.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcSB_ST.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcSB_ST.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcSB_ST.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcSB_ST.Location = New System.Drawing.Point(700, 27)
        Me.lblCalcSB_ST.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcSB_ST.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcSB_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcSB_ST.Name = "lblCalcSB_ST"
        Me.lblCalcSB_ST.Size = New System.Drawing.Size(15, 14)
        Me.lblCalcSB_ST.TabIndex = 5
        Me.lblCalcSB_ST.Text = "ST"
        Me.lblCalcSB_ST.ToolTip = "Sturm/Hagel"
        Me.lblCalcSelbstbehalt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcSelbstbehalt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcSelbstbehalt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcSelbstbehalt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcSelbstbehalt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcSelbstbehalt.Location = New System.Drawing.Point(12, 52)
        Me.lblCalcSelbstbehalt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcSelbstbehalt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcSelbstbehalt.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcSelbstbehalt.Name = "lblCalcSelbstbehalt"
        Me.lblCalcSelbstbehalt.Size = New System.Drawing.Size(79, 14)
        Me.lblCalcSelbstbehalt.TabIndex = 0
        Me.lblCalcSelbstbehalt.Text = "Selbstbehalt"
        Me.lblCalcSB_LW.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcSB_LW.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcSB_LW.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcSB_LW.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcSB_LW.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcSB_LW.Location = New System.Drawing.Point(580, 27)
        Me.lblCalcSB_LW.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcSB_LW.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcSB_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcSB_LW.Name = "lblCalcSB_LW"
        Me.lblCalcSB_LW.Size = New System.Drawing.Size(20, 14)
        Me.lblCalcSB_LW.TabIndex = 3
        Me.lblCalcSB_LW.Text = "LW"
        Me.lblCalcSB_LW.ToolTip = "Leitungswasser"
        Me.lblCalcSB_ED.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcSB_ED.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcSB_ED.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcSB_ED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcSB_ED.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcSB_ED.Location = New System.Drawing.Point(460, 27)
        Me.lblCalcSB_ED.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcSB_ED.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcSB_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblCalcSB_ED.Name = "lblCalcSB_ED"
        Me.lblCalcSB_ED.Size = New System.Drawing.Size(17, 14)
        Me.lblCalcSB_ED.TabIndex = 1
        Me.lblCalcSB_ED.Text = "ED"
        Me.lblCalcSB_ED.ToolTip = "Einbruchdiebstahl einschl. Vandalismus"
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.AktivesPanel = False
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Appearance.Options.UseBackColor = True
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Appearance.Options.UseBorderColor = True
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Appearance.Options.UseFont = True
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.AppearanceCaption.Options.UseFont = True
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.AppearanceCaption.Options.UseForeColor = True
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.perCalc_Nachlass_ST)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.LabelControl40)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.LabelControl52)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.perCalc_Nachlass_LW)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.LabelControl55)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.LabelControl56)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.perCalc_Nachlass_ED)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.LabelControl57)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.perCalc_Nachlass_F)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.perCalc_Abw_GS)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.perCalc_Abw_ST)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.unitCalc_Abw_GS)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.lblAbweichungGesamt)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.unitCalc_Abw_ST)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.perCalc_Abw_LW)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.unitCalc_Abw_LW)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.unitCalc_Abw_ED)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.perCalc_Abw_ED)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.unitCalc_Abw_F)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.perCalc_Abw_F)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.perCalc_Zuschlag_ST)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.lblZuschlagAbschlag)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.unitCalc_Zuschlag_ST)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.perCalc_Zuschlag_LW)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.unitCalc_Zuschlag_LW)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.unitCalc_Zuschlag_ED)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.perCalc_Zuschlag_ED)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.unitCalc_Zuschlag_F)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.perCalc_Zuschlag_F)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.lblCalc_2_ST)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.lblCalc_2_LW)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.lblCalc_2_ED)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.lblCalc_2_F)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.lblAbweichenderGrundbeitrag)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.bsCalc_ABS_ST)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.unitCalc_ABS_ST)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.bsCalc_ABS_LW)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.unitCalc_ABS_LW)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.unitCalc_ABS_ED)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.bsCalc_ABS_ED)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.unitCalc_ABS_F)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Controls.Add(Me.bsCalc_ABS_F)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Enabled = False
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Label = "Anpassung der Grundbeitragssätze"
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Location = New System.Drawing.Point(0, 625)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Margin = New System.Windows.Forms.Padding(5)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Name = "grpCalc_3_AbweichenderGrundbeitragssatz"
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Padding = New System.Windows.Forms.Padding(5)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.Size = New System.Drawing.Size(944, 183)
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.TabIndex = 3
        Me.grpCalc_3_AbweichenderGrundbeitragssatz.UseDisabledStatePainter = False
        Me.perCalc_Nachlass_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Nachlass_ST.EditValue = ""
        Me.perCalc_Nachlass_ST.Enabled = False
        Me.perCalc_Nachlass_ST.Fehlermeldung = Nothing
        Me.perCalc_Nachlass_ST.HideValueByDisabling = True
        Me.perCalc_Nachlass_ST.IsError = False
        Me.perCalc_Nachlass_ST.IsPflichtfeld = False
        Me.perCalc_Nachlass_ST.IsReadOnly = False
        Me.perCalc_Nachlass_ST.KillValueByDisabling = False
        Me.perCalc_Nachlass_ST.Location = New System.Drawing.Point(700, 79)
        Me.perCalc_Nachlass_ST.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Nachlass_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Nachlass_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Nachlass_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Nachlass_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Nachlass_ST.Name = "perCalc_Nachlass_ST"
        Me.perCalc_Nachlass_ST.NullByDisabled = True
        Me.perCalc_Nachlass_ST.NumericFormat = "n1"
        Me.perCalc_Nachlass_ST.Precision = 1
        Me.perCalc_Nachlass_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Nachlass_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_ST.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Nachlass_ST.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Nachlass_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Nachlass_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Nachlass_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Nachlass_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Nachlass_ST.Properties.AutoHeight = False
        Me.perCalc_Nachlass_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Nachlass_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_Nachlass_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Nachlass_ST.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_Nachlass_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Nachlass_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Nachlass_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Nachlass_ST.Round1000 = False
        Me.perCalc_Nachlass_ST.ShowErrorMsg = True
        Me.perCalc_Nachlass_ST.ShowZeroValue = False
        Me.perCalc_Nachlass_ST.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Nachlass_ST.TabIndex = 20
        Me.perCalc_Nachlass_ST.Tag = "Save"
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl40.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl40.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl40.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl40.Location = New System.Drawing.Point(12, 116)
        Me.LabelControl40.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl40.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl40.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(218, 14)
        Me.LabelControl40.TabIndex = 22
        Me.LabelControl40.Text = "Zuschlag auf den Tarifbeitragssatz"
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl52.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl52.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl52.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl52.Location = New System.Drawing.Point(764, 85)
        Me.LabelControl52.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl52.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl52.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(13, 14)
        Me.LabelControl52.TabIndex = 21
        Me.LabelControl52.Text = "%"
        Me.perCalc_Nachlass_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Nachlass_LW.EditValue = ""
        Me.perCalc_Nachlass_LW.Enabled = False
        Me.perCalc_Nachlass_LW.Fehlermeldung = Nothing
        Me.perCalc_Nachlass_LW.HideValueByDisabling = True
        Me.perCalc_Nachlass_LW.IsError = False
        Me.perCalc_Nachlass_LW.IsPflichtfeld = False
        Me.perCalc_Nachlass_LW.IsReadOnly = False
        Me.perCalc_Nachlass_LW.KillValueByDisabling = False
        Me.perCalc_Nachlass_LW.Location = New System.Drawing.Point(580, 79)
        Me.perCalc_Nachlass_LW.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Nachlass_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Nachlass_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Nachlass_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Nachlass_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Nachlass_LW.Name = "perCalc_Nachlass_LW"
        Me.perCalc_Nachlass_LW.NullByDisabled = True
        Me.perCalc_Nachlass_LW.NumericFormat = "n1"
        Me.perCalc_Nachlass_LW.Precision = 1
        Me.perCalc_Nachlass_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Nachlass_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_LW.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Nachlass_LW.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Nachlass_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Nachlass_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Nachlass_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Nachlass_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Nachlass_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Nachlass_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Nachlass_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Nachlass_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Nachlass_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Nachlass_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Nachlass_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Nachlass_LW.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_LW.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_LW.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perCalc_Nachlass_LW.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perCalc_Nachlass_LW.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perCalc_Nachlass_LW.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perCalc_Nachlass_LW.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Nachlass_LW.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Nachlass_LW.Properties.AutoHeight = False
        Me.perCalc_Nachlass_LW.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perCalc_Nachlass_LW.Properties.DisplayFormat.FormatString = "c2"
        Me.perCalc_Nachlass_LW.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Nachlass_LW.Properties.EditFormat.FormatString = "c2"
        Me.perCalc_Nachlass_LW.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perCalc_Nachlass_LW.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perCalc_Nachlass_LW.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perCalc_Nachlass_LW.Round1000 = False
        Me.perCalc_Nachlass_LW.ShowErrorMsg = True
        Me.perCalc_Nachlass_LW.ShowZeroValue = False
        Me.perCalc_Nachlass_LW.Size = New System.Drawing.Size(60, 25)
        Me.perCalc_Nachlass_LW.TabIndex = 18
        Me.perCalc_Nachlass_LW.Tag = "Save"
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl55.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl55.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl55.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl55.Location = New System.Drawing.Point(644, 85)
        Me.LabelControl55.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl55.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl55.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(13, 14)
        Me.LabelControl55.TabIndex = 19
        Me.LabelControl55.Text = "%"
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl56.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl56.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl56.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl56.Location = New System.Drawing.Point(524, 85)
        Me.LabelControl56.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl56.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl56.Margin = New System.Windows.Forms.Padding(0, 4, 5, 4)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(13, 14)
        Me.LabelControl56.TabIndex = 17
        Me.LabelControl56.Text = "%"
        Me.perCalc_Nachlass_ED.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Nachlass_ED.EditValue = ""
        Me.perCalc_Nachlass_ED.Enabled = False
        Me.perCalc_Nachlass_ED.Fehlermeldung = Nothing
        Me.perCalc_Nachlass_ED.HideValueByDisabling = True
        Me.perCalc_Nachlass_ED.IsError = False
        Me.perCalc_Nachlass_ED.IsPflichtfeld = False
        Me.perCalc_Nachlass_ED.IsReadOnly = False
        Me.perCalc_Nachlass_ED.KillValueByDisabling = False
        Me.perCalc_Nachlass_ED.Location = New System.Drawing.Point(460, 79)
        Me.perCalc_Nachlass_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perCalc_Nachlass_ED.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.perCalc_Nachlass_ED.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perCalc_Nachlass_ED.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perCalc_Nachlass_ED.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perCalc_Nachlass_ED.Name = "perCalc_Nachlass_ED"
        Me.perCalc_Nachlass_ED.NullByDisabled = True
        Me.perCalc_Nachlass_ED.NumericFormat = "n1"
        Me.perCalc_Nachlass_ED.Precision = 1
        Me.perCalc_Nachlass_ED.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perCalc_Nachlass_ED.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_ED.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_ED.Properties.Appearance.Options.UseFont = True
        Me.perCalc_Nachlass_ED.Properties.Appearance.Options.UseForeColor = True
        Me.perCalc_Nachlass_ED.Properties.Appearance.Options.UseTextOptions = True
        Me.perCalc_Nachlass_ED.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perCalc_Nachlass_ED.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Nachlass_ED.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_ED.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_ED.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perCalc_Nachlass_ED.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perCalc_Nachlass_ED.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perCalc_Nachlass_ED.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perCalc_Nachlass_ED.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perCalc_Nachlass_ED.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perCalc_Nachlass_ED.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perCalc_Nachlass_ED.Properties.AppearanceFocused.Options.UseFont = True
        Me.perCalc_Nachlass_ED.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perCalc_Nachlass_ED.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.perCalc_Nachlass_ED.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    End Sub

End Class

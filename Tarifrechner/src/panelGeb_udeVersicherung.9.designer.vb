Imports Tarifrechner.globalLayout

Partial Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelGebäudeVersicherung))
        '
        'GenNumericEdit6
        '
        Me.GenNumericEdit6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GenNumericEdit6.Properties.AutoHeight = False
        Me.GenNumericEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GenNumericEdit6.Properties.DisplayFormat.FormatString = "n2"
        Me.GenNumericEdit6.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GenNumericEdit6.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenNumericEdit6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenNumericEdit6.Properties.ReadOnly = True
        Me.GenNumericEdit6.Round1000 = False
        Me.GenNumericEdit6.ShowErrorMsg = True
        Me.GenNumericEdit6.ShowZeroValue = False
        Me.GenNumericEdit6.Size = New System.Drawing.Size(60, 25)
        Me.GenNumericEdit6.TabIndex = 26
        Me.GenNumericEdit6.TabStop = False
        Me.GenNumericEdit6.Visible = False
        '
        'perSN_FE
        '
        Me.perSN_FE.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSN_FE.EditValue = ""
        Me.perSN_FE.Fehlermeldung = Nothing
        Me.perSN_FE.HideValueByDisabling = True
        Me.perSN_FE.IsError = False
        Me.perSN_FE.IsPflichtfeld = False
        Me.perSN_FE.IsReadOnly = False
        Me.perSN_FE.KillValueByDisabling = False
        Me.perSN_FE.Location = New System.Drawing.Point(340, 47)
        Me.perSN_FE.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.perSN_FE.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.perSN_FE.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.perSN_FE.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.perSN_FE.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.perSN_FE.Name = "perSN_FE"
        Me.perSN_FE.NullByDisabled = True
        Me.perSN_FE.NumericFormat = "n1"
        Me.perSN_FE.Precision = 1
        Me.perSN_FE.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.perSN_FE.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.perSN_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perSN_FE.Properties.Appearance.Options.UseBackColor = True
        Me.perSN_FE.Properties.Appearance.Options.UseFont = True
        Me.perSN_FE.Properties.Appearance.Options.UseForeColor = True
        Me.perSN_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.perSN_FE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perSN_FE.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSN_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perSN_FE.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perSN_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perSN_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perSN_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perSN_FE.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perSN_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perSN_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perSN_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.perSN_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perSN_FE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perSN_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.perSN_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perSN_FE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perSN_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perSN_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perSN_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perSN_FE.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perSN_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perSN_FE.Properties.AutoHeight = False
        Me.perSN_FE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perSN_FE.Properties.DisplayFormat.FormatString = "n2"
        Me.perSN_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.perSN_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perSN_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perSN_FE.Round1000 = False
        Me.perSN_FE.ShowErrorMsg = True
        Me.perSN_FE.ShowZeroValue = False
        Me.perSN_FE.Size = New System.Drawing.Size(60, 25)
        Me.perSN_FE.TabIndex = 2
        '
        'GenLabel23
        '
        Me.GenLabel23.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel23.Location = New System.Drawing.Point(340, 27)
        Me.GenLabel23.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel23.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel23.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel23.Name = "GenLabel23"
        Me.GenLabel23.Size = New System.Drawing.Size(15, 14)
        Me.GenLabel23.TabIndex = 1
        Me.GenLabel23.Text = "FE"
        Me.GenLabel23.ToolTip = "Feuer"
        Me.GenLabel23.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'grp01FeuerRohbau
        '
        Me.grp01FeuerRohbau.AktivesPanel = False
        Me.grp01FeuerRohbau.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp01FeuerRohbau.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp01FeuerRohbau.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp01FeuerRohbau.Appearance.Options.UseBackColor = True
        Me.grp01FeuerRohbau.Appearance.Options.UseBorderColor = True
        Me.grp01FeuerRohbau.Appearance.Options.UseFont = True
        Me.grp01FeuerRohbau.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp01FeuerRohbau.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp01FeuerRohbau.AppearanceCaption.Options.UseFont = True
        Me.grp01FeuerRohbau.AppearanceCaption.Options.UseForeColor = True
        Me.grp01FeuerRohbau.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01FeuerRohbau.Controls.Add(Me.info01FeuerRohbau)
        Me.grp01FeuerRohbau.Controls.Add(Me.chkAnschlussdeckungOhne)
        Me.grp01FeuerRohbau.Controls.Add(Me.chkAnschlussdeckungMit)
        Me.grp01FeuerRohbau.Controls.Add(Me.optBauträger)
        Me.grp01FeuerRohbau.Controls.Add(Me.dtmFertigstellung)
        Me.grp01FeuerRohbau.Controls.Add(Me.sufVertragsbeginn)
        Me.grp01FeuerRohbau.Controls.Add(Me.GenLabel4)
        Me.grp01FeuerRohbau.Controls.Add(Me.GenLabel5)
        Me.grp01FeuerRohbau.Controls.Add(Me.PictureBox1)
        Me.grp01FeuerRohbau.Controls.Add(Me.PictureBox2)
        Me.grp01FeuerRohbau.Controls.Add(Me.GenLabel6)
        Me.grp01FeuerRohbau.FireScrollEventOnMouseWheel = True
        Me.grp01FeuerRohbau.Label = "Feuer-Rohbau"
        Me.grp01FeuerRohbau.Location = New System.Drawing.Point(0, 0)
        Me.grp01FeuerRohbau.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01FeuerRohbau.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01FeuerRohbau.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01FeuerRohbau.Name = "grp01FeuerRohbau"
        Me.grp01FeuerRohbau.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01FeuerRohbau.Size = New System.Drawing.Size(910, 168)
        Me.grp01FeuerRohbau.TabIndex = 0
        Me.grp01FeuerRohbau.UseDisabledStatePainter = False
        '
        'info01FeuerRohbau
        '
        Me.info01FeuerRohbau.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info01FeuerRohbau.Image = CType(resources.GetObject("info01FeuerRohbau.Image"), System.Drawing.Image)
        Me.info01FeuerRohbau.Location = New System.Drawing.Point(885, 25)
        Me.info01FeuerRohbau.Margin = New System.Windows.Forms.Padding(0)
        Me.info01FeuerRohbau.Name = "info01FeuerRohbau"
        Me.info01FeuerRohbau.Size = New System.Drawing.Size(14, 14)
        Me.info01FeuerRohbau.TabIndex = 466
        Me.info01FeuerRohbau.TabStop = False
        '
        'chkAnschlussdeckungOhne
        '
        Me.chkAnschlussdeckungOhne.Fehlermeldung = Nothing
        Me.chkAnschlussdeckungOhne.IsError = False
        Me.chkAnschlussdeckungOhne.IsPflichtfeld = False
        Me.chkAnschlussdeckungOhne.KillCheckByDisabling = False
        Me.chkAnschlussdeckungOhne.Location = New System.Drawing.Point(340, 99)
        Me.chkAnschlussdeckungOhne.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkAnschlussdeckungOhne.Name = "chkAnschlussdeckungOhne"
        Me.chkAnschlussdeckungOhne.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkAnschlussdeckungOhne.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkAnschlussdeckungOhne.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkAnschlussdeckungOhne.Properties.Appearance.Options.UseBackColor = True
        Me.chkAnschlussdeckungOhne.Properties.Appearance.Options.UseFont = True
        Me.chkAnschlussdeckungOhne.Properties.Appearance.Options.UseForeColor = True
        Me.chkAnschlussdeckungOhne.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAnschlussdeckungOhne.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkAnschlussdeckungOhne.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkAnschlussdeckungOhne.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkAnschlussdeckungOhne.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkAnschlussdeckungOhne.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkAnschlussdeckungOhne.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkAnschlussdeckungOhne.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkAnschlussdeckungOhne.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkAnschlussdeckungOhne.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkAnschlussdeckungOhne.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkAnschlussdeckungOhne.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkAnschlussdeckungOhne.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkAnschlussdeckungOhne.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkAnschlussdeckungOhne.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkAnschlussdeckungOhne.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkAnschlussdeckungOhne.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkAnschlussdeckungOhne.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkAnschlussdeckungOhne.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkAnschlussdeckungOhne.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkAnschlussdeckungOhne.Properties.AutoHeight = False
        Me.chkAnschlussdeckungOhne.Properties.AutoWidth = True
        Me.chkAnschlussdeckungOhne.Properties.Caption = "ohne Anschlussdeckung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.chkAnschlussdeckungOhne.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkAnschlussdeckungOhne.Size = New System.Drawing.Size(174, 19)
        Me.chkAnschlussdeckungOhne.TabIndex = 5
        Me.chkAnschlussdeckungOhne.Tag = "Save"
        '
        'chkAnschlussdeckungMit
        '
        Me.chkAnschlussdeckungMit.Fehlermeldung = Nothing
        Me.chkAnschlussdeckungMit.IsError = False
        Me.chkAnschlussdeckungMit.IsPflichtfeld = False
        Me.chkAnschlussdeckungMit.KillCheckByDisabling = False
        Me.chkAnschlussdeckungMit.Location = New System.Drawing.Point(340, 67)
        Me.chkAnschlussdeckungMit.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkAnschlussdeckungMit.Name = "chkAnschlussdeckungMit"
        Me.chkAnschlussdeckungMit.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkAnschlussdeckungMit.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkAnschlussdeckungMit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkAnschlussdeckungMit.Properties.Appearance.Options.UseBackColor = True
        Me.chkAnschlussdeckungMit.Properties.Appearance.Options.UseFont = True
        Me.chkAnschlussdeckungMit.Properties.Appearance.Options.UseForeColor = True
        Me.chkAnschlussdeckungMit.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAnschlussdeckungMit.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkAnschlussdeckungMit.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkAnschlussdeckungMit.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkAnschlussdeckungMit.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkAnschlussdeckungMit.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkAnschlussdeckungMit.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkAnschlussdeckungMit.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkAnschlussdeckungMit.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkAnschlussdeckungMit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkAnschlussdeckungMit.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkAnschlussdeckungMit.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkAnschlussdeckungMit.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkAnschlussdeckungMit.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkAnschlussdeckungMit.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkAnschlussdeckungMit.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkAnschlussdeckungMit.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkAnschlussdeckungMit.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkAnschlussdeckungMit.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkAnschlussdeckungMit.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkAnschlussdeckungMit.Properties.AutoHeight = False
        Me.chkAnschlussdeckungMit.Properties.AutoWidth = True
        Me.chkAnschlussdeckungMit.Properties.Caption = "mit Anschlussdeckung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.chkAnschlussdeckungMit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkAnschlussdeckungMit.Size = New System.Drawing.Size(161, 19)
        Me.chkAnschlussdeckungMit.TabIndex = 4
        Me.chkAnschlussdeckungMit.Tag = "Save"
        '
        'optBauträger
        '
        Me.optBauträger.Location = New System.Drawing.Point(340, 128)
        Me.optBauträger.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optBauträger.Name = "optBauträger"
        Me.optBauträger.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optBauträger.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBauträger.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optBauträger.Properties.Appearance.Options.UseBackColor = True
        Me.optBauträger.Properties.Appearance.Options.UseFont = True
        Me.optBauträger.Properties.Appearance.Options.UseForeColor = True
        Me.optBauträger.Properties.Appearance.Options.UseTextOptions = True
        Me.optBauträger.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBauträger.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBauträger.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optBauträger.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optBauträger.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optBauträger.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optBauträger.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBauträger.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBauträger.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optBauträger.Properties.AppearanceFocused.Options.UseFont = True
        Me.optBauträger.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optBauträger.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optBauträger.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBauträger.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optBauträger.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optBauträger.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optBauträger.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optBauträger.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optBauträger.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBauträger.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optBauträger.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optBauträger.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optBauträger.Size = New System.Drawing.Size(120, 25)
        Me.optBauträger.TabIndex = 7
        '
        'dtmFertigstellung
        '
        Me.dtmFertigstellung.EditValue = Nothing
        Me.dtmFertigstellung.Location = New System.Drawing.Point(340, 32)
        Me.dtmFertigstellung.Name = "dtmFertigstellung"
        Me.dtmFertigstellung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.Appearance.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.dtmFertigstellung.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dtmFertigstellung.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dtmFertigstellung.Properties.AppearanceDisabled.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dtmFertigstellung.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceDropDown.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceDropDownHeaderHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceDropDownHeaderHighlight.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceDropDownHighlight.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceDropDownHighlight.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.dtmFertigstellung.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.dtmFertigstellung.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.dtmFertigstellung.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.dtmFertigstellung.Properties.AppearanceWeekNumber.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.dtmFertigstellung.Properties.AppearanceWeekNumber.Options.UseFont = True
        Me.dtmFertigstellung.Properties.AutoHeight = False
        Me.dtmFertigstellung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.dtmFertigstellung.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtmFertigstellung.Properties.LookAndFeel.SkinName = "Rentador"
        Me.dtmFertigstellung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dtmFertigstellung.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtmFertigstellung.Size = New System.Drawing.Size(100, 25)
        Me.dtmFertigstellung.TabIndex = 1
        '
        'sufVertragsbeginn
        '
        Me.sufVertragsbeginn.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufVertragsbeginn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufVertragsbeginn.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufVertragsbeginn.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufVertragsbeginn.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufVertragsbeginn.Location = New System.Drawing.Point(447, 36)
        Me.sufVertragsbeginn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufVertragsbeginn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufVertragsbeginn.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.sufVertragsbeginn.Name = "sufVertragsbeginn"
        Me.sufVertragsbeginn.Size = New System.Drawing.Size(72, 16)
        Me.sufVertragsbeginn.TabIndex = 2
        Me.sufVertragsbeginn.Text = "(TT.MM.JJJJ)"
        '
        'GenLabel4
        '
        Me.GenLabel4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel4.Location = New System.Drawing.Point(12, 37)
        Me.GenLabel4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel4.Name = "GenLabel4"
        Me.GenLabel4.Size = New System.Drawing.Size(245, 14)
        Me.GenLabel4.TabIndex = 0
        Me.GenLabel4.Text = "Voraussichtliches Fertigstellungsdatum"
        '
        'GenLabel5
        '
        Me.GenLabel5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel5.Location = New System.Drawing.Point(12, 68)
        Me.GenLabel5.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel5.Name = "GenLabel5"
        Me.GenLabel5.Size = New System.Drawing.Size(266, 14)
        Me.GenLabel5.TabIndex = 3
        Me.GenLabel5.Text = "Rohbauversicherung gegen Feuerschäden"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(274, 132)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox1.TabIndex = 456
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(283, 68)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox2.TabIndex = 455
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'GenLabel6
        '
        Me.GenLabel6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel6.Location = New System.Drawing.Point(12, 132)
        Me.GenLabel6.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.GenLabel6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel6.Margin = New System.Windows.Forms.Padding(5, 7, 5, 4)
        Me.GenLabel6.Name = "GenLabel6"
        Me.GenLabel6.Size = New System.Drawing.Size(257, 14)
        Me.GenLabel6.TabIndex = 6
        Me.GenLabel6.Text = "Rohbauerrichtung durch einen Bauträger"
        '
        'grp07BesEinschlüsse
        '
        Me.grp07BesEinschlüsse.AktivesPanel = False
        Me.grp07BesEinschlüsse.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp07BesEinschlüsse.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp07BesEinschlüsse.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp07BesEinschlüsse.Appearance.Options.UseBackColor = True
        Me.grp07BesEinschlüsse.Appearance.Options.UseBorderColor = True
        Me.grp07BesEinschlüsse.Appearance.Options.UseFont = True
        Me.grp07BesEinschlüsse.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp07BesEinschlüsse.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp07BesEinschlüsse.AppearanceCaption.Options.UseFont = True
        Me.grp07BesEinschlüsse.AppearanceCaption.Options.UseForeColor = True
        Me.grp07BesEinschlüsse.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp07BesEinschlüsse.Controls.Add(Me.GenLabelEUR30)
        Me.grp07BesEinschlüsse.Controls.Add(Me.PictureBox8)
        Me.grp07BesEinschlüsse.Controls.Add(Me.PictureBox7)
        Me.grp07BesEinschlüsse.Controls.Add(Me.GenLabelEUR29)
        Me.grp07BesEinschlüsse.Controls.Add(Me.lblCalc344_VSU)
        Me.grp07BesEinschlüsse.Controls.Add(Me.curCalc344_VSU)
        Me.grp07BesEinschlüsse.Controls.Add(Me.lblCalc344)
        Me.grp07BesEinschlüsse.Controls.Add(Me.lblCalc343_VSU)
        Me.grp07BesEinschlüsse.Controls.Add(Me.unitCalc344_LW)
        Me.grp07BesEinschlüsse.Controls.Add(Me.bsCalc344_LW)
        Me.grp07BesEinschlüsse.Controls.Add(Me.chkCalc344_LW)
        Me.grp07BesEinschlüsse.Controls.Add(Me.curCalc343_VSU)
        Me.grp07BesEinschlüsse.Controls.Add(Me.lblCalc343)
        Me.grp07BesEinschlüsse.Controls.Add(Me.bsCalc343_LW)
        Me.grp07BesEinschlüsse.Controls.Add(Me.unitCalc343_LW)
        Me.grp07BesEinschlüsse.Controls.Add(Me.chkCalc343_LW)
        Me.grp07BesEinschlüsse.FireScrollEventOnMouseWheel = True
        Me.grp07BesEinschlüsse.Label = "Besondere Einschlüsse (gemäß Ziffer 4.4)"
        Me.grp07BesEinschlüsse.Location = New System.Drawing.Point(0, 1688)
        Me.grp07BesEinschlüsse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp07BesEinschlüsse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp07BesEinschlüsse.Margin = New System.Windows.Forms.Padding(5)
        Me.grp07BesEinschlüsse.Name = "grp07BesEinschlüsse"
        Me.grp07BesEinschlüsse.Padding = New System.Windows.Forms.Padding(5)
        Me.grp07BesEinschlüsse.Size = New System.Drawing.Size(910, 172)
        Me.grp07BesEinschlüsse.TabIndex = 7
        Me.grp07BesEinschlüsse.UseDisabledStatePainter = False
        Me.grp07BesEinschlüsse.Visible = False
        '
        'GenLabelEUR30
        '
        Me.GenLabelEUR30.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR30.Location = New System.Drawing.Point(305, 137)
        Me.GenLabelEUR30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR30.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR30.Name = "GenLabelEUR30"
        Me.GenLabelEUR30.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR30.TabIndex = 11
        Me.GenLabelEUR30.Text = "€"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(308, 99)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox8.TabIndex = 473
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(308, 27)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox7.TabIndex = 472
        Me.PictureBox7.TabStop = False
        '
        'GenLabelEUR29
        '
        Me.GenLabelEUR29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR29.Location = New System.Drawing.Point(305, 65)
        Me.GenLabelEUR29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR29.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR29.Name = "GenLabelEUR29"
        Me.GenLabelEUR29.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR29.TabIndex = 4
        Me.GenLabelEUR29.Text = "€"
        '
        'lblCalc344_VSU
        '
        Me.lblCalc344_VSU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalc344_VSU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalc344_VSU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalc344_VSU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalc344_VSU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCalc344_VSU.Location = New System.Drawing.Point(166, 134)
        Me.lblCalc344_VSU.LookAndFeel.SkinName = "Office 2007 Blue"
        Me.lblCalc344_VSU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalc344_VSU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalc344_VSU.Margin = New System.Windows.Forms.Padding(5, 4, 5, 0)
        Me.lblCalc344_VSU.Name = "lblCalc344_VSU"
        Me.lblCalc344_VSU.Size = New System.Drawing.Size(24, 14)
        Me.lblCalc344_VSU.TabIndex = 9
        Me.lblCalc344_VSU.Text = "VSe"
        '
        'curCalc344_VSU
        '
        Me.curCalc344_VSU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curCalc344_VSU.EditValue = ""
    End Sub

End Class

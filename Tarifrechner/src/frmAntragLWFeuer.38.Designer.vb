Partial Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()
        '
        'curJBB_F
        '
        Me.curJBB_F.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJBB_F.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_F.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJBB_F.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJBB_F.Name = "curJBB_F"
        Me.curJBB_F.NullByDisabled = True
        Me.curJBB_F.NumericFormat = "n2"
        Me.curJBB_F.Precision = 2
        Me.curJBB_F.Properties.AllowFocused = False
        Me.curJBB_F.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJBB_F.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.curJBB_F.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_F.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJBB_F.Properties.Appearance.Options.UseBackColor = True
        Me.curJBB_F.Properties.Appearance.Options.UseFont = True
        Me.curJBB_F.Properties.Appearance.Options.UseForeColor = True
        Me.curJBB_F.Properties.Appearance.Options.UseTextOptions = True
        Me.curJBB_F.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_F.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_F.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_F.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJBB_F.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJBB_F.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJBB_F.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJBB_F.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJBB_F.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_F.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_F.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJBB_F.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJBB_F.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJBB_F.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_F.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_F.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJBB_F.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJBB_F.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJBB_F.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJBB_F.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJBB_F.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_F.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_F.Properties.AutoHeight = False
        Me.curJBB_F.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJBB_F.Properties.DisplayFormat.FormatString = "c2"
        Me.curJBB_F.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_F.Properties.EditFormat.FormatString = "c2"
        Me.curJBB_F.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_F.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJBB_F.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJBB_F.Properties.ReadOnly = True
        Me.curJBB_F.Round1000 = False
        Me.curJBB_F.ShowErrorMsg = True
        Me.curJBB_F.ShowZeroValue = False
        Me.curJBB_F.Size = New System.Drawing.Size(80, 25)
        Me.curJBB_F.TabIndex = 1
        Me.curJBB_F.TabStop = False
        '
        'lblJBB_GS
        '
        Me.lblJBB_GS.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblJBB_GS.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblJBB_GS.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblJBB_GS.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblJBB_GS.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblJBB_GS.Location = New System.Drawing.Point(185, 102)
        Me.lblJBB_GS.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblJBB_GS.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblJBB_GS.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblJBB_GS.Name = "lblJBB_GS"
        Me.lblJBB_GS.Size = New System.Drawing.Size(52, 17)
        Me.lblJBB_GS.TabIndex = 18
        Me.lblJBB_GS.Text = "Gesamt"
        '
        'curJBB_GS
        '
        Me.curJBB_GS.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_GS.EditValue = ""
        Me.curJBB_GS.Fehlermeldung = Nothing
        Me.curJBB_GS.HideValueByDisabling = True
        Me.curJBB_GS.IsError = False
        Me.curJBB_GS.IsPflichtfeld = False
        Me.curJBB_GS.IsReadOnly = True
        Me.curJBB_GS.KillValueByDisabling = True
        Me.curJBB_GS.Location = New System.Drawing.Point(243, 96)
        Me.curJBB_GS.Margin = New System.Windows.Forms.Padding(10, 7, 3, 7)
        Me.curJBB_GS.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curJBB_GS.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curJBB_GS.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curJBB_GS.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curJBB_GS.Name = "curJBB_GS"
        Me.curJBB_GS.NullByDisabled = True
        Me.curJBB_GS.NumericFormat = "n2"
        Me.curJBB_GS.Precision = 2
        Me.curJBB_GS.Properties.AllowFocused = False
        Me.curJBB_GS.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curJBB_GS.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curJBB_GS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.curJBB_GS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GS.Properties.Appearance.Options.UseBackColor = True
        Me.curJBB_GS.Properties.Appearance.Options.UseFont = True
        Me.curJBB_GS.Properties.Appearance.Options.UseForeColor = True
        Me.curJBB_GS.Properties.Appearance.Options.UseTextOptions = True
        Me.curJBB_GS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_GS.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curJBB_GS.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_GS.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GS.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curJBB_GS.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curJBB_GS.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curJBB_GS.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curJBB_GS.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_GS.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_GS.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GS.Properties.AppearanceFocused.Options.UseFont = True
        Me.curJBB_GS.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curJBB_GS.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.curJBB_GS.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curJBB_GS.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curJBB_GS.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curJBB_GS.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curJBB_GS.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curJBB_GS.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curJBB_GS.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curJBB_GS.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curJBB_GS.Properties.AutoHeight = False
        Me.curJBB_GS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curJBB_GS.Properties.DisplayFormat.FormatString = "c2"
        Me.curJBB_GS.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_GS.Properties.EditFormat.FormatString = "c2"
        Me.curJBB_GS.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curJBB_GS.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curJBB_GS.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curJBB_GS.Properties.ReadOnly = True
        Me.curJBB_GS.Round1000 = False
        Me.curJBB_GS.ShowErrorMsg = True
        Me.curJBB_GS.ShowZeroValue = False
        Me.curJBB_GS.Size = New System.Drawing.Size(80, 25)
        Me.curJBB_GS.TabIndex = 19
        Me.curJBB_GS.TabStop = False
        '
        'grpTarifierungsmerkmale
        '
        Me.grpTarifierungsmerkmale.AktivesPanel = False
        Me.grpTarifierungsmerkmale.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpTarifierungsmerkmale.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpTarifierungsmerkmale.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpTarifierungsmerkmale.Appearance.Options.UseBackColor = True
        Me.grpTarifierungsmerkmale.Appearance.Options.UseBorderColor = True
        Me.grpTarifierungsmerkmale.Appearance.Options.UseFont = True
        Me.grpTarifierungsmerkmale.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpTarifierungsmerkmale.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpTarifierungsmerkmale.AppearanceCaption.Options.UseFont = True
        Me.grpTarifierungsmerkmale.AppearanceCaption.Options.UseForeColor = True
        Me.grpTarifierungsmerkmale.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpTarifierungsmerkmale.Controls.Add(Me.txtBANR)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblBANR)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.cmbHauptwagnis)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.GenLabel2)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.chkCalc_FE)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.chkCalc_EDLWST)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblCalcRisikoPLZ)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.cmbRKZ)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.txtRisikozone)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblRisikozone)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblSicherheitsklasse)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblBetriebsart)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.txtSicherheitsklasse)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblRKZ)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.lblRisikogruppe)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.txtCalcRisikoPLZ)
        Me.grpTarifierungsmerkmale.Controls.Add(Me.txtRisikogruppe)
        Me.grpTarifierungsmerkmale.Label = "Hauptwagnis"
        Me.grpTarifierungsmerkmale.Location = New System.Drawing.Point(5, 5)
        Me.grpTarifierungsmerkmale.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpTarifierungsmerkmale.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpTarifierungsmerkmale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpTarifierungsmerkmale.Name = "grpTarifierungsmerkmale"
        Me.grpTarifierungsmerkmale.Padding = New System.Windows.Forms.Padding(5)
        Me.grpTarifierungsmerkmale.Size = New System.Drawing.Size(592, 132)
        Me.grpTarifierungsmerkmale.TabIndex = 0
        '
        'txtBANR
        '
        Me.txtBANR.EditValue = ""
        Me.txtBANR.Fehlermeldung = Nothing
        Me.txtBANR.HideValueByDisabling = False
        Me.txtBANR.IsError = False
        Me.txtBANR.IsPflichtfeld = False
        Me.txtBANR.IsReadOnly = True
        Me.txtBANR.KillValueByDisabling = False
        Me.txtBANR.Location = New System.Drawing.Point(534, 63)
        Me.txtBANR.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBANR.Name = "txtBANR"
        Me.txtBANR.Properties.AllowFocused = False
        Me.txtBANR.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBANR.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtBANR.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtBANR.Properties.Appearance.Options.UseBackColor = True
        Me.txtBANR.Properties.Appearance.Options.UseFont = True
        Me.txtBANR.Properties.Appearance.Options.UseForeColor = True
        Me.txtBANR.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtBANR.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtBANR.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtBANR.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtBANR.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtBANR.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtBANR.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtBANR.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBANR.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtBANR.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtBANR.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtBANR.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtBANR.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtBANR.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtBANR.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtBANR.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtBANR.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtBANR.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtBANR.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtBANR.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBANR.Properties.AutoHeight = False
        Me.txtBANR.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtBANR.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtBANR.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtBANR.Properties.ReadOnly = True
        Me.txtBANR.Size = New System.Drawing.Size(48, 25)
        Me.txtBANR.TabIndex = 9
        Me.txtBANR.TabStop = False
        '
        'lblBANR
        '
        Me.lblBANR.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBANR.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBANR.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBANR.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBANR.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBANR.Location = New System.Drawing.Point(484, 69)
        Me.lblBANR.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBANR.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBANR.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblBANR.Name = "lblBANR"
        Me.lblBANR.Size = New System.Drawing.Size(33, 14)
        Me.lblBANR.TabIndex = 8
        Me.lblBANR.Text = "BANR"
        '
        'cmbHauptwagnis
        '
        Me.cmbHauptwagnis.Location = New System.Drawing.Point(115, 32)
        Me.cmbHauptwagnis.Name = "cmbHauptwagnis"
        Me.cmbHauptwagnis.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.Appearance.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbHauptwagnis.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbHauptwagnis.Properties.AutoHeight = False
        Me.cmbHauptwagnis.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbHauptwagnis.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbHauptwagnis.Properties.DropDownRows = 3
        Me.cmbHauptwagnis.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbHauptwagnis.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbHauptwagnis.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbHauptwagnis.Properties.ValidateOnEnterKey = True
        Me.cmbHauptwagnis.Size = New System.Drawing.Size(467, 25)
        Me.cmbHauptwagnis.TabIndex = 1
        Me.cmbHauptwagnis.Tag = "Save"
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.GenLabel2.Location = New System.Drawing.Point(17, 101)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(92, 16)
        Me.GenLabel2.TabIndex = 10
        Me.GenLabel2.Text = "Sparten"
        '
        'chkCalc_FE
        '
        Me.chkCalc_FE.Enabled = False
        Me.chkCalc_FE.Fehlermeldung = Nothing
        Me.chkCalc_FE.IsError = False
        Me.chkCalc_FE.IsPflichtfeld = False
        Me.chkCalc_FE.KillCheckByDisabling = False
        Me.chkCalc_FE.Location = New System.Drawing.Point(113, 99)
        Me.chkCalc_FE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkCalc_FE.Name = "chkCalc_FE"
        Me.chkCalc_FE.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_FE.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_FE.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_FE.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_FE.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_FE.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_FE.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_FE.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_FE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_FE.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_FE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_FE.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_FE.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_FE.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_FE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_FE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_FE.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_FE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_FE.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_FE.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_FE.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_FE.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_FE.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_FE.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_FE.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_FE.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_FE.Properties.Caption = "Feuer-Inhalt"
        Me.chkCalc_FE.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_FE.Size = New System.Drawing.Size(120, 19)
        Me.chkCalc_FE.TabIndex = 11
        Me.chkCalc_FE.Tag = "Save"
        '
        'chkCalc_EDLWST
        '
        Me.chkCalc_EDLWST.Enabled = False
        Me.chkCalc_EDLWST.Fehlermeldung = Nothing
        Me.chkCalc_EDLWST.IsError = False
        Me.chkCalc_EDLWST.IsPflichtfeld = False
        Me.chkCalc_EDLWST.KillCheckByDisabling = False
        Me.chkCalc_EDLWST.Location = New System.Drawing.Point(239, 99)
        Me.chkCalc_EDLWST.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkCalc_EDLWST.Name = "chkCalc_EDLWST"
        Me.chkCalc_EDLWST.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalc_EDLWST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_EDLWST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_EDLWST.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalc_EDLWST.Properties.Appearance.Options.UseFont = True
        Me.chkCalc_EDLWST.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalc_EDLWST.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalc_EDLWST.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_EDLWST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_EDLWST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_EDLWST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalc_EDLWST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalc_EDLWST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalc_EDLWST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_EDLWST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_EDLWST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_EDLWST.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalc_EDLWST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalc_EDLWST.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalc_EDLWST.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_EDLWST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalc_EDLWST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalc_EDLWST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalc_EDLWST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalc_EDLWST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalc_EDLWST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalc_EDLWST.Properties.Caption = "ED, LW, ST-Inhalt"
        Me.chkCalc_EDLWST.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.chkCalc_EDLWST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalc_EDLWST.Size = New System.Drawing.Size(147, 19)
        Me.chkCalc_EDLWST.TabIndex = 12
        Me.chkCalc_EDLWST.Tag = "Save"
        Me.chkCalc_EDLWST.ToolTip = "Glasversicherung"
        '
        'lblCalcRisikoPLZ
        '
        Me.lblCalcRisikoPLZ.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblCalcRisikoPLZ.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblCalcRisikoPLZ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCalcRisikoPLZ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblCalcRisikoPLZ.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCalcRisikoPLZ.Location = New System.Drawing.Point(17, 69)
        Me.lblCalcRisikoPLZ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblCalcRisikoPLZ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblCalcRisikoPLZ.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblCalcRisikoPLZ.Name = "lblCalcRisikoPLZ"
        Me.lblCalcRisikoPLZ.Size = New System.Drawing.Size(92, 16)
        Me.lblCalcRisikoPLZ.TabIndex = 2
        Me.lblCalcRisikoPLZ.Text = "Risiko PLZ"
        '
        'cmbRKZ
        '
        Me.cmbRKZ.EditValue = ""
        Me.cmbRKZ.Fehlermeldung = Nothing
        Me.cmbRKZ.HideValueByDisabling = False
        Me.cmbRKZ.IsError = False
        Me.cmbRKZ.IsPflichtfeld = False
        Me.cmbRKZ.IsReadOnly = True
        Me.cmbRKZ.KillValueByDisabling = False
        Me.cmbRKZ.Location = New System.Drawing.Point(413, 64)
        Me.cmbRKZ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbRKZ.MenuManager = Me.BarManager1
        Me.cmbRKZ.Name = "cmbRKZ"
        Me.cmbRKZ.Properties.AllowFocused = False
        Me.cmbRKZ.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbRKZ.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbRKZ.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbRKZ.Properties.Appearance.Options.UseBackColor = True
        Me.cmbRKZ.Properties.Appearance.Options.UseFont = True
        Me.cmbRKZ.Properties.Appearance.Options.UseForeColor = True
        Me.cmbRKZ.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.cmbRKZ.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbRKZ.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbRKZ.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbRKZ.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbRKZ.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbRKZ.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbRKZ.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbRKZ.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbRKZ.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbRKZ.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbRKZ.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbRKZ.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.cmbRKZ.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbRKZ.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbRKZ.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbRKZ.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbRKZ.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbRKZ.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbRKZ.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbRKZ.Properties.AutoHeight = False
        Me.cmbRKZ.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cmbRKZ.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbRKZ.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbRKZ.Properties.ReadOnly = True
        Me.cmbRKZ.Size = New System.Drawing.Size(55, 25)
        Me.cmbRKZ.TabIndex = 7
        Me.cmbRKZ.TabStop = False
        Me.cmbRKZ.Tag = "Save"
        Me.cmbRKZ.ToolTip = "Risikokennziffer"
        '
        'txtRisikozone
        '
        Me.txtRisikozone.Fehlermeldung = Nothing
        Me.txtRisikozone.HideValueByDisabling = False
        Me.txtRisikozone.IsError = False
        Me.txtRisikozone.IsPflichtfeld = False
        Me.txtRisikozone.IsReadOnly = True
        Me.txtRisikozone.KillValueByDisabling = False
        Me.txtRisikozone.Location = New System.Drawing.Point(312, 64)
        Me.txtRisikozone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRisikozone.Name = "txtRisikozone"
        Me.txtRisikozone.Properties.AllowFocused = False
        Me.txtRisikozone.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRisikozone.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtRisikozone.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtRisikozone.Properties.Appearance.Options.UseBackColor = True
        Me.txtRisikozone.Properties.Appearance.Options.UseFont = True
        Me.txtRisikozone.Properties.Appearance.Options.UseForeColor = True
        Me.txtRisikozone.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtRisikozone.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtRisikozone.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtRisikozone.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtRisikozone.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtRisikozone.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtRisikozone.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtRisikozone.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtRisikozone.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtRisikozone.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtRisikozone.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtRisikozone.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtRisikozone.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtRisikozone.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtRisikozone.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtRisikozone.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtRisikozone.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtRisikozone.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtRisikozone.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRisikozone.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtRisikozone.Properties.AutoHeight = False
        Me.txtRisikozone.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtRisikozone.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    End Sub

End Class

Partial Class panelVersicherungsumfangBetrieb
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'lblStichtag
        '
        Me.lblStichtag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblStichtag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblStichtag.Location = New System.Drawing.Point(12, 67)
        Me.lblStichtag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblStichtag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblStichtag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblStichtag.Name = "lblStichtag"
        Me.lblStichtag.Size = New System.Drawing.Size(51, 14)
        Me.lblStichtag.TabIndex = 3
        Me.lblStichtag.Text = "Stichtag"
        '
        'lblStichtagTage
        '
        Me.lblStichtagTage.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblStichtagTage.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblStichtagTage.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblStichtagTage.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblStichtagTage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblStichtagTage.Location = New System.Drawing.Point(12, 35)
        Me.lblStichtagTage.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblStichtagTage.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblStichtagTage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblStichtagTage.Name = "lblStichtagTage"
        Me.lblStichtagTage.Size = New System.Drawing.Size(61, 14)
        Me.lblStichtagTage.TabIndex = 0
        Me.lblStichtagTage.Text = "Meldefrist"
        '
        'optStichtag
        '
        Me.optStichtag.Location = New System.Drawing.Point(417, 63)
        Me.optStichtag.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.optStichtag.Name = "optStichtag"
        Me.optStichtag.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optStichtag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optStichtag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optStichtag.Properties.Appearance.Options.UseBackColor = True
        Me.optStichtag.Properties.Appearance.Options.UseFont = True
        Me.optStichtag.Properties.Appearance.Options.UseForeColor = True
        Me.optStichtag.Properties.Appearance.Options.UseTextOptions = True
        Me.optStichtag.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optStichtag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optStichtag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optStichtag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optStichtag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optStichtag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optStichtag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optStichtag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optStichtag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optStichtag.Properties.AppearanceFocused.Options.UseFont = True
        Me.optStichtag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optStichtag.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optStichtag.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optStichtag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optStichtag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optStichtag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optStichtag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optStichtag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optStichtag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optStichtag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optStichtag.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Erster", "Erster eines Monats"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Letzter", "Letzter eines Monats")})
        Me.optStichtag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optStichtag.Size = New System.Drawing.Size(351, 25)
        Me.optStichtag.TabIndex = 4
        '
        'txtStichtagTage
        '
        Me.txtStichtagTage.EditValue = "10"
        Me.txtStichtagTage.Enabled = False
        Me.txtStichtagTage.Fehlermeldung = Nothing
        Me.txtStichtagTage.HideValueByDisabling = True
        Me.txtStichtagTage.IsError = False
        Me.txtStichtagTage.IsPflichtfeld = False
        Me.txtStichtagTage.IsReadOnly = False
        Me.txtStichtagTage.KillValueByDisabling = False
        Me.txtStichtagTage.Location = New System.Drawing.Point(417, 30)
        Me.txtStichtagTage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtStichtagTage.Name = "txtStichtagTage"
        Me.txtStichtagTage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtStichtagTage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtStichtagTage.Properties.Appearance.Options.UseFont = True
        Me.txtStichtagTage.Properties.Appearance.Options.UseForeColor = True
        Me.txtStichtagTage.Properties.Appearance.Options.UseTextOptions = True
        Me.txtStichtagTage.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtStichtagTage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtStichtagTage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtStichtagTage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtStichtagTage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtStichtagTage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtStichtagTage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtStichtagTage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtStichtagTage.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtStichtagTage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtStichtagTage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtStichtagTage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtStichtagTage.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtStichtagTage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtStichtagTage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.txtStichtagTage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtStichtagTage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtStichtagTage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtStichtagTage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtStichtagTage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtStichtagTage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtStichtagTage.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtStichtagTage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtStichtagTage.Properties.AutoHeight = False
        Me.txtStichtagTage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtStichtagTage.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtStichtagTage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtStichtagTage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtStichtagTage.Properties.MaxLength = 3
        Me.txtStichtagTage.Size = New System.Drawing.Size(40, 25)
        Me.txtStichtagTage.TabIndex = 1
        '
        'unitStichtagTage
        '
        Me.unitStichtagTage.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitStichtagTage.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitStichtagTage.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitStichtagTage.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitStichtagTage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.unitStichtagTage.Location = New System.Drawing.Point(460, 35)
        Me.unitStichtagTage.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitStichtagTage.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitStichtagTage.Margin = New System.Windows.Forms.Padding(0, 4, 3, 4)
        Me.unitStichtagTage.Name = "unitStichtagTage"
        Me.unitStichtagTage.Size = New System.Drawing.Size(31, 14)
        Me.unitStichtagTage.TabIndex = 2
        Me.unitStichtagTage.Text = "Tage"
        '
        'grpWertzuschlag
        '
        Me.grpWertzuschlag.AktivesPanel = False
        Me.grpWertzuschlag.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpWertzuschlag.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpWertzuschlag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpWertzuschlag.Appearance.Options.UseBackColor = True
        Me.grpWertzuschlag.Appearance.Options.UseBorderColor = True
        Me.grpWertzuschlag.Appearance.Options.UseFont = True
        Me.grpWertzuschlag.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpWertzuschlag.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpWertzuschlag.AppearanceCaption.Options.UseFont = True
        Me.grpWertzuschlag.AppearanceCaption.Options.UseForeColor = True
        Me.grpWertzuschlag.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpWertzuschlag.Controls.Add(Me.lblBasisjahr)
        Me.grpWertzuschlag.Controls.Add(Me.cmbBasisjahr)
        Me.grpWertzuschlag.Enabled = False
        Me.grpWertzuschlag.Label = "Wertzuschlag mit Bestandserhöhungen"
        Me.grpWertzuschlag.Location = New System.Drawing.Point(0, 707)
        Me.grpWertzuschlag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpWertzuschlag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpWertzuschlag.Margin = New System.Windows.Forms.Padding(5)
        Me.grpWertzuschlag.Name = "grpWertzuschlag"
        Me.grpWertzuschlag.Padding = New System.Windows.Forms.Padding(5)
        Me.grpWertzuschlag.Size = New System.Drawing.Size(944, 70)
        Me.grpWertzuschlag.TabIndex = 3
        Me.grpWertzuschlag.UseDisabledStatePainter = False
        Me.grpWertzuschlag.Visible = False
        '
        'lblBasisjahr
        '
        Me.lblBasisjahr.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBasisjahr.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBasisjahr.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBasisjahr.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBasisjahr.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBasisjahr.Location = New System.Drawing.Point(12, 35)
        Me.lblBasisjahr.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBasisjahr.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBasisjahr.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblBasisjahr.Name = "lblBasisjahr"
        Me.lblBasisjahr.Size = New System.Drawing.Size(142, 14)
        Me.lblBasisjahr.TabIndex = 0
        Me.lblBasisjahr.Text = "Preisbasis für das Jahr"
        '
        'cmbBasisjahr
        '
        Me.cmbBasisjahr.EditValue = "Jahr"
        Me.cmbBasisjahr.Fehlermeldung = Nothing
        Me.cmbBasisjahr.IsError = False
        Me.cmbBasisjahr.IsPflichtfeld = False
        Me.cmbBasisjahr.IsReadOnly = False
        Me.cmbBasisjahr.Location = New System.Drawing.Point(417, 30)
        Me.cmbBasisjahr.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbBasisjahr.Name = "cmbBasisjahr"
        Me.cmbBasisjahr.OnlyListentries = False
        Me.cmbBasisjahr.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbBasisjahr.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbBasisjahr.Properties.Appearance.Options.UseFont = True
        Me.cmbBasisjahr.Properties.Appearance.Options.UseForeColor = True
        Me.cmbBasisjahr.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbBasisjahr.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbBasisjahr.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbBasisjahr.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbBasisjahr.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbBasisjahr.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbBasisjahr.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbBasisjahr.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbBasisjahr.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbBasisjahr.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbBasisjahr.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbBasisjahr.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbBasisjahr.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbBasisjahr.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbBasisjahr.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbBasisjahr.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbBasisjahr.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbBasisjahr.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbBasisjahr.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbBasisjahr.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbBasisjahr.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbBasisjahr.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbBasisjahr.Properties.AutoHeight = False
        Me.cmbBasisjahr.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbBasisjahr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBasisjahr.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbBasisjahr.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbBasisjahr.Properties.NullText = "Jahr"
        Me.cmbBasisjahr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbBasisjahr.ShowErrorMsg = True
        Me.cmbBasisjahr.Size = New System.Drawing.Size(63, 25)
        Me.cmbBasisjahr.TabIndex = 1
        '
        'grpBetriebAllgemein
        '
        Me.grpBetriebAllgemein.AktivesPanel = False
        Me.grpBetriebAllgemein.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpBetriebAllgemein.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpBetriebAllgemein.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBetriebAllgemein.Appearance.Options.UseBackColor = True
        Me.grpBetriebAllgemein.Appearance.Options.UseBorderColor = True
        Me.grpBetriebAllgemein.Appearance.Options.UseFont = True
        Me.grpBetriebAllgemein.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpBetriebAllgemein.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpBetriebAllgemein.AppearanceCaption.Options.UseFont = True
        Me.grpBetriebAllgemein.AppearanceCaption.Options.UseForeColor = True
        Me.grpBetriebAllgemein.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpBetriebAllgemein.Controls.Add(Me.PictureBox6)
        Me.grpBetriebAllgemein.Controls.Add(Me.cmbFB_Lage)
        Me.grpBetriebAllgemein.Controls.Add(Me.optBesitzGebaeude)
        Me.grpBetriebAllgemein.Controls.Add(Me.lblBesitzGebaeude)
        Me.grpBetriebAllgemein.Controls.Add(Me.optBesitzBetrieb)
        Me.grpBetriebAllgemein.Controls.Add(Me.lblBesitzBetrieb)
        Me.grpBetriebAllgemein.Controls.Add(Me.lblFB_Lage)
        Me.grpBetriebAllgemein.Controls.Add(Me.lblGebaeudeart)
        Me.grpBetriebAllgemein.Controls.Add(Me.cmbGebaeudeart)
        Me.grpBetriebAllgemein.Label = ""
        Me.grpBetriebAllgemein.Location = New System.Drawing.Point(0, 1116)
        Me.grpBetriebAllgemein.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpBetriebAllgemein.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpBetriebAllgemein.Margin = New System.Windows.Forms.Padding(5)
        Me.grpBetriebAllgemein.Name = "grpBetriebAllgemein"
        Me.grpBetriebAllgemein.Padding = New System.Windows.Forms.Padding(5)
        Me.grpBetriebAllgemein.Size = New System.Drawing.Size(944, 163)
        Me.grpBetriebAllgemein.TabIndex = 6
        Me.grpBetriebAllgemein.UseDisabledStatePainter = False
        '
        'cmbFB_Lage
        '
        Me.cmbFB_Lage.Fehlermeldung = Nothing
        Me.cmbFB_Lage.IsError = False
        Me.cmbFB_Lage.IsPflichtfeld = False
        Me.cmbFB_Lage.IsReadOnly = False
        Me.cmbFB_Lage.Location = New System.Drawing.Point(417, 63)
        Me.cmbFB_Lage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbFB_Lage.Name = "cmbFB_Lage"
        Me.cmbFB_Lage.OnlyListentries = False
        Me.cmbFB_Lage.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbFB_Lage.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbFB_Lage.Properties.Appearance.Options.UseFont = True
        Me.cmbFB_Lage.Properties.Appearance.Options.UseForeColor = True
        Me.cmbFB_Lage.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbFB_Lage.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbFB_Lage.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbFB_Lage.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbFB_Lage.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbFB_Lage.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbFB_Lage.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbFB_Lage.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbFB_Lage.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbFB_Lage.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbFB_Lage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbFB_Lage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbFB_Lage.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbFB_Lage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbFB_Lage.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbFB_Lage.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbFB_Lage.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbFB_Lage.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbFB_Lage.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbFB_Lage.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbFB_Lage.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbFB_Lage.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbFB_Lage.Properties.AutoHeight = False
        Me.cmbFB_Lage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbFB_Lage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFB_Lage.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbFB_Lage.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbFB_Lage.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbFB_Lage.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbFB_Lage.ShowErrorMsg = True
        Me.cmbFB_Lage.Size = New System.Drawing.Size(520, 25)
        Me.cmbFB_Lage.TabIndex = 5
        '
        'optBesitzGebaeude
        '
        Me.optBesitzGebaeude.Location = New System.Drawing.Point(417, 129)
        Me.optBesitzGebaeude.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.optBesitzGebaeude.Name = "optBesitzGebaeude"
        Me.optBesitzGebaeude.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optBesitzGebaeude.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBesitzGebaeude.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optBesitzGebaeude.Properties.Appearance.Options.UseBackColor = True
        Me.optBesitzGebaeude.Properties.Appearance.Options.UseFont = True
        Me.optBesitzGebaeude.Properties.Appearance.Options.UseForeColor = True
        Me.optBesitzGebaeude.Properties.Appearance.Options.UseTextOptions = True
        Me.optBesitzGebaeude.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBesitzGebaeude.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBesitzGebaeude.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optBesitzGebaeude.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optBesitzGebaeude.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optBesitzGebaeude.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optBesitzGebaeude.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBesitzGebaeude.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBesitzGebaeude.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optBesitzGebaeude.Properties.AppearanceFocused.Options.UseFont = True
        Me.optBesitzGebaeude.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optBesitzGebaeude.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optBesitzGebaeude.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBesitzGebaeude.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBesitzGebaeude.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optBesitzGebaeude.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optBesitzGebaeude.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optBesitzGebaeude.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optBesitzGebaeude.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBesitzGebaeude.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optBesitzGebaeude.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Eigentümer"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Pächter/Mieter")})
        Me.optBesitzGebaeude.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optBesitzGebaeude.Size = New System.Drawing.Size(260, 25)
        Me.optBesitzGebaeude.TabIndex = 22
        '
        'lblBesitzGebaeude
        '
        Me.lblBesitzGebaeude.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBesitzGebaeude.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBesitzGebaeude.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBesitzGebaeude.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBesitzGebaeude.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBesitzGebaeude.Location = New System.Drawing.Point(12, 136)
        Me.lblBesitzGebaeude.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBesitzGebaeude.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBesitzGebaeude.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblBesitzGebaeude.Name = "lblBesitzGebaeude"
        Me.lblBesitzGebaeude.Size = New System.Drawing.Size(176, 14)
        Me.lblBesitzGebaeude.TabIndex = 21
        Me.lblBesitzGebaeude.Text = "Besitzverhältnisse Gebäude"
        '
        'optBesitzBetrieb
        '
        Me.optBesitzBetrieb.Location = New System.Drawing.Point(417, 96)
        Me.optBesitzBetrieb.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.optBesitzBetrieb.Name = "optBesitzBetrieb"
        Me.optBesitzBetrieb.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optBesitzBetrieb.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBesitzBetrieb.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optBesitzBetrieb.Properties.Appearance.Options.UseBackColor = True
        Me.optBesitzBetrieb.Properties.Appearance.Options.UseFont = True
        Me.optBesitzBetrieb.Properties.Appearance.Options.UseForeColor = True
        Me.optBesitzBetrieb.Properties.Appearance.Options.UseTextOptions = True
        Me.optBesitzBetrieb.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBesitzBetrieb.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBesitzBetrieb.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optBesitzBetrieb.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optBesitzBetrieb.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optBesitzBetrieb.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optBesitzBetrieb.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBesitzBetrieb.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBesitzBetrieb.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optBesitzBetrieb.Properties.AppearanceFocused.Options.UseFont = True
        Me.optBesitzBetrieb.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optBesitzBetrieb.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optBesitzBetrieb.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBesitzBetrieb.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optBesitzBetrieb.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optBesitzBetrieb.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optBesitzBetrieb.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optBesitzBetrieb.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optBesitzBetrieb.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optBesitzBetrieb.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optBesitzBetrieb.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "Eigentümer"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Pächter")})
        Me.optBesitzBetrieb.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optBesitzBetrieb.Size = New System.Drawing.Size(260, 25)
        Me.optBesitzBetrieb.TabIndex = 20
        '
        'lblBesitzBetrieb
        '
        Me.lblBesitzBetrieb.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBesitzBetrieb.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBesitzBetrieb.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBesitzBetrieb.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBesitzBetrieb.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBesitzBetrieb.Location = New System.Drawing.Point(12, 102)
        Me.lblBesitzBetrieb.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBesitzBetrieb.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBesitzBetrieb.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblBesitzBetrieb.Name = "lblBesitzBetrieb"
        Me.lblBesitzBetrieb.Size = New System.Drawing.Size(164, 14)
        Me.lblBesitzBetrieb.TabIndex = 19
        Me.lblBesitzBetrieb.Text = "Besitzverhältnisse Betrieb"
        '
        'lblFB_Lage
        '
        Me.lblFB_Lage.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Lage.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Lage.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Lage.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Lage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Lage.Location = New System.Drawing.Point(12, 68)
        Me.lblFB_Lage.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Lage.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Lage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblFB_Lage.Name = "lblFB_Lage"
        Me.lblFB_Lage.Size = New System.Drawing.Size(214, 14)
        Me.lblFB_Lage.TabIndex = 4
        Me.lblFB_Lage.Text = "Lage des Versicherungsgebäudes"
        '
        'lblGebaeudeart
        '
        Me.lblGebaeudeart.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblGebaeudeart.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGebaeudeart.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGebaeudeart.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblGebaeudeart.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblGebaeudeart.Location = New System.Drawing.Point(12, 34)
        Me.lblGebaeudeart.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGebaeudeart.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGebaeudeart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblGebaeudeart.Name = "lblGebaeudeart"
        Me.lblGebaeudeart.Size = New System.Drawing.Size(292, 14)
        Me.lblGebaeudeart.TabIndex = 0
        Me.lblGebaeudeart.Text = "Art des Versicherungsgebäudes/Nutzungsart"
        '
        'cmbGebaeudeart
        '
        Me.cmbGebaeudeart.Fehlermeldung = Nothing
        Me.cmbGebaeudeart.IsError = False
        Me.cmbGebaeudeart.IsPflichtfeld = False
        Me.cmbGebaeudeart.IsReadOnly = False
        Me.cmbGebaeudeart.Location = New System.Drawing.Point(417, 30)
        Me.cmbGebaeudeart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbGebaeudeart.Name = "cmbGebaeudeart"
        Me.cmbGebaeudeart.OnlyListentries = False
        Me.cmbGebaeudeart.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.cmbGebaeudeart.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGebaeudeart.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbGebaeudeart.Properties.Appearance.Options.UseFont = True
        Me.cmbGebaeudeart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbGebaeudeart.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbGebaeudeart.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGebaeudeart.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbGebaeudeart.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbGebaeudeart.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbGebaeudeart.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbGebaeudeart.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbGebaeudeart.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cmbGebaeudeart.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbGebaeudeart.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbGebaeudeart.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGebaeudeart.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbGebaeudeart.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbGebaeudeart.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbGebaeudeart.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.cmbGebaeudeart.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.cmbGebaeudeart.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbGebaeudeart.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbGebaeudeart.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbGebaeudeart.Properties.AppearanceReadOnly.Options.UseForeColor = True
    End Sub

End Class

Imports Tarifrechner.gView
Partial Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart41()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAntragLWFeuer))
        Me.txtRisikozone.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRisikozone.Properties.ReadOnly = True
        Me.txtRisikozone.Size = New System.Drawing.Size(33, 25)
        Me.txtRisikozone.TabIndex = 5
        Me.txtRisikozone.TabStop = False
        '
        'lblRisikozone
        '
        Me.lblRisikozone.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRisikozone.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRisikozone.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRisikozone.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRisikozone.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRisikozone.Location = New System.Drawing.Point(208, 69)
        Me.lblRisikozone.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRisikozone.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRisikozone.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblRisikozone.Name = "lblRisikozone"
        Me.lblRisikozone.Size = New System.Drawing.Size(95, 14)
        Me.lblRisikozone.TabIndex = 4
        Me.lblRisikozone.Text = "Elementarzone"
        '
        'lblSicherheitsklasse
        '
        Me.lblSicherheitsklasse.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblSicherheitsklasse.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSicherheitsklasse.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSicherheitsklasse.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSicherheitsklasse.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSicherheitsklasse.Location = New System.Drawing.Point(290, 21)
        Me.lblSicherheitsklasse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSicherheitsklasse.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSicherheitsklasse.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblSicherheitsklasse.Name = "lblSicherheitsklasse"
        Me.lblSicherheitsklasse.Size = New System.Drawing.Size(16, 14)
        Me.lblSicherheitsklasse.TabIndex = 13
        Me.lblSicherheitsklasse.Text = "SK"
        Me.lblSicherheitsklasse.ToolTip = "Sicherungsklasse"
        Me.lblSicherheitsklasse.Visible = False
        '
        'lblBetriebsart
        '
        Me.lblBetriebsart.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBetriebsart.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBetriebsart.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBetriebsart.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblBetriebsart.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBetriebsart.Location = New System.Drawing.Point(17, 37)
        Me.lblBetriebsart.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBetriebsart.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBetriebsart.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblBetriebsart.Name = "lblBetriebsart"
        Me.lblBetriebsart.Size = New System.Drawing.Size(92, 16)
        Me.lblBetriebsart.TabIndex = 0
        Me.lblBetriebsart.Text = "Betriebsart"
        '
        'txtSicherheitsklasse
        '
        Me.txtSicherheitsklasse.Fehlermeldung = Nothing
        Me.txtSicherheitsklasse.HideValueByDisabling = False
        Me.txtSicherheitsklasse.IsError = False
        Me.txtSicherheitsklasse.IsPflichtfeld = False
        Me.txtSicherheitsklasse.IsReadOnly = True
        Me.txtSicherheitsklasse.KillValueByDisabling = False
        Me.txtSicherheitsklasse.Location = New System.Drawing.Point(329, 15)
        Me.txtSicherheitsklasse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSicherheitsklasse.Name = "txtSicherheitsklasse"
        Me.txtSicherheitsklasse.Properties.AllowFocused = False
        Me.txtSicherheitsklasse.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSicherheitsklasse.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSicherheitsklasse.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSicherheitsklasse.Properties.Appearance.Options.UseBackColor = True
        Me.txtSicherheitsklasse.Properties.Appearance.Options.UseFont = True
        Me.txtSicherheitsklasse.Properties.Appearance.Options.UseForeColor = True
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtSicherheitsklasse.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSicherheitsklasse.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSicherheitsklasse.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtSicherheitsklasse.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSicherheitsklasse.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSicherheitsklasse.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSicherheitsklasse.Properties.AutoHeight = False
        Me.txtSicherheitsklasse.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtSicherheitsklasse.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtSicherheitsklasse.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSicherheitsklasse.Properties.MaxLength = 1
        Me.txtSicherheitsklasse.Properties.ReadOnly = True
        Me.txtSicherheitsklasse.Size = New System.Drawing.Size(33, 25)
        Me.txtSicherheitsklasse.TabIndex = 14
        Me.txtSicherheitsklasse.TabStop = False
        Me.txtSicherheitsklasse.ToolTip = "Sicherungsklasse"
        Me.txtSicherheitsklasse.Visible = False
        '
        'lblRKZ
        '
        Me.lblRKZ.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRKZ.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRKZ.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRKZ.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRKZ.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRKZ.Location = New System.Drawing.Point(365, 69)
        Me.lblRKZ.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRKZ.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRKZ.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblRKZ.Name = "lblRKZ"
        Me.lblRKZ.Size = New System.Drawing.Size(42, 16)
        Me.lblRKZ.TabIndex = 6
        Me.lblRKZ.Text = "RKZ"
        Me.lblRKZ.ToolTip = "Risikokennziffer"
        '
        'lblRisikogruppe
        '
        Me.lblRisikogruppe.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRisikogruppe.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRisikogruppe.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRisikogruppe.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRisikogruppe.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblRisikogruppe.Location = New System.Drawing.Point(410, 20)
        Me.lblRisikogruppe.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRisikogruppe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRisikogruppe.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.lblRisikogruppe.Name = "lblRisikogruppe"
        Me.lblRisikogruppe.Size = New System.Drawing.Size(81, 14)
        Me.lblRisikogruppe.TabIndex = 15
        Me.lblRisikogruppe.Text = "Risikogruppe"
        Me.lblRisikogruppe.ToolTip = "Risikogruppe Einbruchdiebstahl"
        Me.lblRisikogruppe.Visible = False
        '
        'txtCalcRisikoPLZ
        '
        Me.txtCalcRisikoPLZ.EditValue = ""
        Me.txtCalcRisikoPLZ.Fehlermeldung = Nothing
        Me.txtCalcRisikoPLZ.HideValueByDisabling = True
        Me.txtCalcRisikoPLZ.IsError = False
        Me.txtCalcRisikoPLZ.IsPflichtfeld = False
        Me.txtCalcRisikoPLZ.IsReadOnly = False
        Me.txtCalcRisikoPLZ.KillValueByDisabling = False
        Me.txtCalcRisikoPLZ.Location = New System.Drawing.Point(115, 64)
        Me.txtCalcRisikoPLZ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCalcRisikoPLZ.Name = "txtCalcRisikoPLZ"
        Me.txtCalcRisikoPLZ.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtCalcRisikoPLZ.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtCalcRisikoPLZ.Properties.Appearance.Options.UseFont = True
        Me.txtCalcRisikoPLZ.Properties.Appearance.Options.UseForeColor = True
        Me.txtCalcRisikoPLZ.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtCalcRisikoPLZ.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtCalcRisikoPLZ.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtCalcRisikoPLZ.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtCalcRisikoPLZ.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtCalcRisikoPLZ.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtCalcRisikoPLZ.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtCalcRisikoPLZ.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtCalcRisikoPLZ.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtCalcRisikoPLZ.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtCalcRisikoPLZ.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtCalcRisikoPLZ.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtCalcRisikoPLZ.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtCalcRisikoPLZ.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtCalcRisikoPLZ.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtCalcRisikoPLZ.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtCalcRisikoPLZ.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtCalcRisikoPLZ.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtCalcRisikoPLZ.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtCalcRisikoPLZ.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtCalcRisikoPLZ.Properties.AutoHeight = False
        Me.txtCalcRisikoPLZ.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtCalcRisikoPLZ.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtCalcRisikoPLZ.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCalcRisikoPLZ.Properties.MaxLength = 5
        Me.txtCalcRisikoPLZ.Size = New System.Drawing.Size(55, 25)
        Me.txtCalcRisikoPLZ.TabIndex = 3
        Me.txtCalcRisikoPLZ.Tag = "Save"
        '
        'txtRisikogruppe
        '
        Me.txtRisikogruppe.EditValue = ""
        Me.txtRisikogruppe.Fehlermeldung = Nothing
        Me.txtRisikogruppe.HideValueByDisabling = False
        Me.txtRisikogruppe.IsError = False
        Me.txtRisikogruppe.IsPflichtfeld = False
        Me.txtRisikogruppe.IsReadOnly = True
        Me.txtRisikogruppe.KillValueByDisabling = False
        Me.txtRisikogruppe.Location = New System.Drawing.Point(523, 15)
        Me.txtRisikogruppe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRisikogruppe.Name = "txtRisikogruppe"
        Me.txtRisikogruppe.Properties.AllowFocused = False
        Me.txtRisikogruppe.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRisikogruppe.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtRisikogruppe.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtRisikogruppe.Properties.Appearance.Options.UseBackColor = True
        Me.txtRisikogruppe.Properties.Appearance.Options.UseFont = True
        Me.txtRisikogruppe.Properties.Appearance.Options.UseForeColor = True
        Me.txtRisikogruppe.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtRisikogruppe.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtRisikogruppe.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtRisikogruppe.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtRisikogruppe.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtRisikogruppe.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtRisikogruppe.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtRisikogruppe.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtRisikogruppe.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtRisikogruppe.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtRisikogruppe.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtRisikogruppe.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtRisikogruppe.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtRisikogruppe.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtRisikogruppe.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtRisikogruppe.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtRisikogruppe.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtRisikogruppe.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtRisikogruppe.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRisikogruppe.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtRisikogruppe.Properties.AutoHeight = False
        Me.txtRisikogruppe.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtRisikogruppe.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtRisikogruppe.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRisikogruppe.Properties.ReadOnly = True
        Me.txtRisikogruppe.Size = New System.Drawing.Size(33, 25)
        Me.txtRisikogruppe.TabIndex = 16
        Me.txtRisikogruppe.TabStop = False
        Me.txtRisikogruppe.ToolTip = "Risikogruppe Einbruchdiebstahl"
        Me.txtRisikogruppe.Visible = False
        '
        'pgAntragssteller
        '
        Me.pgAntragssteller.AutoScroll = True
        Me.pgAntragssteller.Controls.Add(Me.objInteressent)
        Me.pgAntragssteller.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pgAntragssteller.Name = "pgAntragssteller"
        Me.pgAntragssteller.Size = New System.Drawing.Size(995, 621)
        Me.pgAntragssteller.Text = "Interessent"
        '
        'objInteressent
        '
        Me.objInteressent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objInteressent.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objInteressent.InteressentAusDatenbank = False
        Me.objInteressent.InteressentenVerwaltung = False
        Me.objInteressent.IsPrivat = False
        Me.objInteressent.IsVerein = False
        Me.objInteressent.Location = New System.Drawing.Point(5, 5)
        Me.objInteressent.Name = "objInteressent"
        Me.objInteressent.Size = New System.Drawing.Size(944, 1048)
        Me.objInteressent.TabIndex = 0
        '
        'pgBetrieb
        '
        Me.pgBetrieb.AutoScroll = True
        Me.pgBetrieb.Controls.Add(Me.objAllgemeineFragen)
        Me.pgBetrieb.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pgBetrieb.Name = "pgBetrieb"
        Me.pgBetrieb.Size = New System.Drawing.Size(995, 621)
        Me.pgBetrieb.Text = "Versicherungsumfang/Betrieb"
        '
        'objAllgemeineFragen
        '
        Me.objAllgemeineFragen.AnzFilialen = 1
        Me.objAllgemeineFragen.AnzLageplan = 1
        Me.objAllgemeineFragen.AutoSize = True
        Me.objAllgemeineFragen.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objAllgemeineFragen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objAllgemeineFragen.FilialenMöglich = True
        Me.objAllgemeineFragen.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objAllgemeineFragen.FragenEDmöglich = False
        Me.objAllgemeineFragen.FragenElemmöglich = False
        Me.objAllgemeineFragen.FragenFEmöglich = False
        Me.objAllgemeineFragen.HinweisED = False
        Me.objAllgemeineFragen.HinweisElementar = False
        Me.objAllgemeineFragen.IsLoading = False
        Me.objAllgemeineFragen.KompetenztraegerAnnahmeMöglich = True
        Me.objAllgemeineFragen.KompetenztraegerBeitragMöglich = True
        Me.objAllgemeineFragen.Location = New System.Drawing.Point(5, 5)
        Me.objAllgemeineFragen.MeldefristMöglich = False
        Me.objAllgemeineFragen.MindestsicherungenMöglich = False
        Me.objAllgemeineFragen.Name = "objAllgemeineFragen"
        Me.objAllgemeineFragen.OptionenVSUMöglich = False
        Me.objAllgemeineFragen.Size = New System.Drawing.Size(949, 1233)
        Me.objAllgemeineFragen.StichtagsversicherungMöglich = False
        Me.objAllgemeineFragen.TabIndex = 11
        Me.objAllgemeineFragen.VorräteMöglich = False
        Me.objAllgemeineFragen.WertzuschlagMöglich = False
        '
        'pgVorversicherung
        '
        Me.pgVorversicherung.AutoScroll = True
        Me.pgVorversicherung.Controls.Add(Me.objVorversicherungenVorschaeden)
        Me.pgVorversicherung.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pgVorversicherung.Name = "pgVorversicherung"
        Me.pgVorversicherung.Size = New System.Drawing.Size(995, 621)
        Me.pgVorversicherung.Text = "Vorversicherung/Vorschäden"
        '
        'objVorversicherungenVorschaeden
        '
        Me.objVorversicherungenVorschaeden.AutoSize = True
        Me.objVorversicherungenVorschaeden.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objVorversicherungenVorschaeden.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objVorversicherungenVorschaeden.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objVorversicherungenVorschaeden.Location = New System.Drawing.Point(5, 5)
        Me.objVorversicherungenVorschaeden.Name = "objVorversicherungenVorschaeden"
        Me.objVorversicherungenVorschaeden.Size = New System.Drawing.Size(949, 426)
        Me.objVorversicherungenVorschaeden.TabIndex = 0
        '
        'pgFrageboegen
        '
        Me.pgFrageboegen.Controls.Add(Me.objTabControlFragen)
        Me.pgFrageboegen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pgFrageboegen.Name = "pgFrageboegen"
        Me.pgFrageboegen.PageEnabled = False
        Me.pgFrageboegen.Size = New System.Drawing.Size(995, 621)
        Me.pgFrageboegen.Text = "Fragebögen"
        '
        'objTabControlFragen
        '
        Me.objTabControlFragen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.objTabControlFragen.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabControlFragen.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.objTabControlFragen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControlFragen.Appearance.Options.UseBackColor = True
        Me.objTabControlFragen.Appearance.Options.UseBorderColor = True
        Me.objTabControlFragen.Appearance.Options.UseFont = True
        Me.objTabControlFragen.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControlFragen.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objTabControlFragen.AppearancePage.Header.Options.UseFont = True
        Me.objTabControlFragen.AppearancePage.Header.Options.UseForeColor = True
        Me.objTabControlFragen.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControlFragen.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.objTabControlFragen.AppearancePage.HeaderActive.Options.UseFont = True
        Me.objTabControlFragen.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.objTabControlFragen.AppearancePage.HeaderDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControlFragen.AppearancePage.HeaderDisabled.ForeColor = System.Drawing.Color.Gray
        Me.objTabControlFragen.AppearancePage.HeaderDisabled.Options.UseFont = True
        Me.objTabControlFragen.AppearancePage.HeaderDisabled.Options.UseForeColor = True
        Me.objTabControlFragen.AppearancePage.HeaderHotTracked.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControlFragen.AppearancePage.HeaderHotTracked.Options.UseFont = True
        Me.objTabControlFragen.AppearancePage.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabControlFragen.AppearancePage.PageClient.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControlFragen.AppearancePage.PageClient.Options.UseBackColor = True
        Me.objTabControlFragen.AppearancePage.PageClient.Options.UseFont = True
        Me.objTabControlFragen.Location = New System.Drawing.Point(5, 18)
        Me.objTabControlFragen.LookAndFeel.SkinName = "RentadorSubLevel"
        Me.objTabControlFragen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.objTabControlFragen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.objTabControlFragen.Name = "objTabControlFragen"
        Me.objTabControlFragen.SelectedTabPage = Me.pgFragenA
        Me.objTabControlFragen.Size = New System.Drawing.Size(979, 603)
        Me.objTabControlFragen.TabIndex = 3
        Me.objTabControlFragen.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pgFragenA, Me.pgFragenB, Me.pgFragenC, Me.pgFragenGaststaetten})
        '
        'pgFragenA
        '
        Me.pgFragenA.AutoScroll = True
        Me.pgFragenA.Controls.Add(Me.objGewerbeFragebogenFE)
        Me.pgFragenA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pgFragenA.Name = "pgFragenA"
        Me.pgFragenA.PageEnabled = False
        Me.pgFragenA.Size = New System.Drawing.Size(974, 568)
        Me.pgFragenA.Text = "Fragen zu Feuer"
        '
        'objGewerbeFragebogenFE
        '
        Me.objGewerbeFragebogenFE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGewerbeFragebogenFE.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGewerbeFragebogenFE.Location = New System.Drawing.Point(0, 5)
        Me.objGewerbeFragebogenFE.Margin = New System.Windows.Forms.Padding(5)
        Me.objGewerbeFragebogenFE.Name = "objGewerbeFragebogenFE"
        Me.objGewerbeFragebogenFE.Size = New System.Drawing.Size(944, 1600)
        Me.objGewerbeFragebogenFE.TabIndex = 0
        Me.objGewerbeFragebogenFE.VSU = 0.0R
        '
        'pgFragenB
        '
        Me.pgFragenB.AutoScroll = True
        Me.pgFragenB.Controls.Add(Me.objGewerbeFragebogenED)
        Me.pgFragenB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pgFragenB.Name = "pgFragenB"
        Me.pgFragenB.PageEnabled = False
        Me.pgFragenB.Size = New System.Drawing.Size(974, 568)
        Me.pgFragenB.Text = "Fragen zu Einbruchdiebstahl"
        '
        'objGewerbeFragebogenED
        '
        Me.objGewerbeFragebogenED.AutoSize = True
        Me.objGewerbeFragebogenED.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objGewerbeFragebogenED.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGewerbeFragebogenED.EMA = False
        Me.objGewerbeFragebogenED.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGewerbeFragebogenED.Location = New System.Drawing.Point(0, 5)
        Me.objGewerbeFragebogenED.Margin = New System.Windows.Forms.Padding(5)
        Me.objGewerbeFragebogenED.Name = "objGewerbeFragebogenED"
        Me.objGewerbeFragebogenED.Sicherungsklasse = 0
        Me.objGewerbeFragebogenED.Size = New System.Drawing.Size(949, 3468)
        Me.objGewerbeFragebogenED.TabIndex = 0
        Me.objGewerbeFragebogenED.VSU = 0.0R
        '
        'pgFragenC
        '
        Me.pgFragenC.AutoScroll = True
        Me.pgFragenC.Controls.Add(Me.objGewerbeFragebogenElem)
        Me.pgFragenC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pgFragenC.Name = "pgFragenC"
        Me.pgFragenC.PageEnabled = False
        Me.pgFragenC.Size = New System.Drawing.Size(974, 568)
        Me.pgFragenC.Text = "Fragen zu Elementar"
        '
        'objGewerbeFragebogenElem
        '
        Me.objGewerbeFragebogenElem.AutoSize = True
        Me.objGewerbeFragebogenElem.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objGewerbeFragebogenElem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGewerbeFragebogenElem.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGewerbeFragebogenElem.Location = New System.Drawing.Point(0, 5)
        Me.objGewerbeFragebogenElem.Margin = New System.Windows.Forms.Padding(5)
        Me.objGewerbeFragebogenElem.Name = "objGewerbeFragebogenElem"
        Me.objGewerbeFragebogenElem.Size = New System.Drawing.Size(949, 832)
        Me.objGewerbeFragebogenElem.TabIndex = 0
        '
        'pgFragenGaststaetten
        '
        Me.pgFragenGaststaetten.AutoScroll = True
        Me.pgFragenGaststaetten.Controls.Add(Me.objGewerbeFragebogenGaststaetten)
        Me.pgFragenGaststaetten.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pgFragenGaststaetten.Name = "pgFragenGaststaetten"
        Me.pgFragenGaststaetten.PageEnabled = False
        Me.pgFragenGaststaetten.Size = New System.Drawing.Size(974, 568)
        Me.pgFragenGaststaetten.Text = "Gaststätten/Freizeitbetriebe"
        '
        'objGewerbeFragebogenGaststaetten
        '
        Me.objGewerbeFragebogenGaststaetten.AutoSize = True
        Me.objGewerbeFragebogenGaststaetten.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objGewerbeFragebogenGaststaetten.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objGewerbeFragebogenGaststaetten.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objGewerbeFragebogenGaststaetten.Location = New System.Drawing.Point(0, 5)
        Me.objGewerbeFragebogenGaststaetten.Margin = New System.Windows.Forms.Padding(5)
        Me.objGewerbeFragebogenGaststaetten.Name = "objGewerbeFragebogenGaststaetten"
        Me.objGewerbeFragebogenGaststaetten.Size = New System.Drawing.Size(949, 985)
        Me.objGewerbeFragebogenGaststaetten.TabIndex = 0
        '
        'pgVertrieb
        '
        Me.pgVertrieb.AutoScroll = True
        Me.pgVertrieb.Controls.Add(Me.objAnlagenauswahl)
        Me.pgVertrieb.Controls.Add(Me.grpDruck)
        Me.pgVertrieb.Controls.Add(Me.objVertrieb)
        Me.pgVertrieb.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pgVertrieb.Name = "pgVertrieb"
        Me.pgVertrieb.PageEnabled = False
        Me.pgVertrieb.Size = New System.Drawing.Size(995, 621)
        Me.pgVertrieb.Text = "Druckauswahl"
        '
        'objAnlagenauswahl
        '
        Me.objAnlagenauswahl.Antrag = False
        Me.objAnlagenauswahl.AnzDocs = 0
        Me.objAnlagenauswahl.AutoSize = True
        Me.objAnlagenauswahl.BackColor = System.Drawing.Color.Transparent
        Me.objAnlagenauswahl.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objAnlagenauswahl.Fragebogen = False
        Me.objAnlagenauswahl.FragebogenGaststaetten = False
        Me.objAnlagenauswahl.FragebogenPDF = False
        Me.objAnlagenauswahl.IsAH1156 = False
        Me.objAnlagenauswahl.IsAH1206 = False
        Me.objAnlagenauswahl.IsAH1256 = False
        Me.objAnlagenauswahl.IsAH1706 = False
        Me.objAnlagenauswahl.IsAH1756 = False
        Me.objAnlagenauswahl.IsAH1806 = False
        Me.objAnlagenauswahl.IsAH1856 = False
        Me.objAnlagenauswahl.IsBUklein = False
        Me.objAnlagenauswahl.IsBUmittel = False
        Me.objAnlagenauswahl.IsED = False
        Me.objAnlagenauswahl.IsEDFragebogen = False
        Me.objAnlagenauswahl.IsELEM = False
        Me.objAnlagenauswahl.IsF = False
        Me.objAnlagenauswahl.IsGaststaette = False
        Me.objAnlagenauswahl.IsGL = False
        Me.objAnlagenauswahl.IsHaft = False
        Me.objAnlagenauswahl.IsHaupttarif = False
        Me.objAnlagenauswahl.IsHeilwesen = False
        Me.objAnlagenauswahl.IsLW = False
        Me.objAnlagenauswahl.IsPHV = False
        Me.objAnlagenauswahl.IsSach = False
        Me.objAnlagenauswahl.IsSELEKTA = False
        Me.objAnlagenauswahl.IsSpezial = False
        Me.objAnlagenauswahl.IsSpezialBuero = False
        Me.objAnlagenauswahl.IsSpezialGastro = False
        Me.objAnlagenauswahl.IsSpezialLebensmittel = False
        Me.objAnlagenauswahl.IsST = False
        Me.objAnlagenauswahl.IstBasis = False
        Me.objAnlagenauswahl.IstKomfort = False
        Me.objAnlagenauswahl.IstMehrkosten = False
        Me.objAnlagenauswahl.IsTR = False
        Me.objAnlagenauswahl.IsTV = False
        Me.objAnlagenauswahl.IsVDS2008 = False
        Me.objAnlagenauswahl.IsVDS2038 = False
        Me.objAnlagenauswahl.IsVDS2046 = False
        Me.objAnlagenauswahl.IsVDS2047 = False
        Me.objAnlagenauswahl.IsVDS2056 = False
        Me.objAnlagenauswahl.IsVDS2079 = False
        Me.objAnlagenauswahl.Juwelier = False
        Me.objAnlagenauswahl.Location = New System.Drawing.Point(3, 153)
        Me.objAnlagenauswahl.Name = "objAnlagenauswahl"
        Me.objAnlagenauswahl.RKZ = Nothing
        Me.objAnlagenauswahl.Size = New System.Drawing.Size(951, 87)
        Me.objAnlagenauswahl.TabIndex = 2
        Me.objAnlagenauswahl.Vorschlag = False
        '
        'grpDruck
        '
        Me.grpDruck.AktivesPanel = True
        Me.grpDruck.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpDruck.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.grpDruck.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDruck.Appearance.Options.UseBackColor = True
        Me.grpDruck.Appearance.Options.UseBorderColor = True
        Me.grpDruck.Appearance.Options.UseFont = True
        Me.grpDruck.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDruck.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.grpDruck.AppearanceCaption.Options.UseFont = True
        Me.grpDruck.AppearanceCaption.Options.UseForeColor = True
        Me.grpDruck.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpDruck.Controls.Add(Me.optDruckprozess)
        Me.grpDruck.Controls.Add(Me.PictureBox1)
        Me.grpDruck.FireScrollEventOnMouseWheel = True
        Me.grpDruck.Label = "Dokumenterstellung"
        Me.grpDruck.Location = New System.Drawing.Point(5, 5)
        Me.grpDruck.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpDruck.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpDruck.Margin = New System.Windows.Forms.Padding(5)
        Me.grpDruck.Name = "grpDruck"
        Me.grpDruck.Padding = New System.Windows.Forms.Padding(5)
        Me.grpDruck.Size = New System.Drawing.Size(944, 140)
        Me.grpDruck.TabIndex = 1
        '
        'optDruckprozess
        '
        Me.optDruckprozess.EditValue = CType(1, Short)
        Me.optDruckprozess.Location = New System.Drawing.Point(17, 30)
        Me.optDruckprozess.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optDruckprozess.Name = "optDruckprozess"
        Me.optDruckprozess.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optDruckprozess.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optDruckprozess.Properties.Appearance.Options.UseBackColor = True
        Me.optDruckprozess.Properties.Appearance.Options.UseFont = True
        Me.optDruckprozess.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optDruckprozess.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Vorschlag"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Antrag (ohne vorläufige Deckungszusage)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "Antrag mit vorl. Deckungszusage"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "vorläufige Deckungszusage")})
        Me.optDruckprozess.Size = New System.Drawing.Size(454, 95)
        Me.optDruckprozess.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'objVertrieb
        '
        Me.objVertrieb.Anschrift1_1 = Nothing
        Me.objVertrieb.Anschrift1_2 = Nothing
        Me.objVertrieb.AutoSize = True
        Me.objVertrieb.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objVertrieb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objVertrieb.EMail1 = Nothing
        Me.objVertrieb.EMail2 = Nothing
        Me.objVertrieb.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objVertrieb.Internet1 = Nothing
        Me.objVertrieb.Location = New System.Drawing.Point(5, 244)
        Me.objVertrieb.Mobil1 = Nothing
        Me.objVertrieb.Name = "objVertrieb"
        Me.objVertrieb.NameVermittler1 = Nothing
        Me.objVertrieb.NameVermittler2 = Nothing
        Me.objVertrieb.PLZ_Ort1 = Nothing
        Me.objVertrieb.Size = New System.Drawing.Size(949, 376)
        Me.objVertrieb.TabIndex = 0
        Me.objVertrieb.Telefax1 = Nothing
        Me.objVertrieb.Telefax2 = Nothing
        Me.objVertrieb.Telefon1 = Nothing
        Me.objVertrieb.Telefon2 = Nothing
        Me.objVertrieb.Vermittler1 = Nothing
        Me.objVertrieb.Vermittler2 = Nothing
        Me.objVertrieb.Vertrieb1 = Nothing
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        '
        'frmAntragLWFeuer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1006, 699)
        Me.Controls.Add(Me.objTabControl)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmAntragLWFeuer"
        Me.Text = "Landwirtschaftliche Feuerversicherung"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objTabControl.ResumeLayout(False)
        Me.pgKalkulation.ResumeLayout(False)
        CType(Me.tabKalkulation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKalkulation.ResumeLayout(False)
        Me.pgKalkGG.ResumeLayout(False)
        Me.pgKalkGG.PerformLayout()

    End Sub

End Class

Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Vom Windows Form Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart49()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAntragInhalt))
        '
        'txtCalcRisikoPLZ
        '
        Me.txtCalcRisikoPLZ.Location = New System.Drawing.Point(115, 96)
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
        Me.txtCalcRisikoPLZ.TabIndex = 10
        Me.txtCalcRisikoPLZ.Tag = "Save"
        '
        'optTarifNormaltarif
        '
        Me.optTarifNormaltarif.Fehlermeldung = Nothing
        Me.optTarifNormaltarif.IsError = False
        Me.optTarifNormaltarif.IsPflichtfeld = False
        Me.optTarifNormaltarif.KillCheckByDisabling = False
        Me.optTarifNormaltarif.Location = New System.Drawing.Point(479, 17)
        Me.optTarifNormaltarif.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.optTarifNormaltarif.MenuManager = Me.BarManager1
        Me.optTarifNormaltarif.Name = "optTarifNormaltarif"
        Me.optTarifNormaltarif.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optTarifNormaltarif.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optTarifNormaltarif.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optTarifNormaltarif.Properties.Appearance.Options.UseBackColor = True
        Me.optTarifNormaltarif.Properties.Appearance.Options.UseFont = True
        Me.optTarifNormaltarif.Properties.Appearance.Options.UseForeColor = True
        Me.optTarifNormaltarif.Properties.Appearance.Options.UseTextOptions = True
        Me.optTarifNormaltarif.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optTarifNormaltarif.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optTarifNormaltarif.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optTarifNormaltarif.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optTarifNormaltarif.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optTarifNormaltarif.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optTarifNormaltarif.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optTarifNormaltarif.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optTarifNormaltarif.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optTarifNormaltarif.Properties.AppearanceFocused.Options.UseFont = True
        Me.optTarifNormaltarif.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optTarifNormaltarif.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optTarifNormaltarif.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optTarifNormaltarif.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optTarifNormaltarif.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optTarifNormaltarif.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optTarifNormaltarif.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optTarifNormaltarif.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optTarifNormaltarif.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optTarifNormaltarif.Properties.AutoWidth = True
        Me.optTarifNormaltarif.Properties.Caption = "Normaltarif"
        Me.optTarifNormaltarif.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.optTarifNormaltarif.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.optTarifNormaltarif.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optTarifNormaltarif.Properties.RadioGroupIndex = 0
        Me.optTarifNormaltarif.Size = New System.Drawing.Size(92, 19)
        Me.optTarifNormaltarif.TabIndex = 20
        Me.optTarifNormaltarif.TabStop = False
        Me.optTarifNormaltarif.Tag = "Save"
        Me.optTarifNormaltarif.Visible = False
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
        Me.txtRisikogruppe.Location = New System.Drawing.Point(549, 95)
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
        '
        'optTarifGewerbe
        '
        Me.optTarifGewerbe.Fehlermeldung = Nothing
        Me.optTarifGewerbe.IsError = False
        Me.optTarifGewerbe.IsPflichtfeld = False
        Me.optTarifGewerbe.KillCheckByDisabling = False
        Me.optTarifGewerbe.Location = New System.Drawing.Point(241, 17)
        Me.optTarifGewerbe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.optTarifGewerbe.MenuManager = Me.BarManager1
        Me.optTarifGewerbe.Name = "optTarifGewerbe"
        Me.optTarifGewerbe.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optTarifGewerbe.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optTarifGewerbe.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optTarifGewerbe.Properties.Appearance.Options.UseBackColor = True
        Me.optTarifGewerbe.Properties.Appearance.Options.UseFont = True
        Me.optTarifGewerbe.Properties.Appearance.Options.UseForeColor = True
        Me.optTarifGewerbe.Properties.Appearance.Options.UseTextOptions = True
        Me.optTarifGewerbe.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optTarifGewerbe.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optTarifGewerbe.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optTarifGewerbe.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optTarifGewerbe.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optTarifGewerbe.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optTarifGewerbe.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optTarifGewerbe.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optTarifGewerbe.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optTarifGewerbe.Properties.AppearanceFocused.Options.UseFont = True
        Me.optTarifGewerbe.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optTarifGewerbe.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optTarifGewerbe.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optTarifGewerbe.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optTarifGewerbe.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optTarifGewerbe.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optTarifGewerbe.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optTarifGewerbe.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optTarifGewerbe.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optTarifGewerbe.Properties.AutoWidth = True
        Me.optTarifGewerbe.Properties.Caption = "Gewerbe"
        Me.optTarifGewerbe.Properties.CheckStyle = CType(-1, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.optTarifGewerbe.Properties.LookAndFeel.SkinName = "RentadorSkin"
        Me.optTarifGewerbe.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optTarifGewerbe.Properties.RadioGroupIndex = 0
        Me.optTarifGewerbe.Size = New System.Drawing.Size(80, 19)
        Me.optTarifGewerbe.TabIndex = 18
        Me.optTarifGewerbe.TabStop = False
        Me.optTarifGewerbe.Tag = "Save"
        Me.optTarifGewerbe.Visible = False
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
        Me.pgBetrieb.PageEnabled = False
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
        Me.objTabControlFragen.AppearancePage.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.objTabControlFragen.AppearancePage.Header.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControlFragen.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objTabControlFragen.AppearancePage.Header.Options.UseBackColor = True
        Me.objTabControlFragen.AppearancePage.Header.Options.UseFont = True
        Me.objTabControlFragen.AppearancePage.Header.Options.UseForeColor = True
        Me.objTabControlFragen.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.objTabControlFragen.AppearancePage.HeaderActive.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objTabControlFragen.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.objTabControlFragen.AppearancePage.HeaderActive.Options.UseBackColor = True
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
        Me.objAnlagenauswahl.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.objAnlagenauswahl.BackColor = System.Drawing.Color.Transparent
        Me.objAnlagenauswahl.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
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
        Me.objAnlagenauswahl.IsTR = False
        Me.objAnlagenauswahl.IsTV = False
        Me.objAnlagenauswahl.IsVDS2008 = False
        Me.objAnlagenauswahl.IsVDS2038 = False
        Me.objAnlagenauswahl.IsVDS2046 = False
        Me.objAnlagenauswahl.IsVDS2047 = False
        Me.objAnlagenauswahl.IsVDS2056 = False
        Me.objAnlagenauswahl.IsVDS2079 = False
        Me.objAnlagenauswahl.Juwelier = False
        Me.objAnlagenauswahl.Location = New System.Drawing.Point(5, 153)
        Me.objAnlagenauswahl.Name = "objAnlagenauswahl"
        Me.objAnlagenauswahl.RKZ = Nothing
        Me.objAnlagenauswahl.Size = New System.Drawing.Size(949, 85)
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
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'objTimer
        '
        Me.objTimer.Interval = 1000
        '
        'objToolTipController
        '
        Me.objToolTipController.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.objToolTipController.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objToolTipController.Appearance.Options.UseBackColor = True
        Me.objToolTipController.Appearance.Options.UseFont = True
        Me.objToolTipController.Appearance.Options.UseTextOptions = True
        Me.objToolTipController.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.objToolTipController.AppearanceTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objToolTipController.AppearanceTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.objToolTipController.AppearanceTitle.Image = CType(resources.GetObject("objToolTipController.AppearanceTitle.Image"), System.Drawing.Image)
        Me.objToolTipController.AppearanceTitle.Options.UseFont = True
        Me.objToolTipController.AppearanceTitle.Options.UseForeColor = True
        Me.objToolTipController.AppearanceTitle.Options.UseImage = True
        Me.objToolTipController.AutoPopDelay = 60000
        Me.objToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
        '
        'objErrorProvider
        '
        Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.objErrorProvider.ContainerControl = Me
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        '
        'frmAntragInhalt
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
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmAntragInhalt"
        Me.Text = "Gebündelte Geschäftsversicherung / Juweliere (artverwandte Betriebe)"
        CType(Me.objTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objTabControl.ResumeLayout(False)
        Me.pgKalkulation.ResumeLayout(False)
        CType(Me.tabKalkulation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKalkulation.ResumeLayout(False)
        Me.pgKalkGG.ResumeLayout(False)
        Me.pgKalkGG.PerformLayout()
        Me.pgKalkInfo.ResumeLayout(False)
        Me.pgKalkInfo.PerformLayout()
        CType(Me.picRentador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSparte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTarif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPLZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBetriebsart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgCalcEE.ResumeLayout(False)
        CType(Me.objSplitContainerControlPD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objSplitContainerControlPD.ResumeLayout(False)
        CType(Me.tabPD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPD.ResumeLayout(False)
        Me.objTabPD_F.ResumeLayout(False)
        CType(Me.objSplitContainerPD_FE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objSplitContainerPD_FE.ResumeLayout(False)
        CType(Me.objGridControlPD_F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objGridViewPD_F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objGridControlPD_F_BU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objGridViewPD_F_BU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objTabPD_ED.ResumeLayout(False)
        CType(Me.objSplitContainerPD_ED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.objSplitContainerPD_ED.ResumeLayout(False)
        CType(Me.objGridControlPD_ED, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class

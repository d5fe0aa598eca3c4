Partial Class panelFragebogenGaststaetten
    Inherits System.Windows.Forms.UserControl

#Region "Vom Komponentendesigner generierter Code"

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtFB_VeranstaltungenAnzahl
        '
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_VeranstaltungenAnzahl.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_VeranstaltungenAnzahl.Properties.AutoHeight = False
        Me.txtFB_VeranstaltungenAnzahl.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_VeranstaltungenAnzahl.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_VeranstaltungenAnzahl.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_VeranstaltungenAnzahl.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_VeranstaltungenAnzahl.TabIndex = 3
        Me.txtFB_VeranstaltungenAnzahl.ToolTip = "z.B. ""drei Veranstaltungen pro Woche"" oder ""zwei mehrtägige Events pro Monat"""
        Me.txtFB_VeranstaltungenAnzahl.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.txtFB_VeranstaltungenAnzahl.ToolTipTitle = "Anzahl der Veranstaltungen"
        '
        'lblFB_VeranstaltungenArt
        '
        Me.lblFB_VeranstaltungenArt.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_VeranstaltungenArt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_VeranstaltungenArt.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_VeranstaltungenArt.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_VeranstaltungenArt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_VeranstaltungenArt.Location = New System.Drawing.Point(27, 100)
        Me.lblFB_VeranstaltungenArt.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_VeranstaltungenArt.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_VeranstaltungenArt.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_VeranstaltungenArt.Name = "lblFB_VeranstaltungenArt"
        Me.lblFB_VeranstaltungenArt.Size = New System.Drawing.Size(273, 16)
        Me.lblFB_VeranstaltungenArt.TabIndex = 4
        Me.lblFB_VeranstaltungenArt.Text = "Wenn ja, welcher Art sind die Veranstaltungen?"
        '
        'optFB_Veranstaltungen
        '
        Me.optFB_Veranstaltungen.Location = New System.Drawing.Point(467, 27)
        Me.optFB_Veranstaltungen.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.optFB_Veranstaltungen.Name = "optFB_Veranstaltungen"
        Me.optFB_Veranstaltungen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Veranstaltungen.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Veranstaltungen.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Veranstaltungen.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Veranstaltungen.Properties.Appearance.Options.UseFont = True
        Me.optFB_Veranstaltungen.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Veranstaltungen.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Veranstaltungen.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Veranstaltungen.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Veranstaltungen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Veranstaltungen.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Veranstaltungen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Veranstaltungen.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Veranstaltungen.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Veranstaltungen.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Veranstaltungen.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Veranstaltungen.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Veranstaltungen.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Veranstaltungen.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Veranstaltungen.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Veranstaltungen.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Veranstaltungen.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Veranstaltungen.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Veranstaltungen.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Veranstaltungen.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Veranstaltungen.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Veranstaltungen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Veranstaltungen.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Veranstaltungen.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Veranstaltungen.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Veranstaltungen.TabIndex = 1
        '
        'lblFB_VeranstaltungenAnzahl
        '
        Me.lblFB_VeranstaltungenAnzahl.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_VeranstaltungenAnzahl.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_VeranstaltungenAnzahl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_VeranstaltungenAnzahl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_VeranstaltungenAnzahl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_VeranstaltungenAnzahl.Location = New System.Drawing.Point(27, 64)
        Me.lblFB_VeranstaltungenAnzahl.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_VeranstaltungenAnzahl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_VeranstaltungenAnzahl.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_VeranstaltungenAnzahl.Name = "lblFB_VeranstaltungenAnzahl"
        Me.lblFB_VeranstaltungenAnzahl.Size = New System.Drawing.Size(441, 30)
        Me.lblFB_VeranstaltungenAnzahl.TabIndex = 2
        Me.lblFB_VeranstaltungenAnzahl.Text = "Wenn ja, wie viele Veranstaltungen werden in einem Zeitraum " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "durchgeführt?"
        '
        'lblFB_Veranstaltungen
        '
        Me.lblFB_Veranstaltungen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Veranstaltungen.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Veranstaltungen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Veranstaltungen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Veranstaltungen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_Veranstaltungen.Location = New System.Drawing.Point(12, 31)
        Me.lblFB_Veranstaltungen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Veranstaltungen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Veranstaltungen.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Veranstaltungen.Name = "lblFB_Veranstaltungen"
        Me.lblFB_Veranstaltungen.Size = New System.Drawing.Size(251, 14)
        Me.lblFB_Veranstaltungen.TabIndex = 0
        Me.lblFB_Veranstaltungen.Text = "Werden Veranstaltungen durchgeführt?"
        '
        'grpFB_Oeffnungszeiten
        '
        Me.grpFB_Oeffnungszeiten.AktivesPanel = False
        Me.grpFB_Oeffnungszeiten.Appearance.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.grpFB_Oeffnungszeiten.Appearance.BorderColor = Tarifrechner.globalLayout.BORDER_COLOR
        Me.grpFB_Oeffnungszeiten.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFB_Oeffnungszeiten.Appearance.Options.UseBackColor = True
        Me.grpFB_Oeffnungszeiten.Appearance.Options.UseBorderColor = True
        Me.grpFB_Oeffnungszeiten.Appearance.Options.UseFont = True
        Me.grpFB_Oeffnungszeiten.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFB_Oeffnungszeiten.AppearanceCaption.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.grpFB_Oeffnungszeiten.AppearanceCaption.Options.UseFont = True
        Me.grpFB_Oeffnungszeiten.AppearanceCaption.Options.UseForeColor = True
        Me.grpFB_Oeffnungszeiten.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.txtFB_Saisonpause)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.optFB_Saisonbetrieb)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.lblFB_Saisonpause)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.lblFB_Saisonbetrieb)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.unitFB_Oeffnung_ft_von)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.unitFB_Oeffnung_ft_bis)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.lblFB_Oeffnung_ft_Konzession)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.unitFB_Oeffnung_ft_Konzession)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.lblFB_Oeffnung_ft_bis)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.txtFB_Oeffnung_ft_Konzession)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.txtFB_Oeffnung_ft_bis)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.lblFB_Oeffnung_ft_von)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.txtFB_Oeffnung_ft_von)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.lblSonntags)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.unitFB_Oeffnung_st_von)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.unitFB_Oeffnung_st_bis)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.lblFB_Oeffnung_st_Konzession)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.unitFB_Oeffnung_st_Konzession)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.lblFB_Oeffnung_st_bis)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.txtFB_Oeffnung_st_Konzession)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.txtFB_Oeffnung_st_bis)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.lblFB_Oeffnung_st_von)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.txtFB_Oeffnung_st_von)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.lblSamstags)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.unitFB_Oeffnung_wt_von)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.lblFB_Oeffnung_wt_Konzession)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.unitFB_Oeffnung_wt_Konzession)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.unitFB_Oeffnung_wt_bis)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.lblFB_Oeffnung_wt_bis)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.txtFB_Oeffnung_wt_Konzession)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.txtFB_Oeffnung_wt_bis)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.txtFB_Oeffnung_wt_von)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.lblFB_Oeffnung_wt_von)
        Me.grpFB_Oeffnungszeiten.Controls.Add(Me.lblWochentags)
        Me.grpFB_Oeffnungszeiten.Label = "Öffnungszeiten"
        Me.grpFB_Oeffnungszeiten.Location = New System.Drawing.Point(0, 178)
        Me.grpFB_Oeffnungszeiten.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpFB_Oeffnungszeiten.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpFB_Oeffnungszeiten.Margin = New System.Windows.Forms.Padding(5)
        Me.grpFB_Oeffnungszeiten.Name = "grpFB_Oeffnungszeiten"
        Me.grpFB_Oeffnungszeiten.Padding = New System.Windows.Forms.Padding(5)
        Me.grpFB_Oeffnungszeiten.Size = New System.Drawing.Size(943, 200)
        Me.grpFB_Oeffnungszeiten.TabIndex = 6
        Me.grpFB_Oeffnungszeiten.UseDisabledStatePainter = False
        '
        'txtFB_Saisonpause
        '
        Me.txtFB_Saisonpause.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFB_Saisonpause.Enabled = False
        Me.txtFB_Saisonpause.Fehlermeldung = Nothing
        Me.txtFB_Saisonpause.HideValueByDisabling = True
        Me.txtFB_Saisonpause.IsError = False
        Me.txtFB_Saisonpause.IsPflichtfeld = False
        Me.txtFB_Saisonpause.IsReadOnly = False
        Me.txtFB_Saisonpause.KillValueByDisabling = False
        Me.txtFB_Saisonpause.Location = New System.Drawing.Point(467, 160)
        Me.txtFB_Saisonpause.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_Saisonpause.Name = "txtFB_Saisonpause"
        Me.txtFB_Saisonpause.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Saisonpause.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Saisonpause.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Saisonpause.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Saisonpause.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Saisonpause.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Saisonpause.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Saisonpause.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Saisonpause.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Saisonpause.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Saisonpause.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Saisonpause.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Saisonpause.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Saisonpause.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Saisonpause.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Saisonpause.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Saisonpause.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Saisonpause.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Saisonpause.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Saisonpause.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Saisonpause.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Saisonpause.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Saisonpause.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Saisonpause.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Saisonpause.Properties.AutoHeight = False
        Me.txtFB_Saisonpause.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Saisonpause.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Saisonpause.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Saisonpause.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_Saisonpause.TabIndex = 33
        Me.txtFB_Saisonpause.ToolTip = "z.B. ""von Juni bis August"" oder ""15.12.-06.01."" oder ""während der Sommerpause"""
        '
        'optFB_Saisonbetrieb
        '
        Me.optFB_Saisonbetrieb.Location = New System.Drawing.Point(467, 128)
        Me.optFB_Saisonbetrieb.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.optFB_Saisonbetrieb.Name = "optFB_Saisonbetrieb"
        Me.optFB_Saisonbetrieb.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Saisonbetrieb.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Saisonbetrieb.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Saisonbetrieb.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Saisonbetrieb.Properties.Appearance.Options.UseFont = True
        Me.optFB_Saisonbetrieb.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Saisonbetrieb.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Saisonbetrieb.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Saisonbetrieb.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Saisonbetrieb.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Saisonbetrieb.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Saisonbetrieb.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Saisonbetrieb.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Saisonbetrieb.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Saisonbetrieb.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Saisonbetrieb.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Saisonbetrieb.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Saisonbetrieb.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Saisonbetrieb.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Saisonbetrieb.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Saisonbetrieb.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Saisonbetrieb.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Saisonbetrieb.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Saisonbetrieb.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Saisonbetrieb.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Saisonbetrieb.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Saisonbetrieb.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Saisonbetrieb.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Saisonbetrieb.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Saisonbetrieb.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Saisonbetrieb.TabIndex = 31
        '
        'lblFB_Saisonpause
        '
        Me.lblFB_Saisonpause.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Saisonpause.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Saisonpause.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Saisonpause.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Saisonpause.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_Saisonpause.Location = New System.Drawing.Point(27, 164)
        Me.lblFB_Saisonpause.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Saisonpause.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Saisonpause.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Saisonpause.Name = "lblFB_Saisonpause"
        Me.lblFB_Saisonpause.Size = New System.Drawing.Size(438, 30)
        Me.lblFB_Saisonpause.TabIndex = 32
        Me.lblFB_Saisonpause.Text = "Wenn ja, wann ist der Betrieb geschlossen?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Bitte geben Sie den Zeit" & _
            "raum an.)"
        '
        'lblFB_Saisonbetrieb
        '
        Me.lblFB_Saisonbetrieb.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Saisonbetrieb.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Saisonbetrieb.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Saisonbetrieb.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Saisonbetrieb.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_Saisonbetrieb.Location = New System.Drawing.Point(12, 132)
        Me.lblFB_Saisonbetrieb.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Saisonbetrieb.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Saisonbetrieb.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Saisonbetrieb.Name = "lblFB_Saisonbetrieb"
        Me.lblFB_Saisonbetrieb.Size = New System.Drawing.Size(256, 14)
        Me.lblFB_Saisonbetrieb.TabIndex = 30
        Me.lblFB_Saisonbetrieb.Text = "Handelt es sich um einen Saisonbetrieb?"
        '
        'unitFB_Oeffnung_ft_von
        '
        Me.unitFB_Oeffnung_ft_von.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_Oeffnung_ft_von.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_Oeffnung_ft_von.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_Oeffnung_ft_von.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitFB_Oeffnung_ft_von.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitFB_Oeffnung_ft_von.Location = New System.Drawing.Point(530, 100)
        Me.unitFB_Oeffnung_ft_von.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_Oeffnung_ft_von.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_Oeffnung_ft_von.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.unitFB_Oeffnung_ft_von.Name = "unitFB_Oeffnung_ft_von"
        Me.unitFB_Oeffnung_ft_von.Size = New System.Drawing.Size(22, 14)
        Me.unitFB_Oeffnung_ft_von.TabIndex = 23
        Me.unitFB_Oeffnung_ft_von.Text = "Uhr"
        '
        'unitFB_Oeffnung_ft_bis
        '
        Me.unitFB_Oeffnung_ft_bis.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_Oeffnung_ft_bis.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_Oeffnung_ft_bis.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_Oeffnung_ft_bis.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitFB_Oeffnung_ft_bis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitFB_Oeffnung_ft_bis.Location = New System.Drawing.Point(628, 100)
        Me.unitFB_Oeffnung_ft_bis.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_Oeffnung_ft_bis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_Oeffnung_ft_bis.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.unitFB_Oeffnung_ft_bis.Name = "unitFB_Oeffnung_ft_bis"
        Me.unitFB_Oeffnung_ft_bis.Size = New System.Drawing.Size(22, 14)
        Me.unitFB_Oeffnung_ft_bis.TabIndex = 26
        Me.unitFB_Oeffnung_ft_bis.Text = "Uhr"
        '
        'lblFB_Oeffnung_ft_Konzession
        '
        Me.lblFB_Oeffnung_ft_Konzession.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Oeffnung_ft_Konzession.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Oeffnung_ft_Konzession.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Oeffnung_ft_Konzession.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Oeffnung_ft_Konzession.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_Oeffnung_ft_Konzession.Location = New System.Drawing.Point(670, 100)
        Me.lblFB_Oeffnung_ft_Konzession.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Oeffnung_ft_Konzession.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Oeffnung_ft_Konzession.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Oeffnung_ft_Konzession.Name = "lblFB_Oeffnung_ft_Konzession"
        Me.lblFB_Oeffnung_ft_Konzession.Size = New System.Drawing.Size(135, 14)
        Me.lblFB_Oeffnung_ft_Konzession.TabIndex = 27
        Me.lblFB_Oeffnung_ft_Konzession.Text = "Konzession erteilt bis "
        '
        'unitFB_Oeffnung_ft_Konzession
        '
        Me.unitFB_Oeffnung_ft_Konzession.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_Oeffnung_ft_Konzession.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_Oeffnung_ft_Konzession.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_Oeffnung_ft_Konzession.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitFB_Oeffnung_ft_Konzession.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitFB_Oeffnung_ft_Konzession.Location = New System.Drawing.Point(845, 100)
        Me.unitFB_Oeffnung_ft_Konzession.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_Oeffnung_ft_Konzession.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_Oeffnung_ft_Konzession.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.unitFB_Oeffnung_ft_Konzession.Name = "unitFB_Oeffnung_ft_Konzession"
        Me.unitFB_Oeffnung_ft_Konzession.Size = New System.Drawing.Size(22, 14)
        Me.unitFB_Oeffnung_ft_Konzession.TabIndex = 29
        Me.unitFB_Oeffnung_ft_Konzession.Text = "Uhr"
        '
        'lblFB_Oeffnung_ft_bis
        '
        Me.lblFB_Oeffnung_ft_bis.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Oeffnung_ft_bis.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Oeffnung_ft_bis.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Oeffnung_ft_bis.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Oeffnung_ft_bis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_Oeffnung_ft_bis.Location = New System.Drawing.Point(572, 100)
        Me.lblFB_Oeffnung_ft_bis.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Oeffnung_ft_bis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Oeffnung_ft_bis.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Oeffnung_ft_bis.Name = "lblFB_Oeffnung_ft_bis"
        Me.lblFB_Oeffnung_ft_bis.Size = New System.Drawing.Size(18, 14)
        Me.lblFB_Oeffnung_ft_bis.TabIndex = 24
        Me.lblFB_Oeffnung_ft_bis.Text = "Bis"
        '
        'txtFB_Oeffnung_ft_Konzession
        '
        Me.txtFB_Oeffnung_ft_Konzession.EditValue = ""
        Me.txtFB_Oeffnung_ft_Konzession.Fehlermeldung = Nothing
        Me.txtFB_Oeffnung_ft_Konzession.HideValueByDisabling = True
        Me.txtFB_Oeffnung_ft_Konzession.IsError = False
        Me.txtFB_Oeffnung_ft_Konzession.IsPflichtfeld = False
        Me.txtFB_Oeffnung_ft_Konzession.IsReadOnly = False
        Me.txtFB_Oeffnung_ft_Konzession.KillValueByDisabling = False
        Me.txtFB_Oeffnung_ft_Konzession.Location = New System.Drawing.Point(813, 96)
        Me.txtFB_Oeffnung_ft_Konzession.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_Oeffnung_ft_Konzession.Name = "txtFB_Oeffnung_ft_Konzession"
        Me.txtFB_Oeffnung_ft_Konzession.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_ft_Konzession.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_ft_Konzession.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Oeffnung_ft_Konzession.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Oeffnung_ft_Konzession.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_ft_Konzession.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_ft_Konzession.Properties.AutoHeight = False
        Me.txtFB_Oeffnung_ft_Konzession.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Oeffnung_ft_Konzession.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Oeffnung_ft_Konzession.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Oeffnung_ft_Konzession.Size = New System.Drawing.Size(26, 22)
        Me.txtFB_Oeffnung_ft_Konzession.TabIndex = 28
        '
        'txtFB_Oeffnung_ft_bis
        '
        Me.txtFB_Oeffnung_ft_bis.EditValue = ""
        Me.txtFB_Oeffnung_ft_bis.Fehlermeldung = Nothing
        Me.txtFB_Oeffnung_ft_bis.HideValueByDisabling = True
        Me.txtFB_Oeffnung_ft_bis.IsError = False
        Me.txtFB_Oeffnung_ft_bis.IsPflichtfeld = False
        Me.txtFB_Oeffnung_ft_bis.IsReadOnly = False
        Me.txtFB_Oeffnung_ft_bis.KillValueByDisabling = False
        Me.txtFB_Oeffnung_ft_bis.Location = New System.Drawing.Point(596, 96)
        Me.txtFB_Oeffnung_ft_bis.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_Oeffnung_ft_bis.Name = "txtFB_Oeffnung_ft_bis"
        Me.txtFB_Oeffnung_ft_bis.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_ft_bis.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_ft_bis.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Oeffnung_ft_bis.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Oeffnung_ft_bis.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_ft_bis.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_ft_bis.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_ft_bis.Properties.AutoHeight = False
        Me.txtFB_Oeffnung_ft_bis.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Oeffnung_ft_bis.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Oeffnung_ft_bis.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Oeffnung_ft_bis.Size = New System.Drawing.Size(26, 22)
        Me.txtFB_Oeffnung_ft_bis.TabIndex = 25
        '
        'lblFB_Oeffnung_ft_von
        '
        Me.lblFB_Oeffnung_ft_von.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Oeffnung_ft_von.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Oeffnung_ft_von.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Oeffnung_ft_von.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    End Sub

#End Region

End Class

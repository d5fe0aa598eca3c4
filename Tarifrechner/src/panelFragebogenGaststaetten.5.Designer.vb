Partial Class panelFragebogenGaststaetten
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Der folgende Prozeduraufruf ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelFragebogenGaststaetten))
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_wt_bis.Properties.AutoHeight = False
        Me.txtFB_Oeffnung_wt_bis.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Oeffnung_wt_bis.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Oeffnung_wt_bis.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Oeffnung_wt_bis.Size = New System.Drawing.Size(26, 22)
        Me.txtFB_Oeffnung_wt_bis.TabIndex = 5
        Me.txtFB_Oeffnung_wt_von.EditValue = ""
        Me.txtFB_Oeffnung_wt_von.Fehlermeldung = Nothing
        Me.txtFB_Oeffnung_wt_von.HideValueByDisabling = True
        Me.txtFB_Oeffnung_wt_von.IsError = False
        Me.txtFB_Oeffnung_wt_von.IsPflichtfeld = False
        Me.txtFB_Oeffnung_wt_von.IsReadOnly = False
        Me.txtFB_Oeffnung_wt_von.KillValueByDisabling = False
        Me.txtFB_Oeffnung_wt_von.Location = New System.Drawing.Point(498, 32)
        Me.txtFB_Oeffnung_wt_von.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_Oeffnung_wt_von.Name = "txtFB_Oeffnung_wt_von"
        Me.txtFB_Oeffnung_wt_von.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_wt_von.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_wt_von.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Oeffnung_wt_von.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Oeffnung_wt_von.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_wt_von.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_wt_von.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_wt_von.Properties.AutoHeight = False
        Me.txtFB_Oeffnung_wt_von.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Oeffnung_wt_von.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Oeffnung_wt_von.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Oeffnung_wt_von.Size = New System.Drawing.Size(26, 22)
        Me.txtFB_Oeffnung_wt_von.TabIndex = 2
        Me.lblFB_Oeffnung_wt_von.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Oeffnung_wt_von.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Oeffnung_wt_von.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Oeffnung_wt_von.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Oeffnung_wt_von.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Oeffnung_wt_von.Location = New System.Drawing.Point(467, 36)
        Me.lblFB_Oeffnung_wt_von.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Oeffnung_wt_von.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Oeffnung_wt_von.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Oeffnung_wt_von.Name = "lblFB_Oeffnung_wt_von"
        Me.lblFB_Oeffnung_wt_von.Size = New System.Drawing.Size(24, 14)
        Me.lblFB_Oeffnung_wt_von.TabIndex = 1
        Me.lblFB_Oeffnung_wt_von.Text = "Von"
        Me.lblWochentags.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblWochentags.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblWochentags.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblWochentags.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblWochentags.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblWochentags.Location = New System.Drawing.Point(12, 36)
        Me.lblWochentags.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblWochentags.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblWochentags.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblWochentags.Name = "lblWochentags"
        Me.lblWochentags.Size = New System.Drawing.Size(79, 14)
        Me.lblWochentags.TabIndex = 0
        Me.lblWochentags.Text = "Wochentags"
        '
        'grpFB_Konzession
        '
        Me.grpFB_Konzession.AktivesPanel = False
        Me.grpFB_Konzession.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpFB_Konzession.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpFB_Konzession.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFB_Konzession.Appearance.Options.UseBackColor = True
        Me.grpFB_Konzession.Appearance.Options.UseBorderColor = True
        Me.grpFB_Konzession.Appearance.Options.UseFont = True
        Me.grpFB_Konzession.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpFB_Konzession.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpFB_Konzession.AppearanceCaption.Options.UseFont = True
        Me.grpFB_Konzession.AppearanceCaption.Options.UseForeColor = True
        Me.grpFB_Konzession.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpFB_Konzession.Controls.Add(Me.sufVertragsbeginn)
        Me.grpFB_Konzession.Controls.Add(Me.txtFB_Betriebsgruendung)
        Me.grpFB_Konzession.Controls.Add(Me.txtFB_InhaberKonzession)
        Me.grpFB_Konzession.Controls.Add(Me.txtFB_NameKonzession)
        Me.grpFB_Konzession.Controls.Add(Me.txtFB_NameHandelsregister)
        Me.grpFB_Konzession.Controls.Add(Me.lblFB_Betriebsgruendung)
        Me.grpFB_Konzession.Controls.Add(Me.lblFB_NameHandelsregister)
        Me.grpFB_Konzession.Controls.Add(Me.lblFB_InhaberKonzession)
        Me.grpFB_Konzession.Controls.Add(Me.lblFB_NameKonzession)
        Me.grpFB_Konzession.Label = "Konzession"
        Me.grpFB_Konzession.Location = New System.Drawing.Point(0, 0)
        Me.grpFB_Konzession.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpFB_Konzession.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpFB_Konzession.Margin = New System.Windows.Forms.Padding(5)
        Me.grpFB_Konzession.Name = "grpFB_Konzession"
        Me.grpFB_Konzession.Padding = New System.Windows.Forms.Padding(5)
        Me.grpFB_Konzession.Size = New System.Drawing.Size(943, 168)
        Me.grpFB_Konzession.TabIndex = 5
        Me.grpFB_Konzession.UseDisabledStatePainter = False
        Me.sufVertragsbeginn.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.sufVertragsbeginn.Appearance.ForeColor = System.Drawing.Color.Black
        Me.sufVertragsbeginn.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.sufVertragsbeginn.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.sufVertragsbeginn.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.sufVertragsbeginn.Location = New System.Drawing.Point(575, 133)
        Me.sufVertragsbeginn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.sufVertragsbeginn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.sufVertragsbeginn.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.sufVertragsbeginn.Name = "sufVertragsbeginn"
        Me.sufVertragsbeginn.Size = New System.Drawing.Size(72, 16)
        Me.sufVertragsbeginn.TabIndex = 108
        Me.sufVertragsbeginn.Text = "(TT.MM.JJJJ)"
        Me.txtFB_Betriebsgruendung.EditValue = Nothing
        Me.txtFB_Betriebsgruendung.Location = New System.Drawing.Point(467, 128)
        Me.txtFB_Betriebsgruendung.Name = "txtFB_Betriebsgruendung"
        Me.txtFB_Betriebsgruendung.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFB_Betriebsgruendung.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Betriebsgruendung.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Betriebsgruendung.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Betriebsgruendung.Properties.AutoHeight = False
        Me.txtFB_Betriebsgruendung.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Betriebsgruendung.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.txtFB_Betriebsgruendung.Properties.LookAndFeel.SkinName = "Rentador"
        Me.txtFB_Betriebsgruendung.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Betriebsgruendung.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtFB_Betriebsgruendung.Size = New System.Drawing.Size(100, 25)
        Me.txtFB_Betriebsgruendung.TabIndex = 7
        Me.txtFB_InhaberKonzession.Fehlermeldung = Nothing
        Me.txtFB_InhaberKonzession.HideValueByDisabling = True
        Me.txtFB_InhaberKonzession.IsError = False
        Me.txtFB_InhaberKonzession.IsPflichtfeld = False
        Me.txtFB_InhaberKonzession.IsReadOnly = False
        Me.txtFB_InhaberKonzession.KillValueByDisabling = False
        Me.txtFB_InhaberKonzession.Location = New System.Drawing.Point(467, 96)
        Me.txtFB_InhaberKonzession.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_InhaberKonzession.Name = "txtFB_InhaberKonzession"
        Me.txtFB_InhaberKonzession.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_InhaberKonzession.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_InhaberKonzession.Properties.Appearance.Options.UseFont = True
        Me.txtFB_InhaberKonzession.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_InhaberKonzession.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_InhaberKonzession.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_InhaberKonzession.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_InhaberKonzession.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_InhaberKonzession.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_InhaberKonzession.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_InhaberKonzession.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_InhaberKonzession.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_InhaberKonzession.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_InhaberKonzession.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_InhaberKonzession.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_InhaberKonzession.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_InhaberKonzession.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_InhaberKonzession.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_InhaberKonzession.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_InhaberKonzession.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_InhaberKonzession.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_InhaberKonzession.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_InhaberKonzession.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_InhaberKonzession.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_InhaberKonzession.Properties.AutoHeight = False
        Me.txtFB_InhaberKonzession.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_InhaberKonzession.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_InhaberKonzession.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_InhaberKonzession.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_InhaberKonzession.TabIndex = 5
        Me.txtFB_NameKonzession.Fehlermeldung = Nothing
        Me.txtFB_NameKonzession.HideValueByDisabling = True
        Me.txtFB_NameKonzession.IsError = False
        Me.txtFB_NameKonzession.IsPflichtfeld = False
        Me.txtFB_NameKonzession.IsReadOnly = False
        Me.txtFB_NameKonzession.KillValueByDisabling = False
        Me.txtFB_NameKonzession.Location = New System.Drawing.Point(467, 64)
        Me.txtFB_NameKonzession.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_NameKonzession.Name = "txtFB_NameKonzession"
        Me.txtFB_NameKonzession.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_NameKonzession.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_NameKonzession.Properties.Appearance.Options.UseFont = True
        Me.txtFB_NameKonzession.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_NameKonzession.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_NameKonzession.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_NameKonzession.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_NameKonzession.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_NameKonzession.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_NameKonzession.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_NameKonzession.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_NameKonzession.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_NameKonzession.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_NameKonzession.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_NameKonzession.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_NameKonzession.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_NameKonzession.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_NameKonzession.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_NameKonzession.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_NameKonzession.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_NameKonzession.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_NameKonzession.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_NameKonzession.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_NameKonzession.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_NameKonzession.Properties.AutoHeight = False
        Me.txtFB_NameKonzession.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_NameKonzession.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_NameKonzession.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_NameKonzession.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_NameKonzession.TabIndex = 3
        Me.txtFB_NameHandelsregister.Fehlermeldung = Nothing
        Me.txtFB_NameHandelsregister.HideValueByDisabling = True
        Me.txtFB_NameHandelsregister.IsError = False
        Me.txtFB_NameHandelsregister.IsPflichtfeld = False
        Me.txtFB_NameHandelsregister.IsReadOnly = False
        Me.txtFB_NameHandelsregister.KillValueByDisabling = False
        Me.txtFB_NameHandelsregister.Location = New System.Drawing.Point(467, 32)
        Me.txtFB_NameHandelsregister.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_NameHandelsregister.Name = "txtFB_NameHandelsregister"
        Me.txtFB_NameHandelsregister.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_NameHandelsregister.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_NameHandelsregister.Properties.Appearance.Options.UseFont = True
        Me.txtFB_NameHandelsregister.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_NameHandelsregister.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_NameHandelsregister.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_NameHandelsregister.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_NameHandelsregister.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_NameHandelsregister.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_NameHandelsregister.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_NameHandelsregister.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_NameHandelsregister.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_NameHandelsregister.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_NameHandelsregister.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_NameHandelsregister.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_NameHandelsregister.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_NameHandelsregister.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_NameHandelsregister.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_NameHandelsregister.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_NameHandelsregister.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_NameHandelsregister.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_NameHandelsregister.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_NameHandelsregister.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_NameHandelsregister.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_NameHandelsregister.Properties.AutoHeight = False
        Me.txtFB_NameHandelsregister.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_NameHandelsregister.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_NameHandelsregister.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_NameHandelsregister.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_NameHandelsregister.TabIndex = 1
        Me.lblFB_Betriebsgruendung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Betriebsgruendung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Betriebsgruendung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Betriebsgruendung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Betriebsgruendung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Betriebsgruendung.Location = New System.Drawing.Point(12, 132)
        Me.lblFB_Betriebsgruendung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Betriebsgruendung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Betriebsgruendung.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Betriebsgruendung.Name = "lblFB_Betriebsgruendung"
        Me.lblFB_Betriebsgruendung.Size = New System.Drawing.Size(160, 14)
        Me.lblFB_Betriebsgruendung.TabIndex = 6
        Me.lblFB_Betriebsgruendung.Text = "Betriebsgründungsdatum"
        Me.lblFB_NameHandelsregister.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_NameHandelsregister.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_NameHandelsregister.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_NameHandelsregister.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_NameHandelsregister.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_NameHandelsregister.Location = New System.Drawing.Point(12, 37)
        Me.lblFB_NameHandelsregister.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_NameHandelsregister.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_NameHandelsregister.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_NameHandelsregister.Name = "lblFB_NameHandelsregister"
        Me.lblFB_NameHandelsregister.Size = New System.Drawing.Size(259, 14)
        Me.lblFB_NameHandelsregister.TabIndex = 0
        Me.lblFB_NameHandelsregister.Text = "Name des Betriebes laut Handelsregister"
        Me.lblFB_InhaberKonzession.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_InhaberKonzession.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_InhaberKonzession.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_InhaberKonzession.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_InhaberKonzession.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_InhaberKonzession.Location = New System.Drawing.Point(12, 101)
        Me.lblFB_InhaberKonzession.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_InhaberKonzession.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_InhaberKonzession.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_InhaberKonzession.Name = "lblFB_InhaberKonzession"
        Me.lblFB_InhaberKonzession.Size = New System.Drawing.Size(192, 14)
        Me.lblFB_InhaberKonzession.TabIndex = 4
        Me.lblFB_InhaberKonzession.Text = "Inhaber laut Erlaubnisurkunde"
        Me.lblFB_NameKonzession.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_NameKonzession.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_NameKonzession.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_NameKonzession.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_NameKonzession.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_NameKonzession.Location = New System.Drawing.Point(12, 69)
        Me.lblFB_NameKonzession.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_NameKonzession.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_NameKonzession.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_NameKonzession.Name = "lblFB_NameKonzession"
        Me.lblFB_NameKonzession.Size = New System.Drawing.Size(274, 14)
        Me.lblFB_NameKonzession.TabIndex = 2
        Me.lblFB_NameKonzession.Text = "Betriebsbezeichnung laut Erlaubnisurkunde"
        Me.ErrorProvider1.ContainerControl = Me
        Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.objErrorProvider.ContainerControl = Me
        Me.objToolTipController.AllowHtmlText = True
        Me.objToolTipController.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.objToolTipController.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objToolTipController.Appearance.Options.UseBackColor = True
        Me.objToolTipController.Appearance.Options.UseFont = True
        Me.objToolTipController.Appearance.Options.UseTextOptions = True
        Me.objToolTipController.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.objToolTipController.AppearanceTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objToolTipController.AppearanceTitle.ForeColor = globalLayout.SELECTED_COLOR
        Me.objToolTipController.AppearanceTitle.Image = CType(resources.GetObject("objToolTipController.AppearanceTitle.Image"), System.Drawing.Image)
        Me.objToolTipController.AppearanceTitle.Options.UseFont = True
        Me.objToolTipController.AppearanceTitle.Options.UseForeColor = True
        Me.objToolTipController.AppearanceTitle.Options.UseImage = True
        Me.objToolTipController.AutoPopDelay = 60000
        Me.objToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.True
        Me.objToolTipController.Rounded = True
        Me.objToolTipController.ShowBeak = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grpFB_Sonstiges)
        Me.Controls.Add(Me.grpFB_Besitzverhaeltnisse)
        Me.Controls.Add(Me.grpFB_Veranstaltungen)
        Me.Controls.Add(Me.grpFB_Oeffnungszeiten)
        Me.Controls.Add(Me.grpFB_Konzession)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Name = "panelFragebogenGaststaetten"
        Me.Size = New System.Drawing.Size(944, 980)
        CType(Me.grpFB_Sonstiges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFB_Sonstiges.ResumeLayout(False)
        Me.grpFB_Sonstiges.PerformLayout()
        CType(Me.optFB_Tabakbehaelter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpFB_Besitzverhaeltnisse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFB_Besitzverhaeltnisse.ResumeLayout(False)
        Me.grpFB_Besitzverhaeltnisse.PerformLayout()
        CType(Me.txtFB_VorbetriebeZeitraum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Besitz_Einrichtung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Vorbetriebe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_UnterpaechterAnschrift.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_UnterpaechterName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Unterverpachtet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Besitz_EinrichtungSeit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Besitz_EinrichtungSeit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Besitz_RaeumeSeit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Besitz_RaeumeSeit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Besitz_Raeume.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpFB_Veranstaltungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFB_Veranstaltungen.ResumeLayout(False)
        Me.grpFB_Veranstaltungen.PerformLayout()
        CType(Me.txtFB_VeranstaltungenArt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Animierdamen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_VeranstaltungenAnzahl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Veranstaltungen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpFB_Oeffnungszeiten, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFB_Oeffnungszeiten.ResumeLayout(False)
        Me.grpFB_Oeffnungszeiten.PerformLayout()
        CType(Me.txtFB_Saisonpause.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Saisonbetrieb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Oeffnung_ft_Konzession.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Oeffnung_ft_bis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Oeffnung_ft_von.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Oeffnung_st_Konzession.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Oeffnung_st_bis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Oeffnung_st_von.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Oeffnung_wt_Konzession.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Oeffnung_wt_bis.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Oeffnung_wt_von.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpFB_Konzession, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFB_Konzession.ResumeLayout(False)
        Me.grpFB_Konzession.PerformLayout()
        CType(Me.txtFB_Betriebsgruendung.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Betriebsgruendung.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_InhaberKonzession.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_NameKonzession.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_NameHandelsregister.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

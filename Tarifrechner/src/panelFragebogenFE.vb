Imports Tarifrechner.mapping
Imports Tarifrechner.gentable
Imports Tarifrechner.clsTextManipulations

''' <summary>
''' Enthält Controls zur Darstellung Panels "Fragebogen" für Antrag
''' </summary>
''' <remarks></remarks>
Partial Public Class panelFragebogenFE
    Inherits System.Windows.Forms.UserControl


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lblFB_Frage17b_1IV
        '
        Me.lblFB_Frage17b_1IV.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage17b_1IV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage17b_1IV.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage17b_1IV.Location = New System.Drawing.Point(707, 1319)
        Me.lblFB_Frage17b_1IV.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage17b_1IV.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage17b_1IV.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage17b_1IV.Name = "lblFB_Frage17b_1IV"
        Me.lblFB_Frage17b_1IV.Size = New System.Drawing.Size(13, 14)
        Me.lblFB_Frage17b_1IV.TabIndex = 87
        Me.lblFB_Frage17b_1IV.Text = "IV"
        '
        'lblFB_Frage17b_1III
        '
        Me.lblFB_Frage17b_1III.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage17b_1III.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage17b_1III.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage17b_1III.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage17b_1III.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage17b_1III.Location = New System.Drawing.Point(627, 1319)
        Me.lblFB_Frage17b_1III.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage17b_1III.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage17b_1III.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage17b_1III.Name = "lblFB_Frage17b_1III"
        Me.lblFB_Frage17b_1III.Size = New System.Drawing.Size(15, 14)
        Me.lblFB_Frage17b_1III.TabIndex = 85
        Me.lblFB_Frage17b_1III.Text = "III"
        '
        'lblFB_Frage17b_1II
        '
        Me.lblFB_Frage17b_1II.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage17b_1II.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage17b_1II.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage17b_1II.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage17b_1II.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage17b_1II.Location = New System.Drawing.Point(547, 1319)
        Me.lblFB_Frage17b_1II.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage17b_1II.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage17b_1II.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage17b_1II.Name = "lblFB_Frage17b_1II"
        Me.lblFB_Frage17b_1II.Size = New System.Drawing.Size(10, 14)
        Me.lblFB_Frage17b_1II.TabIndex = 83
        Me.lblFB_Frage17b_1II.Text = "II"
        '
        'txtFB_Frage17b_Gesamt
        '
        Me.txtFB_Frage17b_Gesamt.Fehlermeldung = Nothing
        Me.txtFB_Frage17b_Gesamt.HideValueByDisabling = True
        Me.txtFB_Frage17b_Gesamt.IsError = False
        Me.txtFB_Frage17b_Gesamt.IsPflichtfeld = False
        Me.txtFB_Frage17b_Gesamt.IsReadOnly = False
        Me.txtFB_Frage17b_Gesamt.KillValueByDisabling = False
        Me.txtFB_Frage17b_Gesamt.Location = New System.Drawing.Point(813, 1339)
        Me.txtFB_Frage17b_Gesamt.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage17b_Gesamt.Name = "txtFB_Frage17b_Gesamt"
        Me.txtFB_Frage17b_Gesamt.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_Gesamt.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_Gesamt.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage17b_Gesamt.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage17b_Gesamt.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Frage17b_Gesamt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage17b_Gesamt.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage17b_Gesamt.Properties.AutoHeight = False
        Me.txtFB_Frage17b_Gesamt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage17b_Gesamt.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage17b_Gesamt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage17b_Gesamt.Size = New System.Drawing.Size(72, 25)
        Me.txtFB_Frage17b_Gesamt.TabIndex = 90
        '
        'txtFB_Frage17b_IV
        '
        Me.txtFB_Frage17b_IV.Fehlermeldung = Nothing
        Me.txtFB_Frage17b_IV.HideValueByDisabling = True
        Me.txtFB_Frage17b_IV.IsError = False
        Me.txtFB_Frage17b_IV.IsPflichtfeld = False
        Me.txtFB_Frage17b_IV.IsReadOnly = False
        Me.txtFB_Frage17b_IV.KillValueByDisabling = False
        Me.txtFB_Frage17b_IV.Location = New System.Drawing.Point(707, 1339)
        Me.txtFB_Frage17b_IV.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage17b_IV.Name = "txtFB_Frage17b_IV"
        Me.txtFB_Frage17b_IV.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_IV.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_IV.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage17b_IV.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage17b_IV.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Frage17b_IV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Frage17b_IV.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage17b_IV.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_IV.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_IV.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage17b_IV.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage17b_IV.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage17b_IV.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage17b_IV.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage17b_IV.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_IV.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_IV.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage17b_IV.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage17b_IV.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage17b_IV.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_IV.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_IV.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage17b_IV.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage17b_IV.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage17b_IV.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage17b_IV.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage17b_IV.Properties.AutoHeight = False
        Me.txtFB_Frage17b_IV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage17b_IV.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage17b_IV.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage17b_IV.Size = New System.Drawing.Size(72, 25)
        Me.txtFB_Frage17b_IV.TabIndex = 88
        '
        'txtFB_Frage17b_III
        '
        Me.txtFB_Frage17b_III.Fehlermeldung = Nothing
        Me.txtFB_Frage17b_III.HideValueByDisabling = True
        Me.txtFB_Frage17b_III.IsError = False
        Me.txtFB_Frage17b_III.IsPflichtfeld = False
        Me.txtFB_Frage17b_III.IsReadOnly = False
        Me.txtFB_Frage17b_III.KillValueByDisabling = False
        Me.txtFB_Frage17b_III.Location = New System.Drawing.Point(627, 1339)
        Me.txtFB_Frage17b_III.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage17b_III.Name = "txtFB_Frage17b_III"
        Me.txtFB_Frage17b_III.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_III.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_III.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage17b_III.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage17b_III.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Frage17b_III.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Frage17b_III.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage17b_III.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_III.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_III.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage17b_III.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage17b_III.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage17b_III.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage17b_III.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage17b_III.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_III.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_III.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage17b_III.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage17b_III.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage17b_III.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_III.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_III.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage17b_III.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage17b_III.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage17b_III.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage17b_III.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage17b_III.Properties.AutoHeight = False
        Me.txtFB_Frage17b_III.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage17b_III.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage17b_III.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage17b_III.Size = New System.Drawing.Size(72, 25)
        Me.txtFB_Frage17b_III.TabIndex = 86
        '
        'txtFB_Frage17b_II
        '
        Me.txtFB_Frage17b_II.Fehlermeldung = Nothing
        Me.txtFB_Frage17b_II.HideValueByDisabling = True
        Me.txtFB_Frage17b_II.IsError = False
        Me.txtFB_Frage17b_II.IsPflichtfeld = False
        Me.txtFB_Frage17b_II.IsReadOnly = False
        Me.txtFB_Frage17b_II.KillValueByDisabling = False
        Me.txtFB_Frage17b_II.Location = New System.Drawing.Point(547, 1339)
        Me.txtFB_Frage17b_II.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage17b_II.Name = "txtFB_Frage17b_II"
        Me.txtFB_Frage17b_II.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_II.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_II.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage17b_II.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage17b_II.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Frage17b_II.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Frage17b_II.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage17b_II.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_II.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_II.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage17b_II.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage17b_II.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage17b_II.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage17b_II.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage17b_II.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_II.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_II.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage17b_II.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage17b_II.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage17b_II.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_II.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_II.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage17b_II.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage17b_II.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage17b_II.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage17b_II.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage17b_II.Properties.AutoHeight = False
        Me.txtFB_Frage17b_II.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage17b_II.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage17b_II.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage17b_II.Size = New System.Drawing.Size(72, 25)
        Me.txtFB_Frage17b_II.TabIndex = 84
        '
        'txtFB_Frage6_4_1
        '
        Me.txtFB_Frage6_4_1.EditValue = Nothing
        Me.txtFB_Frage6_4_1.Enabled = False
        Me.txtFB_Frage6_4_1.Location = New System.Drawing.Point(467, 448)
        Me.txtFB_Frage6_4_1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage6_4_1.Name = "txtFB_Frage6_4_1"
        Me.txtFB_Frage6_4_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFB_Frage6_4_1.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage6_4_1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage6_4_1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage6_4_1.Properties.AutoHeight = False
        Me.txtFB_Frage6_4_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage6_4_1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFB_Frage6_4_1.Properties.LookAndFeel.SkinName = "Rentador"
        Me.txtFB_Frage6_4_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage6_4_1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtFB_Frage6_4_1.Size = New System.Drawing.Size(100, 25)
        Me.txtFB_Frage6_4_1.TabIndex = 33
        '
        'lblFB_Frage17b_1
        '
        Me.lblFB_Frage17b_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage17b_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage17b_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage17b_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage17b_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage17b_1.Location = New System.Drawing.Point(405, 1319)
        Me.lblFB_Frage17b_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage17b_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage17b_1.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage17b_1.Name = "lblFB_Frage17b_1"
        Me.lblFB_Frage17b_1.Size = New System.Drawing.Size(53, 14)
        Me.lblFB_Frage17b_1.TabIndex = 79
        Me.lblFB_Frage17b_1.Text = "Komplex"
        '
        'lblFB_Frage17b_2
        '
        Me.lblFB_Frage17b_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage17b_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage17b_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage17b_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage17b_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage17b_2.Location = New System.Drawing.Point(405, 1344)
        Me.lblFB_Frage17b_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage17b_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage17b_2.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage17b_2.Name = "lblFB_Frage17b_2"
        Me.lblFB_Frage17b_2.Size = New System.Drawing.Size(48, 14)
        Me.lblFB_Frage17b_2.TabIndex = 80
        Me.lblFB_Frage17b_2.Text = "Gesamt"
        '
        'txtFB_Frage17b_I
        '
        Me.txtFB_Frage17b_I.Fehlermeldung = Nothing
        Me.txtFB_Frage17b_I.HideValueByDisabling = True
        Me.txtFB_Frage17b_I.IsError = False
        Me.txtFB_Frage17b_I.IsPflichtfeld = False
        Me.txtFB_Frage17b_I.IsReadOnly = False
        Me.txtFB_Frage17b_I.KillValueByDisabling = False
        Me.txtFB_Frage17b_I.Location = New System.Drawing.Point(467, 1339)
        Me.txtFB_Frage17b_I.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFB_Frage17b_I.Name = "txtFB_Frage17b_I"
        Me.txtFB_Frage17b_I.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_I.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_I.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage17b_I.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage17b_I.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Frage17b_I.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Frage17b_I.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage17b_I.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_I.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_I.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage17b_I.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage17b_I.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage17b_I.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage17b_I.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage17b_I.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_I.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_I.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage17b_I.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage17b_I.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage17b_I.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage17b_I.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage17b_I.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage17b_I.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage17b_I.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage17b_I.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage17b_I.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage17b_I.Properties.AutoHeight = False
        Me.txtFB_Frage17b_I.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage17b_I.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage17b_I.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage17b_I.Size = New System.Drawing.Size(72, 25)
        Me.txtFB_Frage17b_I.TabIndex = 82
        '
        'lblFB_Frage17b
        '
        Me.lblFB_Frage17b.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage17b.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage17b.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage17b.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage17b.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFB_Frage17b.Location = New System.Drawing.Point(12, 1319)
        Me.lblFB_Frage17b.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage17b.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage17b.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.lblFB_Frage17b.Name = "lblFB_Frage17b"
        Me.lblFB_Frage17b.Size = New System.Drawing.Size(212, 14)
        Me.lblFB_Frage17b.TabIndex = 78
        Me.lblFB_Frage17b.Text = "15. Wertverteilung Feuer (in EUR)"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(27, 452)
        Me.LabelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.LabelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(421, 28)
        Me.LabelControl1.TabIndex = 32
        Me.LabelControl1.Text = "Wenn nein, Abnahmezeugnis/Installationsattest wird nachgereicht" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bis zum"
        '
        'txtFB_Frage19
        '
        Me.txtFB_Frage19.Fehlermeldung = Nothing
        Me.txtFB_Frage19.HideValueByDisabling = True
        Me.txtFB_Frage19.IsError = False
        Me.txtFB_Frage19.IsPflichtfeld = False
        Me.txtFB_Frage19.IsReadOnly = False
        Me.txtFB_Frage19.KillValueByDisabling = False
        Me.txtFB_Frage19.Location = New System.Drawing.Point(467, 1417)
        Me.txtFB_Frage19.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.txtFB_Frage19.Name = "txtFB_Frage19"
        Me.txtFB_Frage19.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage19.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage19.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage19.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage19.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Frage19.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Frage19.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage19.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage19.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage19.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage19.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage19.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage19.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage19.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage19.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage19.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage19.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage19.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage19.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage19.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage19.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage19.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage19.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage19.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage19.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage19.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage19.Properties.AutoHeight = False
        Me.txtFB_Frage19.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage19.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage19.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage19.Size = New System.Drawing.Size(53, 25)
        Me.txtFB_Frage19.TabIndex = 97
        '
        'optFB_Frage6_4
        '
        Me.optFB_Frage6_4.Enabled = False
        Me.optFB_Frage6_4.Location = New System.Drawing.Point(467, 415)
        Me.optFB_Frage6_4.Margin = New System.Windows.Forms.Padding(4)
        Me.optFB_Frage6_4.Name = "optFB_Frage6_4"
        Me.optFB_Frage6_4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage6_4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6_4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6_4.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage6_4.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage6_4.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage6_4.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage6_4.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6_4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6_4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6_4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage6_4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage6_4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage6_4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6_4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6_4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6_4.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage6_4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage6_4.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage6_4.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6_4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6_4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6_4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage6_4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage6_4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage6_4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6_4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage6_4.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Frage6_4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage6_4.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Frage6_4.TabIndex = 31
        '
        'optFB_Frage9
        '
        Me.optFB_Frage9.Location = New System.Drawing.Point(467, 655)
        Me.optFB_Frage9.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.optFB_Frage9.Name = "optFB_Frage9"
        Me.optFB_Frage9.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage9.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage9.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage9.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage9.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage9.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage9.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage9.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage9.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage9.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage9.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage9.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage9.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage9.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage9.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
    End Sub

End Class

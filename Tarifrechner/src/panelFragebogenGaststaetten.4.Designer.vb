Partial Class panelFragebogenGaststaetten
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblFB_Oeffnung_ft_von
        '
        Me.lblFB_Oeffnung_ft_von.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_Oeffnung_ft_von.Location = New System.Drawing.Point(467, 100)
        Me.lblFB_Oeffnung_ft_von.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Oeffnung_ft_von.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Oeffnung_ft_von.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Oeffnung_ft_von.Name = "lblFB_Oeffnung_ft_von"
        Me.lblFB_Oeffnung_ft_von.Size = New System.Drawing.Size(24, 14)
        Me.lblFB_Oeffnung_ft_von.TabIndex = 21
        Me.lblFB_Oeffnung_ft_von.Text = "Von"
        '
        'txtFB_Oeffnung_ft_von
        '
        Me.txtFB_Oeffnung_ft_von.EditValue = ""
        Me.txtFB_Oeffnung_ft_von.Fehlermeldung = Nothing
        Me.txtFB_Oeffnung_ft_von.HideValueByDisabling = True
        Me.txtFB_Oeffnung_ft_von.IsError = False
        Me.txtFB_Oeffnung_ft_von.IsPflichtfeld = False
        Me.txtFB_Oeffnung_ft_von.IsReadOnly = False
        Me.txtFB_Oeffnung_ft_von.KillValueByDisabling = False
        Me.txtFB_Oeffnung_ft_von.Location = New System.Drawing.Point(498, 96)
        Me.txtFB_Oeffnung_ft_von.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_Oeffnung_ft_von.Name = "txtFB_Oeffnung_ft_von"
        Me.txtFB_Oeffnung_ft_von.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_ft_von.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_ft_von.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Oeffnung_ft_von.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Oeffnung_ft_von.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_ft_von.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_ft_von.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_ft_von.Properties.AutoHeight = False
        Me.txtFB_Oeffnung_ft_von.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Oeffnung_ft_von.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Oeffnung_ft_von.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Oeffnung_ft_von.Size = New System.Drawing.Size(26, 22)
        Me.txtFB_Oeffnung_ft_von.TabIndex = 22
        '
        'lblSonntags
        '
        Me.lblSonntags.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblSonntags.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSonntags.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSonntags.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblSonntags.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSonntags.Location = New System.Drawing.Point(12, 100)
        Me.lblSonntags.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSonntags.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSonntags.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblSonntags.Name = "lblSonntags"
        Me.lblSonntags.Size = New System.Drawing.Size(125, 14)
        Me.lblSonntags.TabIndex = 20
        Me.lblSonntags.Text = "Sonn- und feiertags "
        '
        'unitFB_Oeffnung_st_von
        '
        Me.unitFB_Oeffnung_st_von.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_Oeffnung_st_von.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_Oeffnung_st_von.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_Oeffnung_st_von.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitFB_Oeffnung_st_von.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitFB_Oeffnung_st_von.Location = New System.Drawing.Point(530, 68)
        Me.unitFB_Oeffnung_st_von.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_Oeffnung_st_von.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_Oeffnung_st_von.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.unitFB_Oeffnung_st_von.Name = "unitFB_Oeffnung_st_von"
        Me.unitFB_Oeffnung_st_von.Size = New System.Drawing.Size(22, 14)
        Me.unitFB_Oeffnung_st_von.TabIndex = 13
        Me.unitFB_Oeffnung_st_von.Text = "Uhr"
        '
        'unitFB_Oeffnung_st_bis
        '
        Me.unitFB_Oeffnung_st_bis.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_Oeffnung_st_bis.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_Oeffnung_st_bis.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_Oeffnung_st_bis.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitFB_Oeffnung_st_bis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitFB_Oeffnung_st_bis.Location = New System.Drawing.Point(628, 68)
        Me.unitFB_Oeffnung_st_bis.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_Oeffnung_st_bis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_Oeffnung_st_bis.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.unitFB_Oeffnung_st_bis.Name = "unitFB_Oeffnung_st_bis"
        Me.unitFB_Oeffnung_st_bis.Size = New System.Drawing.Size(22, 14)
        Me.unitFB_Oeffnung_st_bis.TabIndex = 16
        Me.unitFB_Oeffnung_st_bis.Text = "Uhr"
        '
        'lblFB_Oeffnung_st_Konzession
        '
        Me.lblFB_Oeffnung_st_Konzession.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Oeffnung_st_Konzession.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Oeffnung_st_Konzession.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Oeffnung_st_Konzession.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Oeffnung_st_Konzession.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_Oeffnung_st_Konzession.Location = New System.Drawing.Point(670, 68)
        Me.lblFB_Oeffnung_st_Konzession.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Oeffnung_st_Konzession.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Oeffnung_st_Konzession.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Oeffnung_st_Konzession.Name = "lblFB_Oeffnung_st_Konzession"
        Me.lblFB_Oeffnung_st_Konzession.Size = New System.Drawing.Size(135, 14)
        Me.lblFB_Oeffnung_st_Konzession.TabIndex = 17
        Me.lblFB_Oeffnung_st_Konzession.Text = "Konzession erteilt bis "
        '
        'unitFB_Oeffnung_st_Konzession
        '
        Me.unitFB_Oeffnung_st_Konzession.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_Oeffnung_st_Konzession.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_Oeffnung_st_Konzession.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_Oeffnung_st_Konzession.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitFB_Oeffnung_st_Konzession.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitFB_Oeffnung_st_Konzession.Location = New System.Drawing.Point(845, 68)
        Me.unitFB_Oeffnung_st_Konzession.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_Oeffnung_st_Konzession.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_Oeffnung_st_Konzession.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.unitFB_Oeffnung_st_Konzession.Name = "unitFB_Oeffnung_st_Konzession"
        Me.unitFB_Oeffnung_st_Konzession.Size = New System.Drawing.Size(22, 14)
        Me.unitFB_Oeffnung_st_Konzession.TabIndex = 19
        Me.unitFB_Oeffnung_st_Konzession.Text = "Uhr"
        '
        'lblFB_Oeffnung_st_bis
        '
        Me.lblFB_Oeffnung_st_bis.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Oeffnung_st_bis.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Oeffnung_st_bis.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Oeffnung_st_bis.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Oeffnung_st_bis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_Oeffnung_st_bis.Location = New System.Drawing.Point(572, 68)
        Me.lblFB_Oeffnung_st_bis.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Oeffnung_st_bis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Oeffnung_st_bis.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Oeffnung_st_bis.Name = "lblFB_Oeffnung_st_bis"
        Me.lblFB_Oeffnung_st_bis.Size = New System.Drawing.Size(18, 14)
        Me.lblFB_Oeffnung_st_bis.TabIndex = 14
        Me.lblFB_Oeffnung_st_bis.Text = "Bis"
        '
        'txtFB_Oeffnung_st_Konzession
        '
        Me.txtFB_Oeffnung_st_Konzession.EditValue = ""
        Me.txtFB_Oeffnung_st_Konzession.Fehlermeldung = Nothing
        Me.txtFB_Oeffnung_st_Konzession.HideValueByDisabling = True
        Me.txtFB_Oeffnung_st_Konzession.IsError = False
        Me.txtFB_Oeffnung_st_Konzession.IsPflichtfeld = False
        Me.txtFB_Oeffnung_st_Konzession.IsReadOnly = False
        Me.txtFB_Oeffnung_st_Konzession.KillValueByDisabling = False
        Me.txtFB_Oeffnung_st_Konzession.Location = New System.Drawing.Point(813, 64)
        Me.txtFB_Oeffnung_st_Konzession.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_Oeffnung_st_Konzession.Name = "txtFB_Oeffnung_st_Konzession"
        Me.txtFB_Oeffnung_st_Konzession.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_st_Konzession.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_st_Konzession.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Oeffnung_st_Konzession.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Oeffnung_st_Konzession.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_st_Konzession.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_st_Konzession.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_st_Konzession.Properties.AutoHeight = False
        Me.txtFB_Oeffnung_st_Konzession.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Oeffnung_st_Konzession.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Oeffnung_st_Konzession.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Oeffnung_st_Konzession.Size = New System.Drawing.Size(26, 22)
        Me.txtFB_Oeffnung_st_Konzession.TabIndex = 18
        '
        'txtFB_Oeffnung_st_bis
        '
        Me.txtFB_Oeffnung_st_bis.EditValue = ""
        Me.txtFB_Oeffnung_st_bis.Fehlermeldung = Nothing
        Me.txtFB_Oeffnung_st_bis.HideValueByDisabling = True
        Me.txtFB_Oeffnung_st_bis.IsError = False
        Me.txtFB_Oeffnung_st_bis.IsPflichtfeld = False
        Me.txtFB_Oeffnung_st_bis.IsReadOnly = False
        Me.txtFB_Oeffnung_st_bis.KillValueByDisabling = False
        Me.txtFB_Oeffnung_st_bis.Location = New System.Drawing.Point(596, 64)
        Me.txtFB_Oeffnung_st_bis.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_Oeffnung_st_bis.Name = "txtFB_Oeffnung_st_bis"
        Me.txtFB_Oeffnung_st_bis.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_st_bis.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_st_bis.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Oeffnung_st_bis.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Oeffnung_st_bis.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_st_bis.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_st_bis.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_st_bis.Properties.AutoHeight = False
        Me.txtFB_Oeffnung_st_bis.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Oeffnung_st_bis.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Oeffnung_st_bis.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Oeffnung_st_bis.Size = New System.Drawing.Size(26, 22)
        Me.txtFB_Oeffnung_st_bis.TabIndex = 15
        '
        'lblFB_Oeffnung_st_von
        '
        Me.lblFB_Oeffnung_st_von.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Oeffnung_st_von.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Oeffnung_st_von.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Oeffnung_st_von.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Oeffnung_st_von.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_Oeffnung_st_von.Location = New System.Drawing.Point(467, 68)
        Me.lblFB_Oeffnung_st_von.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Oeffnung_st_von.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Oeffnung_st_von.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Oeffnung_st_von.Name = "lblFB_Oeffnung_st_von"
        Me.lblFB_Oeffnung_st_von.Size = New System.Drawing.Size(24, 14)
        Me.lblFB_Oeffnung_st_von.TabIndex = 11
        Me.lblFB_Oeffnung_st_von.Text = "Von"
        '
        'txtFB_Oeffnung_st_von
        '
        Me.txtFB_Oeffnung_st_von.EditValue = ""
        Me.txtFB_Oeffnung_st_von.Fehlermeldung = Nothing
        Me.txtFB_Oeffnung_st_von.HideValueByDisabling = True
        Me.txtFB_Oeffnung_st_von.IsError = False
        Me.txtFB_Oeffnung_st_von.IsPflichtfeld = False
        Me.txtFB_Oeffnung_st_von.IsReadOnly = False
        Me.txtFB_Oeffnung_st_von.KillValueByDisabling = False
        Me.txtFB_Oeffnung_st_von.Location = New System.Drawing.Point(498, 64)
        Me.txtFB_Oeffnung_st_von.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_Oeffnung_st_von.Name = "txtFB_Oeffnung_st_von"
        Me.txtFB_Oeffnung_st_von.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_st_von.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_st_von.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Oeffnung_st_von.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Oeffnung_st_von.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_st_von.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_st_von.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_st_von.Properties.AutoHeight = False
        Me.txtFB_Oeffnung_st_von.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Oeffnung_st_von.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Oeffnung_st_von.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Oeffnung_st_von.Size = New System.Drawing.Size(26, 22)
        Me.txtFB_Oeffnung_st_von.TabIndex = 12
        '
        'lblSamstags
        '
        Me.lblSamstags.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblSamstags.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSamstags.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSamstags.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblSamstags.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSamstags.Location = New System.Drawing.Point(12, 68)
        Me.lblSamstags.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSamstags.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSamstags.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblSamstags.Name = "lblSamstags"
        Me.lblSamstags.Size = New System.Drawing.Size(62, 14)
        Me.lblSamstags.TabIndex = 10
        Me.lblSamstags.Text = "Samstags "
        '
        'unitFB_Oeffnung_wt_von
        '
        Me.unitFB_Oeffnung_wt_von.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_Oeffnung_wt_von.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_Oeffnung_wt_von.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_Oeffnung_wt_von.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitFB_Oeffnung_wt_von.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitFB_Oeffnung_wt_von.Location = New System.Drawing.Point(530, 36)
        Me.unitFB_Oeffnung_wt_von.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_Oeffnung_wt_von.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_Oeffnung_wt_von.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.unitFB_Oeffnung_wt_von.Name = "unitFB_Oeffnung_wt_von"
        Me.unitFB_Oeffnung_wt_von.Size = New System.Drawing.Size(22, 14)
        Me.unitFB_Oeffnung_wt_von.TabIndex = 3
        Me.unitFB_Oeffnung_wt_von.Text = "Uhr"
        '
        'lblFB_Oeffnung_wt_Konzession
        '
        Me.lblFB_Oeffnung_wt_Konzession.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Oeffnung_wt_Konzession.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Oeffnung_wt_Konzession.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Oeffnung_wt_Konzession.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Oeffnung_wt_Konzession.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_Oeffnung_wt_Konzession.Location = New System.Drawing.Point(670, 36)
        Me.lblFB_Oeffnung_wt_Konzession.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Oeffnung_wt_Konzession.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Oeffnung_wt_Konzession.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Oeffnung_wt_Konzession.Name = "lblFB_Oeffnung_wt_Konzession"
        Me.lblFB_Oeffnung_wt_Konzession.Size = New System.Drawing.Size(135, 14)
        Me.lblFB_Oeffnung_wt_Konzession.TabIndex = 7
        Me.lblFB_Oeffnung_wt_Konzession.Text = "Konzession erteilt bis "
        '
        'unitFB_Oeffnung_wt_Konzession
        '
        Me.unitFB_Oeffnung_wt_Konzession.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_Oeffnung_wt_Konzession.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_Oeffnung_wt_Konzession.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_Oeffnung_wt_Konzession.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitFB_Oeffnung_wt_Konzession.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitFB_Oeffnung_wt_Konzession.Location = New System.Drawing.Point(845, 36)
        Me.unitFB_Oeffnung_wt_Konzession.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_Oeffnung_wt_Konzession.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_Oeffnung_wt_Konzession.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.unitFB_Oeffnung_wt_Konzession.Name = "unitFB_Oeffnung_wt_Konzession"
        Me.unitFB_Oeffnung_wt_Konzession.Size = New System.Drawing.Size(22, 14)
        Me.unitFB_Oeffnung_wt_Konzession.TabIndex = 9
        Me.unitFB_Oeffnung_wt_Konzession.Text = "Uhr"
        '
        'unitFB_Oeffnung_wt_bis
        '
        Me.unitFB_Oeffnung_wt_bis.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitFB_Oeffnung_wt_bis.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitFB_Oeffnung_wt_bis.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitFB_Oeffnung_wt_bis.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.unitFB_Oeffnung_wt_bis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitFB_Oeffnung_wt_bis.Location = New System.Drawing.Point(628, 36)
        Me.unitFB_Oeffnung_wt_bis.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitFB_Oeffnung_wt_bis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitFB_Oeffnung_wt_bis.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.unitFB_Oeffnung_wt_bis.Name = "unitFB_Oeffnung_wt_bis"
        Me.unitFB_Oeffnung_wt_bis.Size = New System.Drawing.Size(22, 14)
        Me.unitFB_Oeffnung_wt_bis.TabIndex = 6
        Me.unitFB_Oeffnung_wt_bis.Text = "Uhr"
        '
        'lblFB_Oeffnung_wt_bis
        '
        Me.lblFB_Oeffnung_wt_bis.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Oeffnung_wt_bis.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Oeffnung_wt_bis.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Oeffnung_wt_bis.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFB_Oeffnung_wt_bis.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFB_Oeffnung_wt_bis.Location = New System.Drawing.Point(572, 36)
        Me.lblFB_Oeffnung_wt_bis.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Oeffnung_wt_bis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Oeffnung_wt_bis.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFB_Oeffnung_wt_bis.Name = "lblFB_Oeffnung_wt_bis"
        Me.lblFB_Oeffnung_wt_bis.Size = New System.Drawing.Size(18, 14)
        Me.lblFB_Oeffnung_wt_bis.TabIndex = 4
        Me.lblFB_Oeffnung_wt_bis.Text = "Bis"
        '
        'txtFB_Oeffnung_wt_Konzession
        '
        Me.txtFB_Oeffnung_wt_Konzession.EditValue = ""
        Me.txtFB_Oeffnung_wt_Konzession.Fehlermeldung = Nothing
        Me.txtFB_Oeffnung_wt_Konzession.HideValueByDisabling = True
        Me.txtFB_Oeffnung_wt_Konzession.IsError = False
        Me.txtFB_Oeffnung_wt_Konzession.IsPflichtfeld = False
        Me.txtFB_Oeffnung_wt_Konzession.IsReadOnly = False
        Me.txtFB_Oeffnung_wt_Konzession.KillValueByDisabling = False
        Me.txtFB_Oeffnung_wt_Konzession.Location = New System.Drawing.Point(813, 32)
        Me.txtFB_Oeffnung_wt_Konzession.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_Oeffnung_wt_Konzession.Name = "txtFB_Oeffnung_wt_Konzession"
        Me.txtFB_Oeffnung_wt_Konzession.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_wt_Konzession.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_wt_Konzession.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Oeffnung_wt_Konzession.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Oeffnung_wt_Konzession.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_wt_Konzession.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Oeffnung_wt_Konzession.Properties.AutoHeight = False
        Me.txtFB_Oeffnung_wt_Konzession.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Oeffnung_wt_Konzession.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Oeffnung_wt_Konzession.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Oeffnung_wt_Konzession.Size = New System.Drawing.Size(26, 22)
        Me.txtFB_Oeffnung_wt_Konzession.TabIndex = 8
        '
        'txtFB_Oeffnung_wt_bis
        '
        Me.txtFB_Oeffnung_wt_bis.EditValue = ""
        Me.txtFB_Oeffnung_wt_bis.Fehlermeldung = Nothing
        Me.txtFB_Oeffnung_wt_bis.HideValueByDisabling = True
        Me.txtFB_Oeffnung_wt_bis.IsError = False
        Me.txtFB_Oeffnung_wt_bis.IsPflichtfeld = False
        Me.txtFB_Oeffnung_wt_bis.IsReadOnly = False
        Me.txtFB_Oeffnung_wt_bis.KillValueByDisabling = False
        Me.txtFB_Oeffnung_wt_bis.Location = New System.Drawing.Point(596, 32)
        Me.txtFB_Oeffnung_wt_bis.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFB_Oeffnung_wt_bis.Name = "txtFB_Oeffnung_wt_bis"
        Me.txtFB_Oeffnung_wt_bis.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_wt_bis.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_wt_bis.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Oeffnung_wt_bis.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Oeffnung_wt_bis.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFB_Oeffnung_wt_bis.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Oeffnung_wt_bis.Properties.AppearanceDisabled.Options.UseTextOptions = True
    End Sub

End Class

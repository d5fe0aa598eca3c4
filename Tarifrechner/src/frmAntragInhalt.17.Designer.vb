Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_33_F)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_LW)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_ED)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_F)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_22_ST)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_22_ST)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_22_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_22_LW)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_22_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_22_ED)
        Me.grpRechenweg.Controls.Add(Me.bsRechenweg_22_F)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_29)
        Me.grpRechenweg.Controls.Add(Me.unitRechenweg_22_F)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_28)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_27)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_24)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_26)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_25)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_13)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_23)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_22)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_21)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_20)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_19)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_18)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_17)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_16)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_15)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_14)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_12)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_11)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_8)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_7)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_6)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_5)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_4)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_3)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_2)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_BB_ST)
        Me.grpRechenweg.Controls.Add(Me.lblRechenweg_1)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_VS_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS8_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_DN_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_NB_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS9_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS7_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_SN_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_EGN_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_BN_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS6_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_38_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS5_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_344_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_343_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_342_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_341_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS4_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_324_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_B_ST)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_BB_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_VS_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS8_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_NB_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_DN_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS9_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_SN_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS7_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_EGN_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_BN_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS6_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_38_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS5_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_344_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_343_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_342_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_341_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS4_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_324_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_B_LW)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_BB_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_VS_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS8_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_NB_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_DN_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS9_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_SN_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS7_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_EGN_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_BN_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS6_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_38_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS5_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_344_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_343_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_342_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_341_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS4_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_324_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_B_ED)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_BB_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_VS_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS8_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_NB_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_DN_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS9_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_SN_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS7_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_EGN_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_BN_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS6_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_38_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_ZS5_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_342_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_341_F)
        Me.grpRechenweg.Controls.Add(Me.curRechenweg_B_F)
        Me.grpRechenweg.Label = "1. Dynamische Sachversicherung (Inhalt)"
        Me.grpRechenweg.Location = New System.Drawing.Point(0, 30)
        Me.grpRechenweg.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpRechenweg.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpRechenweg.Margin = New System.Windows.Forms.Padding(4)
        Me.grpRechenweg.Name = "grpRechenweg"
        Me.grpRechenweg.Padding = New System.Windows.Forms.Padding(5)
        Me.grpRechenweg.Size = New System.Drawing.Size(944, 1005)
        Me.grpRechenweg.TabIndex = 26
        '
        'GenLabelEUR113
        '
        Me.GenLabelEUR113.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR113.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR113.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR113.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR113.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR113.Location = New System.Drawing.Point(712, 938)
        Me.GenLabelEUR113.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR113.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR113.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR113.Name = "GenLabelEUR113"
        Me.GenLabelEUR113.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR113.TabIndex = 581
        Me.GenLabelEUR113.Text = "€"
        '
        'GenLabelEUR114
        '
        Me.GenLabelEUR114.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR114.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR114.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR114.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR114.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR114.Location = New System.Drawing.Point(606, 938)
        Me.GenLabelEUR114.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR114.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR114.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR114.Name = "GenLabelEUR114"
        Me.GenLabelEUR114.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR114.TabIndex = 580
        Me.GenLabelEUR114.Text = "€"
        '
        'GenLabelEUR115
        '
        Me.GenLabelEUR115.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR115.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR115.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR115.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR115.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR115.Location = New System.Drawing.Point(500, 938)
        Me.GenLabelEUR115.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR115.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR115.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR115.Name = "GenLabelEUR115"
        Me.GenLabelEUR115.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR115.TabIndex = 579
        Me.GenLabelEUR115.Text = "€"
        '
        'GenLabelEUR116
        '
        Me.GenLabelEUR116.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR116.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR116.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR116.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR116.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR116.Location = New System.Drawing.Point(394, 938)
        Me.GenLabelEUR116.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR116.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR116.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR116.Name = "GenLabelEUR116"
        Me.GenLabelEUR116.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR116.TabIndex = 578
        Me.GenLabelEUR116.Text = "€"
        '
        'GenLabelEUR109
        '
        Me.GenLabelEUR109.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR109.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR109.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR109.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR109.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR109.Location = New System.Drawing.Point(712, 902)
        Me.GenLabelEUR109.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR109.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR109.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR109.Name = "GenLabelEUR109"
        Me.GenLabelEUR109.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR109.TabIndex = 577
        Me.GenLabelEUR109.Text = "€"
        '
        'GenLabelEUR110
        '
        Me.GenLabelEUR110.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR110.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR110.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR110.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR110.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR110.Location = New System.Drawing.Point(606, 902)
        Me.GenLabelEUR110.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR110.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR110.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR110.Name = "GenLabelEUR110"
        Me.GenLabelEUR110.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR110.TabIndex = 576
        Me.GenLabelEUR110.Text = "€"
        '
        'GenLabelEUR111
        '
        Me.GenLabelEUR111.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR111.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR111.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR111.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR111.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR111.Location = New System.Drawing.Point(500, 902)
        Me.GenLabelEUR111.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR111.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR111.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR111.Name = "GenLabelEUR111"
        Me.GenLabelEUR111.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR111.TabIndex = 575
        Me.GenLabelEUR111.Text = "€"
        '
        'GenLabelEUR112
        '
        Me.GenLabelEUR112.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR112.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR112.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR112.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR112.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR112.Location = New System.Drawing.Point(394, 902)
        Me.GenLabelEUR112.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR112.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR112.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR112.Name = "GenLabelEUR112"
        Me.GenLabelEUR112.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR112.TabIndex = 574
        Me.GenLabelEUR112.Text = "€"
        '
        'GenLabelEUR105
        '
        Me.GenLabelEUR105.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR105.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR105.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR105.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR105.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR105.Location = New System.Drawing.Point(712, 870)
        Me.GenLabelEUR105.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR105.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR105.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR105.Name = "GenLabelEUR105"
        Me.GenLabelEUR105.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR105.TabIndex = 573
        Me.GenLabelEUR105.Text = "€"
        '
        'GenLabelEUR106
        '
        Me.GenLabelEUR106.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR106.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR106.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR106.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR106.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR106.Location = New System.Drawing.Point(606, 870)
        Me.GenLabelEUR106.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR106.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR106.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR106.Name = "GenLabelEUR106"
        Me.GenLabelEUR106.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR106.TabIndex = 572
        Me.GenLabelEUR106.Text = "€"
        '
        'GenLabelEUR107
        '
        Me.GenLabelEUR107.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR107.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR107.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR107.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR107.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR107.Location = New System.Drawing.Point(500, 870)
        Me.GenLabelEUR107.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR107.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR107.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR107.Name = "GenLabelEUR107"
        Me.GenLabelEUR107.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR107.TabIndex = 571
        Me.GenLabelEUR107.Text = "€"
        '
        'GenLabelEUR108
        '
        Me.GenLabelEUR108.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR108.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR108.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR108.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR108.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR108.Location = New System.Drawing.Point(394, 870)
        Me.GenLabelEUR108.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR108.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR108.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR108.Name = "GenLabelEUR108"
        Me.GenLabelEUR108.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR108.TabIndex = 570
        Me.GenLabelEUR108.Text = "€"
        '
        'GenLabelEUR101
        '
        Me.GenLabelEUR101.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR101.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR101.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR101.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR101.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR101.Location = New System.Drawing.Point(712, 838)
        Me.GenLabelEUR101.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR101.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR101.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR101.Name = "GenLabelEUR101"
        Me.GenLabelEUR101.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR101.TabIndex = 569
        Me.GenLabelEUR101.Text = "€"
        '
        'GenLabelEUR102
        '
        Me.GenLabelEUR102.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR102.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR102.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR102.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR102.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR102.Location = New System.Drawing.Point(606, 838)
        Me.GenLabelEUR102.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR102.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR102.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR102.Name = "GenLabelEUR102"
        Me.GenLabelEUR102.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR102.TabIndex = 568
        Me.GenLabelEUR102.Text = "€"
        '
        'GenLabelEUR103
        '
        Me.GenLabelEUR103.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR103.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR103.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR103.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR103.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR103.Location = New System.Drawing.Point(500, 838)
        Me.GenLabelEUR103.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR103.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR103.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR103.Name = "GenLabelEUR103"
        Me.GenLabelEUR103.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR103.TabIndex = 567
        Me.GenLabelEUR103.Text = "€"
        '
        'GenLabelEUR104
        '
        Me.GenLabelEUR104.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR104.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR104.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR104.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR104.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR104.Location = New System.Drawing.Point(394, 838)
        Me.GenLabelEUR104.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR104.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR104.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR104.Name = "GenLabelEUR104"
        Me.GenLabelEUR104.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR104.TabIndex = 566
        Me.GenLabelEUR104.Text = "€"
        '
        'GenLabelEUR97
        '
        Me.GenLabelEUR97.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR97.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR97.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR97.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR97.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR97.Location = New System.Drawing.Point(712, 806)
        Me.GenLabelEUR97.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR97.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR97.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR97.Name = "GenLabelEUR97"
        Me.GenLabelEUR97.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR97.TabIndex = 565
        Me.GenLabelEUR97.Text = "€"
        '
        'GenLabelEUR98
        '
        Me.GenLabelEUR98.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR98.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR98.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR98.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR98.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR98.Location = New System.Drawing.Point(606, 806)
        Me.GenLabelEUR98.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR98.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR98.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR98.Name = "GenLabelEUR98"
        Me.GenLabelEUR98.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR98.TabIndex = 564
        Me.GenLabelEUR98.Text = "€"
        '
        'GenLabelEUR99
        '
        Me.GenLabelEUR99.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR99.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR99.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR99.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR99.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR99.Location = New System.Drawing.Point(500, 806)
        Me.GenLabelEUR99.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR99.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR99.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR99.Name = "GenLabelEUR99"
        Me.GenLabelEUR99.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR99.TabIndex = 563
        Me.GenLabelEUR99.Text = "€"
        '
        'GenLabelEUR100
        '
        Me.GenLabelEUR100.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR100.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR100.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR100.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR100.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR100.Location = New System.Drawing.Point(394, 806)
        Me.GenLabelEUR100.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR100.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR100.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR100.Name = "GenLabelEUR100"
        Me.GenLabelEUR100.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR100.TabIndex = 562
        Me.GenLabelEUR100.Text = "€"
        '
        'GenLabelEUR93
        '
        Me.GenLabelEUR93.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR93.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR93.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR93.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR93.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR93.Location = New System.Drawing.Point(712, 774)
        Me.GenLabelEUR93.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR93.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR93.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR93.Name = "GenLabelEUR93"
        Me.GenLabelEUR93.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR93.TabIndex = 561
        Me.GenLabelEUR93.Text = "€"
        '
        'GenLabelEUR94
        '
        Me.GenLabelEUR94.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR94.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR94.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR94.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR94.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR94.Location = New System.Drawing.Point(606, 774)
        Me.GenLabelEUR94.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR94.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR94.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR94.Name = "GenLabelEUR94"
        Me.GenLabelEUR94.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR94.TabIndex = 560
        Me.GenLabelEUR94.Text = "€"
        '
        'GenLabelEUR95
        '
        Me.GenLabelEUR95.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR95.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR95.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR95.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR95.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR95.Location = New System.Drawing.Point(500, 774)
        Me.GenLabelEUR95.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR95.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR95.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR95.Name = "GenLabelEUR95"
        Me.GenLabelEUR95.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR95.TabIndex = 559
        Me.GenLabelEUR95.Text = "€"
        '
        'GenLabelEUR96
        '
        Me.GenLabelEUR96.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR96.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR96.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR96.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR96.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR96.Location = New System.Drawing.Point(394, 774)
        Me.GenLabelEUR96.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR96.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR96.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR96.Name = "GenLabelEUR96"
        Me.GenLabelEUR96.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR96.TabIndex = 558
        Me.GenLabelEUR96.Text = "€"
        '
        'GenLabelEUR89
        '
        Me.GenLabelEUR89.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR89.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR89.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR89.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR89.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR89.Location = New System.Drawing.Point(712, 742)
        Me.GenLabelEUR89.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR89.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR89.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR89.Name = "GenLabelEUR89"
        Me.GenLabelEUR89.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR89.TabIndex = 557
        Me.GenLabelEUR89.Text = "€"
        '
        'GenLabelEUR90
        '
        Me.GenLabelEUR90.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR90.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR90.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR90.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR90.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR90.Location = New System.Drawing.Point(606, 742)
        Me.GenLabelEUR90.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR90.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR90.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR90.Name = "GenLabelEUR90"
        Me.GenLabelEUR90.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR90.TabIndex = 556
        Me.GenLabelEUR90.Text = "€"
        '
        'GenLabelEUR91
        '
        Me.GenLabelEUR91.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR91.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR91.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR91.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR91.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR91.Location = New System.Drawing.Point(500, 742)
        Me.GenLabelEUR91.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
    End Sub

End Class

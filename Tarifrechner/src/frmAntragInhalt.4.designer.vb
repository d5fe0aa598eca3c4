Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_21_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_20_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BB_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_VS_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_NB_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_DN_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS9_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_SN_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS8_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_EGN_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BN_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BB_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_VS_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_NB_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_DN_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS9_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_SN_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS8_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_EGN_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BN_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BB_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_VS_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_NB_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_DN_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS9_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_SN_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS8_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_EGN_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BN_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BB_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_VS_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_NB_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_DN_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS9_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_SN_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS8_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_EGN_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BN_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.bsRechenweg_BS_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_BS_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_BS_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_BS_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.bsRechenweg_BS_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_BS_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_8_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_7_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_B_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_B_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_B_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_B_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.bsRechenweg_BS_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.bsRechenweg_BS_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.bsRechenweg_BS_Elem_BU)
        Me.grpRechenwegBU.Label = "2. Betriebsunterbrechungsversicherung"
        Me.grpRechenwegBU.Location = New System.Drawing.Point(0, 1043)
        Me.grpRechenwegBU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpRechenwegBU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpRechenwegBU.Margin = New System.Windows.Forms.Padding(4)
        Me.grpRechenwegBU.Name = "grpRechenwegBU"
        Me.grpRechenwegBU.Padding = New System.Windows.Forms.Padding(5)
        Me.grpRechenwegBU.Size = New System.Drawing.Size(944, 457)
        Me.grpRechenwegBU.TabIndex = 440
        '
        'GenLabelEUR162
        '
        Me.GenLabelEUR162.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR162.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR162.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR162.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR162.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR162.Location = New System.Drawing.Point(818, 390)
        Me.GenLabelEUR162.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR162.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR162.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR162.Name = "GenLabelEUR162"
        Me.GenLabelEUR162.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR162.TabIndex = 587
        Me.GenLabelEUR162.Text = "€"
        '
        'GenLabelEUR163
        '
        Me.GenLabelEUR163.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR163.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR163.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR163.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR163.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR163.Location = New System.Drawing.Point(712, 390)
        Me.GenLabelEUR163.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR163.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR163.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR163.Name = "GenLabelEUR163"
        Me.GenLabelEUR163.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR163.TabIndex = 586
        Me.GenLabelEUR163.Text = "€"
        '
        'GenLabelEUR164
        '
        Me.GenLabelEUR164.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR164.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR164.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR164.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR164.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR164.Location = New System.Drawing.Point(606, 390)
        Me.GenLabelEUR164.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR164.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR164.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR164.Name = "GenLabelEUR164"
        Me.GenLabelEUR164.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR164.TabIndex = 585
        Me.GenLabelEUR164.Text = "€"
        '
        'GenLabelEUR165
        '
        Me.GenLabelEUR165.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR165.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR165.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR165.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR165.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR165.Location = New System.Drawing.Point(500, 390)
        Me.GenLabelEUR165.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR165.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR165.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR165.Name = "GenLabelEUR165"
        Me.GenLabelEUR165.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR165.TabIndex = 584
        Me.GenLabelEUR165.Text = "€"
        '
        'GenLabelEUR166
        '
        Me.GenLabelEUR166.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR166.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR166.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR166.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR166.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR166.Location = New System.Drawing.Point(394, 390)
        Me.GenLabelEUR166.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR166.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR166.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR166.Name = "GenLabelEUR166"
        Me.GenLabelEUR166.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR166.TabIndex = 583
        Me.GenLabelEUR166.Text = "€"
        '
        'GenLabelEUR157
        '
        Me.GenLabelEUR157.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR157.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR157.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR157.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR157.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR157.Location = New System.Drawing.Point(818, 358)
        Me.GenLabelEUR157.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR157.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR157.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR157.Name = "GenLabelEUR157"
        Me.GenLabelEUR157.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR157.TabIndex = 582
        Me.GenLabelEUR157.Text = "€"
        '
        'GenLabelEUR158
        '
        Me.GenLabelEUR158.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR158.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR158.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR158.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR158.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR158.Location = New System.Drawing.Point(712, 358)
        Me.GenLabelEUR158.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR158.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR158.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR158.Name = "GenLabelEUR158"
        Me.GenLabelEUR158.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR158.TabIndex = 581
        Me.GenLabelEUR158.Text = "€"
        '
        'GenLabelEUR159
        '
        Me.GenLabelEUR159.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR159.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR159.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR159.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR159.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR159.Location = New System.Drawing.Point(606, 358)
        Me.GenLabelEUR159.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR159.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR159.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR159.Name = "GenLabelEUR159"
        Me.GenLabelEUR159.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR159.TabIndex = 580
        Me.GenLabelEUR159.Text = "€"
        '
        'GenLabelEUR160
        '
        Me.GenLabelEUR160.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR160.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR160.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR160.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR160.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR160.Location = New System.Drawing.Point(500, 358)
        Me.GenLabelEUR160.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR160.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR160.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR160.Name = "GenLabelEUR160"
        Me.GenLabelEUR160.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR160.TabIndex = 579
        Me.GenLabelEUR160.Text = "€"
        '
        'GenLabelEUR161
        '
        Me.GenLabelEUR161.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR161.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR161.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR161.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR161.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR161.Location = New System.Drawing.Point(394, 358)
        Me.GenLabelEUR161.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR161.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR161.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR161.Name = "GenLabelEUR161"
        Me.GenLabelEUR161.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR161.TabIndex = 578
        Me.GenLabelEUR161.Text = "€"
        '
        'GenLabelEUR152
        '
        Me.GenLabelEUR152.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR152.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR152.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR152.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR152.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR152.Location = New System.Drawing.Point(818, 326)
        Me.GenLabelEUR152.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR152.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR152.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR152.Name = "GenLabelEUR152"
        Me.GenLabelEUR152.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR152.TabIndex = 577
        Me.GenLabelEUR152.Text = "€"
        '
        'GenLabelEUR153
        '
        Me.GenLabelEUR153.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR153.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR153.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR153.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR153.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR153.Location = New System.Drawing.Point(712, 326)
        Me.GenLabelEUR153.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR153.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR153.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR153.Name = "GenLabelEUR153"
        Me.GenLabelEUR153.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR153.TabIndex = 576
        Me.GenLabelEUR153.Text = "€"
        '
        'GenLabelEUR154
        '
        Me.GenLabelEUR154.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR154.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR154.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR154.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR154.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR154.Location = New System.Drawing.Point(606, 326)
        Me.GenLabelEUR154.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR154.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR154.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR154.Name = "GenLabelEUR154"
        Me.GenLabelEUR154.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR154.TabIndex = 575
        Me.GenLabelEUR154.Text = "€"
        '
        'GenLabelEUR155
        '
        Me.GenLabelEUR155.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR155.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR155.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR155.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR155.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR155.Location = New System.Drawing.Point(500, 326)
        Me.GenLabelEUR155.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR155.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR155.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR155.Name = "GenLabelEUR155"
        Me.GenLabelEUR155.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR155.TabIndex = 574
        Me.GenLabelEUR155.Text = "€"
        '
        'GenLabelEUR156
        '
        Me.GenLabelEUR156.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR156.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR156.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR156.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR156.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR156.Location = New System.Drawing.Point(394, 326)
        Me.GenLabelEUR156.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR156.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR156.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR156.Name = "GenLabelEUR156"
        Me.GenLabelEUR156.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR156.TabIndex = 573
        Me.GenLabelEUR156.Text = "€"
        '
        'GenLabelEUR147
        '
        Me.GenLabelEUR147.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR147.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR147.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR147.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR147.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR147.Location = New System.Drawing.Point(818, 294)
        Me.GenLabelEUR147.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR147.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR147.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR147.Name = "GenLabelEUR147"
        Me.GenLabelEUR147.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR147.TabIndex = 572
        Me.GenLabelEUR147.Text = "€"
        '
        'GenLabelEUR148
        '
        Me.GenLabelEUR148.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR148.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR148.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR148.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR148.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR148.Location = New System.Drawing.Point(712, 294)
        Me.GenLabelEUR148.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR148.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR148.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR148.Name = "GenLabelEUR148"
        Me.GenLabelEUR148.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR148.TabIndex = 571
        Me.GenLabelEUR148.Text = "€"
        '
        'GenLabelEUR149
        '
        Me.GenLabelEUR149.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR149.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR149.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR149.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR149.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR149.Location = New System.Drawing.Point(606, 294)
        Me.GenLabelEUR149.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR149.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR149.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR149.Name = "GenLabelEUR149"
        Me.GenLabelEUR149.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR149.TabIndex = 570
        Me.GenLabelEUR149.Text = "€"
        '
        'GenLabelEUR150
        '
        Me.GenLabelEUR150.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR150.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR150.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR150.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR150.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR150.Location = New System.Drawing.Point(500, 294)
        Me.GenLabelEUR150.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR150.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR150.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR150.Name = "GenLabelEUR150"
        Me.GenLabelEUR150.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR150.TabIndex = 569
        Me.GenLabelEUR150.Text = "€"
        '
        'GenLabelEUR151
        '
        Me.GenLabelEUR151.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR151.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR151.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR151.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR151.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR151.Location = New System.Drawing.Point(394, 294)
        Me.GenLabelEUR151.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR151.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR151.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR151.Name = "GenLabelEUR151"
        Me.GenLabelEUR151.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR151.TabIndex = 568
        Me.GenLabelEUR151.Text = "€"
        '
        'GenLabelEUR142
        '
        Me.GenLabelEUR142.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR142.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR142.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR142.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR142.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR142.Location = New System.Drawing.Point(818, 262)
        Me.GenLabelEUR142.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR142.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR142.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR142.Name = "GenLabelEUR142"
        Me.GenLabelEUR142.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR142.TabIndex = 567
        Me.GenLabelEUR142.Text = "€"
        '
        'GenLabelEUR143
        '
        Me.GenLabelEUR143.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR143.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR143.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR143.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR143.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR143.Location = New System.Drawing.Point(712, 262)
        Me.GenLabelEUR143.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR143.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR143.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR143.Name = "GenLabelEUR143"
        Me.GenLabelEUR143.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR143.TabIndex = 566
        Me.GenLabelEUR143.Text = "€"
        '
        'GenLabelEUR144
        '
        Me.GenLabelEUR144.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR144.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR144.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR144.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR144.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR144.Location = New System.Drawing.Point(606, 262)
        Me.GenLabelEUR144.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR144.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR144.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR144.Name = "GenLabelEUR144"
        Me.GenLabelEUR144.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR144.TabIndex = 565
        Me.GenLabelEUR144.Text = "€"
        '
        'GenLabelEUR145
        '
        Me.GenLabelEUR145.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR145.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR145.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR145.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR145.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR145.Location = New System.Drawing.Point(500, 262)
        Me.GenLabelEUR145.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR145.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR145.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR145.Name = "GenLabelEUR145"
        Me.GenLabelEUR145.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR145.TabIndex = 564
        Me.GenLabelEUR145.Text = "€"
        '
        'GenLabelEUR146
        '
        Me.GenLabelEUR146.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR146.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR146.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR146.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR146.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR146.Location = New System.Drawing.Point(394, 262)
        Me.GenLabelEUR146.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR146.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR146.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR146.Name = "GenLabelEUR146"
        Me.GenLabelEUR146.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR146.TabIndex = 563
        Me.GenLabelEUR146.Text = "€"
        '
        'GenLabelEUR137
        '
        Me.GenLabelEUR137.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR137.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR137.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR137.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR137.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR137.Location = New System.Drawing.Point(818, 230)
        Me.GenLabelEUR137.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR137.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR137.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR137.Name = "GenLabelEUR137"
        Me.GenLabelEUR137.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR137.TabIndex = 562
        Me.GenLabelEUR137.Text = "€"
        '
        'GenLabelEUR138
        '
        Me.GenLabelEUR138.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR138.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR138.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR138.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR138.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR138.Location = New System.Drawing.Point(712, 230)
        Me.GenLabelEUR138.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR138.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR138.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR138.Name = "GenLabelEUR138"
        Me.GenLabelEUR138.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR138.TabIndex = 561
        Me.GenLabelEUR138.Text = "€"
        '
        'GenLabelEUR139
        '
        Me.GenLabelEUR139.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR139.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR139.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR139.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR139.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR139.Location = New System.Drawing.Point(606, 230)
        Me.GenLabelEUR139.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR139.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR139.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR139.Name = "GenLabelEUR139"
        Me.GenLabelEUR139.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR139.TabIndex = 560
        Me.GenLabelEUR139.Text = "€"
        '
        'GenLabelEUR140
        '
        Me.GenLabelEUR140.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR140.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR140.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR140.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR140.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR140.Location = New System.Drawing.Point(500, 230)
        Me.GenLabelEUR140.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR140.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR140.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR140.Name = "GenLabelEUR140"
        Me.GenLabelEUR140.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR140.TabIndex = 559
        Me.GenLabelEUR140.Text = "€"
        '
        'GenLabelEUR141
        '
        Me.GenLabelEUR141.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR141.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR141.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR141.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR141.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR141.Location = New System.Drawing.Point(394, 230)
        Me.GenLabelEUR141.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR141.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR141.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR141.Name = "GenLabelEUR141"
        Me.GenLabelEUR141.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR141.TabIndex = 558
        Me.GenLabelEUR141.Text = "€"
        '
        'GenLabelEUR132
        '
        Me.GenLabelEUR132.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR132.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR132.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR132.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR132.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR132.Location = New System.Drawing.Point(818, 198)
        Me.GenLabelEUR132.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR132.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR132.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR132.Name = "GenLabelEUR132"
        Me.GenLabelEUR132.Size = New System.Drawing.Size(8, 14)
    End Sub

End Class

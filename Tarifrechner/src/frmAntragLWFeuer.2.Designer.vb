Partial Public Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'grpRechenwegBU
        '
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR162)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR163)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR164)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR165)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR166)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR157)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR158)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR159)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR160)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR161)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR152)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR153)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR154)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR155)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR156)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR127)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR128)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR129)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR130)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR131)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR122)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR123)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR124)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR125)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR126)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR117)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR118)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR119)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR120)
        Me.grpRechenwegBU.Controls.Add(Me.GenLabelEUR121)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_ZS8_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_ZS8_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_ZS8_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_ZS8_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7a_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_ZS8_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_NB_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_DN_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_SN_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS8_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_B_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.unitRechenweg_BS_Elem_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_19_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_18_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7a_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_38_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7a_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_38_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7a_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_38_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS7a_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_38_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BB_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_NB_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_29_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_28_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_27_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_26_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_24_BU)
        Me.grpRechenwegBU.Controls.Add(Me.lblRechenweg_23_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BB_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_VS_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_NB_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_DN_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_SN_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS8_ST_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BB_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_VS_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_NB_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_DN_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_SN_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS8_LW_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BB_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_VS_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_NB_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_DN_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_SN_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS8_ED_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_BB_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_VS_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_NB_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_DN_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_SN_F_BU)
        Me.grpRechenwegBU.Controls.Add(Me.curRechenweg_ZS8_F_BU)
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
        Me.grpRechenwegBU.Label = "2. Feuer-Mehrkosten und Ertragsaufall / Betriebsunterbrechungsversicherung"
        Me.grpRechenwegBU.Location = New System.Drawing.Point(1, 952)
        Me.grpRechenwegBU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpRechenwegBU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpRechenwegBU.Margin = New System.Windows.Forms.Padding(4)
        Me.grpRechenwegBU.Name = "grpRechenwegBU"
        Me.grpRechenwegBU.Padding = New System.Windows.Forms.Padding(5)
        Me.grpRechenwegBU.Size = New System.Drawing.Size(944, 328)
        Me.grpRechenwegBU.TabIndex = 440
        '
        'GenLabelEUR162
        '
        Me.GenLabelEUR162.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR162.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR162.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR162.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR162.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR162.Location = New System.Drawing.Point(818, 262)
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
        Me.GenLabelEUR163.Location = New System.Drawing.Point(712, 262)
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
        Me.GenLabelEUR164.Location = New System.Drawing.Point(606, 262)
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
        Me.GenLabelEUR165.Location = New System.Drawing.Point(500, 262)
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
        Me.GenLabelEUR166.Location = New System.Drawing.Point(394, 262)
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
        Me.GenLabelEUR157.Location = New System.Drawing.Point(818, 230)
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
        Me.GenLabelEUR158.Location = New System.Drawing.Point(712, 230)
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
        Me.GenLabelEUR159.Location = New System.Drawing.Point(606, 230)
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
        Me.GenLabelEUR160.Location = New System.Drawing.Point(500, 230)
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
        Me.GenLabelEUR161.Location = New System.Drawing.Point(394, 230)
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
        Me.GenLabelEUR152.Location = New System.Drawing.Point(818, 198)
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
        Me.GenLabelEUR153.Location = New System.Drawing.Point(712, 198)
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
        Me.GenLabelEUR154.Location = New System.Drawing.Point(606, 198)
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
        Me.GenLabelEUR155.Location = New System.Drawing.Point(500, 198)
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
        Me.GenLabelEUR156.Location = New System.Drawing.Point(394, 198)
        Me.GenLabelEUR156.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR156.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR156.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR156.Name = "GenLabelEUR156"
        Me.GenLabelEUR156.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR156.TabIndex = 573
        Me.GenLabelEUR156.Text = "€"
        '
        'GenLabelEUR127
        '
        Me.GenLabelEUR127.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR127.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR127.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR127.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR127.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR127.Location = New System.Drawing.Point(818, 166)
        Me.GenLabelEUR127.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR127.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR127.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR127.Name = "GenLabelEUR127"
        Me.GenLabelEUR127.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR127.TabIndex = 552
        Me.GenLabelEUR127.Text = "€"
        '
        'GenLabelEUR128
        '
        Me.GenLabelEUR128.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR128.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR128.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR128.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR128.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR128.Location = New System.Drawing.Point(712, 166)
        Me.GenLabelEUR128.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR128.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR128.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR128.Name = "GenLabelEUR128"
        Me.GenLabelEUR128.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR128.TabIndex = 551
        Me.GenLabelEUR128.Text = "€"
        '
        'GenLabelEUR129
        '
        Me.GenLabelEUR129.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR129.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR129.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR129.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR129.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR129.Location = New System.Drawing.Point(606, 166)
        Me.GenLabelEUR129.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR129.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR129.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR129.Name = "GenLabelEUR129"
        Me.GenLabelEUR129.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR129.TabIndex = 550
        Me.GenLabelEUR129.Text = "€"
        '
        'GenLabelEUR130
        '
        Me.GenLabelEUR130.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR130.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR130.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR130.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR130.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR130.Location = New System.Drawing.Point(500, 166)
        Me.GenLabelEUR130.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR130.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR130.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR130.Name = "GenLabelEUR130"
        Me.GenLabelEUR130.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR130.TabIndex = 549
        Me.GenLabelEUR130.Text = "€"
        '
        'GenLabelEUR131
        '
        Me.GenLabelEUR131.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR131.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR131.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR131.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR131.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR131.Location = New System.Drawing.Point(394, 166)
        Me.GenLabelEUR131.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR131.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR131.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR131.Name = "GenLabelEUR131"
        Me.GenLabelEUR131.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR131.TabIndex = 548
        Me.GenLabelEUR131.Text = "€"
        '
        'GenLabelEUR122
        '
        Me.GenLabelEUR122.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR122.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR122.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR122.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR122.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR122.Location = New System.Drawing.Point(924, 358)
        Me.GenLabelEUR122.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR122.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR122.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR122.Name = "GenLabelEUR122"
        Me.GenLabelEUR122.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR122.TabIndex = 547
        Me.GenLabelEUR122.Text = "€"
        '
        'GenLabelEUR123
        '
        Me.GenLabelEUR123.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR123.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR123.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR123.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR123.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR123.Location = New System.Drawing.Point(712, 134)
        Me.GenLabelEUR123.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR123.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR123.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR123.Name = "GenLabelEUR123"
        Me.GenLabelEUR123.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR123.TabIndex = 546
        Me.GenLabelEUR123.Text = "€"
        '
        'GenLabelEUR124
        '
        Me.GenLabelEUR124.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR124.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR124.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR124.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR124.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR124.Location = New System.Drawing.Point(606, 134)
        Me.GenLabelEUR124.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR124.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR124.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR124.Name = "GenLabelEUR124"
        Me.GenLabelEUR124.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR124.TabIndex = 545
        Me.GenLabelEUR124.Text = "€"
        '
        'GenLabelEUR125
        '
        Me.GenLabelEUR125.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR125.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR125.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR125.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR125.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR125.Location = New System.Drawing.Point(500, 134)
        Me.GenLabelEUR125.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR125.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR125.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR125.Name = "GenLabelEUR125"
        Me.GenLabelEUR125.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR125.TabIndex = 544
        Me.GenLabelEUR125.Text = "€"
        '
        'GenLabelEUR126
        '
        Me.GenLabelEUR126.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR126.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR126.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR126.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR126.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR126.Location = New System.Drawing.Point(394, 134)
        Me.GenLabelEUR126.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR126.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR126.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR126.Name = "GenLabelEUR126"
        Me.GenLabelEUR126.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR126.TabIndex = 543
        Me.GenLabelEUR126.Text = "€"
        '
        'GenLabelEUR117
        '
        Me.GenLabelEUR117.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR117.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR117.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR117.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR117.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR117.Location = New System.Drawing.Point(818, 102)
        Me.GenLabelEUR117.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR117.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR117.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR117.Name = "GenLabelEUR117"
        Me.GenLabelEUR117.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR117.TabIndex = 542
        Me.GenLabelEUR117.Text = "€"
        '
        'GenLabelEUR118
        '
        Me.GenLabelEUR118.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR118.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR118.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR118.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR118.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR118.Location = New System.Drawing.Point(712, 102)
        Me.GenLabelEUR118.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR118.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR118.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR118.Name = "GenLabelEUR118"
        Me.GenLabelEUR118.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR118.TabIndex = 541
        Me.GenLabelEUR118.Text = "€"
        '
        'GenLabelEUR119
        '
        Me.GenLabelEUR119.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR119.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR119.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR119.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    End Sub

End Class

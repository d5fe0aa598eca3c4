Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart39()
        '
        'grpRechenweg3
        '
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR51)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR40)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR41)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR42)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR43)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR44)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR45)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR34)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR39)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR28)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR33)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR22)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR23)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR24)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR25)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR26)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR27)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR16)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR18)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR19)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR20)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR21)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR15)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR14)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR13)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR12)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR11)
        Me.grpRechenweg3.Controls.Add(Me.GenLabelEUR10)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_VS_GS)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_WeTerrorBU)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_FE_WeTerrorBU)
        Me.grpRechenweg3.Controls.Add(Me.lblRechenweg3_NB_FE_WeTerrorBU)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_WeTerror)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_FE_WeTerror)
        Me.grpRechenweg3.Controls.Add(Me.lblRechenweg3_NB_FE_WeTerror)
        Me.grpRechenweg3.Controls.Add(Me.LabelControl29)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_VS_GL)
        Me.grpRechenweg3.Controls.Add(Me.LabelControl28)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_GL_Min)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_BB_GL)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_GL)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_BU)
        Me.grpRechenweg3.Controls.Add(Me.lblRechenweg3_BU)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_ST_BU)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_LW_BU)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_ED_BU)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_F_BU)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_Min)
        Me.grpRechenweg3.Controls.Add(Me.lblRechenweg3_Min)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_ST_Min)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_LW_Min)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_ED_Min)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_F_Min)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_BB)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB)
        Me.grpRechenweg3.Controls.Add(Me.LabelControl8)
        Me.grpRechenweg3.Controls.Add(Me.LabelControl9)
        Me.grpRechenweg3.Controls.Add(Me.LabelControl15)
        Me.grpRechenweg3.Controls.Add(Me.LabelControl27)
        Me.grpRechenweg3.Controls.Add(Me.lblRechenweg3_Inhalt)
        Me.grpRechenweg3.Controls.Add(Me.lblRechenweg3_Brutto)
        Me.grpRechenweg3.Controls.Add(Me.lblRechenweg3_VersSt)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_BB_ST)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_VS_ST)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_ST)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_BB_LW)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_VS_LW)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_LW)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_BB_ED)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_VS_ED)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_ED)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_BB_F)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_VS_F)
        Me.grpRechenweg3.Controls.Add(Me.curRechenweg3_NB_F)
        Me.grpRechenweg3.Label = "3. Gesamtbeitrag Sach-Inhalt"
        Me.grpRechenweg3.Location = New System.Drawing.Point(0, 1508)
        Me.grpRechenweg3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpRechenweg3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpRechenweg3.Margin = New System.Windows.Forms.Padding(4)
        Me.grpRechenweg3.Name = "grpRechenweg3"
        Me.grpRechenweg3.Padding = New System.Windows.Forms.Padding(5)
        Me.grpRechenweg3.Size = New System.Drawing.Size(944, 284)
        Me.grpRechenweg3.TabIndex = 442
        '
        'GenLabelEUR46
        '
        Me.GenLabelEUR46.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR46.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR46.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR46.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR46.Location = New System.Drawing.Point(924, 249)
        Me.GenLabelEUR46.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR46.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR46.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR46.Name = "GenLabelEUR46"
        Me.GenLabelEUR46.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR46.TabIndex = 88
        Me.GenLabelEUR46.Text = "€"
        '
        'GenLabelEUR47
        '
        Me.GenLabelEUR47.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR47.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR47.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR47.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR47.Location = New System.Drawing.Point(818, 249)
        Me.GenLabelEUR47.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR47.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR47.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR47.Name = "GenLabelEUR47"
        Me.GenLabelEUR47.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR47.TabIndex = 87
        Me.GenLabelEUR47.Text = "€"
        '
        'GenLabelEUR48
        '
        Me.GenLabelEUR48.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR48.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR48.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR48.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR48.Location = New System.Drawing.Point(712, 249)
        Me.GenLabelEUR48.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR48.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR48.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR48.Name = "GenLabelEUR48"
        Me.GenLabelEUR48.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR48.TabIndex = 86
        Me.GenLabelEUR48.Text = "€"
        '
        'GenLabelEUR49
        '
        Me.GenLabelEUR49.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR49.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR49.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR49.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR49.Location = New System.Drawing.Point(606, 249)
        Me.GenLabelEUR49.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR49.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR49.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR49.Name = "GenLabelEUR49"
        Me.GenLabelEUR49.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR49.TabIndex = 85
        Me.GenLabelEUR49.Text = "€"
        '
        'GenLabelEUR50
        '
        Me.GenLabelEUR50.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR50.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR50.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR50.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR50.Location = New System.Drawing.Point(500, 249)
        Me.GenLabelEUR50.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR50.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR50.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR50.Name = "GenLabelEUR50"
        Me.GenLabelEUR50.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR50.TabIndex = 84
        Me.GenLabelEUR50.Text = "€"
        '
        'GenLabelEUR51
        '
        Me.GenLabelEUR51.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR51.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR51.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR51.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR51.Location = New System.Drawing.Point(394, 249)
        Me.GenLabelEUR51.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR51.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR51.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR51.Name = "GenLabelEUR51"
        Me.GenLabelEUR51.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR51.TabIndex = 83
        Me.GenLabelEUR51.Text = "€"
        '
        'GenLabelEUR40
        '
        Me.GenLabelEUR40.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR40.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR40.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR40.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR40.Location = New System.Drawing.Point(924, 217)
        Me.GenLabelEUR40.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR40.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR40.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR40.Name = "GenLabelEUR40"
        Me.GenLabelEUR40.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR40.TabIndex = 82
        Me.GenLabelEUR40.Text = "€"
        '
        'GenLabelEUR41
        '
        Me.GenLabelEUR41.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR41.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR41.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR41.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR41.Location = New System.Drawing.Point(818, 217)
        Me.GenLabelEUR41.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR41.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR41.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR41.Name = "GenLabelEUR41"
        Me.GenLabelEUR41.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR41.TabIndex = 81
        Me.GenLabelEUR41.Text = "€"
        '
        'GenLabelEUR42
        '
        Me.GenLabelEUR42.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR42.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR42.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR42.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR42.Location = New System.Drawing.Point(712, 217)
        Me.GenLabelEUR42.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR42.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR42.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR42.Name = "GenLabelEUR42"
        Me.GenLabelEUR42.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR42.TabIndex = 80
        Me.GenLabelEUR42.Text = "€"
        '
        'GenLabelEUR43
        '
        Me.GenLabelEUR43.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR43.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR43.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR43.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR43.Location = New System.Drawing.Point(606, 217)
        Me.GenLabelEUR43.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR43.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR43.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR43.Name = "GenLabelEUR43"
        Me.GenLabelEUR43.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR43.TabIndex = 79
        Me.GenLabelEUR43.Text = "€"
        '
        'GenLabelEUR44
        '
        Me.GenLabelEUR44.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR44.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR44.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR44.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR44.Location = New System.Drawing.Point(500, 217)
        Me.GenLabelEUR44.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR44.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR44.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR44.Name = "GenLabelEUR44"
        Me.GenLabelEUR44.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR44.TabIndex = 78
        Me.GenLabelEUR44.Text = "€"
        '
        'GenLabelEUR45
        '
        Me.GenLabelEUR45.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR45.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR45.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR45.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR45.Location = New System.Drawing.Point(394, 217)
        Me.GenLabelEUR45.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR45.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR45.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR45.Name = "GenLabelEUR45"
        Me.GenLabelEUR45.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR45.TabIndex = 77
        Me.GenLabelEUR45.Text = "€"
        '
        'GenLabelEUR34
        '
        Me.GenLabelEUR34.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR34.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR34.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR34.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR34.Location = New System.Drawing.Point(924, 185)
        Me.GenLabelEUR34.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR34.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR34.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR34.Name = "GenLabelEUR34"
        Me.GenLabelEUR34.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR34.TabIndex = 76
        Me.GenLabelEUR34.Text = "€"
        '
        'GenLabelEUR39
        '
        Me.GenLabelEUR39.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR39.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR39.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR39.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR39.Location = New System.Drawing.Point(394, 185)
        Me.GenLabelEUR39.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR39.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR39.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR39.Name = "GenLabelEUR39"
        Me.GenLabelEUR39.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR39.TabIndex = 71
        Me.GenLabelEUR39.Text = "€"
        '
        'GenLabelEUR28
        '
        Me.GenLabelEUR28.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR28.Location = New System.Drawing.Point(924, 153)
        Me.GenLabelEUR28.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR28.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR28.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR28.Name = "GenLabelEUR28"
        Me.GenLabelEUR28.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR28.TabIndex = 70
        Me.GenLabelEUR28.Text = "€"
        '
        'GenLabelEUR33
        '
        Me.GenLabelEUR33.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR33.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR33.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR33.Location = New System.Drawing.Point(394, 153)
        Me.GenLabelEUR33.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR33.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR33.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR33.Name = "GenLabelEUR33"
        Me.GenLabelEUR33.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR33.TabIndex = 65
        Me.GenLabelEUR33.Text = "€"
        '
        'GenLabelEUR22
        '
        Me.GenLabelEUR22.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR22.Location = New System.Drawing.Point(924, 121)
        Me.GenLabelEUR22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR22.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR22.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR22.Name = "GenLabelEUR22"
        Me.GenLabelEUR22.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR22.TabIndex = 64
        Me.GenLabelEUR22.Text = "€"
        '
        'GenLabelEUR23
        '
        Me.GenLabelEUR23.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR23.Location = New System.Drawing.Point(818, 121)
        Me.GenLabelEUR23.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR23.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR23.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR23.Name = "GenLabelEUR23"
        Me.GenLabelEUR23.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR23.TabIndex = 63
        Me.GenLabelEUR23.Text = "€"
        '
        'GenLabelEUR24
        '
        Me.GenLabelEUR24.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR24.Location = New System.Drawing.Point(712, 121)
        Me.GenLabelEUR24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR24.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR24.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR24.Name = "GenLabelEUR24"
        Me.GenLabelEUR24.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR24.TabIndex = 62
        Me.GenLabelEUR24.Text = "€"
        '
        'GenLabelEUR25
        '
        Me.GenLabelEUR25.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR25.Location = New System.Drawing.Point(606, 121)
        Me.GenLabelEUR25.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR25.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR25.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR25.Name = "GenLabelEUR25"
        Me.GenLabelEUR25.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR25.TabIndex = 61
        Me.GenLabelEUR25.Text = "€"
        '
        'GenLabelEUR26
        '
        Me.GenLabelEUR26.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR26.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR26.Location = New System.Drawing.Point(500, 121)
        Me.GenLabelEUR26.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR26.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR26.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR26.Name = "GenLabelEUR26"
        Me.GenLabelEUR26.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR26.TabIndex = 60
        Me.GenLabelEUR26.Text = "€"
        '
        'GenLabelEUR27
        '
        Me.GenLabelEUR27.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR27.Location = New System.Drawing.Point(394, 121)
        Me.GenLabelEUR27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR27.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR27.Name = "GenLabelEUR27"
        Me.GenLabelEUR27.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR27.TabIndex = 59
        Me.GenLabelEUR27.Text = "€"
        '
        'GenLabelEUR16
        '
        Me.GenLabelEUR16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR16.Location = New System.Drawing.Point(924, 89)
        Me.GenLabelEUR16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR16.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR16.Name = "GenLabelEUR16"
        Me.GenLabelEUR16.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR16.TabIndex = 58
        Me.GenLabelEUR16.Text = "€"
        '
        'GenLabelEUR18
        '
        Me.GenLabelEUR18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR18.Location = New System.Drawing.Point(712, 89)
        Me.GenLabelEUR18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR18.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR18.Name = "GenLabelEUR18"
        Me.GenLabelEUR18.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR18.TabIndex = 56
        Me.GenLabelEUR18.Text = "€"
        '
        'GenLabelEUR19
        '
        Me.GenLabelEUR19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR19.Location = New System.Drawing.Point(606, 89)
        Me.GenLabelEUR19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR19.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR19.Name = "GenLabelEUR19"
        Me.GenLabelEUR19.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR19.TabIndex = 55
        Me.GenLabelEUR19.Text = "€"
        '
        'GenLabelEUR20
        '
        Me.GenLabelEUR20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR20.Location = New System.Drawing.Point(500, 89)
        Me.GenLabelEUR20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR20.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR20.Name = "GenLabelEUR20"
        Me.GenLabelEUR20.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR20.TabIndex = 54
        Me.GenLabelEUR20.Text = "€"
        '
        'GenLabelEUR21
        '
        Me.GenLabelEUR21.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR21.Location = New System.Drawing.Point(394, 89)
        Me.GenLabelEUR21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR21.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR21.Name = "GenLabelEUR21"
        Me.GenLabelEUR21.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR21.TabIndex = 53
        Me.GenLabelEUR21.Text = "€"
        '
        'GenLabelEUR15
        '
        Me.GenLabelEUR15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR15.Location = New System.Drawing.Point(924, 57)
        Me.GenLabelEUR15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR15.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR15.Name = "GenLabelEUR15"
        Me.GenLabelEUR15.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR15.TabIndex = 52
        Me.GenLabelEUR15.Text = "€"
        '
        'GenLabelEUR14
        '
        Me.GenLabelEUR14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR14.Location = New System.Drawing.Point(818, 57)
        Me.GenLabelEUR14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR14.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR14.Name = "GenLabelEUR14"
        Me.GenLabelEUR14.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR14.TabIndex = 51
        Me.GenLabelEUR14.Text = "€"
        '
        'GenLabelEUR13
        '
        Me.GenLabelEUR13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR13.Location = New System.Drawing.Point(712, 57)
        Me.GenLabelEUR13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR13.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR13.Name = "GenLabelEUR13"
        Me.GenLabelEUR13.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR13.TabIndex = 50
        Me.GenLabelEUR13.Text = "€"

    End Sub

End Class

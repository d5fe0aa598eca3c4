Partial Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'curRechenweg_Intensivtierhaltung_FE
        '
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_Intensivtierhaltung_FE.Properties.ReadOnly = True
        Me.curRechenweg_Intensivtierhaltung_FE.Round1000 = False
        Me.curRechenweg_Intensivtierhaltung_FE.ShowErrorMsg = True
        Me.curRechenweg_Intensivtierhaltung_FE.ShowZeroValue = False
        Me.curRechenweg_Intensivtierhaltung_FE.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_Intensivtierhaltung_FE.TabIndex = 582
        Me.curRechenweg_Intensivtierhaltung_FE.TabStop = False
        '
        'GenLabelEUR113
        '
        Me.GenLabelEUR113.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR113.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR113.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR113.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR113.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR113.Location = New System.Drawing.Point(712, 874)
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
        Me.GenLabelEUR114.Location = New System.Drawing.Point(606, 874)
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
        Me.GenLabelEUR115.Location = New System.Drawing.Point(500, 874)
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
        Me.GenLabelEUR116.Location = New System.Drawing.Point(394, 874)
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
        Me.GenLabelEUR109.Location = New System.Drawing.Point(712, 838)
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
        Me.GenLabelEUR110.Location = New System.Drawing.Point(606, 838)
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
        Me.GenLabelEUR111.Location = New System.Drawing.Point(500, 838)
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
        Me.GenLabelEUR112.Location = New System.Drawing.Point(394, 838)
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
        Me.GenLabelEUR105.Location = New System.Drawing.Point(712, 806)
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
        Me.GenLabelEUR106.Location = New System.Drawing.Point(606, 806)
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
        Me.GenLabelEUR107.Location = New System.Drawing.Point(500, 806)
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
        Me.GenLabelEUR108.Location = New System.Drawing.Point(394, 806)
        Me.GenLabelEUR108.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR108.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR108.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR108.Name = "GenLabelEUR108"
        Me.GenLabelEUR108.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR108.TabIndex = 570
        Me.GenLabelEUR108.Text = "€"
        '
        'GenLabelEUR85
        '
        Me.GenLabelEUR85.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR85.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR85.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR85.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR85.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR85.Location = New System.Drawing.Point(712, 774)
        Me.GenLabelEUR85.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR85.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR85.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR85.Name = "GenLabelEUR85"
        Me.GenLabelEUR85.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR85.TabIndex = 553
        Me.GenLabelEUR85.Text = "€"
        '
        'GenLabelEUR86
        '
        Me.GenLabelEUR86.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR86.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR86.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR86.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR86.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR86.Location = New System.Drawing.Point(606, 774)
        Me.GenLabelEUR86.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR86.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR86.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR86.Name = "GenLabelEUR86"
        Me.GenLabelEUR86.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR86.TabIndex = 552
        Me.GenLabelEUR86.Text = "€"
        '
        'GenLabelEUR87
        '
        Me.GenLabelEUR87.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR87.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR87.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR87.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR87.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR87.Location = New System.Drawing.Point(500, 774)
        Me.GenLabelEUR87.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR87.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR87.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR87.Name = "GenLabelEUR87"
        Me.GenLabelEUR87.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR87.TabIndex = 551
        Me.GenLabelEUR87.Text = "€"
        '
        'GenLabelEUR88
        '
        Me.GenLabelEUR88.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR88.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR88.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR88.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR88.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR88.Location = New System.Drawing.Point(394, 774)
        Me.GenLabelEUR88.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR88.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR88.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR88.Name = "GenLabelEUR88"
        Me.GenLabelEUR88.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR88.TabIndex = 550
        Me.GenLabelEUR88.Text = "€"
        '
        'GenLabelEUR81
        '
        Me.GenLabelEUR81.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR81.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR81.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR81.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR81.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR81.Location = New System.Drawing.Point(712, 742)
        Me.GenLabelEUR81.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR81.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR81.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR81.Name = "GenLabelEUR81"
        Me.GenLabelEUR81.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR81.TabIndex = 549
        Me.GenLabelEUR81.Text = "€"
        '
        'GenLabelEUR82
        '
        Me.GenLabelEUR82.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR82.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR82.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR82.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR82.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR82.Location = New System.Drawing.Point(606, 742)
        Me.GenLabelEUR82.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR82.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR82.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR82.Name = "GenLabelEUR82"
        Me.GenLabelEUR82.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR82.TabIndex = 548
        Me.GenLabelEUR82.Text = "€"
        '
        'GenLabelEUR83
        '
        Me.GenLabelEUR83.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR83.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR83.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR83.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR83.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR83.Location = New System.Drawing.Point(500, 742)
        Me.GenLabelEUR83.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR83.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR83.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR83.Name = "GenLabelEUR83"
        Me.GenLabelEUR83.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR83.TabIndex = 547
        Me.GenLabelEUR83.Text = "€"
        '
        'GenLabelEUR84
        '
        Me.GenLabelEUR84.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR84.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR84.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR84.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR84.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR84.Location = New System.Drawing.Point(394, 742)
        Me.GenLabelEUR84.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR84.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR84.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR84.Name = "GenLabelEUR84"
        Me.GenLabelEUR84.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR84.TabIndex = 546
        Me.GenLabelEUR84.Text = "€"
        '
        'GenLabelEUR70
        '
        Me.GenLabelEUR70.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR70.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR70.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR70.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR70.Location = New System.Drawing.Point(712, 710)
        Me.GenLabelEUR70.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR70.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR70.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR70.Name = "GenLabelEUR70"
        Me.GenLabelEUR70.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR70.TabIndex = 545
        Me.GenLabelEUR70.Text = "€"
        '
        'GenLabelEUR74
        '
        Me.GenLabelEUR74.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR74.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR74.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR74.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR74.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR74.Location = New System.Drawing.Point(606, 710)
        Me.GenLabelEUR74.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR74.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR74.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR74.Name = "GenLabelEUR74"
        Me.GenLabelEUR74.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR74.TabIndex = 544
        Me.GenLabelEUR74.Text = "€"
        '
        'GenLabelEUR79
        '
        Me.GenLabelEUR79.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR79.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR79.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR79.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR79.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR79.Location = New System.Drawing.Point(500, 710)
        Me.GenLabelEUR79.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR79.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR79.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR79.Name = "GenLabelEUR79"
        Me.GenLabelEUR79.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR79.TabIndex = 543
        Me.GenLabelEUR79.Text = "€"
        '
        'GenLabelEUR80
        '
        Me.GenLabelEUR80.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR80.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR80.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR80.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR80.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR80.Location = New System.Drawing.Point(394, 710)
        Me.GenLabelEUR80.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR80.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR80.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR80.Name = "GenLabelEUR80"
        Me.GenLabelEUR80.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR80.TabIndex = 542
        Me.GenLabelEUR80.Text = "€"
        '
        'GenLabelEUR32
        '
        Me.GenLabelEUR32.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR32.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR32.Location = New System.Drawing.Point(712, 678)
        Me.GenLabelEUR32.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR32.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR32.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR32.Name = "GenLabelEUR32"
        Me.GenLabelEUR32.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR32.TabIndex = 541
        Me.GenLabelEUR32.Text = "€"
        '
        'GenLabelEUR37
        '
        Me.GenLabelEUR37.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR37.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR37.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR37.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR37.Location = New System.Drawing.Point(606, 678)
        Me.GenLabelEUR37.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR37.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR37.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR37.Name = "GenLabelEUR37"
        Me.GenLabelEUR37.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR37.TabIndex = 540
        Me.GenLabelEUR37.Text = "€"
        '
        'GenLabelEUR54
        '
        Me.GenLabelEUR54.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR54.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR54.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR54.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR54.Location = New System.Drawing.Point(500, 678)
        Me.GenLabelEUR54.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR54.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR54.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR54.Name = "GenLabelEUR54"
        Me.GenLabelEUR54.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR54.TabIndex = 539
        Me.GenLabelEUR54.Text = "€"
        '
        'GenLabelEUR58
        '
        Me.GenLabelEUR58.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR58.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR58.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR58.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR58.Location = New System.Drawing.Point(394, 678)
        Me.GenLabelEUR58.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR58.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR58.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR58.Name = "GenLabelEUR58"
        Me.GenLabelEUR58.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR58.TabIndex = 538
        Me.GenLabelEUR58.Text = "€"
        Me.GenLabelEUR58.Visible = False
        '
        'GenLabelEUR75
        '
        Me.GenLabelEUR75.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR75.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR75.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR75.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR75.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR75.Location = New System.Drawing.Point(712, 646)
        Me.GenLabelEUR75.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR75.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR75.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR75.Name = "GenLabelEUR75"
        Me.GenLabelEUR75.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR75.TabIndex = 537
        Me.GenLabelEUR75.Text = "€"
        '
        'GenLabelEUR76
        '
        Me.GenLabelEUR76.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR76.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR76.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR76.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR76.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR76.Location = New System.Drawing.Point(606, 646)
        Me.GenLabelEUR76.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR76.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR76.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR76.Name = "GenLabelEUR76"
        Me.GenLabelEUR76.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR76.TabIndex = 536
        Me.GenLabelEUR76.Text = "€"
        '
        'GenLabelEUR77
        '
        Me.GenLabelEUR77.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR77.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR77.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR77.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR77.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR77.Location = New System.Drawing.Point(500, 646)
        Me.GenLabelEUR77.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR77.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR77.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR77.Name = "GenLabelEUR77"
        Me.GenLabelEUR77.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR77.TabIndex = 535
        Me.GenLabelEUR77.Text = "€"
        '
        'GenLabelEUR78
        '
        Me.GenLabelEUR78.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR78.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR78.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR78.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR78.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR78.Location = New System.Drawing.Point(394, 646)
        Me.GenLabelEUR78.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR78.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR78.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR78.Name = "GenLabelEUR78"
        Me.GenLabelEUR78.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR78.TabIndex = 534
        Me.GenLabelEUR78.Text = "€"
        Me.GenLabelEUR78.Visible = False
        '
        'GenLabelEUR71
        '
        Me.GenLabelEUR71.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR71.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR71.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR71.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR71.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR71.Location = New System.Drawing.Point(712, 614)
        Me.GenLabelEUR71.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR71.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR71.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR71.Name = "GenLabelEUR71"
        Me.GenLabelEUR71.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR71.TabIndex = 533
        Me.GenLabelEUR71.Text = "€"
        '
        'GenLabelEUR72
        '
        Me.GenLabelEUR72.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR72.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR72.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR72.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR72.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR72.Location = New System.Drawing.Point(606, 614)
        Me.GenLabelEUR72.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR72.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR72.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR72.Name = "GenLabelEUR72"
        Me.GenLabelEUR72.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR72.TabIndex = 532
        Me.GenLabelEUR72.Text = "€"
        '
        'GenLabelEUR73
        '
        Me.GenLabelEUR73.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR73.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR73.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR73.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR73.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR73.Location = New System.Drawing.Point(500, 614)
        Me.GenLabelEUR73.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR73.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR73.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR73.Name = "GenLabelEUR73"
        Me.GenLabelEUR73.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR73.TabIndex = 531
        Me.GenLabelEUR73.Text = "€"
        '
        'GenLabelEUR67
        '
        Me.GenLabelEUR67.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR67.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR67.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR67.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    End Sub
End Class

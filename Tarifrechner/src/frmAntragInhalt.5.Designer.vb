Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'GenLabelEUR132
        '
        Me.GenLabelEUR132.TabIndex = 557
        Me.GenLabelEUR132.Text = "€"
        '
        'GenLabelEUR133
        '
        Me.GenLabelEUR133.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR133.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR133.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR133.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR133.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR133.Location = New System.Drawing.Point(712, 198)
        Me.GenLabelEUR133.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR133.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR133.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR133.Name = "GenLabelEUR133"
        Me.GenLabelEUR133.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR133.TabIndex = 556
        Me.GenLabelEUR133.Text = "€"
        '
        'GenLabelEUR134
        '
        Me.GenLabelEUR134.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR134.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR134.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR134.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR134.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR134.Location = New System.Drawing.Point(606, 198)
        Me.GenLabelEUR134.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR134.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR134.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR134.Name = "GenLabelEUR134"
        Me.GenLabelEUR134.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR134.TabIndex = 555
        Me.GenLabelEUR134.Text = "€"
        '
        'GenLabelEUR135
        '
        Me.GenLabelEUR135.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR135.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR135.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR135.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR135.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR135.Location = New System.Drawing.Point(500, 198)
        Me.GenLabelEUR135.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR135.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR135.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR135.Name = "GenLabelEUR135"
        Me.GenLabelEUR135.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR135.TabIndex = 554
        Me.GenLabelEUR135.Text = "€"
        '
        'GenLabelEUR136
        '
        Me.GenLabelEUR136.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR136.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR136.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR136.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR136.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR136.Location = New System.Drawing.Point(394, 198)
        Me.GenLabelEUR136.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR136.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR136.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR136.Name = "GenLabelEUR136"
        Me.GenLabelEUR136.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR136.TabIndex = 553
        Me.GenLabelEUR136.Text = "€"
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
        Me.GenLabelEUR119.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR119.Location = New System.Drawing.Point(606, 102)
        Me.GenLabelEUR119.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR119.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR119.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR119.Name = "GenLabelEUR119"
        Me.GenLabelEUR119.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR119.TabIndex = 540
        Me.GenLabelEUR119.Text = "€"
        '
        'GenLabelEUR120
        '
        Me.GenLabelEUR120.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR120.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR120.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR120.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR120.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR120.Location = New System.Drawing.Point(500, 102)
        Me.GenLabelEUR120.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR120.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR120.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR120.Name = "GenLabelEUR120"
        Me.GenLabelEUR120.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR120.TabIndex = 539
        Me.GenLabelEUR120.Text = "€"
        '
        'GenLabelEUR121
        '
        Me.GenLabelEUR121.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR121.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR121.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR121.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR121.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR121.Location = New System.Drawing.Point(394, 102)
        Me.GenLabelEUR121.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR121.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR121.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR121.Name = "GenLabelEUR121"
        Me.GenLabelEUR121.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR121.TabIndex = 538
        Me.GenLabelEUR121.Text = "€"
        '
        'unitRechenweg_ZS8_ED_BU
        '
        Me.unitRechenweg_ZS8_ED_BU.Location = New System.Drawing.Point(474, 421)
        Me.unitRechenweg_ZS8_ED_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.unitRechenweg_ZS8_ED_BU.Name = "unitRechenweg_ZS8_ED_BU"
        Me.unitRechenweg_ZS8_ED_BU.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_ED_BU.TabIndex = 535
        Me.unitRechenweg_ZS8_ED_BU.Text = "%"
        '
        'unitRechenweg_ZS8_Elem_BU
        '
        Me.unitRechenweg_ZS8_Elem_BU.Location = New System.Drawing.Point(792, 421)
        Me.unitRechenweg_ZS8_Elem_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.unitRechenweg_ZS8_Elem_BU.Name = "unitRechenweg_ZS8_Elem_BU"
        Me.unitRechenweg_ZS8_Elem_BU.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_Elem_BU.TabIndex = 537
        Me.unitRechenweg_ZS8_Elem_BU.Text = "%"
        '
        'unitRechenweg_ZS8_ST_BU
        '
        Me.unitRechenweg_ZS8_ST_BU.Location = New System.Drawing.Point(686, 421)
        Me.unitRechenweg_ZS8_ST_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.unitRechenweg_ZS8_ST_BU.Name = "unitRechenweg_ZS8_ST_BU"
        Me.unitRechenweg_ZS8_ST_BU.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_ST_BU.TabIndex = 536
        Me.unitRechenweg_ZS8_ST_BU.Text = "%"
        '
        'unitRechenweg_ZS8_LW_BU
        '
        Me.unitRechenweg_ZS8_LW_BU.Location = New System.Drawing.Point(580, 421)
        Me.unitRechenweg_ZS8_LW_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.unitRechenweg_ZS8_LW_BU.Name = "unitRechenweg_ZS8_LW_BU"
        Me.unitRechenweg_ZS8_LW_BU.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_LW_BU.TabIndex = 534
        Me.unitRechenweg_ZS8_LW_BU.Text = "%"
        '
        'curRechenweg_ZS7a_Elem_BU
        '
        Me.curRechenweg_ZS7a_Elem_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_ZS7a_Elem_BU.EditValue = ""
        Me.curRechenweg_ZS7a_Elem_BU.Fehlermeldung = Nothing
        Me.curRechenweg_ZS7a_Elem_BU.HideValueByDisabling = False
        Me.curRechenweg_ZS7a_Elem_BU.IsError = False
        Me.curRechenweg_ZS7a_Elem_BU.IsPflichtfeld = False
        Me.curRechenweg_ZS7a_Elem_BU.IsReadOnly = True
        Me.curRechenweg_ZS7a_Elem_BU.KillValueByDisabling = True
        Me.curRechenweg_ZS7a_Elem_BU.Location = New System.Drawing.Point(726, 161)
        Me.curRechenweg_ZS7a_Elem_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_ZS7a_Elem_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_ZS7a_Elem_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_ZS7a_Elem_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_ZS7a_Elem_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_ZS7a_Elem_BU.Name = "curRechenweg_ZS7a_Elem_BU"
        Me.curRechenweg_ZS7a_Elem_BU.NullByDisabled = True
        Me.curRechenweg_ZS7a_Elem_BU.NumericFormat = "n2"
        Me.curRechenweg_ZS7a_Elem_BU.Precision = 2
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_ZS7a_Elem_BU.Properties.AutoHeight = False
        Me.curRechenweg_ZS7a_Elem_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_ZS7a_Elem_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_ZS7a_Elem_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_ZS7a_Elem_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_ZS7a_Elem_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_ZS7a_Elem_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_ZS7a_Elem_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_ZS7a_Elem_BU.Properties.ReadOnly = True
        Me.curRechenweg_ZS7a_Elem_BU.Round1000 = False
        Me.curRechenweg_ZS7a_Elem_BU.ShowErrorMsg = True
        Me.curRechenweg_ZS7a_Elem_BU.ShowZeroValue = False
        Me.curRechenweg_ZS7a_Elem_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_ZS7a_Elem_BU.TabIndex = 532
        Me.curRechenweg_ZS7a_Elem_BU.TabStop = False
        '
        'unitRechenweg_ZS8_F_BU
        '
        Me.unitRechenweg_ZS8_F_BU.Location = New System.Drawing.Point(365, 421)
        Me.unitRechenweg_ZS8_F_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.unitRechenweg_ZS8_F_BU.Name = "unitRechenweg_ZS8_F_BU"
        Me.unitRechenweg_ZS8_F_BU.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_F_BU.TabIndex = 533
        Me.unitRechenweg_ZS8_F_BU.Text = "%"
        '
        'lblRechenweg_Elem_BU
        '
        Me.lblRechenweg_Elem_BU.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_Elem_BU.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_Elem_BU.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_Elem_BU.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_Elem_BU.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_Elem_BU.Location = New System.Drawing.Point(726, 32)
        Me.lblRechenweg_Elem_BU.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_Elem_BU.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_Elem_BU.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_Elem_BU.Name = "lblRechenweg_Elem_BU"
        Me.lblRechenweg_Elem_BU.Size = New System.Drawing.Size(64, 14)
        Me.lblRechenweg_Elem_BU.TabIndex = 530
        Me.lblRechenweg_Elem_BU.Text = "Elementar"
        '
        'curRechenweg_NB_Elem_BU
        '
        Me.curRechenweg_NB_Elem_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_NB_Elem_BU.EditValue = ""
        Me.curRechenweg_NB_Elem_BU.Fehlermeldung = Nothing
        Me.curRechenweg_NB_Elem_BU.HideValueByDisabling = False
        Me.curRechenweg_NB_Elem_BU.IsError = False
        Me.curRechenweg_NB_Elem_BU.IsPflichtfeld = False
        Me.curRechenweg_NB_Elem_BU.IsReadOnly = True
        Me.curRechenweg_NB_Elem_BU.KillValueByDisabling = True
        Me.curRechenweg_NB_Elem_BU.Location = New System.Drawing.Point(726, 353)
        Me.curRechenweg_NB_Elem_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_NB_Elem_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_NB_Elem_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_NB_Elem_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_NB_Elem_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_NB_Elem_BU.Name = "curRechenweg_NB_Elem_BU"
        Me.curRechenweg_NB_Elem_BU.NullByDisabled = True
        Me.curRechenweg_NB_Elem_BU.NumericFormat = "n2"
        Me.curRechenweg_NB_Elem_BU.Precision = 2
        Me.curRechenweg_NB_Elem_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_NB_Elem_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_NB_Elem_BU.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_NB_Elem_BU.Properties.AutoHeight = False
        Me.curRechenweg_NB_Elem_BU.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_NB_Elem_BU.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_NB_Elem_BU.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_NB_Elem_BU.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_NB_Elem_BU.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_NB_Elem_BU.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_NB_Elem_BU.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_NB_Elem_BU.Properties.ReadOnly = True
        Me.curRechenweg_NB_Elem_BU.Round1000 = False
        Me.curRechenweg_NB_Elem_BU.ShowErrorMsg = True
        Me.curRechenweg_NB_Elem_BU.ShowZeroValue = False
        Me.curRechenweg_NB_Elem_BU.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_NB_Elem_BU.TabIndex = 529
        Me.curRechenweg_NB_Elem_BU.TabStop = False
        '
        'curRechenweg_DN_Elem_BU
        '
        Me.curRechenweg_DN_Elem_BU.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_DN_Elem_BU.EditValue = ""
        Me.curRechenweg_DN_Elem_BU.Fehlermeldung = Nothing
        Me.curRechenweg_DN_Elem_BU.HideValueByDisabling = False
        Me.curRechenweg_DN_Elem_BU.IsError = False
        Me.curRechenweg_DN_Elem_BU.IsPflichtfeld = False
        Me.curRechenweg_DN_Elem_BU.IsReadOnly = True
        Me.curRechenweg_DN_Elem_BU.KillValueByDisabling = True
        Me.curRechenweg_DN_Elem_BU.Location = New System.Drawing.Point(726, 321)
        Me.curRechenweg_DN_Elem_BU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_DN_Elem_BU.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_DN_Elem_BU.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_DN_Elem_BU.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_DN_Elem_BU.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_DN_Elem_BU.Name = "curRechenweg_DN_Elem_BU"
        Me.curRechenweg_DN_Elem_BU.NullByDisabled = True
        Me.curRechenweg_DN_Elem_BU.NumericFormat = "n2"
        Me.curRechenweg_DN_Elem_BU.Precision = 2
        Me.curRechenweg_DN_Elem_BU.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_DN_Elem_BU.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_DN_Elem_BU.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
    End Sub

End Class

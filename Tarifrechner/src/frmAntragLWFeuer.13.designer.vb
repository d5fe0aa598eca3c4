Partial Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'GenLabelEUR67
        '
        Me.GenLabelEUR67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR67.Location = New System.Drawing.Point(712, 582)
        Me.GenLabelEUR67.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR67.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR67.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR67.Name = "GenLabelEUR67"
        Me.GenLabelEUR67.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR67.TabIndex = 529
        Me.GenLabelEUR67.Text = "€"
        '
        'GenLabelEUR68
        '
        Me.GenLabelEUR68.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR68.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR68.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR68.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR68.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR68.Location = New System.Drawing.Point(606, 582)
        Me.GenLabelEUR68.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR68.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR68.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR68.Name = "GenLabelEUR68"
        Me.GenLabelEUR68.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR68.TabIndex = 528
        Me.GenLabelEUR68.Text = "€"
        '
        'GenLabelEUR69
        '
        Me.GenLabelEUR69.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR69.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR69.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR69.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR69.Location = New System.Drawing.Point(500, 582)
        Me.GenLabelEUR69.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR69.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR69.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR69.Name = "GenLabelEUR69"
        Me.GenLabelEUR69.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR69.TabIndex = 527
        Me.GenLabelEUR69.Text = "€"
        '
        'GenLabelEUR63
        '
        Me.GenLabelEUR63.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR63.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR63.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR63.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR63.Location = New System.Drawing.Point(712, 550)
        Me.GenLabelEUR63.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR63.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR63.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR63.Name = "GenLabelEUR63"
        Me.GenLabelEUR63.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR63.TabIndex = 525
        Me.GenLabelEUR63.Text = "€"
        '
        'GenLabelEUR64
        '
        Me.GenLabelEUR64.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR64.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR64.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR64.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR64.Location = New System.Drawing.Point(606, 550)
        Me.GenLabelEUR64.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR64.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR64.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR64.Name = "GenLabelEUR64"
        Me.GenLabelEUR64.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR64.TabIndex = 524
        Me.GenLabelEUR64.Text = "€"
        '
        'GenLabelEUR65
        '
        Me.GenLabelEUR65.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR65.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR65.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR65.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR65.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR65.Location = New System.Drawing.Point(500, 550)
        Me.GenLabelEUR65.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR65.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR65.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR65.Name = "GenLabelEUR65"
        Me.GenLabelEUR65.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR65.TabIndex = 523
        Me.GenLabelEUR65.Text = "€"
        '
        'GenLabelEUR66
        '
        Me.GenLabelEUR66.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR66.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR66.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR66.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR66.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR66.Location = New System.Drawing.Point(394, 550)
        Me.GenLabelEUR66.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR66.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR66.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR66.Name = "GenLabelEUR66"
        Me.GenLabelEUR66.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR66.TabIndex = 522
        Me.GenLabelEUR66.Text = "€"
        Me.GenLabelEUR66.Visible = False
        '
        'GenLabelEUR59
        '
        Me.GenLabelEUR59.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR59.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR59.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR59.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR59.Location = New System.Drawing.Point(712, 518)
        Me.GenLabelEUR59.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR59.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR59.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR59.Name = "GenLabelEUR59"
        Me.GenLabelEUR59.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR59.TabIndex = 521
        Me.GenLabelEUR59.Text = "€"
        '
        'GenLabelEUR60
        '
        Me.GenLabelEUR60.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR60.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR60.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR60.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR60.Location = New System.Drawing.Point(606, 518)
        Me.GenLabelEUR60.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR60.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR60.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR60.Name = "GenLabelEUR60"
        Me.GenLabelEUR60.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR60.TabIndex = 520
        Me.GenLabelEUR60.Text = "€"
        '
        'GenLabelEUR61
        '
        Me.GenLabelEUR61.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR61.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR61.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR61.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR61.Location = New System.Drawing.Point(500, 518)
        Me.GenLabelEUR61.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR61.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR61.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR61.Name = "GenLabelEUR61"
        Me.GenLabelEUR61.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR61.TabIndex = 519
        Me.GenLabelEUR61.Text = "€"
        '
        'GenLabelEUR62
        '
        Me.GenLabelEUR62.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR62.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR62.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR62.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR62.Location = New System.Drawing.Point(394, 518)
        Me.GenLabelEUR62.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR62.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR62.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR62.Name = "GenLabelEUR62"
        Me.GenLabelEUR62.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR62.TabIndex = 518
        Me.GenLabelEUR62.Text = "€"
        Me.GenLabelEUR62.Visible = False
        '
        'GenLabelEUR55
        '
        Me.GenLabelEUR55.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR55.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR55.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR55.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR55.Location = New System.Drawing.Point(712, 486)
        Me.GenLabelEUR55.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR55.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR55.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR55.Name = "GenLabelEUR55"
        Me.GenLabelEUR55.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR55.TabIndex = 517
        Me.GenLabelEUR55.Text = "€"
        '
        'GenLabelEUR56
        '
        Me.GenLabelEUR56.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR56.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR56.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR56.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR56.Location = New System.Drawing.Point(606, 486)
        Me.GenLabelEUR56.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR56.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR56.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR56.Name = "GenLabelEUR56"
        Me.GenLabelEUR56.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR56.TabIndex = 516
        Me.GenLabelEUR56.Text = "€"
        '
        'GenLabelEUR57
        '
        Me.GenLabelEUR57.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR57.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR57.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR57.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR57.Location = New System.Drawing.Point(500, 486)
        Me.GenLabelEUR57.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR57.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR57.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR57.Name = "GenLabelEUR57"
        Me.GenLabelEUR57.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR57.TabIndex = 515
        Me.GenLabelEUR57.Text = "€"
        '
        'GenLabelEUR38
        '
        Me.GenLabelEUR38.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR38.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR38.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR38.Location = New System.Drawing.Point(712, 454)
        Me.GenLabelEUR38.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR38.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR38.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR38.Name = "GenLabelEUR38"
        Me.GenLabelEUR38.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR38.TabIndex = 513
        Me.GenLabelEUR38.Text = "€"
        '
        'GenLabelEUR52
        '
        Me.GenLabelEUR52.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR52.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR52.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR52.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR52.Location = New System.Drawing.Point(606, 454)
        Me.GenLabelEUR52.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR52.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR52.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR52.Name = "GenLabelEUR52"
        Me.GenLabelEUR52.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR52.TabIndex = 512
        Me.GenLabelEUR52.Text = "€"
        '
        'GenLabelEUR53
        '
        Me.GenLabelEUR53.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR53.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR53.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR53.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR53.Location = New System.Drawing.Point(500, 454)
        Me.GenLabelEUR53.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR53.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR53.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR53.Name = "GenLabelEUR53"
        Me.GenLabelEUR53.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR53.TabIndex = 511
        Me.GenLabelEUR53.Text = "€"
        '
        'GenLabelEUR35
        '
        Me.GenLabelEUR35.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR35.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR35.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR35.Location = New System.Drawing.Point(884, 390)
        Me.GenLabelEUR35.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR35.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR35.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR35.Name = "GenLabelEUR35"
        Me.GenLabelEUR35.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR35.TabIndex = 508
        Me.GenLabelEUR35.Text = "€"
        Me.GenLabelEUR35.Visible = False
        '
        'GenLabelEUR36
        '
        Me.GenLabelEUR36.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR36.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR36.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR36.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR36.Location = New System.Drawing.Point(884, 357)
        Me.GenLabelEUR36.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR36.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR36.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR36.Name = "GenLabelEUR36"
        Me.GenLabelEUR36.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR36.TabIndex = 507
        Me.GenLabelEUR36.Text = "€"
        Me.GenLabelEUR36.Visible = False
        '
        'GenLabelEUR17
        '
        Me.GenLabelEUR17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR17.Location = New System.Drawing.Point(712, 358)
        Me.GenLabelEUR17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR17.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR17.Name = "GenLabelEUR17"
        Me.GenLabelEUR17.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR17.TabIndex = 505
        Me.GenLabelEUR17.Text = "€"
        '
        'GenLabelEUR29
        '
        Me.GenLabelEUR29.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR29.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR29.Location = New System.Drawing.Point(606, 358)
        Me.GenLabelEUR29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR29.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR29.Name = "GenLabelEUR29"
        Me.GenLabelEUR29.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR29.TabIndex = 504
        Me.GenLabelEUR29.Text = "€"
        '
        'GenLabelEUR30
        '
        Me.GenLabelEUR30.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR30.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR30.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR30.Location = New System.Drawing.Point(500, 358)
        Me.GenLabelEUR30.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR30.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR30.Name = "GenLabelEUR30"
        Me.GenLabelEUR30.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR30.TabIndex = 503
        Me.GenLabelEUR30.Text = "€"
        '
        'GenLabelEUR31
        '
        Me.GenLabelEUR31.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR31.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR31.Location = New System.Drawing.Point(394, 358)
        Me.GenLabelEUR31.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR31.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR31.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR31.Name = "GenLabelEUR31"
        Me.GenLabelEUR31.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR31.TabIndex = 502
        Me.GenLabelEUR31.Text = "€"
        '
        'unitRechenweg_ZS8_ST
        '
        Me.unitRechenweg_ZS8_ST.Location = New System.Drawing.Point(686, 907)
        Me.unitRechenweg_ZS8_ST.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_ZS8_ST.Name = "unitRechenweg_ZS8_ST"
        Me.unitRechenweg_ZS8_ST.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_ST.TabIndex = 501
        Me.unitRechenweg_ZS8_ST.Text = "%"
        '
        'unitRechenweg_ZS8_ED
        '
        Me.unitRechenweg_ZS8_ED.Location = New System.Drawing.Point(471, 906)
        Me.unitRechenweg_ZS8_ED.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_ZS8_ED.Name = "unitRechenweg_ZS8_ED"
        Me.unitRechenweg_ZS8_ED.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_ED.TabIndex = 500
        Me.unitRechenweg_ZS8_ED.Text = "%"
        '
        'unitRechenweg_ZS8_LW
        '
        Me.unitRechenweg_ZS8_LW.Location = New System.Drawing.Point(577, 906)
        Me.unitRechenweg_ZS8_LW.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_ZS8_LW.Name = "unitRechenweg_ZS8_LW"
        Me.unitRechenweg_ZS8_LW.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_LW.TabIndex = 499
        Me.unitRechenweg_ZS8_LW.Text = "%"
        '
        'unitRechenweg_ZS8_F
        '
        Me.unitRechenweg_ZS8_F.Location = New System.Drawing.Point(365, 905)
        Me.unitRechenweg_ZS8_F.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_ZS8_F.Name = "unitRechenweg_ZS8_F"
        Me.unitRechenweg_ZS8_F.Size = New System.Drawing.Size(11, 13)
        Me.unitRechenweg_ZS8_F.TabIndex = 498
        Me.unitRechenweg_ZS8_F.Text = "%"
        '
        'lblStaffelMindestbeitrag
        '
        Me.lblStaffelMindestbeitrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblStaffelMindestbeitrag.Location = New System.Drawing.Point(789, 329)
        Me.lblStaffelMindestbeitrag.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblStaffelMindestbeitrag.Name = "lblStaffelMindestbeitrag"
        Me.lblStaffelMindestbeitrag.Size = New System.Drawing.Size(139, 14)
        Me.lblStaffelMindestbeitrag.TabIndex = 407
        Me.lblStaffelMindestbeitrag.Text = "Staffel-Mindestbeitrag"
        Me.lblStaffelMindestbeitrag.Visible = False
        '
        'curRechenweg_B_ED_StaffelMB
        '
        Me.curRechenweg_B_ED_StaffelMB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_ED_StaffelMB.EditValue = ""
        Me.curRechenweg_B_ED_StaffelMB.Fehlermeldung = Nothing
        Me.curRechenweg_B_ED_StaffelMB.HideValueByDisabling = False
        Me.curRechenweg_B_ED_StaffelMB.IsError = False
        Me.curRechenweg_B_ED_StaffelMB.IsPflichtfeld = False
        Me.curRechenweg_B_ED_StaffelMB.IsReadOnly = True
        Me.curRechenweg_B_ED_StaffelMB.KillValueByDisabling = True
        Me.curRechenweg_B_ED_StaffelMB.Location = New System.Drawing.Point(792, 352)
        Me.curRechenweg_B_ED_StaffelMB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_B_ED_StaffelMB.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_B_ED_StaffelMB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_ED_StaffelMB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_B_ED_StaffelMB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_B_ED_StaffelMB.Name = "curRechenweg_B_ED_StaffelMB"
        Me.curRechenweg_B_ED_StaffelMB.NullByDisabled = True
        Me.curRechenweg_B_ED_StaffelMB.NumericFormat = "n2"
        Me.curRechenweg_B_ED_StaffelMB.Precision = 2
        Me.curRechenweg_B_ED_StaffelMB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_ED_StaffelMB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_ED_StaffelMB.Properties.AutoHeight = False
        Me.curRechenweg_B_ED_StaffelMB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_B_ED_StaffelMB.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_B_ED_StaffelMB.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_ED_StaffelMB.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_B_ED_StaffelMB.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_ED_StaffelMB.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_B_ED_StaffelMB.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_B_ED_StaffelMB.Properties.ReadOnly = True
        Me.curRechenweg_B_ED_StaffelMB.Round1000 = False
        Me.curRechenweg_B_ED_StaffelMB.ShowErrorMsg = True
        Me.curRechenweg_B_ED_StaffelMB.ShowZeroValue = False
        Me.curRechenweg_B_ED_StaffelMB.Size = New System.Drawing.Size(89, 25)
        Me.curRechenweg_B_ED_StaffelMB.TabIndex = 406
        Me.curRechenweg_B_ED_StaffelMB.TabStop = False
        Me.curRechenweg_B_ED_StaffelMB.Visible = False
        '
        'curRechenweg_B_LW_StaffelMB
        '
        Me.curRechenweg_B_LW_StaffelMB.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_LW_StaffelMB.EditValue = ""
        Me.curRechenweg_B_LW_StaffelMB.Fehlermeldung = Nothing
        Me.curRechenweg_B_LW_StaffelMB.HideValueByDisabling = False
        Me.curRechenweg_B_LW_StaffelMB.IsError = False
        Me.curRechenweg_B_LW_StaffelMB.IsPflichtfeld = False
        Me.curRechenweg_B_LW_StaffelMB.IsReadOnly = True
        Me.curRechenweg_B_LW_StaffelMB.KillValueByDisabling = True
        Me.curRechenweg_B_LW_StaffelMB.Location = New System.Drawing.Point(792, 385)
        Me.curRechenweg_B_LW_StaffelMB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_B_LW_StaffelMB.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_B_LW_StaffelMB.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_B_LW_StaffelMB.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_B_LW_StaffelMB.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_B_LW_StaffelMB.Name = "curRechenweg_B_LW_StaffelMB"
        Me.curRechenweg_B_LW_StaffelMB.NullByDisabled = True
        Me.curRechenweg_B_LW_StaffelMB.NumericFormat = "n2"
        Me.curRechenweg_B_LW_StaffelMB.Precision = 2
        Me.curRechenweg_B_LW_StaffelMB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_B_LW_StaffelMB.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_B_LW_StaffelMB.Properties.AutoHeight = False
        Me.curRechenweg_B_LW_StaffelMB.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_B_LW_StaffelMB.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_B_LW_StaffelMB.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_B_LW_StaffelMB.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_B_LW_StaffelMB.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    End Sub

End Class

Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        '
        'lblRechenweg_29
        '
        Me.lblRechenweg_29.Location = New System.Drawing.Point(16, 1058)
        Me.lblRechenweg_29.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_29.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_29.Name = "lblRechenweg_29"
        Me.lblRechenweg_29.Size = New System.Drawing.Size(139, 17)
        Me.lblRechenweg_29.TabIndex = 314
        Me.lblRechenweg_29.Text = "Jahresbruttobeitrag"
        Me.lblRechenweg_29.Visible = False
        '
        'unitRechenweg_22_F
        '
        Me.unitRechenweg_22_F.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.unitRechenweg_22_F.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unitRechenweg_22_F.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.unitRechenweg_22_F.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.unitRechenweg_22_F.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.unitRechenweg_22_F.Location = New System.Drawing.Point(365, 57)
        Me.unitRechenweg_22_F.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.unitRechenweg_22_F.LookAndFeel.UseDefaultLookAndFeel = False
        Me.unitRechenweg_22_F.Margin = New System.Windows.Forms.Padding(0, 5, 3, 5)
        Me.unitRechenweg_22_F.Name = "unitRechenweg_22_F"
        Me.unitRechenweg_22_F.Size = New System.Drawing.Size(19, 17)
        Me.unitRechenweg_22_F.TabIndex = 317
        Me.unitRechenweg_22_F.Text = "‰"
        '
        'lblRechenweg_28
        '
        Me.lblRechenweg_28.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_28.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_28.Location = New System.Drawing.Point(16, 1058)
        Me.lblRechenweg_28.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_28.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_28.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_28.Name = "lblRechenweg_28"
        Me.lblRechenweg_28.Size = New System.Drawing.Size(111, 16)
        Me.lblRechenweg_28.TabIndex = 313
        Me.lblRechenweg_28.Text = "Versicherungsteuer"
        Me.lblRechenweg_28.Visible = False
        '
        'lblRechenweg_27
        '
        Me.lblRechenweg_27.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_27.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_27.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRechenweg_27.Location = New System.Drawing.Point(12, 902)
        Me.lblRechenweg_27.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_27.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_27.Name = "lblRechenweg_27"
        Me.lblRechenweg_27.Size = New System.Drawing.Size(270, 14)
        Me.lblRechenweg_27.TabIndex = 312
        Me.lblRechenweg_27.Text = "Jahresnettobeitrag (ggf. Mindestbeitrag)"
        '
        'lblRechenweg_24
        '
        Me.lblRechenweg_24.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_24.Location = New System.Drawing.Point(12, 938)
        Me.lblRechenweg_24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_24.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_24.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_24.Name = "lblRechenweg_24"
        Me.lblRechenweg_24.Size = New System.Drawing.Size(250, 14)
        Me.lblRechenweg_24.TabIndex = 309
        Me.lblRechenweg_24.Text = "Tarifnachlass (im Beitrag berücksichtigt)"
        '
        'lblRechenweg_26
        '
        Me.lblRechenweg_26.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_26.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_26.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_26.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_26.Location = New System.Drawing.Point(12, 870)
        Me.lblRechenweg_26.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_26.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_26.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_26.Name = "lblRechenweg_26"
        Me.lblRechenweg_26.Size = New System.Drawing.Size(110, 14)
        Me.lblRechenweg_26.TabIndex = 311
        Me.lblRechenweg_26.Text = "./. Dauernachlass"
        '
        'lblRechenweg_25
        '
        Me.lblRechenweg_25.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_25.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_25.Location = New System.Drawing.Point(12, 838)
        Me.lblRechenweg_25.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_25.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_25.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_25.Name = "lblRechenweg_25"
        Me.lblRechenweg_25.Size = New System.Drawing.Size(116, 14)
        Me.lblRechenweg_25.TabIndex = 310
        Me.lblRechenweg_25.Text = "Zwischensumme 8"
        '
        'lblRechenweg_13
        '
        Me.lblRechenweg_13.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_13.Location = New System.Drawing.Point(12, 454)
        Me.lblRechenweg_13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_13.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_13.Name = "lblRechenweg_13"
        Me.lblRechenweg_13.Size = New System.Drawing.Size(198, 14)
        Me.lblRechenweg_13.TabIndex = 298
        Me.lblRechenweg_13.Text = "3.4.1 Sachen bei Heimarbeitern"
        '
        'lblRechenweg_23
        '
        Me.lblRechenweg_23.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_23.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_23.Location = New System.Drawing.Point(12, 971)
        Me.lblRechenweg_23.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_23.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_23.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_23.Name = "lblRechenweg_23"
        Me.lblRechenweg_23.Size = New System.Drawing.Size(150, 14)
        Me.lblRechenweg_23.TabIndex = 308
        Me.lblRechenweg_23.Text = "Tarifnachlass"
        '
        'lblRechenweg_22
        '
        Me.lblRechenweg_22.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_22.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_22.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_22.Location = New System.Drawing.Point(12, 806)
        Me.lblRechenweg_22.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_22.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_22.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_22.Name = "lblRechenweg_22"
        Me.lblRechenweg_22.Size = New System.Drawing.Size(255, 14)
        Me.lblRechenweg_22.TabIndex = 307
        Me.lblRechenweg_22.Text = "./. Existenzgründernl. (Gewerbe Spezial)"
        '
        'lblRechenweg_21
        '
        Me.lblRechenweg_21.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_21.Location = New System.Drawing.Point(12, 774)
        Me.lblRechenweg_21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_21.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_21.Name = "lblRechenweg_21"
        Me.lblRechenweg_21.Size = New System.Drawing.Size(116, 14)
        Me.lblRechenweg_21.TabIndex = 306
        Me.lblRechenweg_21.Text = "Zwischensumme 7"
        '
        'lblRechenweg_20
        '
        Me.lblRechenweg_20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_20.Location = New System.Drawing.Point(12, 742)
        Me.lblRechenweg_20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_20.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_20.Name = "lblRechenweg_20"
        Me.lblRechenweg_20.Size = New System.Drawing.Size(235, 14)
        Me.lblRechenweg_20.TabIndex = 305
        Me.lblRechenweg_20.Text = "./. Bündelnachlass (Gewerbe Spezial)"
        '
        'lblRechenweg_19
        '
        Me.lblRechenweg_19.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_19.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRechenweg_19.Location = New System.Drawing.Point(12, 710)
        Me.lblRechenweg_19.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_19.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_19.Name = "lblRechenweg_19"
        Me.lblRechenweg_19.Size = New System.Drawing.Size(279, 14)
        Me.lblRechenweg_19.TabIndex = 304
        Me.lblRechenweg_19.Text = "Zwischensumme 6 (ggf. Spartenmin.beitrag)"
        '
        'lblRechenweg_18
        '
        Me.lblRechenweg_18.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_18.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_18.Location = New System.Drawing.Point(12, 678)
        Me.lblRechenweg_18.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_18.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_18.Name = "lblRechenweg_18"
        Me.lblRechenweg_18.Size = New System.Drawing.Size(288, 14)
        Me.lblRechenweg_18.TabIndex = 303
        Me.lblRechenweg_18.Text = "3.8 Erhöh. Entsch.grenzen/beitragsfr. Einschl."
        '
        'lblRechenweg_17
        '
        Me.lblRechenweg_17.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_17.Location = New System.Drawing.Point(12, 646)
        Me.lblRechenweg_17.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_17.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_17.Name = "lblRechenweg_17"
        Me.lblRechenweg_17.Size = New System.Drawing.Size(116, 14)
        Me.lblRechenweg_17.TabIndex = 302
        Me.lblRechenweg_17.Text = "Zwischensumme 5"
        '
        'lblRechenweg_16
        '
        Me.lblRechenweg_16.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_16.Location = New System.Drawing.Point(12, 550)
        Me.lblRechenweg_16.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_16.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_16.Name = "lblRechenweg_16"
        Me.lblRechenweg_16.Size = New System.Drawing.Size(250, 14)
        Me.lblRechenweg_16.TabIndex = 301
        Me.lblRechenweg_16.Text = "3.4.4 Frost-/Bruchschäden / Sprinkler ..."
        '
        'lblRechenweg_15
        '
        Me.lblRechenweg_15.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_15.Location = New System.Drawing.Point(12, 518)
        Me.lblRechenweg_15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_15.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_15.Name = "lblRechenweg_15"
        Me.lblRechenweg_15.Size = New System.Drawing.Size(255, 14)
        Me.lblRechenweg_15.TabIndex = 300
        Me.lblRechenweg_15.Text = "3.4.3 Frost-/Bruchschäden / LW-Anlagen"
        '
        'lblRechenweg_14
        '
        Me.lblRechenweg_14.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_14.Location = New System.Drawing.Point(12, 486)
        Me.lblRechenweg_14.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_14.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_14.Name = "lblRechenweg_14"
        Me.lblRechenweg_14.Size = New System.Drawing.Size(286, 14)
        Me.lblRechenweg_14.TabIndex = 299
        Me.lblRechenweg_14.Text = "3.4.2 Eigent. v. Gästen i. Beherbergungsbetr."
        '
        'lblRechenweg_12
        '
        Me.lblRechenweg_12.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_12.Location = New System.Drawing.Point(12, 422)
        Me.lblRechenweg_12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_12.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_12.Name = "lblRechenweg_12"
        Me.lblRechenweg_12.Size = New System.Drawing.Size(116, 14)
        Me.lblRechenweg_12.TabIndex = 297
        Me.lblRechenweg_12.Text = "Zwischensumme 4"
        '
        'lblRechenweg_11
        '
        Me.lblRechenweg_11.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_11.Location = New System.Drawing.Point(12, 390)
        Me.lblRechenweg_11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_11.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_11.Name = "lblRechenweg_11"
        Me.lblRechenweg_11.Size = New System.Drawing.Size(137, 14)
        Me.lblRechenweg_11.TabIndex = 296
        Me.lblRechenweg_11.Text = "3.1.3 Bruchteil-Rabatt"
        '
        'lblRechenweg_8
        '
        Me.lblRechenweg_8.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_8.Location = New System.Drawing.Point(12, 358)
        Me.lblRechenweg_8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_8.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_8.Name = "lblRechenweg_8"
        Me.lblRechenweg_8.Size = New System.Drawing.Size(179, 14)
        Me.lblRechenweg_8.TabIndex = 293
        Me.lblRechenweg_8.Text = "VSe * Betriebsbeitragssatz"
        '
        'lblRechenweg_7
        '
        Me.lblRechenweg_7.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.lblRechenweg_7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_7.Location = New System.Drawing.Point(12, 313)
        Me.lblRechenweg_7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_7.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_7.Name = "lblRechenweg_7"
        Me.lblRechenweg_7.Size = New System.Drawing.Size(136, 14)
        Me.lblRechenweg_7.TabIndex = 292
        Me.lblRechenweg_7.Text = "Betriebsbeitragssatz"
        '
        'lblRechenweg_6
        '
        Me.lblRechenweg_6.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_6.Location = New System.Drawing.Point(12, 281)
        Me.lblRechenweg_6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_6.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_6.Name = "lblRechenweg_6"
        Me.lblRechenweg_6.Size = New System.Drawing.Size(239, 14)
        Me.lblRechenweg_6.TabIndex = 291
        Me.lblRechenweg_6.Text = "3.5 Zusätzlich versicherbare Gefahren"
        '
        'lblRechenweg_5
        '
        Me.lblRechenweg_5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_5.Location = New System.Drawing.Point(12, 249)
        Me.lblRechenweg_5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_5.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_5.Name = "lblRechenweg_5"
        Me.lblRechenweg_5.Size = New System.Drawing.Size(116, 14)
        Me.lblRechenweg_5.TabIndex = 290
        Me.lblRechenweg_5.Text = "Zwischensumme 3"
        '
        'lblRechenweg_4
        '
        Me.lblRechenweg_4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_4.Location = New System.Drawing.Point(12, 217)
        Me.lblRechenweg_4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_4.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_4.Name = "lblRechenweg_4"
        Me.lblRechenweg_4.Size = New System.Drawing.Size(187, 14)
        Me.lblRechenweg_4.TabIndex = 289
        Me.lblRechenweg_4.Text = "3.3 Selbstbeteiligungs-Rabatt"
        '
        'lblRechenweg_3
        '
        Me.lblRechenweg_3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_3.Location = New System.Drawing.Point(12, 185)
        Me.lblRechenweg_3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_3.Name = "lblRechenweg_3"
        Me.lblRechenweg_3.Size = New System.Drawing.Size(116, 14)
        Me.lblRechenweg_3.TabIndex = 288
        Me.lblRechenweg_3.Text = "Zwischensumme 2"
        '
        'lblRechenweg_2
        '
        Me.lblRechenweg_2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_2.Location = New System.Drawing.Point(12, 153)
        Me.lblRechenweg_2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.lblRechenweg_2.Name = "lblRechenweg_2"
        Me.lblRechenweg_2.Size = New System.Drawing.Size(231, 14)
        Me.lblRechenweg_2.TabIndex = 287
        Me.lblRechenweg_2.Text = "3.2 Besondere Gefahrenverhältnisse "
        '
        'curRechenweg_BB_ST
        '
        Me.curRechenweg_BB_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_BB_ST.EditValue = ""
        Me.curRechenweg_BB_ST.Fehlermeldung = Nothing
        Me.curRechenweg_BB_ST.HideValueByDisabling = False
        Me.curRechenweg_BB_ST.IsError = False
        Me.curRechenweg_BB_ST.IsPflichtfeld = False
        Me.curRechenweg_BB_ST.IsReadOnly = True
        Me.curRechenweg_BB_ST.KillValueByDisabling = True
        Me.curRechenweg_BB_ST.Location = New System.Drawing.Point(605, 1055)
        Me.curRechenweg_BB_ST.Margin = New System.Windows.Forms.Padding(3, 4, 3, 7)
        Me.curRechenweg_BB_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_BB_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_BB_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_BB_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_BB_ST.Name = "curRechenweg_BB_ST"
        Me.curRechenweg_BB_ST.NullByDisabled = True
        Me.curRechenweg_BB_ST.NumericFormat = "n2"
        Me.curRechenweg_BB_ST.Precision = 2
        Me.curRechenweg_BB_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_BB_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_BB_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_BB_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_BB_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_BB_ST.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_BB_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_BB_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_BB_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_BB_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_BB_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_BB_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_BB_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curRechenweg_BB_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curRechenweg_BB_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curRechenweg_BB_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curRechenweg_BB_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_BB_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_BB_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_BB_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curRechenweg_BB_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curRechenweg_BB_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_BB_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_BB_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_BB_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curRechenweg_BB_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curRechenweg_BB_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curRechenweg_BB_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curRechenweg_BB_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_BB_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curRechenweg_BB_ST.Properties.AutoHeight = False
        Me.curRechenweg_BB_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curRechenweg_BB_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curRechenweg_BB_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_BB_ST.Properties.EditFormat.FormatString = "c2"
        Me.curRechenweg_BB_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curRechenweg_BB_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curRechenweg_BB_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curRechenweg_BB_ST.Properties.ReadOnly = True
        Me.curRechenweg_BB_ST.Round1000 = False
        Me.curRechenweg_BB_ST.ShowErrorMsg = True
        Me.curRechenweg_BB_ST.ShowZeroValue = False
        Me.curRechenweg_BB_ST.Size = New System.Drawing.Size(93, 20)
        Me.curRechenweg_BB_ST.TabIndex = 285
        Me.curRechenweg_BB_ST.TabStop = False
        Me.curRechenweg_BB_ST.Visible = False
        '
        'lblRechenweg_1
        '
        Me.lblRechenweg_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblRechenweg_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechenweg_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechenweg_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblRechenweg_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRechenweg_1.Location = New System.Drawing.Point(12, 57)
        Me.lblRechenweg_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechenweg_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechenweg_1.Margin = New System.Windows.Forms.Padding(14, 5, 3, 5)
        Me.lblRechenweg_1.Name = "lblRechenweg_1"
        Me.lblRechenweg_1.Size = New System.Drawing.Size(272, 14)
        Me.lblRechenweg_1.TabIndex = 286
        Me.lblRechenweg_1.Text = "3.1.1 Grundbeitragssatz gemäß Kalkulation"
        '
        'curRechenweg_VS_ST
        '
        Me.curRechenweg_VS_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_VS_ST.EditValue = ""
        Me.curRechenweg_VS_ST.Fehlermeldung = Nothing
        Me.curRechenweg_VS_ST.HideValueByDisabling = False
        Me.curRechenweg_VS_ST.IsError = False
        Me.curRechenweg_VS_ST.IsPflichtfeld = False
        Me.curRechenweg_VS_ST.IsReadOnly = True
        Me.curRechenweg_VS_ST.KillValueByDisabling = True
        Me.curRechenweg_VS_ST.Location = New System.Drawing.Point(605, 1055)
        Me.curRechenweg_VS_ST.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.curRechenweg_VS_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curRechenweg_VS_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curRechenweg_VS_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curRechenweg_VS_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curRechenweg_VS_ST.Name = "curRechenweg_VS_ST"
        Me.curRechenweg_VS_ST.NullByDisabled = True
        Me.curRechenweg_VS_ST.NumericFormat = "n2"
        Me.curRechenweg_VS_ST.Precision = 2
        Me.curRechenweg_VS_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curRechenweg_VS_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curRechenweg_VS_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_VS_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_VS_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curRechenweg_VS_ST.Properties.Appearance.Options.UseFont = True
        Me.curRechenweg_VS_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curRechenweg_VS_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curRechenweg_VS_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curRechenweg_VS_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.curRechenweg_VS_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curRechenweg_VS_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curRechenweg_VS_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
    End Sub

End Class

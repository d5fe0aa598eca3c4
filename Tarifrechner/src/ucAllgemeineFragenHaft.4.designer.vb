Partial Class ucAllgemeineFragenHaft
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAllgemeineFragenHaft))
        '
        'perFrage03_02a3
        '
        Me.perFrage03_02a3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perFrage03_02a3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.perFrage03_02a3.Properties.Appearance.Options.UseFont = True
        Me.perFrage03_02a3.Properties.Appearance.Options.UseForeColor = True
        Me.perFrage03_02a3.Properties.Appearance.Options.UseTextOptions = True
        Me.perFrage03_02a3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.perFrage03_02a3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perFrage03_02a3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perFrage03_02a3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.perFrage03_02a3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.perFrage03_02a3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.perFrage03_02a3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.perFrage03_02a3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.perFrage03_02a3.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perFrage03_02a3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perFrage03_02a3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perFrage03_02a3.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.perFrage03_02a3.Properties.AppearanceFocused.Options.UseFont = True
        Me.perFrage03_02a3.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.perFrage03_02a3.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.perFrage03_02a3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.perFrage03_02a3.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.perFrage03_02a3.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.perFrage03_02a3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.perFrage03_02a3.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.perFrage03_02a3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.perFrage03_02a3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.perFrage03_02a3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.perFrage03_02a3.Properties.AutoHeight = False
        Me.perFrage03_02a3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.perFrage03_02a3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.perFrage03_02a3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.perFrage03_02a3.Round1000 = False
        Me.perFrage03_02a3.ShowErrorMsg = True
        Me.perFrage03_02a3.ShowZeroValue = False
        Me.perFrage03_02a3.Size = New System.Drawing.Size(80, 25)
        Me.perFrage03_02a3.TabIndex = 12
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR2.Location = New System.Drawing.Point(501, 271)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 0, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(13, 14)
        Me.GenLabelEUR2.TabIndex = 13
        Me.GenLabelEUR2.Text = "%"
        '
        'lblFrage03_02a3
        '
        Me.lblFrage03_02a3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage03_02a3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage03_02a3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage03_02a3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage03_02a3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFrage03_02a3.Location = New System.Drawing.Point(105, 271)
        Me.lblFrage03_02a3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage03_02a3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage03_02a3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage03_02a3.Name = "lblFrage03_02a3"
        Me.lblFrage03_02a3.Size = New System.Drawing.Size(82, 14)
        Me.lblFrage03_02a3.TabIndex = 11
        Me.lblFrage03_02a3.Text = "Umsatzanteil"
        '
        'lblFrage03_02a2
        '
        Me.lblFrage03_02a2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage03_02a2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage03_02a2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage03_02a2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage03_02a2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFrage03_02a2.Location = New System.Drawing.Point(105, 239)
        Me.lblFrage03_02a2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage03_02a2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage03_02a2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage03_02a2.Name = "lblFrage03_02a2"
        Me.lblFrage03_02a2.Size = New System.Drawing.Size(88, 14)
        Me.lblFrage03_02a2.TabIndex = 9
        Me.lblFrage03_02a2.Text = "Herkunftsland"
        '
        'txtFrage03_02a2
        '
        Me.txtFrage03_02a2.EditValue = ""
        Me.txtFrage03_02a2.Enabled = False
        Me.txtFrage03_02a2.Fehlermeldung = Nothing
        Me.txtFrage03_02a2.HideValueByDisabling = True
        Me.txtFrage03_02a2.IsError = False
        Me.txtFrage03_02a2.IsPflichtfeld = False
        Me.txtFrage03_02a2.IsReadOnly = False
        Me.txtFrage03_02a2.KillValueByDisabling = False
        Me.txtFrage03_02a2.Location = New System.Drawing.Point(417, 234)
        Me.txtFrage03_02a2.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFrage03_02a2.Name = "txtFrage03_02a2"
        Me.txtFrage03_02a2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage03_02a2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFrage03_02a2.Properties.Appearance.Options.UseFont = True
        Me.txtFrage03_02a2.Properties.Appearance.Options.UseForeColor = True
        Me.txtFrage03_02a2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFrage03_02a2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage03_02a2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFrage03_02a2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFrage03_02a2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFrage03_02a2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFrage03_02a2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFrage03_02a2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFrage03_02a2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage03_02a2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFrage03_02a2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFrage03_02a2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFrage03_02a2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFrage03_02a2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage03_02a2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFrage03_02a2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFrage03_02a2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFrage03_02a2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFrage03_02a2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFrage03_02a2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFrage03_02a2.Properties.AutoHeight = False
        Me.txtFrage03_02a2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFrage03_02a2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFrage03_02a2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFrage03_02a2.Properties.MaxLength = 80
        Me.txtFrage03_02a2.Size = New System.Drawing.Size(488, 25)
        Me.txtFrage03_02a2.TabIndex = 10
        '
        'lblFrage03_02a1
        '
        Me.lblFrage03_02a1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage03_02a1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage03_02a1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage03_02a1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage03_02a1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFrage03_02a1.Location = New System.Drawing.Point(105, 207)
        Me.lblFrage03_02a1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage03_02a1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage03_02a1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage03_02a1.Name = "lblFrage03_02a1"
        Me.lblFrage03_02a1.Size = New System.Drawing.Size(49, 14)
        Me.lblFrage03_02a1.TabIndex = 7
        Me.lblFrage03_02a1.Text = "Produkt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'memoFrage03_01a
        '
        Me.memoFrage03_01a.EditValue = ""
        Me.memoFrage03_01a.Enabled = False
        Me.memoFrage03_01a.Location = New System.Drawing.Point(417, 75)
        Me.memoFrage03_01a.Name = "memoFrage03_01a"
        Me.memoFrage03_01a.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoFrage03_01a.Properties.Appearance.Options.UseFont = True
        Me.memoFrage03_01a.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.memoFrage03_01a.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoFrage03_01a.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.memoFrage03_01a.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.memoFrage03_01a.Properties.AppearanceDisabled.Options.UseFont = True
        Me.memoFrage03_01a.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.memoFrage03_01a.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoFrage03_01a.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.memoFrage03_01a.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.memoFrage03_01a.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.memoFrage03_01a.Size = New System.Drawing.Size(488, 50)
        Me.memoFrage03_01a.TabIndex = 3
        '
        'txtFrage03_02a1
        '
        Me.txtFrage03_02a1.EditValue = ""
        Me.txtFrage03_02a1.Enabled = False
        Me.txtFrage03_02a1.Fehlermeldung = Nothing
        Me.txtFrage03_02a1.HideValueByDisabling = True
        Me.txtFrage03_02a1.IsError = False
        Me.txtFrage03_02a1.IsPflichtfeld = False
        Me.txtFrage03_02a1.IsReadOnly = False
        Me.txtFrage03_02a1.KillValueByDisabling = False
        Me.txtFrage03_02a1.Location = New System.Drawing.Point(417, 202)
        Me.txtFrage03_02a1.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFrage03_02a1.Name = "txtFrage03_02a1"
        Me.txtFrage03_02a1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage03_02a1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFrage03_02a1.Properties.Appearance.Options.UseFont = True
        Me.txtFrage03_02a1.Properties.Appearance.Options.UseForeColor = True
        Me.txtFrage03_02a1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFrage03_02a1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage03_02a1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFrage03_02a1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFrage03_02a1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFrage03_02a1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFrage03_02a1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFrage03_02a1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFrage03_02a1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage03_02a1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFrage03_02a1.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFrage03_02a1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFrage03_02a1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFrage03_02a1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFrage03_02a1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFrage03_02a1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFrage03_02a1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFrage03_02a1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFrage03_02a1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFrage03_02a1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFrage03_02a1.Properties.AutoHeight = False
        Me.txtFrage03_02a1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFrage03_02a1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFrage03_02a1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFrage03_02a1.Properties.MaxLength = 80
        Me.txtFrage03_02a1.Size = New System.Drawing.Size(488, 25)
        Me.txtFrage03_02a1.TabIndex = 8
        '
        'lblFrage03_02
        '
        Me.lblFrage03_02.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage03_02.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage03_02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage03_02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage03_02.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFrage03_02.Location = New System.Drawing.Point(17, 163)
        Me.lblFrage03_02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage03_02.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage03_02.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage03_02.Name = "lblFrage03_02"
        Me.lblFrage03_02.Size = New System.Drawing.Size(387, 28)
        Me.lblFrage03_02.TabIndex = 4
        Me.lblFrage03_02.Text = "Sind Sie Direktimporteur von Produkten aus Nicht-EU-Staaten?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'optFrage03_02
        '
        Me.optFrage03_02.Location = New System.Drawing.Point(417, 158)
        Me.optFrage03_02.Margin = New System.Windows.Forms.Padding(3, 30, 3, 3)
        Me.optFrage03_02.Name = "optFrage03_02"
        Me.optFrage03_02.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFrage03_02.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage03_02.Properties.Appearance.Options.UseBackColor = True
        Me.optFrage03_02.Properties.Appearance.Options.UseFont = True
        Me.optFrage03_02.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage03_02.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFrage03_02.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage03_02.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFrage03_02.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage03_02.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFrage03_02.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFrage03_02.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFrage03_02.Size = New System.Drawing.Size(100, 25)
        Me.optFrage03_02.TabIndex = 5
        '
        'lblFrage03_01a
        '
        Me.lblFrage03_01a.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage03_01a.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage03_01a.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage03_01a.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage03_01a.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFrage03_01a.Location = New System.Drawing.Point(27, 79)
        Me.lblFrage03_01a.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage03_01a.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage03_01a.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage03_01a.Name = "lblFrage03_01a"
        Me.lblFrage03_01a.Size = New System.Drawing.Size(115, 14)
        Me.lblFrage03_01a.TabIndex = 2
        Me.lblFrage03_01a.Text = "Wenn ja: Welche?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblFrage03_01
        '
        Me.lblFrage03_01.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFrage03_01.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFrage03_01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFrage03_01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFrage03_01.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFrage03_01.Location = New System.Drawing.Point(17, 37)
        Me.lblFrage03_01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFrage03_01.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFrage03_01.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFrage03_01.Name = "lblFrage03_01"
        Me.lblFrage03_01.Size = New System.Drawing.Size(387, 28)
        Me.lblFrage03_01.TabIndex = 0
        Me.lblFrage03_01.Text = "Verkaufen Sie fremd hergestellte Produkte (Handelsware) unter eigenem Namen oder " & _
            "eigener Marke? " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'optFrage03_01
        '
        Me.optFrage03_01.Location = New System.Drawing.Point(417, 32)
        Me.optFrage03_01.Name = "optFrage03_01"
        Me.optFrage03_01.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFrage03_01.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage03_01.Properties.Appearance.Options.UseBackColor = True
        Me.optFrage03_01.Properties.Appearance.Options.UseFont = True
        Me.optFrage03_01.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage03_01.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFrage03_01.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.optFrage03_01.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFrage03_01.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFrage03_01.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFrage03_01.Size = New System.Drawing.Size(100, 25)
        Me.optFrage03_01.TabIndex = 1
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox2.TabIndex = 19
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'grp02Filialen
        '
        Me.grp02Filialen.AktivesPanel = True
        Me.grp02Filialen.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp02Filialen.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp02Filialen.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp02Filialen.Appearance.Options.UseBackColor = True
        Me.grp02Filialen.Appearance.Options.UseBorderColor = True
        Me.grp02Filialen.Appearance.Options.UseFont = True
        Me.grp02Filialen.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp02Filialen.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp02Filialen.AppearanceCaption.Options.UseFont = True
        Me.grp02Filialen.AppearanceCaption.Options.UseForeColor = True
        Me.grp02Filialen.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp02Filialen.Controls.Add(Me.cmdAddDetailFilialen)
        Me.grp02Filialen.Controls.Add(Me.PictureBox1)
        Me.grp02Filialen.Controls.Add(Me.objDetailFilialen1)
        Me.grp02Filialen.FireScrollEventOnMouseWheel = True
        Me.grp02Filialen.Label = "Filial-/Zweigbetriebe"
        Me.grp02Filialen.Location = New System.Drawing.Point(0, 1000)
        Me.grp02Filialen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp02Filialen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp02Filialen.Margin = New System.Windows.Forms.Padding(5)
        Me.grp02Filialen.Name = "grp02Filialen"
        Me.grp02Filialen.Padding = New System.Windows.Forms.Padding(5)
        Me.grp02Filialen.Size = New System.Drawing.Size(944, 116)
        Me.grp02Filialen.TabIndex = 5
        '
        'cmdAddDetailFilialen
        '
        Me.cmdAddDetailFilialen.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.cmdAddDetailFilialen.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmdAddDetailFilialen.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.cmdAddDetailFilialen.Appearance.Options.UseBackColor = True
        Me.cmdAddDetailFilialen.Appearance.Options.UseFont = True
        Me.cmdAddDetailFilialen.Appearance.Options.UseForeColor = True
        Me.cmdAddDetailFilialen.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.cmdAddDetailFilialen.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdAddDetailFilialen.Location = New System.Drawing.Point(706, 81)
        Me.cmdAddDetailFilialen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmdAddDetailFilialen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdAddDetailFilialen.Name = "cmdAddDetailFilialen"
        Me.cmdAddDetailFilialen.Size = New System.Drawing.Size(128, 20)
        Me.cmdAddDetailFilialen.TabIndex = 1
        Me.cmdAddDetailFilialen.TabStop = False
        Me.cmdAddDetailFilialen.Text = "Filiale hinzufügen"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(923, 18)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'objDetailFilialen1
        '
        Me.objDetailFilialen1.AllowDelete = True
        Me.objDetailFilialen1.AllowEdit = False
        Me.objDetailFilialen1.BackColor = System.Drawing.Color.Transparent
        Me.objDetailFilialen1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.objDetailFilialen1.LfdNummer = 0
        Me.objDetailFilialen1.Location = New System.Drawing.Point(17, 30)
        Me.objDetailFilialen1.Name = "objDetailFilialen1"
        Me.objDetailFilialen1.ShowCaptionLine = True
        Me.objDetailFilialen1.ShowDataRow = True
        Me.objDetailFilialen1.Size = New System.Drawing.Size(855, 45)
        Me.objDetailFilialen1.TabIndex = 0
        '
        'grp01AllgemeineFragen
        '
        Me.grp01AllgemeineFragen.AktivesPanel = True
        Me.grp01AllgemeineFragen.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp01AllgemeineFragen.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp01AllgemeineFragen.Appearance.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01AllgemeineFragen.Appearance.Options.UseBackColor = True
        Me.grp01AllgemeineFragen.Appearance.Options.UseBorderColor = True
        Me.grp01AllgemeineFragen.Appearance.Options.UseFont = True
        Me.grp01AllgemeineFragen.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp01AllgemeineFragen.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp01AllgemeineFragen.AppearanceCaption.Options.UseFont = True
        Me.grp01AllgemeineFragen.AppearanceCaption.Options.UseForeColor = True
        Me.grp01AllgemeineFragen.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp01AllgemeineFragen.Controls.Add(Me.memoFrage01_01)
        Me.grp01AllgemeineFragen.Controls.Add(Me.info03AntragAblehnung)
        Me.grp01AllgemeineFragen.Controls.Add(Me.GenLabel1)
        Me.grp01AllgemeineFragen.Controls.Add(Me.memoFrage01_06)
        Me.grp01AllgemeineFragen.Controls.Add(Me.curFrage01_05)
        Me.grp01AllgemeineFragen.Controls.Add(Me.GenLabelEUR1)
        Me.grp01AllgemeineFragen.Controls.Add(Me.perFrage01_04)
        Me.grp01AllgemeineFragen.Controls.Add(Me.suffixBS)
        Me.grp01AllgemeineFragen.Controls.Add(Me.lblFrage01_01)
        Me.grp01AllgemeineFragen.Controls.Add(Me.lblFrage01_06)
        Me.grp01AllgemeineFragen.Controls.Add(Me.lblFrage01_05)
        Me.grp01AllgemeineFragen.Controls.Add(Me.lblFrage01_04)
        Me.grp01AllgemeineFragen.Controls.Add(Me.lblFrage01_03)
        Me.grp01AllgemeineFragen.Controls.Add(Me.optFrage01_03)
        Me.grp01AllgemeineFragen.FireScrollEventOnMouseWheel = True
        Me.grp01AllgemeineFragen.Label = "Allgemeine Angaben zum Betrieb" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grp01AllgemeineFragen.Location = New System.Drawing.Point(0, 633)
        Me.grp01AllgemeineFragen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp01AllgemeineFragen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp01AllgemeineFragen.Margin = New System.Windows.Forms.Padding(5)
        Me.grp01AllgemeineFragen.Name = "grp01AllgemeineFragen"
        Me.grp01AllgemeineFragen.Padding = New System.Windows.Forms.Padding(5)
        Me.grp01AllgemeineFragen.Size = New System.Drawing.Size(944, 275)
        Me.grp01AllgemeineFragen.TabIndex = 4
        '
        'memoFrage01_01
        '
        Me.memoFrage01_01.EditValue = ""
        Me.memoFrage01_01.Location = New System.Drawing.Point(417, 31)
        Me.memoFrage01_01.Name = "memoFrage01_01"
        Me.memoFrage01_01.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoFrage01_01.Properties.Appearance.Options.UseFont = True
        Me.memoFrage01_01.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.memoFrage01_01.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoFrage01_01.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.memoFrage01_01.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.memoFrage01_01.Properties.AppearanceDisabled.Options.UseFont = True
        Me.memoFrage01_01.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.memoFrage01_01.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoFrage01_01.Properties.AppearanceFocused.Options.UseFont = True
        Me.memoFrage01_01.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoFrage01_01.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.memoFrage01_01.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.memoFrage01_01.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.memoFrage01_01.Size = New System.Drawing.Size(488, 50)
        Me.memoFrage01_01.TabIndex = 1
        '
        'info03AntragAblehnung
        '
        Me.info03AntragAblehnung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.info03AntragAblehnung.Image = CType(resources.GetObject("info03AntragAblehnung.Image"), System.Drawing.Image)
        Me.info03AntragAblehnung.Location = New System.Drawing.Point(923, 18)
        Me.info03AntragAblehnung.Margin = New System.Windows.Forms.Padding(0)
        Me.info03AntragAblehnung.Name = "info03AntragAblehnung"
        Me.info03AntragAblehnung.Size = New System.Drawing.Size(14, 14)
        Me.info03AntragAblehnung.TabIndex = 19
        Me.info03AntragAblehnung.TabStop = False
        Me.info03AntragAblehnung.Visible = False
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabel1.Location = New System.Drawing.Point(27, 151)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(58, 14)
        Me.GenLabel1.TabIndex = 11
        Me.GenLabel1.Text = "Wenn ja:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'memoFrage01_06
        '
        Me.memoFrage01_06.EditValue = ""
        Me.memoFrage01_06.Enabled = False
        Me.memoFrage01_06.Location = New System.Drawing.Point(417, 210)
        Me.memoFrage01_06.Name = "memoFrage01_06"
        Me.memoFrage01_06.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoFrage01_06.Properties.Appearance.Options.UseFont = True
        Me.memoFrage01_06.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.memoFrage01_06.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoFrage01_06.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.memoFrage01_06.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.memoFrage01_06.Properties.AppearanceDisabled.Options.UseFont = True
        Me.memoFrage01_06.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.memoFrage01_06.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoFrage01_06.Properties.AppearanceFocused.Options.UseFont = True
        Me.memoFrage01_06.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.memoFrage01_06.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.memoFrage01_06.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.memoFrage01_06.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.memoFrage01_06.Size = New System.Drawing.Size(488, 50)
        Me.memoFrage01_06.TabIndex = 19
        '
        'curFrage01_05
        '
        Me.curFrage01_05.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curFrage01_05.EditValue = ""
        Me.curFrage01_05.Enabled = False
        Me.curFrage01_05.Fehlermeldung = Nothing
        Me.curFrage01_05.HideValueByDisabling = False
        Me.curFrage01_05.IsError = False
        Me.curFrage01_05.IsPflichtfeld = False
        Me.curFrage01_05.IsReadOnly = False
        Me.curFrage01_05.KillValueByDisabling = False
        Me.curFrage01_05.Location = New System.Drawing.Point(417, 178)
        Me.curFrage01_05.Margin = New System.Windows.Forms.Padding(10, 4, 4, 3)
        Me.curFrage01_05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curFrage01_05.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curFrage01_05.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curFrage01_05.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curFrage01_05.Name = "curFrage01_05"
        Me.curFrage01_05.NullByDisabled = True
        Me.curFrage01_05.NumericFormat = "n2"
        Me.curFrage01_05.Precision = 2
        Me.curFrage01_05.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curFrage01_05.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.curFrage01_05.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curFrage01_05.Properties.Appearance.Options.UseFont = True
        Me.curFrage01_05.Properties.Appearance.Options.UseForeColor = True
        Me.curFrage01_05.Properties.Appearance.Options.UseTextOptions = True
        Me.curFrage01_05.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.curFrage01_05.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    End Sub

End Class

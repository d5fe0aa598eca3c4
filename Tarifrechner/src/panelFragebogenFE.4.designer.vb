Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.ComponentModel


Partial Class panelFragebogenFE
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten ist mit dem Code-Editor nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelFragebogenFE))
        '
        'lblFB_Frage6
        '
        Me.lblFB_Frage6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Frage6.Location = New System.Drawing.Point(12, 285)
        Me.lblFB_Frage6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage6.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage6.Name = "lblFB_Frage6"
        Me.lblFB_Frage6.Size = New System.Drawing.Size(265, 14)
        Me.lblFB_Frage6.TabIndex = 22
        Me.lblFB_Frage6.Text = "4. Ist eine Brandmeldeanlage vorhanden?"
        '
        'lblFB_Frage6_1
        '
        Me.lblFB_Frage6_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage6_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage6_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage6_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage6_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Frage6_1.Location = New System.Drawing.Point(27, 318)
        Me.lblFB_Frage6_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage6_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage6_1.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage6_1.Name = "lblFB_Frage6_1"
        Me.lblFB_Frage6_1.Size = New System.Drawing.Size(219, 14)
        Me.lblFB_Frage6_1.TabIndex = 24
        Me.lblFB_Frage6_1.Text = "Wenn ja, ist diese VdS-anerkannt?"
        '
        'optFB_Frage6_1
        '
        Me.optFB_Frage6_1.Enabled = False
        Me.optFB_Frage6_1.Location = New System.Drawing.Point(467, 313)
        Me.optFB_Frage6_1.Margin = New System.Windows.Forms.Padding(4)
        Me.optFB_Frage6_1.Name = "optFB_Frage6_1"
        Me.optFB_Frage6_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage6_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6_1.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage6_1.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage6_1.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage6_1.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage6_1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage6_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage6_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage6_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage6_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage6_1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage6_1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage6_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage6_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage6_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage6_1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Frage6_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage6_1.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Frage6_1.TabIndex = 25
        '
        'lblFB_Frage5_1
        '
        Me.lblFB_Frage5_1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage5_1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage5_1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage5_1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage5_1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Frage5_1.Location = New System.Drawing.Point(27, 246)
        Me.lblFB_Frage5_1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage5_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage5_1.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage5_1.Name = "lblFB_Frage5_1"
        Me.lblFB_Frage5_1.Size = New System.Drawing.Size(299, 14)
        Me.lblFB_Frage5_1.TabIndex = 20
        Me.lblFB_Frage5_1.Text = "Wenn ja, ist diese ist feuerbeständig getrennt?"
        '
        'optFB_Frage6
        '
        Me.optFB_Frage6.Location = New System.Drawing.Point(467, 280)
        Me.optFB_Frage6.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.optFB_Frage6.Name = "optFB_Frage6"
        Me.optFB_Frage6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage6.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage6.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage6.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage6.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage6.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage6.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage6.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage6.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage6.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage6.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage6.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Frage6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage6.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Frage6.TabIndex = 23
        '
        'lblFB_Frage3
        '
        Me.lblFB_Frage3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Frage3.Location = New System.Drawing.Point(12, 41)
        Me.lblFB_Frage3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage3.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage3.Name = "lblFB_Frage3"
        Me.lblFB_Frage3.Size = New System.Drawing.Size(401, 56)
        Me.lblFB_Frage3.TabIndex = 14
        Me.lblFB_Frage3.Text = "1. Beschreibung des Betriebs-/Fertigungsablaufes " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ab 2,5 Mio. VSe (Kurzbericht)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    (Auf Engpäs" & _
            "se, Schwerpunkte, ungünstige Risikoverhältnisse " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    ist hinzuweisen.)"
        '
        'optFB_Frage5_1
        '
        Me.optFB_Frage5_1.Enabled = False
        Me.optFB_Frage5_1.Location = New System.Drawing.Point(467, 241)
        Me.optFB_Frage5_1.Margin = New System.Windows.Forms.Padding(4)
        Me.optFB_Frage5_1.Name = "optFB_Frage5_1"
        Me.optFB_Frage5_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage5_1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage5_1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage5_1.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage5_1.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage5_1.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage5_1.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage5_1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage5_1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage5_1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage5_1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage5_1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage5_1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage5_1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage5_1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage5_1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage5_1.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage5_1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage5_1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage5_1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage5_1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage5_1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage5_1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage5_1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage5_1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage5_1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage5_1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage5_1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Frage5_1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage5_1.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Frage5_1.TabIndex = 21
        '
        'txtFB_Frage3
        '
        Me.txtFB_Frage3.Location = New System.Drawing.Point(467, 37)
        Me.txtFB_Frage3.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.txtFB_Frage3.Name = "txtFB_Frage3"
        Me.txtFB_Frage3.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFB_Frage3.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFB_Frage3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFB_Frage3.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFB_Frage3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage3.Size = New System.Drawing.Size(466, 118)
        Me.txtFB_Frage3.TabIndex = 15
        '
        'lblFB_Frage5
        '
        Me.lblFB_Frage5.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Frage5.Location = New System.Drawing.Point(12, 213)
        Me.lblFB_Frage5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage5.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage5.Name = "lblFB_Frage5"
        Me.lblFB_Frage5.Size = New System.Drawing.Size(399, 14)
        Me.lblFB_Frage5.TabIndex = 18
        Me.lblFB_Frage5.Text = "3. Existiert eine Heizquelle außerhalb der Versicherungsräume?"
        '
        'lblFB_Frage4
        '
        Me.lblFB_Frage4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblFB_Frage4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFB_Frage4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFB_Frage4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblFB_Frage4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFB_Frage4.Location = New System.Drawing.Point(12, 174)
        Me.lblFB_Frage4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFB_Frage4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFB_Frage4.Margin = New System.Windows.Forms.Padding(4)
        Me.lblFB_Frage4.Name = "lblFB_Frage4"
        Me.lblFB_Frage4.Size = New System.Drawing.Size(114, 14)
        Me.lblFB_Frage4.TabIndex = 16
        Me.lblFB_Frage4.Text = "2. Art der Heizung"
        '
        'optFB_Frage5
        '
        Me.optFB_Frage5.Location = New System.Drawing.Point(467, 208)
        Me.optFB_Frage5.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.optFB_Frage5.Name = "optFB_Frage5"
        Me.optFB_Frage5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.optFB_Frage5.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage5.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage5.Properties.Appearance.Options.UseBackColor = True
        Me.optFB_Frage5.Properties.Appearance.Options.UseFont = True
        Me.optFB_Frage5.Properties.Appearance.Options.UseForeColor = True
        Me.optFB_Frage5.Properties.Appearance.Options.UseTextOptions = True
        Me.optFB_Frage5.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.optFB_Frage5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.optFB_Frage5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.optFB_Frage5.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage5.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage5.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage5.Properties.AppearanceFocused.Options.UseFont = True
        Me.optFB_Frage5.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.optFB_Frage5.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.optFB_Frage5.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage5.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.optFB_Frage5.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.optFB_Frage5.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.optFB_Frage5.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.optFB_Frage5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.optFB_Frage5.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.optFB_Frage5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optFB_Frage5.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Ja"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "Nein")})
        Me.optFB_Frage5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optFB_Frage5.Size = New System.Drawing.Size(100, 25)
        Me.optFB_Frage5.TabIndex = 19
        '
        'txtFB_Frage4
        '
        Me.txtFB_Frage4.Fehlermeldung = Nothing
        Me.txtFB_Frage4.IsError = False
        Me.txtFB_Frage4.IsPflichtfeld = False
        Me.txtFB_Frage4.IsReadOnly = False
        Me.txtFB_Frage4.Location = New System.Drawing.Point(467, 169)
        Me.txtFB_Frage4.Margin = New System.Windows.Forms.Padding(4, 10, 4, 4)
        Me.txtFB_Frage4.Name = "txtFB_Frage4"
        Me.txtFB_Frage4.OnlyListentries = True
        Me.txtFB_Frage4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage4.Properties.Appearance.Options.UseFont = True
        Me.txtFB_Frage4.Properties.Appearance.Options.UseForeColor = True
        Me.txtFB_Frage4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFB_Frage4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFB_Frage4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFB_Frage4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFB_Frage4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage4.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFB_Frage4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFB_Frage4.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFB_Frage4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.txtFB_Frage4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFB_Frage4.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFB_Frage4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFB_Frage4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFB_Frage4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFB_Frage4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFB_Frage4.Properties.AutoHeight = False
        Me.txtFB_Frage4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFB_Frage4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFB_Frage4.Properties.Items.AddRange(New Object() {"Heizöl", "Biodiesel", "Kohle", "Holz", "Erdgas", "Flüssiggas", "Biogas", "Holzpellets", "Hackschnitzel", "kombinierte Solar-/Brennerheizung", "Scheitholz-Kombianlage", "geothermale Warmw" & _
                    "asserheizung (Erdwärme)", "Elektroheizung "})
        Me.txtFB_Frage4.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFB_Frage4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFB_Frage4.ShowErrorMsg = True
        Me.txtFB_Frage4.Size = New System.Drawing.Size(466, 25)
        Me.txtFB_Frage4.TabIndex = 17
        '
        'objErrorProvider
        '
        Me.objErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.objErrorProvider.ContainerControl = Me
        '
        'objToolTipController
        '
        Me.objToolTipController.AllowHtmlText = True
        Me.objToolTipController.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.objToolTipController.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.objToolTipController.Appearance.Options.UseBackColor = True
        Me.objToolTipController.Appearance.Options.UseFont = True
        Me.objToolTipController.Appearance.Options.UseTextOptions = True
        Me.objToolTipController.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.objToolTipController.AppearanceTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.objToolTipController.AppearanceTitle.ForeColor = Tarifrechner.globalLayout.SELECTED_COLOR
        Me.objToolTipController.AppearanceTitle.Image = CType(resources.GetObject("objToolTipController.AppearanceTitle.Image"), System.Drawing.Image)
        Me.objToolTipController.AppearanceTitle.Options.UseFont = True
        Me.objToolTipController.AppearanceTitle.Options.UseForeColor = True
        Me.objToolTipController.AppearanceTitle.Options.UseImage = True
        Me.objToolTipController.AutoPopDelay = 60000
        Me.objToolTipController.CloseOnClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.objToolTipController.Rounded = True
        Me.objToolTipController.ShowBeak = True
        '
        'panelFragebogenFE
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = Tarifrechner.globalLayout.BACKGROUND_COLOR
        Me.Controls.Add(Me.grpFragebogenA_Feuer)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "panelFragebogenFE"
        Me.Size = New System.Drawing.Size(944, 1589)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpFragebogenA_Feuer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFragebogenA_Feuer.ResumeLayout(False)
        Me.grpFragebogenA_Feuer.PerformLayout()
        CType(Me.txtFB_Frage19_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage18_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage19_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage17b_Gesamt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage17b_IV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage17b_III.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage17b_II.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage6_4_1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage6_4_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage17b_I.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage6_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage11_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage11_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage6_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage8_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage16_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage17_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage17_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage12_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage11_3.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage11_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage11_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage6_5_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage6_3.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage6_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage6_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage6_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage5_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optFB_Frage5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFB_Frage4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.objErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

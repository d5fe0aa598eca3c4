Imports DevExpress.Utils.Controls
Imports DevExpress.Utils.Registry
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports System.ComponentModel
Imports DevExpress.Utils.Base
Imports DevExpress.Utils.Design
Imports System.Drawing


Partial Class ucInteressent
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'cmbRechtsform
        '
        Me.cmbRechtsform.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbRechtsform.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbRechtsform.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbRechtsform.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbRechtsform.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbRechtsform.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbRechtsform.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.cmbRechtsform.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbRechtsform.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbRechtsform.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbRechtsform.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbRechtsform.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbRechtsform.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbRechtsform.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbRechtsform.Properties.AutoHeight = False
        Me.cmbRechtsform.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbRechtsform.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRechtsform.Properties.Items.AddRange(New Object() {"GmbH", "AG", "GmbH & Co.", "GbR"})
        Me.cmbRechtsform.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbRechtsform.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbRechtsform.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbRechtsform.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRechtsform.ShowErrorMsg = True
        Me.cmbRechtsform.Size = New System.Drawing.Size(245, 25)
        Me.cmbRechtsform.TabIndex = 17
        Me.cmbRechtsform.Visible = False
        '
        'lblBranche
        '
        Me.lblBranche.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblBranche.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBranche.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBranche.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBranche.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblBranche.Location = New System.Drawing.Point(17, 230)
        Me.lblBranche.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBranche.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBranche.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblBranche.Name = "lblBranche"
        Me.lblBranche.Size = New System.Drawing.Size(195, 16)
        Me.lblBranche.TabIndex = 25
        Me.lblBranche.Text = "Branche"
        Me.lblBranche.Visible = False
        '
        'txtHandelsregistereintrag
        '
        Me.txtHandelsregistereintrag.Fehlermeldung = Nothing
        Me.txtHandelsregistereintrag.HideValueByDisabling = True
        Me.txtHandelsregistereintrag.IsError = False
        Me.txtHandelsregistereintrag.IsPflichtfeld = False
        Me.txtHandelsregistereintrag.IsReadOnly = False
        Me.txtHandelsregistereintrag.KillValueByDisabling = False
        Me.txtHandelsregistereintrag.Location = New System.Drawing.Point(226, 193)
        Me.txtHandelsregistereintrag.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtHandelsregistereintrag.Name = "txtHandelsregistereintrag"
        Me.txtHandelsregistereintrag.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtHandelsregistereintrag.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtHandelsregistereintrag.Properties.Appearance.Options.UseFont = True
        Me.txtHandelsregistereintrag.Properties.Appearance.Options.UseForeColor = True
        Me.txtHandelsregistereintrag.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtHandelsregistereintrag.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtHandelsregistereintrag.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtHandelsregistereintrag.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtHandelsregistereintrag.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtHandelsregistereintrag.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtHandelsregistereintrag.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtHandelsregistereintrag.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtHandelsregistereintrag.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtHandelsregistereintrag.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtHandelsregistereintrag.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtHandelsregistereintrag.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtHandelsregistereintrag.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtHandelsregistereintrag.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtHandelsregistereintrag.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtHandelsregistereintrag.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtHandelsregistereintrag.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtHandelsregistereintrag.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtHandelsregistereintrag.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtHandelsregistereintrag.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtHandelsregistereintrag.Properties.AutoHeight = False
        Me.txtHandelsregistereintrag.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtHandelsregistereintrag.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtHandelsregistereintrag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtHandelsregistereintrag.Properties.MaxLength = 80
        Me.txtHandelsregistereintrag.Size = New System.Drawing.Size(245, 25)
        Me.txtHandelsregistereintrag.TabIndex = 22
        Me.txtHandelsregistereintrag.Visible = False
        '
        'lblHandelsregistereintrag
        '
        Me.lblHandelsregistereintrag.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblHandelsregistereintrag.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblHandelsregistereintrag.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblHandelsregistereintrag.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblHandelsregistereintrag.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblHandelsregistereintrag.Location = New System.Drawing.Point(17, 198)
        Me.lblHandelsregistereintrag.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblHandelsregistereintrag.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblHandelsregistereintrag.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblHandelsregistereintrag.Name = "lblHandelsregistereintrag"
        Me.lblHandelsregistereintrag.Size = New System.Drawing.Size(195, 16)
        Me.lblHandelsregistereintrag.TabIndex = 21
        Me.lblHandelsregistereintrag.Text = "Handelsregistereintrag"
        Me.lblHandelsregistereintrag.Visible = False
        '
        'txtFirma2
        '
        Me.txtFirma2.Fehlermeldung = Nothing
        Me.txtFirma2.HideValueByDisabling = True
        Me.txtFirma2.IsError = False
        Me.txtFirma2.IsPflichtfeld = False
        Me.txtFirma2.IsReadOnly = False
        Me.txtFirma2.KillValueByDisabling = False
        Me.txtFirma2.Location = New System.Drawing.Point(226, 97)
        Me.txtFirma2.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtFirma2.Name = "txtFirma2"
        Me.txtFirma2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFirma2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtFirma2.Properties.Appearance.Options.UseFont = True
        Me.txtFirma2.Properties.Appearance.Options.UseForeColor = True
        Me.txtFirma2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtFirma2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFirma2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtFirma2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFirma2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFirma2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFirma2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtFirma2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFirma2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFirma2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtFirma2.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFirma2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFirma2.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtFirma2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtFirma2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtFirma2.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFirma2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFirma2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFirma2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtFirma2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtFirma2.Properties.AutoHeight = False
        Me.txtFirma2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtFirma2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtFirma2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFirma2.Properties.MaxLength = 80
        Me.txtFirma2.Size = New System.Drawing.Size(245, 25)
        Me.txtFirma2.TabIndex = 9
        Me.txtFirma2.Visible = False
        '
        'lblRechtsform
        '
        Me.lblRechtsform.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblRechtsform.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblRechtsform.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblRechtsform.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblRechtsform.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblRechtsform.Location = New System.Drawing.Point(17, 166)
        Me.lblRechtsform.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblRechtsform.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRechtsform.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblRechtsform.Name = "lblRechtsform"
        Me.lblRechtsform.Size = New System.Drawing.Size(195, 16)
        Me.lblRechtsform.TabIndex = 16
        Me.lblRechtsform.Text = "Rechtsform"
        Me.lblRechtsform.Visible = False
        '
        'lblFirma2
        '
        Me.lblFirma2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFirma2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFirma2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFirma2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFirma2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFirma2.Location = New System.Drawing.Point(17, 101)
        Me.lblFirma2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFirma2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFirma2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFirma2.Name = "lblFirma2"
        Me.lblFirma2.Size = New System.Drawing.Size(195, 16)
        Me.lblFirma2.TabIndex = 8
        Me.lblFirma2.Text = "Name Zeile 2"
        Me.lblFirma2.Visible = False
        '
        'lblGeburtsland
        '
        Me.lblGeburtsland.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblGeburtsland.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGeburtsland.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGeburtsland.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGeburtsland.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGeburtsland.Location = New System.Drawing.Point(17, 389)
        Me.lblGeburtsland.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGeburtsland.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGeburtsland.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblGeburtsland.Name = "lblGeburtsland"
        Me.lblGeburtsland.Size = New System.Drawing.Size(195, 16)
        Me.lblGeburtsland.TabIndex = 36
        Me.lblGeburtsland.Text = "Geburtsland"
        '
        'lblFirma1
        '
        Me.lblFirma1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFirma1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFirma1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFirma1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFirma1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFirma1.Location = New System.Drawing.Point(17, 69)
        Me.lblFirma1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFirma1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFirma1.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFirma1.Name = "lblFirma1"
        Me.lblFirma1.Size = New System.Drawing.Size(195, 16)
        Me.lblFirma1.TabIndex = 4
        Me.lblFirma1.Text = "Name Zeile 1"
        Me.lblFirma1.Visible = False
        '
        'txtGeburtsort
        '
        Me.txtGeburtsort.EditValue = ""
        Me.txtGeburtsort.Fehlermeldung = Nothing
        Me.txtGeburtsort.HideValueByDisabling = True
        Me.txtGeburtsort.IsError = False
        Me.txtGeburtsort.IsPflichtfeld = False
        Me.txtGeburtsort.IsReadOnly = False
        Me.txtGeburtsort.KillValueByDisabling = False
        Me.txtGeburtsort.Location = New System.Drawing.Point(226, 353)
        Me.txtGeburtsort.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtGeburtsort.Name = "txtGeburtsort"
        Me.txtGeburtsort.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGeburtsort.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtGeburtsort.Properties.Appearance.Options.UseFont = True
        Me.txtGeburtsort.Properties.Appearance.Options.UseForeColor = True
        Me.txtGeburtsort.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtGeburtsort.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGeburtsort.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtGeburtsort.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtGeburtsort.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtGeburtsort.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtGeburtsort.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtGeburtsort.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtGeburtsort.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGeburtsort.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtGeburtsort.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtGeburtsort.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtGeburtsort.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtGeburtsort.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGeburtsort.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtGeburtsort.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtGeburtsort.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtGeburtsort.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtGeburtsort.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtGeburtsort.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtGeburtsort.Properties.AutoHeight = False
        Me.txtGeburtsort.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtGeburtsort.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtGeburtsort.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtGeburtsort.Properties.MaxLength = 80
        Me.txtGeburtsort.Size = New System.Drawing.Size(245, 25)
        Me.txtGeburtsort.TabIndex = 35
        '
        'lblGeburtsort
        '
        Me.lblGeburtsort.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblGeburtsort.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGeburtsort.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGeburtsort.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGeburtsort.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGeburtsort.Location = New System.Drawing.Point(17, 357)
        Me.lblGeburtsort.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGeburtsort.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGeburtsort.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblGeburtsort.Name = "lblGeburtsort"
        Me.lblGeburtsort.Size = New System.Drawing.Size(195, 16)
        Me.lblGeburtsort.TabIndex = 34
        Me.lblGeburtsort.Text = "Geburtsort"
        '
        'txtGeburtsname
        '
        Me.txtGeburtsname.EditValue = ""
        Me.txtGeburtsname.Fehlermeldung = Nothing
        Me.txtGeburtsname.HideValueByDisabling = True
        Me.txtGeburtsname.IsError = False
        Me.txtGeburtsname.IsPflichtfeld = False
        Me.txtGeburtsname.IsReadOnly = False
        Me.txtGeburtsname.KillValueByDisabling = False
        Me.txtGeburtsname.Location = New System.Drawing.Point(226, 321)
        Me.txtGeburtsname.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtGeburtsname.Name = "txtGeburtsname"
        Me.txtGeburtsname.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGeburtsname.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtGeburtsname.Properties.Appearance.Options.UseFont = True
        Me.txtGeburtsname.Properties.Appearance.Options.UseForeColor = True
        Me.txtGeburtsname.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtGeburtsname.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGeburtsname.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtGeburtsname.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtGeburtsname.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtGeburtsname.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtGeburtsname.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtGeburtsname.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtGeburtsname.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGeburtsname.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtGeburtsname.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtGeburtsname.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtGeburtsname.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtGeburtsname.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtGeburtsname.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtGeburtsname.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtGeburtsname.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtGeburtsname.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtGeburtsname.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtGeburtsname.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtGeburtsname.Properties.AutoHeight = False
        Me.txtGeburtsname.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtGeburtsname.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtGeburtsname.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtGeburtsname.Properties.MaxLength = 80
        Me.txtGeburtsname.Size = New System.Drawing.Size(245, 25)
        Me.txtGeburtsname.TabIndex = 33
        '
        'lblGeburtsname
        '
        Me.lblGeburtsname.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblGeburtsname.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblGeburtsname.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblGeburtsname.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblGeburtsname.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblGeburtsname.Location = New System.Drawing.Point(17, 325)
        Me.lblGeburtsname.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblGeburtsname.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblGeburtsname.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblGeburtsname.Name = "lblGeburtsname"
        Me.lblGeburtsname.Size = New System.Drawing.Size(195, 16)
        Me.lblGeburtsname.TabIndex = 32
        Me.lblGeburtsname.Text = "Geburtsname"
        '
        'txtSteuerID
        '
        Me.txtSteuerID.EditValue = ""
        Me.txtSteuerID.Fehlermeldung = Nothing
        Me.txtSteuerID.HideValueByDisabling = True
        Me.txtSteuerID.IsError = False
        Me.txtSteuerID.IsPflichtfeld = False
        Me.txtSteuerID.IsReadOnly = False
        Me.txtSteuerID.KillValueByDisabling = False
        Me.txtSteuerID.Location = New System.Drawing.Point(226, 289)
        Me.txtSteuerID.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.txtSteuerID.Name = "txtSteuerID"
        Me.txtSteuerID.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtSteuerID.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.txtSteuerID.Properties.Appearance.Options.UseFont = True
        Me.txtSteuerID.Properties.Appearance.Options.UseForeColor = True
        Me.txtSteuerID.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.txtSteuerID.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtSteuerID.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.txtSteuerID.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtSteuerID.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtSteuerID.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtSteuerID.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtSteuerID.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSteuerID.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtSteuerID.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtSteuerID.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSteuerID.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtSteuerID.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.txtSteuerID.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.txtSteuerID.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtSteuerID.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSteuerID.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtSteuerID.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtSteuerID.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSteuerID.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtSteuerID.Properties.AutoHeight = False
        Me.txtSteuerID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.txtSteuerID.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.txtSteuerID.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSteuerID.Properties.MaxLength = 14
        Me.txtSteuerID.Size = New System.Drawing.Size(245, 25)
        Me.txtSteuerID.TabIndex = 30
        '
        'lblSteuerID
        '
        Me.lblSteuerID.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblSteuerID.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSteuerID.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblSteuerID.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblSteuerID.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSteuerID.Location = New System.Drawing.Point(17, 293)
        Me.lblSteuerID.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblSteuerID.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSteuerID.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblSteuerID.Name = "lblSteuerID"
        Me.lblSteuerID.Size = New System.Drawing.Size(195, 16)
        Me.lblSteuerID.TabIndex = 29
        Me.lblSteuerID.Text = "Steuer ID"
        '
        'cmbFamilienstand
        '
        Me.cmbFamilienstand.EditValue = "Bitte wählen Sie..."
        Me.cmbFamilienstand.Fehlermeldung = Nothing
        Me.cmbFamilienstand.IsError = False
        Me.cmbFamilienstand.IsPflichtfeld = False
        Me.cmbFamilienstand.IsReadOnly = False
        Me.cmbFamilienstand.Location = New System.Drawing.Point(226, 257)
        Me.cmbFamilienstand.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.cmbFamilienstand.Name = "cmbFamilienstand"
        Me.cmbFamilienstand.OnlyListentries = True
        Me.cmbFamilienstand.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbFamilienstand.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbFamilienstand.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbFamilienstand.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFamilienstand.Properties.Appearance.Options.UseFont = True
        Me.cmbFamilienstand.Properties.Appearance.Options.UseForeColor = True
        Me.cmbFamilienstand.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbFamilienstand.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbFamilienstand.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbFamilienstand.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbFamilienstand.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbFamilienstand.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbFamilienstand.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbFamilienstand.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbFamilienstand.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbFamilienstand.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbFamilienstand.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbFamilienstand.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbFamilienstand.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbFamilienstand.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cmbFamilienstand.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbFamilienstand.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cmbFamilienstand.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbFamilienstand.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbFamilienstand.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.cmbFamilienstand.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbFamilienstand.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.cmbFamilienstand.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cmbFamilienstand.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cmbFamilienstand.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cmbFamilienstand.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.cmbFamilienstand.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbFamilienstand.Properties.AutoHeight = False
        Me.cmbFamilienstand.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.cmbFamilienstand.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFamilienstand.Properties.Items.AddRange(New Object() {"ledig", "geschieden", "getrennt lebend", "unverheiratet", "verheiratet", "verwitwet", "zusammenlebend"})
        Me.cmbFamilienstand.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.cmbFamilienstand.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbFamilienstand.Properties.NullText = "Bitte wählen Sie..."
        Me.cmbFamilienstand.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFamilienstand.ShowErrorMsg = True
        Me.cmbFamilienstand.Size = New System.Drawing.Size(245, 25)
        Me.cmbFamilienstand.TabIndex = 28
        '
        'lblFamilienstand
        '
        Me.lblFamilienstand.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.lblFamilienstand.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFamilienstand.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFamilienstand.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblFamilienstand.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFamilienstand.Location = New System.Drawing.Point(17, 261)
        Me.lblFamilienstand.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblFamilienstand.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFamilienstand.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.lblFamilienstand.Name = "lblFamilienstand"
        Me.lblFamilienstand.Size = New System.Drawing.Size(195, 16)
        Me.lblFamilienstand.TabIndex = 27
        Me.lblFamilienstand.Text = "Familienstand"
        '
        'cmbStaatsangehoerigkeit
        '
        Me.cmbStaatsangehoerigkeit.EditValue = "Deutschland"
        Me.cmbStaatsangehoerigkeit.Fehlermeldung = Nothing
        Me.cmbStaatsangehoerigkeit.IsError = False
        Me.cmbStaatsangehoerigkeit.IsPflichtfeld = False
        Me.cmbStaatsangehoerigkeit.IsReadOnly = False
        Me.cmbStaatsangehoerigkeit.Location = New System.Drawing.Point(226, 225)
        Me.cmbStaatsangehoerigkeit.Margin = New System.Windows.Forms.Padding(10, 4, 10, 3)
        Me.cmbStaatsangehoerigkeit.Name = "cmbStaatsangehoerigkeit"
        Me.cmbStaatsangehoerigkeit.OnlyListentries = True
        Me.cmbStaatsangehoerigkeit.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbStaatsangehoerigkeit.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbStaatsangehoerigkeit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.cmbStaatsangehoerigkeit.Properties.Appearance.Options.UseBackColor = True
        Me.cmbStaatsangehoerigkeit.Properties.Appearance.Options.UseFont = True
        Me.cmbStaatsangehoerigkeit.Properties.Appearance.Options.UseForeColor = True
        Me.cmbStaatsangehoerigkeit.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbStaatsangehoerigkeit.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.cmbStaatsangehoerigkeit.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
    End Sub

End Class

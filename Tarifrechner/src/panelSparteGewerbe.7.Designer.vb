Partial Class panelSparteGewerbe
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(panelSparteGewerbe))
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.Options.UseForeColor = True
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.Options.UseTextOptions = True
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.ForeColor = System.Drawing.Color.Black
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Options.UseFont = True
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Options.UseForeColor = True
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Options.UseTextOptions = True
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Options.UseFont = True
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Options.UseForeColor = True
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Options.UseTextOptions = True
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlausel2.Properties.AutoWidth = True
        Me.chkVSeKlausel2.Properties.Caption = "Klausel ""Wertzuschlag mit Bestandserhöhungen"""
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).LookAndFeel.SkinName = "RentadorSkin"
        CType(Me.chkVSeKlausel2.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkVSeKlausel2.Size = New System.Drawing.Size(333, 19)
        Me.chkVSeKlausel2.TabIndex = 2
        Me.chkVSeKlausel2.Tag = "Save"
        '
        'infoVSeKlausel3
        '
        Me.infoVSeKlausel3.Image = CType(resources.GetObject("infoVSeKlausel3.Image"), System.Drawing.Image)
        Me.infoVSeKlausel3.Location = New System.Drawing.Point(172, 130)
        Me.infoVSeKlausel3.Margin = New System.Windows.Forms.Padding(0)
        Me.infoVSeKlausel3.Name = "infoVSeKlausel3"
        Me.infoVSeKlausel3.Size = New System.Drawing.Size(14, 14)
        Me.infoVSeKlausel3.TabIndex = 460
        Me.infoVSeKlausel3.TabStop = False
        '
        'chkVSeKlausel1
        '
        Me.chkVSeKlausel1.Enabled = False
        Me.chkVSeKlausel1.Fehlermeldung = Nothing
        Me.chkVSeKlausel1.IsError = False
        Me.chkVSeKlausel1.IsPflichtfeld = False
        Me.chkVSeKlausel1.KillCheckByDisabling = False
        Me.chkVSeKlausel1.Location = New System.Drawing.Point(9, 64)
        Me.chkVSeKlausel1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkVSeKlausel1.Name = "chkVSeKlausel1"
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.BackColor = System.Drawing.Color.Transparent
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.ForeColor = System.Drawing.Color.Black
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Options.UseBackColor = True
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Options.UseFont = True
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Options.UseForeColor = True
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Options.UseTextOptions = True
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.Options.UseFont = True
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.Options.UseForeColor = True
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.Options.UseTextOptions = True
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.ForeColor = System.Drawing.Color.Black
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Options.UseFont = True
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Options.UseForeColor = True
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Options.UseTextOptions = True
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Options.UseFont = True
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Options.UseForeColor = True
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Options.UseTextOptions = True
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeKlausel1.Properties.AutoWidth = True
        Me.chkVSeKlausel1.Properties.Caption = "Klausel ""Stichtagsversicherung"""
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).LookAndFeel.SkinName = "RentadorSkin"
        CType(Me.chkVSeKlausel1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkVSeKlausel1.Size = New System.Drawing.Size(223, 19)
        Me.chkVSeKlausel1.TabIndex = 1
        Me.chkVSeKlausel1.Tag = "Save"
        '
        'infoVSeKlausel2
        '
        Me.infoVSeKlausel2.Image = CType(resources.GetObject("infoVSeKlausel2.Image"), System.Drawing.Image)
        Me.infoVSeKlausel2.Location = New System.Drawing.Point(347, 98)
        Me.infoVSeKlausel2.Margin = New System.Windows.Forms.Padding(0)
        Me.infoVSeKlausel2.Name = "infoVSeKlausel2"
        Me.infoVSeKlausel2.Size = New System.Drawing.Size(14, 14)
        Me.infoVSeKlausel2.TabIndex = 459
        Me.infoVSeKlausel2.TabStop = False
        '
        'chkVSeSummarisch
        '
        Me.chkVSeSummarisch.Fehlermeldung = Nothing
        Me.chkVSeSummarisch.IsError = False
        Me.chkVSeSummarisch.IsPflichtfeld = False
        Me.chkVSeSummarisch.KillCheckByDisabling = False
        Me.chkVSeSummarisch.Location = New System.Drawing.Point(9, 32)
        Me.chkVSeSummarisch.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkVSeSummarisch.Name = "chkVSeSummarisch"
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.BackColor = System.Drawing.Color.Transparent
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.ForeColor = System.Drawing.Color.Black
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Options.UseBackColor = True
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Options.UseFont = True
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Options.UseForeColor = True
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Options.UseTextOptions = True
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.Options.UseFont = True
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.Options.UseForeColor = True
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.Options.UseTextOptions = True
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.ForeColor = System.Drawing.Color.Black
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Options.UseFont = True
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Options.UseForeColor = True
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Options.UseTextOptions = True
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Options.UseFont = True
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Options.UseForeColor = True
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Options.UseTextOptions = True
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkVSeSummarisch.Properties.AutoWidth = True
        Me.chkVSeSummarisch.Properties.Caption = "Summarische Versicherung"
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).LookAndFeel.SkinName = "RentadorSkin"
        CType(Me.chkVSeSummarisch.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkVSeSummarisch.Size = New System.Drawing.Size(192, 19)
        Me.chkVSeSummarisch.TabIndex = 0
        Me.chkVSeSummarisch.Tag = "Save"
        '
        'infoVSeKlausel1
        '
        Me.infoVSeKlausel1.Image = CType(resources.GetObject("infoVSeKlausel1.Image"), System.Drawing.Image)
        Me.infoVSeKlausel1.Location = New System.Drawing.Point(237, 66)
        Me.infoVSeKlausel1.Margin = New System.Windows.Forms.Padding(0)
        Me.infoVSeKlausel1.Name = "infoVSeKlausel1"
        Me.infoVSeKlausel1.Size = New System.Drawing.Size(14, 14)
        Me.infoVSeKlausel1.TabIndex = 458
        Me.infoVSeKlausel1.TabStop = False
        '
        'infoVSeSummarisch
        '
        Me.infoVSeSummarisch.Image = CType(resources.GetObject("infoVSeSummarisch.Image"), System.Drawing.Image)
        Me.infoVSeSummarisch.Location = New System.Drawing.Point(206, 34)
        Me.infoVSeSummarisch.Margin = New System.Windows.Forms.Padding(0)
        Me.infoVSeSummarisch.Name = "infoVSeSummarisch"
        Me.infoVSeSummarisch.Size = New System.Drawing.Size(14, 14)
        Me.infoVSeSummarisch.TabIndex = 457
        Me.infoVSeSummarisch.TabStop = False
        '
        'grpCalc_10_Betriebsunterbrechung
        '
        Me.grpCalc_10_Betriebsunterbrechung.AktivesPanel = False
        Me.grpCalc_10_Betriebsunterbrechung.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grpCalc_10_Betriebsunterbrechung.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grpCalc_10_Betriebsunterbrechung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_10_Betriebsunterbrechung.Appearance.Options.UseBackColor = True
        Me.grpCalc_10_Betriebsunterbrechung.Appearance.Options.UseBorderColor = True
        Me.grpCalc_10_Betriebsunterbrechung.Appearance.Options.UseFont = True
        Me.grpCalc_10_Betriebsunterbrechung.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grpCalc_10_Betriebsunterbrechung.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grpCalc_10_Betriebsunterbrechung.AppearanceCaption.Options.UseFont = True
        Me.grpCalc_10_Betriebsunterbrechung.AppearanceCaption.Options.UseForeColor = True
        Me.grpCalc_10_Betriebsunterbrechung.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.PictureBox23)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.optBetriebsunterbrechung)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.PictureBox10)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.lblBetriebsunterbrechung)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.GenLabelEUR21)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.GenLabelEUR20)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.GenLabel2)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_ELEM_man)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.GenLabel1)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.chkGG_BU_ED)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_F_man)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_ST_man)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.LabelControl43)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.perZuschlagBU_F)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.LabelControl12)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_LW_man)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.perZuschlagBU_ED)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_ED_man)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.LabelControl17)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.unitCalc_BU_ELEM)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.perZuschlagBU_LW)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.lblCalc_BU_Summe)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.LabelControl18)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.curCalc_BU_Summe)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.perZuschlagBU_ST)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.curCalc_BU_ELEM)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.LabelControl19)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_ELEM)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.perZuschlagBU_ELEM)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.perAnteilBUanGG)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.LabelControl20)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.curCalc_BU_F)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.curCalc_BU_ST)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.LabelControl3)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.lblBU_BS)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.curCalc_BU_LW)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.lblBU_VSU)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.curCalc_BU_ED)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.lblBUHaftzeit)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.unitCalc_BU_ST)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_ST)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.unitCalc_BU_LW)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_LW)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.unitCalc_BU_ED)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_ED)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.unitCalc_BU_F)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.bsCalc_BU_F)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.chkGG_BU_F)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.cmbBUHaftzeit)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.chkGG_BU_ST)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.chkGG_BU_LW)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.chkGG_BU_Elementar)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.curBU_VSU)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.curBUVSU)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.lblBUVSU)
        Me.grpCalc_10_Betriebsunterbrechung.Controls.Add(Me.perNachlassHaftzeit)
        Me.grpCalc_10_Betriebsunterbrechung.Enabled = False
        Me.grpCalc_10_Betriebsunterbrechung.Label = "Betriebsunterbrechung (gemäß Ziffer 3.1.2)"
        Me.grpCalc_10_Betriebsunterbrechung.Location = New System.Drawing.Point(0, 2363)
        Me.grpCalc_10_Betriebsunterbrechung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grpCalc_10_Betriebsunterbrechung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpCalc_10_Betriebsunterbrechung.Margin = New System.Windows.Forms.Padding(5)
        Me.grpCalc_10_Betriebsunterbrechung.Name = "grpCalc_10_Betriebsunterbrechung"
        Me.grpCalc_10_Betriebsunterbrechung.Padding = New System.Windows.Forms.Padding(5)
        Me.grpCalc_10_Betriebsunterbrechung.Size = New System.Drawing.Size(944, 302)
        Me.grpCalc_10_Betriebsunterbrechung.TabIndex = 11
        Me.grpCalc_10_Betriebsunterbrechung.UseDisabledStatePainter = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(65, 186)
        Me.PictureBox23.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox23.TabIndex = 467
        Me.PictureBox23.TabStop = False
        '
        'optBetriebsunterbrechung
        '
        Me.optBetriebsunterbrechung.EditValue = CType(-1S, Short)
        Me.optBetriebsunterbrechung.Location = New System.Drawing.Point(233, 29)
        Me.optBetriebsunterbrechung.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.optBetriebsunterbrechung.Name = "optBetriebsunterbrechung"
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).Appearance.BackColor = System.Drawing.Color.Transparent
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).Appearance.ForeColor = System.Drawing.Color.Black
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).Appearance.Options.UseBackColor = True
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).Appearance.Options.UseFont = True
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).Appearance.Options.UseForeColor = True
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).Appearance.Options.UseTextOptions = True
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceDisabled.Options.UseFont = True
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceDisabled.Options.UseForeColor = True
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceDisabled.Options.UseTextOptions = True
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceFocused.ForeColor = System.Drawing.Color.Black
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceFocused.Options.UseFont = True
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceFocused.Options.UseForeColor = True
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceFocused.Options.UseTextOptions = True
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceReadOnly.Options.UseFont = True
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceReadOnly.Options.UseForeColor = True
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceReadOnly.Options.UseTextOptions = True
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optBetriebsunterbrechung.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(-1S, Short), "keine BU"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0S, Short), "Klein-BU"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1S, Short), "Mittlere-BU")})
        CType(Me.optBetriebsunterbrechung.Properties, DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup).LookAndFeel.UseDefaultLookAndFeel = False
        Me.optBetriebsunterbrechung.Size = New System.Drawing.Size(159, 78)
        Me.optBetriebsunterbrechung.TabIndex = 1
        Me.optBetriebsunterbrechung.Tag = "Save"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(209, 37)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(14, 14)
        Me.PictureBox10.TabIndex = 466
        Me.PictureBox10.TabStop = False
        '
        'lblBetriebsunterbrechung
        '
        Me.lblBetriebsunterbrechung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblBetriebsunterbrechung.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBetriebsunterbrechung.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBetriebsunterbrechung.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBetriebsunterbrechung.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblBetriebsunterbrechung.Location = New System.Drawing.Point(12, 37)
        Me.lblBetriebsunterbrechung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblBetriebsunterbrechung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblBetriebsunterbrechung.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.lblBetriebsunterbrechung.Name = "lblBetriebsunterbrechung"
        Me.lblBetriebsunterbrechung.Size = New System.Drawing.Size(192, 14)
        Me.lblBetriebsunterbrechung.TabIndex = 0
        Me.lblBetriebsunterbrechung.Text = "Art der Betriebsunterbrechung"
        '
        'GenLabelEUR21
        '
        Me.GenLabelEUR21.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR21.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR21.Location = New System.Drawing.Point(329, 120)
        Me.GenLabelEUR21.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR21.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR21.Name = "GenLabelEUR21"
        Me.GenLabelEUR21.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR21.TabIndex = 4
        Me.GenLabelEUR21.Text = "€"
        '
        'GenLabelEUR20
        '
        Me.GenLabelEUR20.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR20.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabelEUR20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.GenLabelEUR20.Location = New System.Drawing.Point(329, 153)
        Me.GenLabelEUR20.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR20.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR20.Name = "GenLabelEUR20"
        Me.GenLabelEUR20.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR20.TabIndex = 7
        Me.GenLabelEUR20.Text = "€"
        '
        'GenLabel2
        '
        Me.GenLabel2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel2.Location = New System.Drawing.Point(11, 300)
        Me.GenLabel2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel2.Name = "GenLabel2"
        Me.GenLabel2.Size = New System.Drawing.Size(90, 14)
        Me.GenLabel2.TabIndex = 16
        Me.GenLabel2.Text = "Zuschlagssatz"
        Me.GenLabel2.Visible = False
        '
        'bsCalc_BU_ELEM_man
        '
        Me.bsCalc_BU_ELEM_man.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_ELEM_man.EditValue = ""
        Me.bsCalc_BU_ELEM_man.Enabled = False
        Me.bsCalc_BU_ELEM_man.Fehlermeldung = Nothing
        Me.bsCalc_BU_ELEM_man.HideValueByDisabling = False
        Me.bsCalc_BU_ELEM_man.IsError = False
        Me.bsCalc_BU_ELEM_man.IsPflichtfeld = False
        Me.bsCalc_BU_ELEM_man.IsReadOnly = False
        Me.bsCalc_BU_ELEM_man.KillValueByDisabling = True
        Me.bsCalc_BU_ELEM_man.Location = New System.Drawing.Point(820, 352)
        Me.bsCalc_BU_ELEM_man.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.bsCalc_BU_ELEM_man.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.bsCalc_BU_ELEM_man.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_ELEM_man.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.bsCalc_BU_ELEM_man.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.bsCalc_BU_ELEM_man.Name = "bsCalc_BU_ELEM_man"
        Me.bsCalc_BU_ELEM_man.NullByDisabled = True
        Me.bsCalc_BU_ELEM_man.NumericFormat = "n2"
        Me.bsCalc_BU_ELEM_man.Precision = 2
        Me.bsCalc_BU_ELEM_man.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.ForeColor = System.Drawing.Color.Black
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseFont = True
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseForeColor = True
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.Options.UseTextOptions = True
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseBackColor = True
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseFont = True
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseForeColor = True
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.Options.UseTextOptions = True
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.ForeColor = System.Drawing.Color.Black
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseFont = True
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceFocused.Options.UseForeColor = True
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(237, Byte), Integer))
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseBackColor = True
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseFont = True
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseForeColor = True
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.Options.UseTextOptions = True
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).AutoHeight = False
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).DisplayFormat.FormatString = "c2"
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).EditFormat.FormatString = "c2"
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        CType(Me.bsCalc_BU_ELEM_man.Properties, DevExpress.XtraEditors.Repository.RepositoryItem).LookAndFeel.UseDefaultLookAndFeel = False
        Me.bsCalc_BU_ELEM_man.Round1000 = False
        Me.bsCalc_BU_ELEM_man.ShowErrorMsg = True
        Me.bsCalc_BU_ELEM_man.ShowZeroValue = False
        Me.bsCalc_BU_ELEM_man.Size = New System.Drawing.Size(60, 25)
        Me.bsCalc_BU_ELEM_man.TabIndex = 57
        Me.bsCalc_BU_ELEM_man.Visible = False
        '
        'GenLabel1
        '
        Me.GenLabel1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GenLabel1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabel1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabel1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GenLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabel1.Location = New System.Drawing.Point(11, 235)
        Me.GenLabel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabel1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.GenLabel1.Name = "GenLabel1"
        Me.GenLabel1.Size = New System.Drawing.Size(92, 14)
        Me.GenLabel1.TabIndex = 10
        Me.GenLabel1.Text = "Gefahren"
        '
        'chkGG_BU_ED
        '
        Me.chkGG_BU_ED.Enabled = False
        Me.chkGG_BU_ED.Fehlermeldung = Nothing
        Me.chkGG_BU_ED.IsError = False
        Me.chkGG_BU_ED.IsPflichtfeld = False
        Me.chkGG_BU_ED.KillCheckByDisabling = False
        Me.chkGG_BU_ED.Location = New System.Drawing.Point(460, 233)
        Me.chkGG_BU_ED.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkGG_BU_ED.Name = "chkGG_BU_ED"
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.BackColor = System.Drawing.Color.Transparent
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.ForeColor = System.Drawing.Color.Black
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Options.UseBackColor = True
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Options.UseFont = True
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Options.UseForeColor = True
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.Options.UseTextOptions = True
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.Options.UseFont = True
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.Options.UseForeColor = True
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.Options.UseTextOptions = True
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.ForeColor = System.Drawing.Color.Black
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Options.UseFont = True
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Options.UseForeColor = True
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.Options.UseTextOptions = True
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Options.UseFont = True
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Options.UseForeColor = True
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.Options.UseTextOptions = True
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkGG_BU_ED.Properties.Caption = "ED"
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).LookAndFeel.SkinName = "RentadorSkin"
        CType(Me.chkGG_BU_ED.Properties, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGG_BU_ED.Size = New System.Drawing.Size(63, 19)
        Me.chkGG_BU_ED.TabIndex = 12
        Me.chkGG_BU_ED.Tag = "Save"
        Me.chkGG_BU_ED.ToolTip = "Einbruchdiebstahl einschl. Vandalismus"
        '
        'bsCalc_BU_F_man
        '
        Me.bsCalc_BU_F_man.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.bsCalc_BU_F_man.EditValue = ""
        Me.bsCalc_BU_F_man.Enabled = False
        Me.bsCalc_BU_F_man.Fehlermeldung = Nothing
        Me.bsCalc_BU_F_man.HideValueByDisabling = False
        Me.bsCalc_BU_F_man.IsError = False
        Me.bsCalc_BU_F_man.IsPflichtfeld = False
        Me.bsCalc_BU_F_man.IsReadOnly = False
        Me.bsCalc_BU_F_man.KillValueByDisabling = True
    End Sub
End Class

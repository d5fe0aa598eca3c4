Partial Class panelGebäudeVersicherung
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.chkCalcGefahren_Zuschlag6.IsError = False
        Me.chkCalcGefahren_Zuschlag6.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag6.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag6.Location = New System.Drawing.Point(673, 144)
        Me.chkCalcGefahren_Zuschlag6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag6.Name = "chkCalcGefahren_Zuschlag6"
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag6.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag6.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag6.Properties.Caption = ""
        Me.chkCalcGefahren_Zuschlag6.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag6.Size = New System.Drawing.Size(321, 19)
        Me.chkCalcGefahren_Zuschlag6.TabIndex = 23
        Me.chkCalcGefahren_Zuschlag6.Tag = "Save"
        Me.chkCalcGefahren_Zuschlag6.Visible = False
        '
        'chkCalcGefahren_Zuschlag4
        '
        Me.chkCalcGefahren_Zuschlag4.Enabled = False
        Me.chkCalcGefahren_Zuschlag4.Fehlermeldung = Nothing
        Me.chkCalcGefahren_Zuschlag4.IsError = False
        Me.chkCalcGefahren_Zuschlag4.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag4.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag4.Location = New System.Drawing.Point(9, 209)
        Me.chkCalcGefahren_Zuschlag4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag4.Name = "chkCalcGefahren_Zuschlag4"
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag4.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag4.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag4.Properties.Caption = "Diskothek, Tanzlokal, usw."
        Me.chkCalcGefahren_Zuschlag4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag4.Size = New System.Drawing.Size(257, 19)
        Me.chkCalcGefahren_Zuschlag4.TabIndex = 16
        Me.chkCalcGefahren_Zuschlag4.Tag = "Save"
        Me.chkCalcGefahren_Zuschlag4.Visible = False
        '
        'chkCalcGefahren_Zuschlag2
        '
        Me.chkCalcGefahren_Zuschlag2.Enabled = False
        Me.chkCalcGefahren_Zuschlag2.Fehlermeldung = Nothing
        Me.chkCalcGefahren_Zuschlag2.IsError = False
        Me.chkCalcGefahren_Zuschlag2.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag2.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag2.Location = New System.Drawing.Point(673, 117)
        Me.chkCalcGefahren_Zuschlag2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag2.Name = "chkCalcGefahren_Zuschlag2"
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag2.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag2.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag2.Properties.Caption = "Angrenzende Weichdachgebäude"
        Me.chkCalcGefahren_Zuschlag2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag2.Size = New System.Drawing.Size(291, 19)
        Me.chkCalcGefahren_Zuschlag2.TabIndex = 9
        Me.chkCalcGefahren_Zuschlag2.Tag = "Save"
        Me.chkCalcGefahren_Zuschlag2.Visible = False
        '
        'chkCalcGefahren_Zuschlag1
        '
        Me.chkCalcGefahren_Zuschlag1.Enabled = False
        Me.chkCalcGefahren_Zuschlag1.Fehlermeldung = Nothing
        Me.chkCalcGefahren_Zuschlag1.IsError = False
        Me.chkCalcGefahren_Zuschlag1.IsPflichtfeld = False
        Me.chkCalcGefahren_Zuschlag1.KillCheckByDisabling = False
        Me.chkCalcGefahren_Zuschlag1.Location = New System.Drawing.Point(673, 53)
        Me.chkCalcGefahren_Zuschlag1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.chkCalcGefahren_Zuschlag1.Name = "chkCalcGefahren_Zuschlag1"
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Options.UseBackColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag1.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.chkCalcGefahren_Zuschlag1.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.chkCalcGefahren_Zuschlag1.Properties.Caption = ""
        Me.chkCalcGefahren_Zuschlag1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCalcGefahren_Zuschlag1.Size = New System.Drawing.Size(23, 19)
        Me.chkCalcGefahren_Zuschlag1.TabIndex = 0
        Me.chkCalcGefahren_Zuschlag1.Tag = "Save"
        Me.chkCalcGefahren_Zuschlag1.Visible = False
        '
        'grp08Beitragsermittlung
        '
        Me.grp08Beitragsermittlung.AktivesPanel = False
        Me.grp08Beitragsermittlung.Appearance.BackColor = globalLayout.BACKGROUND_COLOR
        Me.grp08Beitragsermittlung.Appearance.BorderColor = globalLayout.BORDER_COLOR
        Me.grp08Beitragsermittlung.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp08Beitragsermittlung.Appearance.Options.UseBackColor = True
        Me.grp08Beitragsermittlung.Appearance.Options.UseBorderColor = True
        Me.grp08Beitragsermittlung.Appearance.Options.UseFont = True
        Me.grp08Beitragsermittlung.AppearanceCaption.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.grp08Beitragsermittlung.AppearanceCaption.ForeColor = globalLayout.SELECTED_COLOR
        Me.grp08Beitragsermittlung.AppearanceCaption.Options.UseFont = True
        Me.grp08Beitragsermittlung.AppearanceCaption.Options.UseForeColor = True
        Me.grp08Beitragsermittlung.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabelEUR3)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabelEUR4)
        Me.grp08Beitragsermittlung.Controls.Add(Me.curNB_ST)
        Me.grp08Beitragsermittlung.Controls.Add(Me.curBB_ST)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabelEUR1)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabelEUR2)
        Me.grp08Beitragsermittlung.Controls.Add(Me.curNB_LW)
        Me.grp08Beitragsermittlung.Controls.Add(Me.curBB_LW)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabelEUR44)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabelEUR43)
        Me.grp08Beitragsermittlung.Controls.Add(Me.curNB_FE)
        Me.grp08Beitragsermittlung.Controls.Add(Me.lblBruttobeitrag)
        Me.grp08Beitragsermittlung.Controls.Add(Me.curBB_FE)
        Me.grp08Beitragsermittlung.Controls.Add(Me.lblNettobeitrag)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel13)
        Me.grp08Beitragsermittlung.Controls.Add(Me.perRZ_ST)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel21)
        Me.grp08Beitragsermittlung.Controls.Add(Me.perRZ_LW)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel22)
        Me.grp08Beitragsermittlung.Controls.Add(Me.perRZ_FE)
        Me.grp08Beitragsermittlung.Controls.Add(Me.lblRisikozuschlag)
        Me.grp08Beitragsermittlung.Controls.Add(Me.lblSondernachlass)
        Me.grp08Beitragsermittlung.Controls.Add(Me.PictureBox5)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel9)
        Me.grp08Beitragsermittlung.Controls.Add(Me.perSN_ST)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel10)
        Me.grp08Beitragsermittlung.Controls.Add(Me.perSN_LW)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel14)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel12)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenNumericEdit3)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel16)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel17)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenNumericEdit5)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel18)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel19)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel20)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenNumericEdit6)
        Me.grp08Beitragsermittlung.Controls.Add(Me.perSN_FE)
        Me.grp08Beitragsermittlung.Controls.Add(Me.GenLabel23)
        Me.grp08Beitragsermittlung.FireScrollEventOnMouseWheel = True
        Me.grp08Beitragsermittlung.Label = "Beitragsermittlung"
        Me.grp08Beitragsermittlung.Location = New System.Drawing.Point(0, 1870)
        Me.grp08Beitragsermittlung.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grp08Beitragsermittlung.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp08Beitragsermittlung.Margin = New System.Windows.Forms.Padding(5)
        Me.grp08Beitragsermittlung.Name = "grp08Beitragsermittlung"
        Me.grp08Beitragsermittlung.Padding = New System.Windows.Forms.Padding(5)
        Me.grp08Beitragsermittlung.Size = New System.Drawing.Size(910, 183)
        Me.grp08Beitragsermittlung.TabIndex = 8
        Me.grp08Beitragsermittlung.UseDisabledStatePainter = False
        '
        'GenLabelEUR3
        '
        Me.GenLabelEUR3.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR3.Location = New System.Drawing.Point(675, 149)
        Me.GenLabelEUR3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR3.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR3.Name = "GenLabelEUR3"
        Me.GenLabelEUR3.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR3.TabIndex = 30
        Me.GenLabelEUR3.Text = "€"
        '
        'GenLabelEUR4
        '
        Me.GenLabelEUR4.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR4.Location = New System.Drawing.Point(675, 117)
        Me.GenLabelEUR4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR4.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR4.Name = "GenLabelEUR4"
        Me.GenLabelEUR4.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR4.TabIndex = 23
        Me.GenLabelEUR4.Text = "€"
        '
        'curNB_ST
        '
        Me.curNB_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNB_ST.EditValue = ""
        Me.curNB_ST.Fehlermeldung = Nothing
        Me.curNB_ST.HideValueByDisabling = False
        Me.curNB_ST.IsError = False
        Me.curNB_ST.IsPflichtfeld = False
        Me.curNB_ST.IsReadOnly = True
        Me.curNB_ST.KillValueByDisabling = True
        Me.curNB_ST.Location = New System.Drawing.Point(580, 111)
        Me.curNB_ST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curNB_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curNB_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNB_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curNB_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curNB_ST.Name = "curNB_ST"
        Me.curNB_ST.NullByDisabled = True
        Me.curNB_ST.NumericFormat = "n2"
        Me.curNB_ST.Precision = 2
        Me.curNB_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curNB_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curNB_ST.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNB_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curNB_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curNB_ST.Properties.Appearance.Options.UseFont = True
        Me.curNB_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curNB_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curNB_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNB_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNB_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNB_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curNB_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curNB_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curNB_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curNB_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curNB_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNB_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNB_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curNB_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curNB_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curNB_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNB_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNB_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curNB_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curNB_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curNB_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curNB_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curNB_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNB_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNB_ST.Properties.AutoHeight = False
        Me.curNB_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curNB_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curNB_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNB_ST.Properties.EditFormat.FormatString = "c2"
        Me.curNB_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curNB_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curNB_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curNB_ST.Properties.ReadOnly = True
        Me.curNB_ST.Round1000 = False
        Me.curNB_ST.ShowErrorMsg = True
        Me.curNB_ST.ShowZeroValue = False
        Me.curNB_ST.Size = New System.Drawing.Size(90, 25)
        Me.curNB_ST.TabIndex = 22
        Me.curNB_ST.TabStop = False
        '
        'curBB_ST
        '
        Me.curBB_ST.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBB_ST.EditValue = ""
        Me.curBB_ST.Fehlermeldung = Nothing
        Me.curBB_ST.HideValueByDisabling = False
        Me.curBB_ST.IsError = False
        Me.curBB_ST.IsPflichtfeld = False
        Me.curBB_ST.IsReadOnly = True
        Me.curBB_ST.KillValueByDisabling = True
        Me.curBB_ST.Location = New System.Drawing.Point(580, 143)
        Me.curBB_ST.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curBB_ST.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curBB_ST.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curBB_ST.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curBB_ST.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curBB_ST.Name = "curBB_ST"
        Me.curBB_ST.NullByDisabled = True
        Me.curBB_ST.NumericFormat = "n2"
        Me.curBB_ST.Precision = 2
        Me.curBB_ST.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curBB_ST.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curBB_ST.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.2!, System.Drawing.FontStyle.Bold)
        Me.curBB_ST.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curBB_ST.Properties.Appearance.Options.UseBackColor = True
        Me.curBB_ST.Properties.Appearance.Options.UseFont = True
        Me.curBB_ST.Properties.Appearance.Options.UseForeColor = True
        Me.curBB_ST.Properties.Appearance.Options.UseTextOptions = True
        Me.curBB_ST.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBB_ST.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBB_ST.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_ST.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curBB_ST.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curBB_ST.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curBB_ST.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curBB_ST.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curBB_ST.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBB_ST.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_ST.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curBB_ST.Properties.AppearanceFocused.Options.UseFont = True
        Me.curBB_ST.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curBB_ST.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curBB_ST.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curBB_ST.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.curBB_ST.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.curBB_ST.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.curBB_ST.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.curBB_ST.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.curBB_ST.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curBB_ST.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curBB_ST.Properties.AutoHeight = False
        Me.curBB_ST.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.curBB_ST.Properties.DisplayFormat.FormatString = "c2"
        Me.curBB_ST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBB_ST.Properties.EditFormat.FormatString = "c2"
        Me.curBB_ST.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.curBB_ST.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.curBB_ST.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.curBB_ST.Properties.ReadOnly = True
        Me.curBB_ST.Round1000 = False
        Me.curBB_ST.ShowErrorMsg = True
        Me.curBB_ST.ShowZeroValue = False
        Me.curBB_ST.Size = New System.Drawing.Size(90, 25)
        Me.curBB_ST.TabIndex = 29
        Me.curBB_ST.TabStop = False
        '
        'GenLabelEUR1
        '
        Me.GenLabelEUR1.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR1.Location = New System.Drawing.Point(555, 149)
        Me.GenLabelEUR1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR1.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR1.Name = "GenLabelEUR1"
        Me.GenLabelEUR1.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR1.TabIndex = 28
        Me.GenLabelEUR1.Text = "€"
        '
        'GenLabelEUR2
        '
        Me.GenLabelEUR2.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.GenLabelEUR2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GenLabelEUR2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.GenLabelEUR2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.GenLabelEUR2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.GenLabelEUR2.Location = New System.Drawing.Point(555, 117)
        Me.GenLabelEUR2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GenLabelEUR2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GenLabelEUR2.Margin = New System.Windows.Forms.Padding(0, 8, 10, 8)
        Me.GenLabelEUR2.Name = "GenLabelEUR2"
        Me.GenLabelEUR2.Size = New System.Drawing.Size(8, 14)
        Me.GenLabelEUR2.TabIndex = 21
        Me.GenLabelEUR2.Text = "€"
        '
        'curNB_LW
        '
        Me.curNB_LW.DecimalValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNB_LW.EditValue = ""
        Me.curNB_LW.Fehlermeldung = Nothing
        Me.curNB_LW.HideValueByDisabling = False
        Me.curNB_LW.IsError = False
        Me.curNB_LW.IsPflichtfeld = False
        Me.curNB_LW.IsReadOnly = True
        Me.curNB_LW.KillValueByDisabling = True
        Me.curNB_LW.Location = New System.Drawing.Point(460, 111)
        Me.curNB_LW.Margin = New System.Windows.Forms.Padding(4, 4, 4, 7)
        Me.curNB_LW.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.curNB_LW.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.curNB_LW.MsgNotNumeric = "Bitte geben Sie einen nummerischen Wert ein!"
        Me.curNB_LW.MsgOutOfRange = "Bitte geben Sie einen Wert zwischem {0} und {1} ein!"
        Me.curNB_LW.Name = "curNB_LW"
        Me.curNB_LW.NullByDisabled = True
        Me.curNB_LW.NumericFormat = "n2"
        Me.curNB_LW.Precision = 2
        Me.curNB_LW.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.curNB_LW.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.curNB_LW.Properties.Appearance.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNB_LW.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.curNB_LW.Properties.Appearance.Options.UseBackColor = True
        Me.curNB_LW.Properties.Appearance.Options.UseFont = True
        Me.curNB_LW.Properties.Appearance.Options.UseForeColor = True
        Me.curNB_LW.Properties.Appearance.Options.UseTextOptions = True
        Me.curNB_LW.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.curNB_LW.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.curNB_LW.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNB_LW.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.curNB_LW.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.curNB_LW.Properties.AppearanceDisabled.Options.UseFont = True
        Me.curNB_LW.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.curNB_LW.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.curNB_LW.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.curNB_LW.Properties.AppearanceFocused.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.curNB_LW.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.curNB_LW.Properties.AppearanceFocused.Options.UseFont = True
        Me.curNB_LW.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.curNB_LW.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(243, Byte), Integer))
    End Sub
End Class

' A DevExpress dialog form that holds pairs of numeric editors and euro labels, plus OK and Cancel
' buttons. Each button records its outcome in DialogResult and then hides the form instead of
' closing it. The caller can therefore check that result after the dialog returns and still read
' the form's editors. All controls are declared WithEvents, so any method of the class can bind to
' their events with a Handles clause.
Partial Public Class dlgJuwelierVorräte
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' GenNumericEdit2 through GenNumericEdit8 are each declared right after a GenLabelEUR field.
    ''' </summary>
    Friend WithEvents GenLabelEUR45 As Tarifrechner.genLabelEUR
    Friend WithEvents GenNumericEdit2 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR46 As Tarifrechner.genLabelEUR
    Friend WithEvents GenNumericEdit3 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR47 As Tarifrechner.genLabelEUR
    Friend WithEvents GenNumericEdit4 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR48 As Tarifrechner.genLabelEUR
    Friend WithEvents GenNumericEdit5 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR49 As Tarifrechner.genLabelEUR
    Friend WithEvents GenNumericEdit6 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR50 As Tarifrechner.genLabelEUR
    Friend WithEvents GenNumericEdit7 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR51 As Tarifrechner.genLabelEUR
    Friend WithEvents GenNumericEdit8 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR43 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel21 As Tarifrechner.genLabel
    ''' <summary>
    ''' curCalc_GG_VSU2_1 through curCalc_GG_VSU2_9 form a numbered series, each declared with a
    ''' genLabel and a genLabelEUR; lblCalc_GG_VSU2 shares the series' base name.
    ''' </summary>
    Friend WithEvents curCalc_GG_VSU2_9 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR42 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel20 As Tarifrechner.genLabel
    Friend WithEvents curCalc_GG_VSU2_8 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR41 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel19 As Tarifrechner.genLabel
    Friend WithEvents curCalc_GG_VSU2_7 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR40 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel18 As Tarifrechner.genLabel
    Friend WithEvents curCalc_GG_VSU2_6 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR39 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel17 As Tarifrechner.genLabel
    Friend WithEvents curCalc_GG_VSU2_5 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR38 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel16 As Tarifrechner.genLabel
    Friend WithEvents curCalc_GG_VSU2_4 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR35 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel14 As Tarifrechner.genLabel
    Friend WithEvents curCalc_GG_VSU2_3 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR34 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel13 As Tarifrechner.genLabel
    Friend WithEvents curCalc_GG_VSU2_2 As Tarifrechner.genNumericEdit
    Friend WithEvents GenLabelEUR33 As Tarifrechner.genLabelEUR
    Friend WithEvents GenLabel12 As Tarifrechner.genLabel
    Friend WithEvents curCalc_GG_VSU2_1 As Tarifrechner.genNumericEdit
    Friend WithEvents lblCalc_GG_VSU2 As Tarifrechner.genLabel
    Friend WithEvents GenLabel1 As Tarifrechner.genLabel
    Friend WithEvents cmdCancel As Tarifrechner.genCommandPrioA
    Friend WithEvents cmdOK As Tarifrechner.genCommandPrioA
    Friend WithEvents GenLabel2 As Tarifrechner.genLabel
    Friend WithEvents GenLabel3 As Tarifrechner.genLabel

    Private Sub cmdOK_Click(sender As System.Object, _
                           e As System.EventArgs) _
                        Handles cmdOK.Click

        ' Setting DialogResult on a form shown with ShowDialog ends that modal call and returns OK
        ' to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' Hide keeps the instance alive, so the values typed into its editors can still be read
        ' after the dialog returns.
        Me.Hide()

    End Sub

    Private Sub cmdCancel_Click(sender As System.Object, _
                                e As System.EventArgs) _
                        Handles cmdCancel.Click

        ' On Cancel the editors keep whatever was typed, so the caller must check DialogResult
        ' before using their values.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()

    End Sub

End Class

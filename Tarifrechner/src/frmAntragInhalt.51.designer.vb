Partial Class frmAntragInhalt
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents objSparteGewerbe As panelSparteGewerbe
    Friend WithEvents unitRechenweg_ZS8_ST As DevExpress.XtraEditors.LabelControl
    Friend WithEvents unitRechenweg_ZS8_ED As DevExpress.XtraEditors.LabelControl
    Friend WithEvents unitRechenweg_ZS8_LW As DevExpress.XtraEditors.LabelControl
    Friend WithEvents unitRechenweg_ZS8_F As DevExpress.XtraEditors.LabelControl
    Friend WithEvents unitRechenweg_ZS8_Elem_BU As DevExpress.XtraEditors.LabelControl
    Friend WithEvents unitRechenweg_ZS8_ST_BU As DevExpress.XtraEditors.LabelControl
    Friend WithEvents unitRechenweg_ZS8_ED_BU As DevExpress.XtraEditors.LabelControl
    Friend WithEvents unitRechenweg_ZS8_LW_BU As DevExpress.XtraEditors.LabelControl
    Friend WithEvents unitRechenweg_ZS8_F_BU As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents grpTarifierungsmerkmale As genGroupBox
    Friend WithEvents lblRisikozone As genLabel
    Friend WithEvents lblSicherheitsklasse As genLabel
    Friend WithEvents lblRisikogruppe As genLabel
    Friend WithEvents lblNavigator As genLabel
    Friend WithEvents lblRKZ As genLabel
    Friend WithEvents lblCalcRisikoPLZ As genLabel
    Friend WithEvents lblBetriebsart As genLabel
    Friend WithEvents GenLabel2 As genLabel
    Friend WithEvents GenLabel1 As genLabel
    Friend WithEvents grpCalcJahresbeiträge As genGroupBox
    Friend WithEvents lblJBB_ST As genLabel
    Friend WithEvents curJBB_ST As genNumericEdit
    Friend WithEvents lblJBB_LW As genLabel
    Friend WithEvents curJBB_LW As genNumericEdit
    Friend WithEvents lblJBB_ED As genLabel
    Friend WithEvents curJBB_ED As genNumericEdit
    Friend WithEvents lblJBB_F As genLabel
    Friend WithEvents curJBB_F As genNumericEdit
    Friend WithEvents lblJBB_GS As genLabel
    Friend WithEvents curJBB_GS As genNumericEdit
    Friend WithEvents lblJBB_GL As genLabel
    Friend WithEvents curJBB_GL As genNumericEdit
    Friend WithEvents lblJBB_GG As genLabel
    Friend WithEvents curJBB_GG As genNumericEdit
End Class

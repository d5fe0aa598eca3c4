Partial Class panelBeitragstableau
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents curBB_EL_VS As genNumericEdit
    Friend WithEvents curBB_HP_VS As genNumericEdit
    Friend WithEvents curBB_GS_VS As genNumericEdit
    Friend WithEvents curBB_F_GB As genNumericEdit
    Friend WithEvents curBB_TR_GB As genNumericEdit
    Friend WithEvents curBB_EL_GB As genNumericEdit
    Friend WithEvents curBB_HP_GB As genNumericEdit
    Friend WithEvents curBB_GS_GB As genNumericEdit
    Friend WithEvents curBB_GL_GB As genNumericEdit
    Friend WithEvents curBB_GG_GB As genNumericEdit
    Friend WithEvents lblSondernachlass As genLabel
    Friend WithEvents lblBeitragsberechnungBruttobeitrag As genLabel
    Friend WithEvents curBB_F_SN As genNumericEdit
    Friend WithEvents curBB_F_ZS2 As genNumericEdit
    Friend WithEvents curBB_GG_SN As genNumericEdit
    Friend WithEvents curBB_GG_ZS2 As genNumericEdit
    Friend WithEvents curBB_GL_SN As genNumericEdit
    Friend WithEvents curBB_GL_ZS2 As genNumericEdit
    Friend WithEvents curBB_TR_SN As genNumericEdit
    Friend WithEvents curBB_TR_ZS2 As genNumericEdit
    Friend WithEvents curBB_EL_SN As genNumericEdit
    Friend WithEvents curBB_EL_ZS2 As genNumericEdit
    Friend WithEvents curBB_HP_SN As genNumericEdit
    Friend WithEvents curBB_HP_ZS2 As genNumericEdit
    Friend WithEvents curBB_GS_SN As genNumericEdit
    Friend WithEvents curBB_GS_ZS2 As genNumericEdit
    Friend WithEvents lblBuendelnachlass As genLabel
    Friend WithEvents lblZwischensumme3 As genLabel
    Friend WithEvents lblExistenzgruender As genLabel
    Friend WithEvents lblZwischensumme4 As genLabel
    Friend WithEvents curBB_F_BN As genNumericEdit
    Friend WithEvents curBB_F_ZS3 As genNumericEdit
    Friend WithEvents curBB_F_EGN As genNumericEdit
    Friend WithEvents curBB_F_ZS4 As genNumericEdit
    Friend WithEvents curBB_GG_BN As genNumericEdit
    Friend WithEvents curBB_GG_ZS3 As genNumericEdit
    Friend WithEvents curBB_GG_EGN As genNumericEdit
    Friend WithEvents curBB_GG_ZS4 As genNumericEdit
    Friend WithEvents curBB_GL_BN As genNumericEdit
    Friend WithEvents curBB_GL_ZS3 As genNumericEdit
    Friend WithEvents curBB_GL_EGN As genNumericEdit
    Friend WithEvents curBB_GL_ZS4 As genNumericEdit

End Class

Partial Class panelFragebogenGaststaetten

    ' Steuerelemente, die der Designer erzeugt, aber kein Teil deklariert
    Friend WithEvents GenLabel1 As genLabel
    ''' <summary>
    ''' WithEvents lets Handles clauses in the other part of this class attach to these fields.
    ''' genLabel and genGroupBox are control types of this program.
    ''' </summary>
    Friend WithEvents GenLabel2 As genLabel
    Private components As System.ComponentModel.IContainer
    Friend WithEvents grpFB_Konzession As genGroupBox
    Friend WithEvents lblFB_Betriebsgruendung As genLabel
    Friend WithEvents lblFB_InhaberKonzession As genLabel
    Friend WithEvents lblFB_NameHandelsregister As genLabel
    Friend WithEvents lblFB_NameKonzession As genLabel
    Friend WithEvents lblWochentags As genLabel
    ''' <summary>
    ''' A WinForms ErrorProvider, kept apart from the DevExpress ErrorText property of the editors.
    ''' </summary>
    Friend WithEvents objErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents objToolTipController As DevExpress.Utils.ToolTipController
    Friend WithEvents sufVertragsbeginn As genLabel
End Class

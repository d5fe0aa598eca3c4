Partial Public Class panelGUVVereine
    Inherits System.Windows.Forms.UserControl

    'Für den Windows Form-Designer erforderlich.
    Private components As System.ComponentModel.IContainer

End Class

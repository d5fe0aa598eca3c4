' Stand-in for DevExpress WinForms (DevExpress.XtraPrinting.Preview): the preview tool bar and its
' command items.
Imports DevExpress.XtraBars

Namespace Global.DevExpress.XtraPrinting.Preview

    Public Class PreviewBar
        Inherits Bar
    End Class

    ''' <summary>A preview button that stands for a printing-system command.</summary>
    Public Class PrintPreviewBarItem
        Inherits BarButtonItem
        Public Property Command As PrintingSystemCommand
    End Class

End Namespace

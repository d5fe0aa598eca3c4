''' <summary>
''' Colours and spacings shared by all forms and panels. The designers reach the values as
''' globalLayout, Tarifrechner.globalLayout and Global.Tarifrechner.My.Resources.globalLayout.
''' </summary>
Module globalLayout

#Region "Farben"
    Public ReadOnly BACKGROUND_COLOR As Color = Color.FromArgb(242, 242, 245)
    Public ReadOnly SELECTED_COLOR As Color = Color.FromArgb(153, 0, 0)
    Public ReadOnly BORDER_COLOR As Color = Color.FromArgb(160, 160, 170)
    Public ReadOnly READONLY_COLOR As Color = Color.FromArgb(224, 224, 227)
    Public ReadOnly DISABLED_COLOR As Color = Color.FromArgb(235, 235, 235)
    Public ReadOnly ERROR_BACKCOLOR As Color = Color.FromArgb(255, 210, 210)
#End Region

#Region "Abstände"
    ''' <summary>
    ''' Vertical gap in pixels between two group boxes stacked in a panel.
    ''' </summary>
    Public Const ABSTAND_GRUPPEN As Integer = 6
    ''' <summary>
    ''' Vertical gap in pixels between two rows of a list (Filialen, Risiken, ...).
    ''' </summary>
    Public Const ABSTAND_ZEILEN As Integer = 2
#End Region

#Region "Dialoge"
    ''' <summary>
    ''' True: DeleteDetailRecord asks before a detail record is deleted.
    ''' </summary>
    Public Const DIALOG_DELETE_DETAIL As Boolean = True
#End Region

End Module

Namespace My.Resources

    ''' <summary>
    ''' The same layout values under the name some designers use,
    ''' Global.Tarifrechner.My.Resources.globalLayout.
    ''' </summary>
    Friend Module globalLayout
        Public ReadOnly Property BACKGROUND_COLOR As Color
            Get
                Return Global.Tarifrechner.globalLayout.BACKGROUND_COLOR
            End Get
        End Property
        Public ReadOnly Property SELECTED_COLOR As Color
            Get
                Return Global.Tarifrechner.globalLayout.SELECTED_COLOR
            End Get
        End Property
        Public ReadOnly Property BORDER_COLOR As Color
            Get
                Return Global.Tarifrechner.globalLayout.BORDER_COLOR
            End Get
        End Property
    End Module

End Namespace

''' <summary>
''' Eine Objektzeile der Landwirtschaft ED/LW/ST: Objekt, Versicherungssumme und die Gefahren,
''' für die die Summe gilt.
''' </summary>
Public Class ucDetailEDLWST
    Inherits ucDetailZeile

    Public Enum Objekt_Risiko
        ED
        LW
        ST
    End Enum

    Public Event Recalculate()

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub ucDetailEDLWST_BeitragChanged() Handles Me.BeitragChanged
        RaiseEvent Recalculate()
    End Sub

#Region "Versicherungssummen je Gefahr"
    Public ReadOnly Property VSU_ED() As Decimal
        Get
            Return If(chkED.Checked, curVSU.DecimalValue, 0D)
        End Get
    End Property

    Public ReadOnly Property VSU_LW() As Decimal
        Get
            Return If(chkLW.Checked, curVSU.DecimalValue, 0D)
        End Get
    End Property

    Public ReadOnly Property VSU_ST() As Decimal
        Get
            Return If(chkST.Checked, curVSU.DecimalValue, 0D)
        End Get
    End Property
#End Region

    ''' <summary>Das Objekt (vom Panel fest vorgegeben) bleibt beim Zurücksetzen stehen.</summary>
    Public Overrides Sub ResetValues()
        Dim sObjekt As String = cmbObjekt.Text
        MyBase.ResetValues()
        cmbObjekt.Text = sObjekt
        chkED.Checked = False
        chkLW.Checked = False
        chkST.Checked = False
    End Sub

End Class

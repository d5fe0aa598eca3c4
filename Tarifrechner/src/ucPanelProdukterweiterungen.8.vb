' Reports and signals whether any of five risk controls marked as private risks is selected. The
' PrivateRisiken property combines their checkbox states. One shared handler raises
' PrivateRisikenSelected whenever any of those five controls changes, so a listener can then
' re-read the property.
Partial Public Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

    Public Delegate Sub BeitragCalculatedEventHandler()
    Public Delegate Sub PrivateRisikenSelectedEventHandler()
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    ''' <summary>
    ''' Holds a scale name, a label and BS/MB decimal pairs for the suffixes 21, 2, 3 and 5.
    ''' </summary>
    Private Structure structStaffel
        Dim Risikostaffel As String
        Dim BS21 As Decimal
        Dim MB21 As Decimal
        Dim BS2 As Decimal
        Dim MB2 As Decimal
        Dim BS3 As Decimal
        Dim MB3 As Decimal
        Dim BS5 As Decimal
        Dim MB5 As Decimal
        Dim Label As String
    End Structure

    Private Structure stcRisiko021000
        Dim Objekt As ucDetailTankanlagen
    End Structure

    Private Structure stcRisiko877000
        Dim Objekt As ucDetailUHVUSVAbwasserrisiko
    End Structure

    Private Structure stcRisiko873300
        Dim Objekt As ucDetailTankanlagen
    End Structure

    Public ReadOnly Property PrivateRisiken As Boolean
        Get

            ' Or does not short-circuit, so all five checkboxes are read; the result is False only
            ' when none is checked.
            Return risiko183000.chkRisiko.Checked Or risiko900100.chkRisiko.Checked Or
                    (risiko901003.chkRisiko.Checked) Or risiko300100.chkRisiko.Checked Or risiko301000.chkRisiko.Checked


        End Get
    End Property

    Private Sub risiko183000_RisikoSelectedChanged() Handles risiko300100.RisikoSelectedChanged, risiko900100.RisikoSelectedChanged, risiko301000.RisikoSelectedChanged, _
        risiko901003.RisikoSelectedChanged, risiko183000.RisikoSelectedChanged
        ' Says nothing about which control changed, so listeners must re-read PrivateRisiken.
        RaiseEvent PrivateRisikenSelected()
    End Sub
End Class

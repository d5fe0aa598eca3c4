Partial Public Class panelVersicherungsumfangBetrieb
    Inherits System.Windows.Forms.UserControl

    ' Filialen und Lageplan-Einträge stehen ab Index 1 (Index 0 bleibt frei).
    Private Structure stFiliale
        Public Objekt As ucDetailFilialen
    End Structure

    Private marrFilialen() As stFiliale
    Private marrLageplan() As ucLageplan

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only when Dispose is called directly (disposing True), never
            ' from the finalizer path, and a container that is Nothing is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This stays in Finally so the base control is always disposed, even when releasing
            ' the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

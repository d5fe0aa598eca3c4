' Relays mouse-wheel events from three group boxes to listeners of ClassMouseWheel, passing the
' original wheel arguments.
Partial Public Class panelGebäudeRechenweg
    Inherits System.Windows.Forms.UserControl

    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grp01Gebaeude.MouseWheel, GenGroupBox1.MouseWheel, GenGroupBox2.MouseWheel
        Try
            ' Sender becomes Me, so listeners see the panel rather than the group box; any
            ' listener exception is swallowed here.
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception

        End Try
    End Sub

End Class

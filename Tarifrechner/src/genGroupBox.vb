Option Explicit On

''' <summary>
''' Gruppenrahmen der Eingabemasken. Label ist die Überschrift; AktivesPanel merkt, ob die Gruppe
''' im aktuellen Tarif genutzt wird. Mit FireScrollEventOnMouseWheel meldet die Gruppe das Mausrad
''' auch dann als eigenes MouseWheel, wenn es über einem ihrer Felder gedreht wird, damit das Panel
''' darauf blättern kann.
''' </summary>
Public Class genGroupBox
    Inherits DevExpress.XtraEditors.GroupControl

#Region "Eigenschaften"
    Public Property AktivesPanel As Boolean
    Public Property FireScrollEventOnMouseWheel As Boolean

    Public Property Label() As String
        Get
            Return Text
        End Get
        Set(ByVal Value As String)
            Text = Value
        End Set
    End Property
#End Region

#Region "Mausrad"
    Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
        MyBase.OnControlAdded(e)
        Anmelden(e.Control)
    End Sub

    Protected Overrides Sub OnControlRemoved(ByVal e As ControlEventArgs)
        Abmelden(e.Control)
        MyBase.OnControlRemoved(e)
    End Sub

    ''' <summary>Meldet ein Feld und alle darin enthaltenen Felder an; eine innere Gruppe meldet selbst.</summary>
    Private Sub Anmelden(ByVal ctl As Control)
        If TypeOf ctl Is genGroupBox Then
            AddHandler ctl.MouseWheel, AddressOf Feld_MouseWheel
            Exit Sub
        End If
        AddHandler ctl.MouseWheel, AddressOf Feld_MouseWheel
        AddHandler ctl.ControlAdded, AddressOf Feld_ControlAdded
        AddHandler ctl.ControlRemoved, AddressOf Feld_ControlRemoved
        For Each c As Control In ctl.Controls
            Anmelden(c)
        Next
    End Sub

    Private Sub Abmelden(ByVal ctl As Control)
        RemoveHandler ctl.MouseWheel, AddressOf Feld_MouseWheel
        If TypeOf ctl Is genGroupBox Then Exit Sub
        RemoveHandler ctl.ControlAdded, AddressOf Feld_ControlAdded
        RemoveHandler ctl.ControlRemoved, AddressOf Feld_ControlRemoved
        For Each c As Control In ctl.Controls
            Abmelden(c)
        Next
    End Sub

    Private Sub Feld_ControlAdded(ByVal sender As Object, ByVal e As ControlEventArgs)
        Anmelden(e.Control)
    End Sub

    Private Sub Feld_ControlRemoved(ByVal sender As Object, ByVal e As ControlEventArgs)
        Abmelden(e.Control)
    End Sub

    Private Sub Feld_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs)
        Try
            If Not FireScrollEventOnMouseWheel Then Exit Sub
            ' Eine innere Gruppe, die selbst meldet, reicht ihr Mausrad nicht noch einmal weiter.
            If TypeOf sender Is genGroupBox AndAlso CType(sender, genGroupBox).FireScrollEventOnMouseWheel Then Exit Sub
            Dim h As HandledMouseEventArgs = TryCast(e, HandledMouseEventArgs)
            If h IsNot Nothing Then
                If h.Handled Then Exit Sub
                h.Handled = True
            End If
            Dim pt As Point = PointToClient(CType(sender, Control).PointToScreen(e.Location))
            OnMouseWheel(New MouseEventArgs(e.Button, e.Clicks, pt.X, pt.Y, e.Delta))
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
    End Sub
#End Region

End Class

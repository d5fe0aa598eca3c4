Option Strict Off
Option Explicit On

''' <summary>
''' Eine Zeile der Siloliste im Gebäudepanel (grp02VSeSilo): Silo, Bauform, Versicherungssumme und
''' die Risiken Feuer/Sturm. LfdNummer ist der (1-basierte) Index in marrSilos des Aufrufers.
''' </summary>
Public Class ucSilo

    ''' <summary>
    ''' Raised with LfdNummer, so the caller removes the entry by its position and not by a
    ''' reference to this control.
    ''' </summary>
    Public Event DoDelete(ByVal ObjektNummer As Short)
    Public Event RisikoChanged(ByVal sender As ucSilo)
    ''' <summary>
    ''' Raised by edits of curVSU, by each change of a risk checkbox and by deletion.
    ''' </summary>
    Public Event VSUChanged(ByVal sender As ucSilo)

    Private mShowCaptionLine As Boolean = True

#Region "Eigenschaften"
    Public Property LfdNummer() As Short
    Public Property ObjektIndex() As Short

    ''' <summary>Die Zeile wird direkt erfasst (kein Bearbeiten-Dialog); der Wert wird nur gehalten.</summary>
    Public Property AllowEdit() As Boolean

    Public Property AllowDelete() As Boolean
        Get
            Return Me.cmdDelete.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.cmdDelete.Visible = value
        End Set
    End Property

    Public Property ShowCaptionLine() As Boolean
        Get
            Return mShowCaptionLine
        End Get
        Set(ByVal value As Boolean)
            ' The field keeps the requested value, so the getter does not depend on the panel's
            ' current visibility.
            mShowCaptionLine = value
            Me.pnlCaption.Visible = value
            ' 45 pixels fit the caption and the data row; 24 fit only the data row.
            Me.Height = If(value, 45, 24)
        End Set
    End Property

    Public Property ShowDataRow() As Boolean
        Get
            Return Me.pnlDaten.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.pnlDaten.Visible = value
        End Set
    End Property
#End Region

#Region "Methoden"
    ''' <summary>
    ''' Clears every input. Assigning the editors and checkboxes can fire the change handlers below,
    ''' so listeners may be notified during the reset.
    ''' </summary>
    Public Sub ResetValues()
        Me.cmbSilo.EditValue = Nothing
        Me.cmbBauform.EditValue = Nothing
        Me.curVSU.DecimalValue = 0
        Me.chkFE.Checked = False
        Me.chkST.Checked = False
    End Sub
#End Region

#Region "Ereignisse"
    Private Sub curVSU_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles curVSU.EditValueChanged
        RaiseEvent VSUChanged(Me)
    End Sub

    Private Sub chkRisiko_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkFE.CheckedChanged, chkST.CheckedChanged
        RaiseEvent RisikoChanged(Me)
        ' A risk change is reported as a sum change as well, so listeners that handle only
        ' VSUChanged still recompute.
        RaiseEvent VSUChanged(Me)
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdDelete.Click
        ' DoDelete comes first, so the change events that follow reach listeners after the removal
        ' has been requested.
        RaiseEvent DoDelete(Me.LfdNummer)
        RaiseEvent RisikoChanged(Me)
        RaiseEvent VSUChanged(Me)
    End Sub
#End Region

End Class

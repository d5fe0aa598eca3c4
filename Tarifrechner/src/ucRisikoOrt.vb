Option Strict Off
Option Explicit On

''' <summary>
''' Anschrift eines Versicherungsortes der Gebäudeversicherung (PLZ, Ort, Straße, Nummer) mit den
''' versicherten Sparten Gebäude/Mietverlust/Glas. BestimmeZonen ermittelt aus der PLZ die Zonen
''' für Leitungswasser, Sturm und Erdbeben (gTarifwerk).
''' </summary>
Public Class ucRisikoOrt

    Public Event AnschriftChanged(ByVal sender As ucRisikoOrt)
    Public Event ZonenChanged(ByVal sender As ucRisikoOrt)
    Public Event SparteChanged(ByVal sender As ucRisikoOrt)

    Private mShowCaptionLine As Boolean = True

#Region "Eigenschaften"
    Public Property ZoneLW() As Short
    Public Property ZoneST() As Short
    Public Property ZoneErdbeben() As Short

    ''' <summary>Die Anschrift wird direkt in den Feldern erfasst; der Wert wird nur gehalten.</summary>
    Public Property AllowEdit() As Boolean

    Public Property ShowCaptionLine() As Boolean
        Get
            Return mShowCaptionLine
        End Get
        Set(ByVal value As Boolean)
            mShowCaptionLine = value
            Me.pnlCaption.Visible = value
            Me.Height = If(value, 52, 28)
        End Set
    End Property

    ''' <summary>"Straße Nr, PLZ Ort"; leer, solange weder PLZ noch Ort erfasst sind.</summary>
    Public ReadOnly Property Anschrift() As String
        Get
            Dim sOrt As String = Trim(Trim(txtRisikoPLZ.Text) & " " & Trim(txtRisikoOrt.Text))
            If sOrt = "" Then Return ""
            Dim sStrasse As String = Trim(Trim(txtRisikoStrasse.Text) & " " & Trim(txtRisikoNr.Text))
            Return If(sStrasse = "", sOrt, sStrasse & ", " & sOrt)
        End Get
    End Property

    ''' <summary>Eine Anschrift ist vollständig mit fünfstelliger PLZ, Ort und Straße.</summary>
    Public ReadOnly Property AnschriftValid() As Boolean
        Get
            Return Trim(txtRisikoPLZ.Text) Like "#####" And Trim(txtRisikoOrt.Text) <> "" And Trim(txtRisikoStrasse.Text) <> ""
        End Get
    End Property
#End Region

#Region "Methoden"
    ''' <summary>Zonen zur PLZ aus den Zonendateien; ohne gültige PLZ sind alle Zonen 0.</summary>
    Public Sub BestimmeZonen()
        Dim sPLZ As String = Trim(txtRisikoPLZ.Text)
        Try
            If sPLZ Like "#####" And Not gTarifwerk Is Nothing Then
                ZoneLW = CShort(Val(gTarifwerk.GetZone_GebLW(sPLZ)))
                ZoneST = CShort(Val(gTarifwerk.GetZone_GebST(sPLZ)))
                ZoneErdbeben = CShort(Val(gTarifwerk.GetZone_Erdbeben(sPLZ)))
            Else
                ZoneLW = 0 : ZoneST = 0 : ZoneErdbeben = 0
            End If
        Catch ex As Exception
            RentadorMsgBox("Die Zonen zur Postleitzahl konnten nicht ermittelt werden: " & ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        RaiseEvent ZonenChanged(Me)
    End Sub

    Public Sub ResetValues()
        txtRisikoPLZ.Text = ""
        txtRisikoOrt.Text = ""
        txtRisikoStrasse.Text = ""
        txtRisikoNr.Text = ""
        ZoneLW = 0 : ZoneST = 0 : ZoneErdbeben = 0
        chkSparteGG.Checked = True
        chkSparteMV.Checked = False
        chkSparteGL.Checked = False
    End Sub

    ''' <summary>Markiert fehlende Angaben und gibt zurück, ob die Anschrift vollständig ist.</summary>
    Public Function ValidateAnschrift() As Boolean
        txtRisikoPLZ.BackColor = If(Trim(txtRisikoPLZ.Text) Like "#####", Color.White, ERROR_BACKCOLOR)
        txtRisikoOrt.BackColor = If(Trim(txtRisikoOrt.Text) <> "", Color.White, ERROR_BACKCOLOR)
        txtRisikoStrasse.BackColor = If(Trim(txtRisikoStrasse.Text) <> "", Color.White, ERROR_BACKCOLOR)
        Return AnschriftValid
    End Function
#End Region

#Region "Ereignisse"
    Private Sub txtRisikoPLZ_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtRisikoPLZ.Validated
        BestimmeZonen()
    End Sub

    Private Sub txtAnschrift_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtRisikoPLZ.EditValueChanged, txtRisikoOrt.EditValueChanged, txtRisikoStrasse.EditValueChanged, txtRisikoNr.EditValueChanged
        RaiseEvent AnschriftChanged(Me)
    End Sub

    Private Sub chkSparte_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSparteGG.CheckedChanged, chkSparteMV.CheckedChanged, chkSparteGL.CheckedChanged
        RaiseEvent SparteChanged(Me)
    End Sub
#End Region

End Class

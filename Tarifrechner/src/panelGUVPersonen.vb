Option Explicit On

''' <summary>
''' Namensliste einer Gruppe der Gruppenunfallversicherung: je versicherte Person eine Zeile
''' ucDetailPersonen, untereinander angeordnet. Die Anzahl der Zeilen folgt der Personenzahl der
''' Gruppe (AnzahlPersonenInGruppe); Zeile 1 steht in marrListenelemente(1).
''' </summary>
Public Class panelGUVPersonen
    Inherits System.Windows.Forms.UserControl

    Public Structure stcListe
        Public Objekt As ucDetailPersonen
    End Structure

    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Delegate Sub PanelSizedChangedEventHandler(ByVal sender As panelGUVPersonen)
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler
    Public Event PanelSizedChanged As PanelSizedChangedEventHandler

    ''' <summary>
    ''' Slot 0 stays unused, so rows run from index 1 and the upper bound always equals the person
    ''' count.
    ''' </summary>
    Public marrListenelemente() As stcListe
    Private m_iAnzahlPersonen As Short = 0
    Private m_bShowGesundheitsfragen As Boolean = True
    Private m_bDirektanspruch As Boolean = False

    Public Sub New()
        ReDim marrListenelemente(0)
        ' The height of 10 holds until AnordnenZeilen first runs. Setting the person count to 0 on
        ' a fresh panel exits early and leaves it unchanged.
        Me.Size = New System.Drawing.Size(920, 10)
    End Sub

#Region "Eigenschaften"
    Public Property Gruppennummer As Short
    Public Property StichtagAlter As Date = Today
    Public Property MinAlter As Short
    Public Property MaxAlter As Short

    ''' <summary>
    ''' Legt Zeilen an oder entfernt die letzten Zeilen, bis die Liste die Personenzahl hat.
    ''' </summary>
    Public Property AnzahlPersonenInGruppe As Short
        Get
            Return m_iAnzahlPersonen
        End Get
        Set(ByVal Value As Short)
            If Value < 0 Then Value = 0
            ' An unchanged count returns before any layout work, so PanelSizedChanged is not
            ' raised.
            If Value = m_iAnzahlPersonen Then Exit Property
            SuspendLayout()
            ' Surplus rows are removed from the end down, before ReDim Preserve shrinks the array
            ' and drops their references. Going from 5 to 3 disposes rows 5 and 4. When the count
            ' grows, this loop does not run.
            For i As Short = m_iAnzahlPersonen To Value + 1 Step -1
                Controls.Remove(marrListenelemente(i).Objekt)
                marrListenelemente(i).Objekt.Dispose()
            Next
            ReDim Preserve marrListenelemente(Value)
            ' When the count grows from 3 to 5, rows 4 and 5 are created. When it shrinks, this
            ' loop does not run.
            For i As Short = m_iAnzahlPersonen + 1 To Value
                Dim objPerson As New ucDetailPersonen
                objPerson.LfdNummer = i
                objPerson.txtLfdNr.Text = String.Format("{0}.", i)
                ' New rows take the panel's current flags, so they match the rows that already
                ' exist.
                objPerson.ShowGesundheitsfragen = m_bShowGesundheitsfragen
                objPerson.ShowBezugsberechtigter = m_bDirektanspruch
                ' Mouse wheel turns over a row reach doScroll, which re-raises them as
                ' ClassMouseWheel with the panel as sender.
                AddHandler objPerson.MouseWheel, AddressOf doScroll
                marrListenelemente(i).Objekt = objPerson
                Controls.Add(objPerson)
            Next
            ' The count must be stored before AnordnenZeilen, because that method loops up to
            ' m_iAnzahlPersonen.
            m_iAnzahlPersonen = Value
            AnordnenZeilen()
            ResumeLayout(False)
        End Set
    End Property

    Public Property ShowGesundheitsfragen As Boolean
        Get
            Return m_bShowGesundheitsfragen
        End Get
        Set(ByVal Value As Boolean)
            m_bShowGesundheitsfragen = Value
            For i As Short = 1 To m_iAnzahlPersonen
                marrListenelemente(i).Objekt.ShowGesundheitsfragen = Value
            Next
            AnordnenZeilen()
        End Set
    End Property

    Public Property DirektanspruchTodesfallleistung As Boolean
        Get
            Return m_bDirektanspruch
        End Get
        Set(ByVal Value As Boolean)
            m_bDirektanspruch = Value
            For i As Short = 1 To m_iAnzahlPersonen
                marrListenelemente(i).Objekt.ShowBezugsberechtigter = Value
            Next
            AnordnenZeilen()
        End Set
    End Property
#End Region

#Region "Methoden"
    Private Sub AnordnenZeilen()
        Dim iTop As Integer = 0
        For i As Short = 1 To m_iAnzahlPersonen
            marrListenelemente(i).Objekt.Location = New System.Drawing.Point(0, iTop)
            ' Rows are stacked by their own heights. With heights 30 and 40 and a spacing A, the
            ' rows sit at 0 and 30+A, and the panel height becomes 70+2A+4.
            iTop += marrListenelemente(i).Objekt.Height + globalLayout.ABSTAND_GRUPPEN
        Next
        ' Listeners hear PanelSizedChanged only when the height actually changes.
        If Height <> iTop + 4 Then
            Height = iTop + 4
            RaiseEvent PanelSizedChanged(Me)
        End If
    End Sub

    ''' <summary>
    ''' Prüft alle Personen und, wenn Altersgrenzen gesetzt sind, ihr Alter am Stichtag.
    ''' </summary>
    Public Function ValidateVersicherungsumfang(ByVal bAntragsprozess As Boolean) As Boolean
        Dim bOK As Boolean = True
        For i As Short = 1 To m_iAnzahlPersonen
            With marrListenelemente(i).Objekt
                ' And evaluates both sides, so every row is validated and shows its own errors
                ' even after an earlier row failed.
                bOK = bOK And .ValidateVersicherungsumfang(bAntragsprozess)
                Dim iAlter As Integer = .Alter(StichtagAlter)
                ' The age check runs only when MaxAlter is above 0, and a negative age is skipped.
                ' With 16 to 65, an age of 70 or 15 marks the birth date field.
                If MaxAlter > 0 And iAlter >= 0 And (iAlter < MinAlter Or iAlter > MaxAlter) Then
                    .dtmGeburtsdatum.ErrorText = String.Format("Das Alter muss zwischen {0} und {1} Jahren liegen.", MinAlter, MaxAlter)
                    .dtmGeburtsdatum.BackColor = globalLayout.ERROR_BACKCOLOR
                    bOK = False
                End If
            End With
        Next
        Return bOK
    End Function

    ''' <summary>
    ''' Eine Zeile je Person: "1. Vorname Nachname, geb. TT.MM.JJJJ".
    ''' </summary>
    Public Function GetListePersonen() As String
        Dim sListe As String = ""
        For i As Short = 1 To m_iAnzahlPersonen
            With marrListenelemente(i).Objekt
                ' Each entry starts with a line break, so the text begins with one. Zero persons
                ' give an empty string.
                sListe &= String.Format("{0}{1}. {2}, geb. {3}", vbNewLine, i, .GetPersonName(), .dtmGeburtsdatum.Text)
            End With
        Next
        Return sListe
    End Function

    Public Function GetSaveXML() As String
        Dim sPersonen As String = ""
        For i As Short = 1 To m_iAnzahlPersonen
            sPersonen &= String.Format("<{0}>{1}</{0}>", "Person", marrListenelemente(i).Objekt.GetSaveXML()) & vbCrLf
        Next
        ' Two persons give the count element followed by Personen, which holds two Person
        ' elements, each followed by vbCrLf. Each Person holds the row's GetSaveXML text as it is
        ' returned.
        Return String.Format("<{0}>{1}</{0}>", "AnzahlPersonenInGruppe", m_iAnzahlPersonen) & String.Format("<{0}>{1}</{0}>", "Personen", sPersonen)
    End Function

    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        RaiseEvent ClassMouseWheel(Me, e)
    End Sub
#End Region

End Class

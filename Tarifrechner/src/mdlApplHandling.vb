' Opens insurance application files and new, empty application forms inside the main MDI window,
' and enforces a regular application update. OpenAntrag reads the chosen XML file, takes the
' product name from its /RENTADOR/Produkt node, and hands the path to the matching Open routine or
' tells the user that no calculator is available. Each Open routine creates its form as a child of
' mdiApplication, lets the form load the file, and shows the form only if loading succeeded. Each
' routine except CheckUpdate catches exceptions and shows them in a message box. CheckUpdate takes
' the executable's last write time as the date of the last update.
Option Strict On
Option Explicit On

Module mdlApplHandling
    ''' <summary>
    ''' The path is optional: when it is empty, LoadXMLFile is asked for one, and an empty answer
    ''' ends the method without any message.
    ''' </summary>
    Public Sub OpenAntrag(Optional ByVal sFileName As String = "")
        Try
            If sFileName = "" Then sFileName = LoadXMLFile("", False, False, False, False)
            If sFileName = "" Then Exit Sub
            Dim xmlAnforderung As New Xml.XmlDocument
            xmlAnforderung.Load(sFileName)
            ' If the file has no /RENTADOR/Produkt node, SelectSingleNode returns Nothing and the
            ' InnerText access throws, which lands in the Catch below as an application error.
            Dim Produkt As String = xmlAnforderung.SelectSingleNode("/RENTADOR/Produkt").InnerText
            ' The product text must match one of the Case strings exactly; any other value,
            ' including an empty node, falls through to Case Else.
            Select Case Produkt
                Case "Geschaeftsversicherung"
                    ' The commercial calculator opens only when ApplicationLevel is 1; any other
                    ' level gets the not-available message.
                    If True And ApplicationLevel = 1 Then
                        OpenGewerbe(sFileName)
                    Else
                        RentadorMsgBox("Der Tarifrechner für die ausgewählte Datei ist mit dieser Version nicht verfügbar!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
                    End If
                Case "Haftpflichtversicherung"
                    If False And (ApplicationLevel = 1 Or ApplicationLevel = 2) Then
                        OpenHaft(sFileName)
                    Else
                        RentadorMsgBox("Der Tarifrechner für die ausgewählte Datei ist mit dieser Version nicht verfügbar!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
                    End If
                Case "Gebäudeversicherung"
                    If False Then
                        OpenGebäude(sFileName)
                    Else
                        RentadorMsgBox("Der Tarifrechner für die ausgewählte Datei ist mit dieser Version nicht verfügbar!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
                    End If
                Case "LandwirtschaftlicheVersicherung"
                    If False Then
                        OpenLandwirtschaft(sFileName)
                    Else
                        RentadorMsgBox("Der Tarifrechner für die ausgewählte Datei ist mit dieser Version nicht verfügbar!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
                    End If
                Case "Gruppenunfallversicherung"
                    If True Then
                        OpenGruppenunfall(sFileName)
                    Else
                        RentadorMsgBox("Der Tarifrechner für die ausgewählte Datei ist mit dieser Version nicht verfügbar!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
                    End If
                Case Else
                    ' Reached when the file is valid XML with a Produkt node whose value is not
                    ' one of the listed products.
                    RentadorMsgBox("Bei der ausgewählten Datei handelt es sich um keine gültige Antragsdatei oder diese wurde noch nicht implementiert!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
            End Select
        Catch ex As Exception
            ' In Visual Basic, catching the exception also fills the Err object, so Err.Number and
            ' Err.Description describe the caught exception.
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
    End Sub
    ''' <summary>
    ''' The other Open routines follow the same steps, each with its own form type.
    ''' </summary>
    Public Sub OpenGewerbe(Optional ByVal sFile As String = "")
        ' The wait cursor is set outside the Try. Because the Catch handles every exception, the
        ' reset at the end of the method still runs after a failure.
        mdiApplication.Cursor = Cursors.WaitCursor
        Try
            Dim frmGewerbe As New frmAntragInhalt
            ' The MDI parent is set before Show, so the form opens inside the main window rather
            ' than as a separate top-level window.
            frmGewerbe.MdiParent = mdiApplication

            ' An empty path opens a blank form for a new application. A path goes through
            ' LoadAntrag, whose True or False result decides whether the form is shown.
            If sFile <> "" Then
                If frmGewerbe.LoadAntrag(sFile) Then
                    frmGewerbe.Show()
                Else
                    ' When loading fails, the form is closed without ever having been shown, so
                    ' the user sees only what LoadAntrag reported.
                    frmGewerbe.Close()
                End If
            Else
                frmGewerbe.Show()
            End If
            ' This clears only the local variable. A shown form stays open as a child of
            ' mdiApplication.
            frmGewerbe = Nothing
        Catch ex As Exception
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        mdiApplication.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Same steps as OpenGewerbe, with the liability form.
    ''' </summary>
    Public Sub OpenHaft(Optional ByVal sFile As String = "")
        mdiApplication.Cursor = Cursors.WaitCursor
        Try
            Dim frm As New frmAntragHaft
            frm.MdiParent = mdiApplication

            If sFile <> "" Then
                If frm.LoadAntrag(sFile) Then
                    frm.Show()
                Else
                    frm.Close()
                End If
            Else
                frm.Show()
            End If
            frm = Nothing
        Catch ex As Exception
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        mdiApplication.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Same steps as OpenGewerbe, with the building form.
    ''' </summary>
    Public Sub OpenGebäude(Optional ByVal sFile As String = "")
        mdiApplication.Cursor = Cursors.WaitCursor
        Try
            Dim GewerbeGebäude As New frmGewerbeGebäude
            GewerbeGebäude.MdiParent = mdiApplication

            If sFile <> "" Then
                If GewerbeGebäude.LoadAntrag(sFile) Then
                    GewerbeGebäude.Show()
                Else
                    GewerbeGebäude.Close()
                End If
            Else
                GewerbeGebäude.Show()
            End If
            GewerbeGebäude = Nothing
        Catch ex As Exception
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        mdiApplication.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Same steps as OpenGewerbe, with the agricultural fire form.
    ''' </summary>
    Public Sub OpenLandwirtschaft(Optional ByVal sFile As String = "")
        mdiApplication.Cursor = Cursors.WaitCursor
        Try
            Dim Landwirtschaft As New frmAntragLWFeuer
            Landwirtschaft.MdiParent = mdiApplication

            If sFile <> "" Then
                If Landwirtschaft.LoadAntrag(sFile) Then
                    Landwirtschaft.Show()
                Else
                    Landwirtschaft.Close()
                End If
            Else
                Landwirtschaft.Show()
            End If
            Landwirtschaft = Nothing
        Catch ex As Exception
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        mdiApplication.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Same steps as OpenGewerbe. OpenAntrag reaches this routine for every
    ''' Gruppenunfallversicherung file, whatever the ApplicationLevel.
    ''' </summary>
    Public Sub OpenGruppenunfall(Optional ByVal sFile As String = "")
        mdiApplication.Cursor = Cursors.WaitCursor
        Try
            Dim Gruppenunfall As New frmAntragGruppenunfall
            Gruppenunfall.MdiParent = mdiApplication

            If sFile <> "" Then
                If Gruppenunfall.LoadAntrag(sFile) Then
                    Gruppenunfall.Show()
                Else
                    Gruppenunfall.Close()
                End If
            Else
                Gruppenunfall.Show()
            End If
            Gruppenunfall = Nothing
        Catch ex As Exception
            RentadorMsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbCrLf, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        mdiApplication.Cursor = Cursors.Default
    End Sub
    Public Sub CheckUpdate()
        ' The executable's last write time stands for the date of the last update, so replacing or
        ' touching the file resets the three-month limit.
        Dim lastCheck As Date = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\Tarifrechner.exe").LastWriteTime
        ' The comparison is strict. For a file written on the 10th of a month, the prompt first
        ' appears on the 11th, three months later. AddMonths moves a month-end day to the last day
        ' of the target month when that month is shorter.
        If lastCheck.AddMonths(3) < Date.Today Then
            If RentadorMsgBox(String.Format("Eine Aktualisierung der Anwendung ist alle drei Monate erforderlich!{1}Die letzte Aktualisierung war am {0}." _
                                            & "{1}{1}Möchten Sie jetzt die Anwendung aktualisieren?{1}{1}Wenn Sie keine Aktualisierung vornehmen, wird die Anwendung beendet.", lastCheck.ToShortDateString, vbCrLf), _
                              MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok Then
                ' Only an Ok result starts the update. Any other result from RentadorMsgBox ends
                ' the application, as the message warns.
                UpdateApplication()
            Else
                Application.Exit()
            End If
        End If
    End Sub
End Module

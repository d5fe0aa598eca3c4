' Shared helpers for the calculator screens, which are built on DevExpress editors. They cover
' file and folder dialogs, path normalisation, PDF printing and viewing, logo handling, name
' formatting, numeric input formatting, validation and lookups in the tariff XML files. Form state
' moves to and from XML through three recursive walks over the control tree: ResetForm,
' XMLStringByObject and XMLValueForObject. All three skip unnamed controls and controls tagged
' "NoExport", and the two XML walks must agree on nesting: tab pages and group boxes form XML
' levels, while tab controls and panels do not. ValidPath sits under most dialogs and creates
' missing folders as a side effect, and the hndl… handlers round editor values upward and report
' range errors through the module's message constants.
#Region "Imports"

Imports System.Net.Mail
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.IO
Imports System.Xml
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports DevExpress.XtraGrid
Imports GdPicture

Imports DevExpress.XtraPrinting.Export
#End Region


Module mdlCommonFunction

#Region "Param"
    ''' <summary>
    ''' These texts are assigned to an editor's ErrorText by the formatting handlers when a value is
    ''' out of range: the first for negatives, the second above 100, the third outside the open
    ''' range from -100 to 100.
    ''' </summary>
    Const MSG_NEGATIV_NOT_ALLOWED As String = "Negative Eingaben sind nicht zulässig!"
    Const MSG_OVER100_NOT_ALLOWED As String = "Der zulässige Maximalwert ist 100!"
    Const MSG_100_NOT_ALLOWED As String = "Eingaben nur kleiner 100 (bzw. größer -100)!"
#End Region

#Region "Public Functions"

    ''' <summary>
    ''' Spells the text in capitals with a space after every character, e.g. "ab" becomes "A B "
    ''' including the trailing space; an empty string gives "".
    ''' </summary>
    Public Function AntragString(ByVal sText As String) As String
        Dim sRet As String = ""

        sText = sText.ToUpper

        For i As Integer = 0 To Len(sText) - 1
            sRet = String.Format("{0}{1} ", sRet, sText.Substring(i, 1))
        Next

        Return sRet
    End Function

    ''' <summary>
    ''' Builds a file name by deleting characters Windows forbids in names, plus comma and dot, then
    ''' appending the suffix. Because dots go before the suffix is added, "Angebot 1.2/3" becomes
    ''' "Angebot 123.xml". No return type is declared, so the string comes back typed as Object.
    ''' </summary>
    Public Function ValidateFilename(ByVal sText As String, Optional ByVal sSuffix As String = ".xml")
        sText = Replace(sText, "/", "")
        sText = Replace(sText, "\", "")
        sText = Replace(sText, "<", "")
        sText = Replace(sText, ">", "")
        sText = Replace(sText, ":", "")
        sText = Replace(sText, "*", "")
        sText = Replace(sText, "?", "")
        sText = Replace(sText, "|", "")
        sText = Replace(sText, ",", "")
        sText = Replace(sText, ".", "")
        sText = Replace(sText, Chr(34), "")

        Return (sText & sSuffix)
    End Function

    ''' <summary>
    ''' Same stripping as ValidateFilename but for a whole path: backslashes stay, and a colon
    ''' within the first two characters survives so a drive prefix such as "C:" is kept. Traced:
    ''' "C:\Daten\a:b.pdf" becomes "C:\Daten\abpdf", since the dot is removed as well.
    ''' </summary>
    Public Function SonderzeichenEleminieren(ByVal sText As String) As String
        sText = Replace(sText, "/", "")
        sText = Replace(sText, "<", "")
        sText = Replace(sText, ">", "")
        ' Texts of two characters or fewer skip this step, so any colon in them is kept.
        If Len(sText) > 2 Then
            sText = sText.Substring(0, 2) & Replace(sText.Substring(2), ":", "")
        End If
        sText = Replace(sText, "*", "")
        sText = Replace(sText, "?", "")
        sText = Replace(sText, "|", "")
        sText = Replace(sText, ",", "")
        sText = Replace(sText, ".", "")
        sText = Replace(sText, Chr(34), "")
        Return sText
    End Function

    ''' <summary>
    ''' Lets the user pick a folder, starting at sPath after ValidPath has created it if needed;
    ''' returns "" on Cancel, otherwise the selected path. When oForm is given the dialog is modal
    ''' to that form.
    ''' </summary>
    Public Function SelectBaseFolder(ByVal sPath As String, Optional ByVal oForm As Windows.Forms.Form = Nothing) As String
        Dim dlg As New FolderBrowserDialog

        dlg.Description = "Bitte wählen Sie das Basisverzeichnis für die Ausgabe der Dateien!"
        dlg.SelectedPath = ValidPath(sPath)
        If IsNothing(oForm) Then
            If dlg.ShowDialog = DialogResult.Cancel Then
                SelectBaseFolder = ""
                Exit Function
            End If
        Else
            If dlg.ShowDialog(oForm) = DialogResult.Cancel Then
                SelectBaseFolder = ""
                Exit Function
            End If
        End If

        SelectBaseFolder = dlg.SelectedPath
    End Function

    ''' <summary>
    ''' Asks where to save a PDF, starting in the folder that sFolder names below the configured
    ''' customer PDF directory. The incoming sFile is replaced by the last part of sFolder, which
    ''' becomes the proposed file name. Returns the chosen full path, or "" on Cancel or after an
    ''' error message.
    ''' </summary>
    Public Function SaveFilePDF(ByVal sFolder As String, ByVal sFile As String) As String
        On Error GoTo errorHandler

        Dim sPath As String
        Dim dlg As SaveFileDialog
        Dim sName As String

        sPath = ValidPath(My.Settings.Verzeichnis_AusgabeKundenPDF)
        ' sFolder is treated as a relative path ending in a file name; GetParentPath below strips
        ' that last part, so "Kunde\Antrag.pdf" opens the dialog in the Kunde folder.
        sPath = sPath & "\" & sFolder
        sName = SonderzeichenEleminieren(sFolder)

        ' GetFileInfo only parses the string here; the file does not have to exist.
        sFile = My.Computer.FileSystem.GetFileInfo(sFolder).Name

        dlg = New SaveFileDialog
        dlg.Title = "Antrag speichern"
        dlg.FileName = sFile
        dlg.Filter = "PDF-Dateien (*.pdf)|*.pdf"
        dlg.DefaultExt = "pdf"
        dlg.InitialDirectory = My.Computer.FileSystem.GetParentPath(sPath)
        Debug.Print(dlg.InitialDirectory)
        If dlg.ShowDialog = DialogResult.Cancel Then
            SaveFilePDF = ""
            Exit Function
        End If
        sPath = dlg.FileName
        dlg = Nothing
        SaveFilePDF = sPath
        Exit Function

' Reached only through Resume from the handler; On Error Resume Next keeps this exit from raising
' again while the empty result is set.
errorExit:
        On Error Resume Next
        SaveFilePDF = ""
        Exit Function

' Any runtime error above jumps here, shows its number and text, and continues at errorExit so the
' caller receives "".
errorHandler:
        MsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume errorExit
    End Function

    ''' <summary>
    ''' Writes sText as UTF-8 to a file and returns the saved name without its extension, or "" on
    ''' Cancel or error. With bPrompt the user picks the target in a dialog; without it sFilenname
    ''' is appended to the folder as given, so it has to carry its own extension.
    ''' </summary>
    Public Function SaveFile(ByVal sFilenname As String, ByVal sText As String, Optional ByVal sPath As String = "", Optional ByVal bPrompt As Boolean = True) As String
        On Error GoTo errorHandler

        Dim dlg As SaveFileDialog

        ' An empty sPath falls back to the configured save directory; in both cases ValidPath
        ' creates the folder and ensures the trailing backslash that the unprompted branch relies
        ' on when it appends the file name.
        If sPath = "" Then sPath = ValidPath(My.Settings.Verzeichnis_Speichern) Else sPath = ValidPath(sPath)

        If bPrompt = True Then
            dlg = New SaveFileDialog
            dlg.Title = "Antrag speichern"
            dlg.FileName = sFilenname
            dlg.Filter = "XML-Dateien (*.xml)|*.xml"
            dlg.DefaultExt = "xml"
            dlg.InitialDirectory = sPath
            dlg.AddExtension = True
            If dlg.ShowDialog = DialogResult.Cancel Then
                SaveFile = ""
                Exit Function
            End If
            sPath = dlg.FileName
            dlg = Nothing
        Else
            sPath = sPath & sFilenname
        End If

        ' An existing file at the target is deleted before writing; Dir returns "" when nothing
        ' matches.
        If Dir(sPath) <> "" Then Kill(sPath)

        Dim writer As StreamWriter
        ' Append is False, and with Encoding.UTF8 the writer puts a byte-order mark at the start
        ' of the file.
        writer = My.Computer.FileSystem.OpenTextFileWriter(sPath, False, System.Text.Encoding.UTF8)
        writer.Write(sText)
        writer.Close()
        writer = Nothing

        ' Removes the extension text from the file name, e.g. "Antrag 7.xml" gives "Antrag 7".
        ' Replace acts on every occurrence, so the same text inside the name is removed as well.
        SaveFile = Replace(My.Computer.FileSystem.GetFileInfo(sPath).Name, My.Computer.FileSystem.GetFileInfo(sPath).Extension, "", 1, -1, CompareMethod.Binary).Trim()

        Exit Function

errorExit:
        On Error Resume Next
        SaveFile = ""
        Exit Function

errorHandler:
        MsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume errorExit
    End Function

    ''' <summary>
    ''' Normalises a folder path and makes sure the folder exists. A path starting with one
    ''' backslash is taken as relative to the application folder, so "\Ausgabe" becomes the
    ''' application folder plus "\Ausgabe\"; a UNC path with two leading backslashes is kept. A
    ''' trailing backslash is added when missing.
    ''' </summary>
    Public Function ValidPath(ByVal sPath As String) As String
        Try
            ' And evaluates both Substring calls, so Nothing, "" or any one-character path throws
            ' here and ends in the Catch.
            If sPath.Substring(0, 1) = "\" And sPath.Substring(1, 1) <> "\" Then
                sPath = String.Format("{0}{1}", My.Application.Info.DirectoryPath, sPath)
            End If
            If sPath.Substring(sPath.Length - 1, 1) <> "\" Then
                sPath = String.Format("{0}\", sPath)
            End If

            If My.Computer.FileSystem.DirectoryExists(sPath) = False Then
                My.Computer.FileSystem.CreateDirectory(sPath)
            End If
            ValidPath = sPath
        Catch ex As Exception
            MsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            ValidPath = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\"
        End Try
    End Function

    ''' <summary>
    ''' Shows an error naming the file and returns False when it does not exist; the PDF print and
    ''' view routines call it before touching the file.
    ''' </summary>
    Private Function CheckFileExists(ByVal sFile As String) As Boolean
        If My.Computer.FileSystem.FileExists(sFile) = False Then
            MsgBox(String.Format("Die Datei {0} ist nicht vorhanden.{1}{1}Stellen Sie sicher, dass Sie über die aktuellste Anwendungsversion und prüfen die Pfadangaben verfügen.", sFile, vbNewLine), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Shows an open dialog for a saved XML file and returns its full path. The start folder
    ''' depends on the flags; when several are True the last one checked wins, e.g. bGebaeude and
    ''' bUnfall together start in Verzeichnis_Speichern_Unfall. A chosen file that no longer exists,
    ''' or any error, gives "".
    ''' </summary>
    Public Function LoadXMLFile(Optional ByVal sFileName As String = "", Optional ByVal bGewerbeInhalt As Boolean = False, Optional ByVal bGebaeude As Boolean = False, Optional ByVal bUnfall As Boolean = False, Optional ByVal bLandwirthscaft As Boolean = False) As String
        On Error GoTo errorHandler

        Dim sPath As String = ValidPath(My.Settings.Verzeichnis_Speichern)

        If bGewerbeInhalt Then sPath = ValidPath(My.Settings.Verzeichnis_Speichern)
        If bGebaeude Then sPath = ValidPath(My.Settings.Verzeichnis_Speichern_Gebaeude)
        If bUnfall Then sPath = ValidPath(My.Settings.Verzeichnis_Speichern_Unfall)
        If bLandwirthscaft Then sPath = ValidPath(My.Settings.Verzeichnis_Speichern_Landwirtschaft)

        Dim dlg As OpenFileDialog

        dlg = New OpenFileDialog
        dlg.Title = "Antrag laden"
        dlg.Filter = "XML-Dateien (*.xml)|*.xml"
        dlg.DefaultExt = "xml"
        dlg.InitialDirectory = sPath
        dlg.FileName = sFileName
        ' On Cancel sFileName stays as it was passed in, so the caller gets back its own argument,
        ' "" by default.
        If dlg.ShowDialog <> DialogResult.Cancel Then
            sFileName = dlg.FileName
            If Not My.Computer.FileSystem.FileExists(sFileName) Then
                sFileName = ""
            End If
        End If
        dlg = Nothing

        LoadXMLFile = sFileName
        Exit Function

errorExit:
        On Error Resume Next
        LoadXMLFile = ""
        Exit Function

errorHandler:
        MsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume errorExit
    End Function

    ''' <summary>
    ''' Prints a PDF through the GdPicture viewer without showing it. sDocName is always replaced by
    ''' the file's name, which becomes the print job name. When sPrinter is given, that printer is
    ''' made active and its settings are set to print pages 1 to the last page; otherwise the
    ''' viewer's current printer is used. Errors end in a message box.
    ''' </summary>
    Public Sub PrintPDF(ByVal sPDF As String, Optional ByVal sDocName As String = "Dialog Gewerbe Tarifrechner PDF", Optional ByVal sPrinter As String = "")
        If sPDF = "" Then Exit Sub
        If CheckFileExists(sPDF) = False Then Exit Sub

        sDocName = My.Computer.FileSystem.GetFileInfo(sPDF).Name

        Try
            ' Using disposes the viewer after printing, also when a call inside throws.
            Using objViewer As New GdViewer
                objViewer.SetLicenseNumber("YOUR-GDPICTURE-LICENSE-KEY")

                Dim pSET As Printing.PrinterSettings
                objViewer.DisplayFromFile(sPDF)
                objViewer.PrintSetDocumentName(sDocName)
                If sPrinter <> "" Then
                    objViewer.PrintSetActivePrinter(sPrinter)
                    pSET = objViewer.PrintGetPrinterSettings
                    pSET.PrinterName = sPrinter
                    pSET.PrintRange = Printing.PrintRange.Selection
                    pSET.FromPage = 1
                    pSET.ToPage = objViewer.PageCount
                    objViewer.PrintSetPrinterSettings(pSET)
                End If

                ' The page range is set here again so that every page is printed whether or not a
                ' printer was named.
                objViewer.PrintSetFromToPage(1, objViewer.PageCount)
                objViewer.Print()
            End Using
        Catch ex As Exception
            MsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the PDF in a new viewer window inside the main MDI window, titled with the file name;
    ''' the optional sDocName is always overwritten, so its default is never shown. The local
    ''' reference is dropped after Show while the window stays open as an MDI child.
    ''' </summary>
    Public Sub OpenPDFFile(ByVal sPDF As String, Optional ByVal sDocName As String = "Dialog Gewerbe Tarifrechner PDF")
        Dim frm As frmPDFViewerB

        If sPDF = "" Then Exit Sub
        If CheckFileExists(sPDF) = False Then Exit Sub

        sDocName = My.Computer.FileSystem.GetFileInfo(sPDF).Name

        Try
            frm = New frmPDFViewerB
            frm.Text = sDocName
            frm.MdiParent = mdiApplication
            frm.ShowFile(sPDF)
            frm.Show()
            frm = Nothing
        Catch ex As Exception
            MsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
    End Sub

    ''' <summary>
    ''' Reports whether a custom logo is in use: True when ApplicationLevel is not 1 and Logo.png
    ''' differs in byte length from the stock logo file in the application folder. Two images of
    ''' equal file size count as the same. Length is read for both files in every case, and a
    ''' missing file throws.
    ''' </summary>
    Public Function CompareLogo() As Boolean
        Dim oDevLogo As IO.FileInfo
        Dim oGenLogo As IO.FileInfo

        oGenLogo = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\Rentador.png")
        oDevLogo = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\Logo.png")
        Return ApplicationLevel <> 1 And oDevLogo.Length <> oGenLogo.Length
    End Function

    Public Sub ImportLogo()
        ' MsgBoxStyle.Critical (16) plus Question (32) adds up to 48, the Exclamation value, so
        ' this prompt shows the warning icon with OK and Cancel.
        If MsgBox(String.Format("Beachten Sie bitte, das importierte Logo wird als PNG Datei in der Original-Größe in den Dokumenten verwendet!{0}Das Logo sollte daher die Größe 520x160 nicht überschreiten.", vbNewLine), MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Ok Then
            Dim sFile As String
            ' ValidPath creates the Pictures folder if needed; if that fails, the dialog starts in
            ' the Documents folder.
            Dim sPath As String = ValidPath(My.Computer.FileSystem.SpecialDirectories.MyPictures)
            Dim dlg As OpenFileDialog

            dlg = New OpenFileDialog
            dlg.Title = "Bilddatei für Logo laden"
            dlg.Filter = "PNG-Dateien (*.png)|*.png"
            dlg.DefaultExt = "png"
            dlg.InitialDirectory = sPath
            If dlg.ShowDialog = DialogResult.Cancel Then
                Exit Sub
            End If
            sFile = dlg.FileName
            dlg = Nothing

            Try
                ' The chosen PNG overwrites Logo.png in the application folder; CompareLogo then
                ' reports a custom logo whenever its size differs from the stock file.
                My.Computer.FileSystem.CopyFile(sFile, My.Application.Info.DirectoryPath & "\Logo.png", True)
            Catch ex As Exception
                MsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' After a Yes, copies the stock logo over Logo.png; since both files then match in size,
    ''' CompareLogo returns False.
    ''' </summary>
    Public Sub ResetLogo()
        If MsgBox(String.Format("Möchten Sie das Original-Logo wiederherstellen?{0}Ein manuell eingstelltes Logo wird damit überschrieben.", vbNewLine), MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Yes Then
            Try
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\Rentador.png", My.Application.Info.DirectoryPath & "\Logo.png", True)
            Catch ex As Exception
                MsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns the display name: for Anrede "Firma" the first company line, or sName when that line
    ''' is empty; otherwise first name and surname, trimmed, so an empty first name gives just the
    ''' surname.
    ''' </summary>
    Public Function GetTitlename(ByVal sVorname As String, ByVal sName As String, ByVal sTitel As String, ByVal sAnrede As String, Optional ByVal sFirma1 As String = "", Optional ByVal sFirma2 As String = "") As String
        If sAnrede = "Firma" Then
            If sFirma1 <> "" Then
                Return sFirma1.Trim
            Else
                Return sName.Trim
            End If
        Else
            Return Trim(sVorname & " " & sName)
        End If
    End Function

    ''' <summary>
    ''' Builds an address line from salutation, optional title, optional first name and surname,
    ''' e.g. "Herr", "Dr.", "X", "Y" gives "Herrn Dr. X Y". An empty sName returns "" whatever else
    ''' is passed. An unknown salutation is copied as it is, and an empty one adds nothing because
    ''' LTrim removes the lone space.
    ''' </summary>
    Public Function VornameName(ByVal sVorname As String, ByVal sName As String, Optional ByVal sTitel As String = "", Optional ByVal sAnrede As String = "") As String
        If sName = "" Then Return ""

        VornameName = ""
        Select Case sAnrede
            Case "Herr"
                VornameName = "Herrn "
            Case "Frau"
                VornameName = "Frau "
            Case "Firma"
                VornameName = "Firma "
            Case Else
                VornameName = LTrim(sAnrede & " ")
        End Select

        If sAnrede <> "Firma" Then
            If sTitel <> "" Then VornameName = String.Format("{0}{1} ", VornameName, sTitel)
            If sVorname <> "" Then VornameName = String.Format("{0}{1} ", VornameName, sVorname)
            VornameName &= sName
        Else
            ' For a company the contact goes on a second line: surname "Y" with first name "Herr
            ' X" gives "Firma Y", a line break, then "z.Hd. Herrn X " with a trailing space.
            ' Without a first name the result is just "Firma Y".
            If sVorname <> "" Then VornameName = String.Format("{0}{2}z.Hd. {1} ", VornameName & sName, Replace(sVorname, "Herr", "Herrn"), vbNewLine) Else VornameName &= sName
        End If
    End Function

    ''' <summary>
    ''' Builds the sortable form through the function's return variable: "Y", "Dr.", "X" gives "Y,
    ''' Dr. X ", and "Y" alone gives "Y, ". For Anrede "Firma" everything is replaced by "Firma Y",
    ''' because that check runs last. An empty sName returns "".
    ''' </summary>
    Public Function NameVorname(ByVal sVorname As String, ByVal sName As String, Optional ByVal sTitel As String = "", Optional ByVal sAnrede As String = "") As String
        If sName = "" Then Return ""
        If sTitel <> "" Then NameVorname = String.Format("{0}, {1} ", sName, sTitel) Else NameVorname = sName & ", "
        If sVorname <> "" Then NameVorname = String.Format("{0}{1} ", NameVorname, sVorname)
        If sAnrede = "Firma" Then NameVorname = "Firma " & sName
    End Function

    ''' <summary>
    ''' Clears every named input control below oParent, descending into any control that has
    ''' children before handling the control itself. Numeric boxes get 0, text boxes "", dates and
    ''' combos Nothing, option groups -1 and check boxes False. Controls whose Tag is "NoExport"
    ''' keep their values, the same controls XMLStringByObject leaves out.
    ''' </summary>
    Public Sub ResetForm(ByRef oParent As Object)
        Dim obj As Object
        Dim o As hiTextbox
        Dim oText As DevExpress.XtraEditors.TextEdit
        Dim oMemo As DevExpress.XtraEditors.MemoEdit
        Dim oDate As DevExpress.XtraEditors.DateEdit
        Dim oCombo As DevExpress.XtraEditors.ComboBoxEdit
        Dim oOption As DevExpress.XtraEditors.RadioGroup
        Dim oCheck As DevExpress.XtraEditors.CheckEdit

        For Each obj In oParent.controls
            If obj.HasChildren Then
                ' Every branch makes the same recursive call, so any control with children is
                ' descended into whatever its type.
                Select Case TypeName(obj)
                    Case "XtraTabControl"
                        ResetForm(obj)
                    Case "XtraTabPage"
                        ResetForm(obj)
                    Case "GroupControl", "genGroupBox", "genGroupBox2"
                        ResetForm(obj)
                    Case "TableLayoutPanel", "Panel", "PanelControl"
                        ResetForm(obj)
                    Case Else
                        ResetForm(obj)
                End Select
            End If

            If obj.name = "" Then
            Else
                Try
                    ' Tag is read by late binding on any control type; CStr turns a Nothing tag
                    ' into "", which counts as exportable.
                    If CStr(obj.tag) <> "NoExport" Then
                        Select Case TypeName(obj)
                            Case "hiTextbox", "genNumericEdit"
                                o = obj
                                o.DecimalValue = 0
                            Case "TextEdit", "genTextEdit"
                                oText = obj
                                oText.Text = ""
                            Case "MemoEdit"
                                oMemo = obj
                                oMemo.Text = ""
                            Case "DateEdit"
                                oDate = obj
                                oDate.EditValue = Nothing
                            Case "ComboBoxEdit", "genComboBox"
                                oCombo = obj
                                oCombo.EditValue = Nothing
                            Case "RadioGroup", "genOptionBox"
                                oOption = obj
                                oOption.EditValue = -1
                            Case "CheckEdit", "genCheckEdit"
                                oCheck = obj
                                oCheck.Checked = False
                            ' Containers and display-only controls fall into this empty case; any
                            ' other type name only goes to the debug output.
                            Case "GroupControl", "XtraTabPage", "XtraTabControl", "TableLayoutPanel", "Panel", "PanelControl", "LabelControl", "SimpleButton", "TrackBarControl", "BarDockControl", "DockedBarControl", "GridControl", "TextBoxMaskBox"
                            Case Else
                                Debug.Print(TypeName(obj))
                        End Select
                    End If
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub

#Region "XMLCreation"
    ''' <summary>
    ''' Serialises all named, exportable input controls under oParent into an XML fragment. Tab
    ''' pages and group boxes become wrapping elements named through ParseAttributeName, while tab
    ''' controls and panels add no level. Each editor becomes an element named after the control and
    ''' holding its escaped value, but only while the editor is enabled and not read-only, so
    ''' disabled fields are absent from the output. XMLValueForObject reads the result back by
    ''' following the same nesting.
    ''' </summary>
    Public Function XMLStringByObject(ByRef oParent As Object) As String
        Dim obj As Object
        Dim sXML As String = ""
        Dim oPage As DevExpress.XtraTab.XtraTabPage
        Dim oGroup As DevExpress.XtraEditors.GroupControl
        Dim o As hiTextbox
        Dim oText As DevExpress.XtraEditors.TextEdit
        Dim oMemo As DevExpress.XtraEditors.MemoEdit
        Dim oDate As DevExpress.XtraEditors.DateEdit
        Dim oCombo As DevExpress.XtraEditors.ComboBoxEdit
        Dim oOption As DevExpress.XtraEditors.RadioGroup
        Dim oCheck As DevExpress.XtraEditors.CheckEdit

        Dim dT As DataTable
        Dim oGrid As DevExpress.XtraGrid.GridControl
        Dim memoryStream As MemoryStream
        Dim xmlStream As Stream
        Dim utf8 As System.Text.UTF8Encoding
        Dim xmlExportOptions As DevExpress.XtraPrinting.TextExportOptions
        Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView
        Dim xmlText As String

        ' A container's children are emitted first, inside its wrapper element; the container then
        ' reaches an empty case below and adds nothing of its own.
        For Each obj In oParent.controls
            If obj.HasChildren Then
                Debug.Print(TypeName(obj) & "*")
                Select Case TypeName(obj)
                    Case "XtraTabControl"
                        sXML &= XMLStringByObject(obj)
                    Case "XtraTabPage"
                        oPage = obj
                        sXML &= String.Format("<{0}>{1}</{0}>", ParseAttributeName(oPage.Name), XMLStringByObject(obj))
                    Case "GroupControl"
                        oGroup = obj
                        sXML &= String.Format("<{0}>{1}</{0}>", ParseAttributeName(oGroup.Name), XMLStringByObject(obj))
                    Case "TableLayoutPanel", "Panel", "PanelControl"
                        sXML &= XMLStringByObject(obj)
                    Case Else
                        sXML &= XMLStringByObject(obj)
                End Select
            Else
                Debug.Print(TypeName(obj) & "")
            End If

            If obj.name = "" Then
            Else
                Try
                    If CStr(obj.tag) <> "NoExport" Then
                        Select Case TypeName(obj)
                            ' A hiTextbox is saved by its DecimalValue, which late binding
                            ' converts to the string ParseAttributeValue expects.
                            Case "hiTextbox"
                                o = obj
                                If o.Enabled And o.Properties.ReadOnly = False Then
                                    sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, o.Name, ParseAttributeValue(o.DecimalValue))
                                End If
                            Case "TextEdit"
                                oText = obj
                                If oText.Enabled And oText.Properties.ReadOnly = False Then
                                    sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, oText.Name, ParseAttributeValue(oText.EditValue))
                                End If
                            Case "MemoEdit"
                                oMemo = obj
                                If oMemo.Enabled And oMemo.Properties.ReadOnly = False Then
                                    sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, oMemo.Name, ParseAttributeValue(oMemo.EditValue))
                                End If
                            Case "DateEdit"
                                oDate = obj
                                If oDate.Enabled And oDate.Properties.ReadOnly = False Then
                                    sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, oDate.Name, ParseAttributeValue(oDate.EditValue))
                                End If
                            Case "ComboBoxEdit"
                                oCombo = obj
                                If oCombo.Enabled And oCombo.Properties.ReadOnly = False Then
                                    sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, oCombo.Name, ParseAttributeValue(oCombo.EditValue))
                                End If
                            ' Option groups store the selected index, not a value; -1 means
                            ' nothing selected, matching how XMLValueForObject and
                            ' GetXMLOptionValue read it back.
                            Case "RadioGroup"
                                oOption = obj
                                If oOption.Enabled And oOption.Properties.ReadOnly = False Then
                                    sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, oOption.Name, oOption.SelectedIndex)
                                End If
                            Case "CheckEdit"
                                oCheck = obj
                                If oCheck.Enabled And oCheck.Properties.ReadOnly = False Then
                                    sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, oCheck.Name, ParseAttributeValue(oCheck.EditValue))
                                End If
                            Case "GroupControl", "XtraTabPage", "XtraTabControl", "TableLayoutPanel", "Panel", "PanelControl", "LabelControl", "SimpleButton", "TrackBarControl", "BarDockControl", "DockedBarControl"
                            ' Grid rows are stored as the XML DataTable.WriteXml produces, nested
                            ' unescaped inside an element named after the grid so they form child
                            ' elements. The grid's DataSource has to be a DataTable; anything else
                            ' fails the conversion, and the grid is skipped through the Catch
                            ' below.
                            Case "GridControl"
                                oGrid = obj

                                gridView = oGrid.MainView
                                memoryStream = New MemoryStream()
                                xmlExportOptions = New DevExpress.XtraPrinting.TextExportOptions()
                                utf8 = New UTF8Encoding()
                                xmlExportOptions.Encoding = utf8
                                dT = New DataTable()
                                dT = oGrid.DataSource

                                xmlStream = memoryStream
                                ' WriteXml leaves the stream positioned at its end; xml_serialize
                                ' rewinds it before reading.
                                dT.WriteXml(xmlStream)

                                xmlText = xml_serialize(memoryStream)
                                sXML = String.Format("{0}<{1}>{2}</{1}>", sXML, oGrid.Name, xmlText)
                            Case "TextBoxMaskBox"
                            Case "LabelControl", "PictureBox"
                        End Select
                    End If
                Catch ex As Exception
                    ' A failure on one control is only logged; the loop continues with the next
                    ' control.
                    Debug.Print(ex.Message)
                    Debug.Print(TypeName(obj))
                End Try
            End If
        Next

        ' The fragment can hold several elements side by side without a common root, so on its own
        ' it is not a complete XML document.
        XMLStringByObject = sXML
    End Function

    ''' <summary>
    ''' Rewinds the stream and reads all of it as text; the reader picks the encoding from a
    ''' byte-order mark and otherwise uses UTF-8.
    ''' </summary>
    Public Function xml_serialize(ByRef oMemoryStream As System.IO.MemoryStream) As String
        Dim strmreader As New IO.StreamReader(oMemoryStream)
        strmreader.BaseStream.Seek(0, SeekOrigin.Begin)
        Dim return_string As String = strmreader.ReadToEnd()

        Return return_string

    End Function

    ''' <summary>
    ''' Turns a control name into an XML element name. It drops &amp;, / and ., replaces each pair
    ''' of spaces by one and then every space by an underscore, and prefixes "_" when the name
    ''' starts with 1 or 2, because an XML name cannot begin with a digit. Example: "Seite 1/2"
    ''' becomes "Seite_12".
    ''' </summary>
    Private Function ParseAttributeName(ByVal s As String) As String
        s = Replace(s, "&", "")
        s = Replace(s, "/", "")
        s = Replace(s, ".", "")
        s = Replace(s, "  ", " ")
        s = Replace(s, " ", "_")
        If Left(s, 1) = "1" Or Left(s, 1) = "2" Then s = "_" & s

        Return s
    End Function

    ''' <summary>
    ''' Escapes text for use as element content and trims it, with Nothing giving "". Callers also
    ''' pass numbers, dates and Booleans, which late binding turns into their string form, so True
    ''' arrives as "True".
    ''' </summary>
    Public Function ParseAttributeValue(ByVal s As String) As String
        If IsNothing(s) Then Return ""

        Try
            ' & must be escaped first. Done later, it would turn the "&lt;" and similar entities
            ' made below into "&amp;lt;". Example: "A&B<C" becomes "A&amp;B&lt;C".
            s = Replace(s, "&", "&amp;")
            s = Replace(s, Chr(34), "&quot;")
            s = Replace(s, "<", "&lt;")
            s = Replace(s, ">", "&gt;")

            Return s.Trim
        Catch ex As Exception
            Debug.Print(ex.Message)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' The ExportValue overloads write one element under an explicit name sXMLFeld instead of the
    ''' control name, for code that builds its XML field by field. Each returns "" when the control
    ''' is disabled or read-only, or when reading it throws, so such fields are left out.
    ''' </summary>
    Public Function ExportValue(ByVal sXMLFeld As String, ByRef o As hiTextbox) As String
        Try
            If o.Enabled = False Or o.Properties.ReadOnly Then Return ""
            ExportValue = String.Format("<{0}>{1}</{0}>", sXMLFeld, ParseAttributeValue(o.DecimalValue))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' genNumericEdit exports its raw EditValue, while hiTextbox above uses DecimalValue.
    ''' </summary>
    Public Function ExportValue(ByVal sXMLFeld As String, ByRef o As genNumericEdit) As String
        Try
            If o.Enabled = False Or o.Properties.ReadOnly Then Return ""
            ExportValue = String.Format("<{0}>{1}</{0}>", sXMLFeld, ParseAttributeValue(o.EditValue))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function ExportValue(ByVal sXMLFeld As String, ByRef o As genTextEdit) As String
        Try
            If o.Enabled = False Or o.Properties.ReadOnly Then Return ""
            ExportValue = String.Format("<{0}>{1}</{0}>", sXMLFeld, ParseAttributeValue(o.EditValue))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function ExportValue(ByVal sXMLFeld As String, ByRef o As genComboBox) As String
        Try
            If o.Enabled = False Or o.Properties.ReadOnly Then Return ""
            ' A combo still showing its NullText placeholder counts as empty and is left out.
            If o.Text = o.Properties.NullText Then Return ""
            ExportValue = String.Format("<{0}>{1}</{0}>", sXMLFeld, ParseAttributeValue(o.EditValue))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function ExportValue(ByVal sXMLFeld As String, ByRef o As DevExpress.XtraEditors.TextEdit) As String
        Try
            If o.Enabled = False Or o.Properties.ReadOnly Then Return ""
            ExportValue = String.Format("<{0}>{1}</{0}>", sXMLFeld, ParseAttributeValue(o.EditValue))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function ExportValue(ByVal sXMLFeld As String, ByRef o As DevExpress.XtraEditors.MemoEdit) As String
        Try
            If o.Enabled = False Or o.Properties.ReadOnly Then Return ""
            ExportValue = String.Format("<{0}>{1}</{0}>", sXMLFeld, ParseAttributeValue(o.EditValue))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function ExportValue(ByVal sXMLFeld As String, ByRef o As DevExpress.XtraEditors.RadioGroup) As String
        Try
            If o.Enabled = False Or o.Properties.ReadOnly Then Return ""
            ' As in XMLStringByObject, the option group stores its selected index, with -1 for no
            ' choice.
            ExportValue = String.Format("<{0}>{1}</{0}>", sXMLFeld, ParseAttributeValue(o.SelectedIndex))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function ExportValue(ByVal sXMLFeld As String, ByRef o As DevExpress.XtraEditors.ComboBoxEdit) As String
        Try
            If o.Enabled = False Or o.Properties.ReadOnly Then Return ""
            ExportValue = String.Format("<{0}>{1}</{0}>", sXMLFeld, ParseAttributeValue(o.EditValue))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function ExportValue(ByVal sXMLFeld As String, ByRef o As DevExpress.XtraEditors.TrackBarControl) As String
        Try
            If o.Enabled = False Or o.Properties.ReadOnly Then Return ""
            ExportValue = String.Format("<{0}>{1}</{0}>", sXMLFeld, ParseAttributeValue(o.EditValue))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function ExportValue(ByVal sXMLFeld As String, ByRef o As DevExpress.XtraEditors.CheckEdit) As String
        Try
            If o.Enabled = False Or o.Properties.ReadOnly Then Return ""
            ' The checked state is written as "True" or "False", which GetXMLBooleanValue and
            ' GetXMLOptionValue both accept.
            ExportValue = String.Format("<{0}>{1}</{0}>", sXMLFeld, ParseAttributeValue(o.Checked))
        Catch ex As Exception
            Return ""
        End Try
    End Function
#End Region

#Region "XMLRead"
    ''' <summary>
    ''' Returns the inner text of the first node matching the XPath in sNode, or Nothing when
    ''' nothing matches or the expression is invalid; the GetXML… converters below turn that Nothing
    ''' into each type's default.
    ''' </summary>
    Public Function GetNodeText(ByRef oXMLDoc As Xml.XmlDocument, ByVal sNode As String) As String
        Dim oNode As XmlNode
        Try
            oNode = oXMLDoc.SelectSingleNode(sNode)
            If IsNothing(oNode) Then
                Debug.Print(String.Format("Knoten wurde nicht gefunden : {0}", sNode))
                Return Nothing
            End If

            Return oNode.InnerText
        Catch ex As Exception
            Debug.Print(String.Format("Fehler {0}: {1}", ex.Message, sNode))
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the trimmed text, or "" for Nothing and empty input, for fields that should show an
    ''' empty string.
    ''' </summary>
    Public Function GetXMLValue(ByVal sText As String) As String
        If IsNothing(sText) Then Return ""
        If sText = "" Then Return ""

        Try
            Return sText.Trim
        Catch ex As Exception
            Debug.Print(ex.Message)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Like GetXMLValue, but missing or empty text gives Nothing, so a combo's EditValue is cleared
    ''' rather than set to an empty string.
    ''' </summary>
    Public Function GetXMLValueCombo(ByVal sText As String) As String
        If IsNothing(sText) Then Return Nothing
        If sText = "" Then Return Nothing

        Try
            Return sText.Trim
        Catch ex As Exception
            Debug.Print(ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Converts stored text to an option index. Nothing, "", non-numeric text and values outside
    ''' the Short range give -1, the no-selection index. "TRUE" maps to index 0 and "FALSE" to index
    ''' 1 in any letter case, so a Boolean saved from a check box can drive a two-choice option
    ''' group. Example: "70000" is numeric but overflows CShort and yields -1.
    ''' </summary>
    Public Function GetXMLOptionValue(ByVal sText As String) As Short
        If IsNothing(sText) Then Return -1
        If sText = "" Then Return -1

        If sText.ToUpper = "FALSE" Then Return 1
        If sText.ToUpper = "TRUE" Then Return 0

        If IsNumeric(sText) = False Then Return -1

        Try
            ' CInt runs first, so a number with decimals is rounded to a whole index before
            ' narrowing to Short.
            Return CShort(CInt(sText))
        Catch ex As Exception
            Return -1
        End Try
    End Function

    Public Function GetXMLOptionValueDefault1(ByVal sText As String) As Short
        Return GetXMLOptionValue(sText)
    End Function

    ''' <summary>
    ''' Returns 0 for Nothing, "", non-numeric text or text that does not fit a Decimal; IsNumeric
    ''' and CDec both use the current culture's separators.
    ''' </summary>
    Public Function GetXMLDecimalValue(ByVal sText As String) As Decimal
        If IsNothing(sText) Then Return 0
        If sText = "" Then Return 0

        If IsNumeric(sText) = False Then Return 0

        Try
            Return CDec(sText)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' CBool accepts "True" and "False" in any case as well as numeric text, where non-zero is
    ''' True; any other text, Nothing or "" gives False.
    ''' </summary>
    Public Function GetXMLBooleanValue(ByVal sText As String) As Boolean
        If IsNothing(sText) Then Return False
        If sText = "" Then Return False

        Try
            Return CBool(sText)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Restores control values from oXMLDoc by walking the controls the way XMLStringByObject wrote
    ''' them. sNode is the XPath prefix built so far and ends with "/"; tab pages and groups append
    ''' their element name, while tab controls and panels pass it through unchanged. Each control
    ''' reads the element named after it under the current prefix; when that element is missing the
    ''' access throws, the error is logged and the control keeps its current value.
    ''' </summary>
    Public Sub XMLValueForObject(ByRef oParent As Object, ByRef oXMLDoc As Xml.XmlDocument, ByVal sNode As String)
        Dim obj As Object
        Dim oPage As DevExpress.XtraTab.XtraTabPage
        Dim oGroup As DevExpress.XtraEditors.GroupControl

        Dim o As hiTextbox
        Dim oText As DevExpress.XtraEditors.TextEdit
        Dim oMemo As DevExpress.XtraEditors.MemoEdit
        Dim oDate As DevExpress.XtraEditors.DateEdit
        Dim oCombo As DevExpress.XtraEditors.ComboBoxEdit
        Dim oOption As DevExpress.XtraEditors.RadioGroup
        Dim oCheck As DevExpress.XtraEditors.CheckEdit
        Dim dT As DataTable
        Dim oGrid As DevExpress.XtraGrid.GridControl
        Dim memoryStream As MemoryStream
        Dim xmlStream As Stream
        Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView
        Dim xmlText As String

        For Each obj In oParent.controls
            Try
                ' The recursion has its own Try, so a failure while walking a container's children
                ' does not stop the container itself from being handled below.
                If obj.HasChildren Then
                    Select Case TypeName(obj)
                        Case "XtraTabControl"
                            XMLValueForObject(obj, oXMLDoc, sNode)
                        Case "XtraTabPage"
                            oPage = obj
                            XMLValueForObject(obj, oXMLDoc, String.Format("{0}{1}/", sNode, ParseAttributeName(oPage.Name)))
                        Case "GroupControl"
                            oGroup = obj
                            ' These groups are looked up under fixed element names instead of the
                            ' ParseAttributeName form of their control names, e.g. grpCalc_1_VSU
                            ' reads from grpCalcVSU and grpCalc_4_Bruchteilrabatt from
                            ' grpGG_Bruchteilrabatt. Any other group uses its converted name.
                            Select Case oGroup.Name
                                Case "grpCalc_1_VSU"
                                    XMLValueForObject(obj, oXMLDoc, String.Format("{0}{1}/", sNode, "grpCalcVSU"))
                                Case "grpCalc_2_Grundbeitragssatz"
                                    XMLValueForObject(obj, oXMLDoc, String.Format("{0}{1}/", sNode, "grpCalcGrundbeitragssatz"))
                                Case "grpCalc_3_AbweichenderGrundbeitragssatz"
                                    XMLValueForObject(obj, oXMLDoc, String.Format("{0}{1}/", sNode, "grpCalcAbweichenderGrundbeitragssatz"))
                                Case "grpCalc_4_Bruchteilrabatt"
                                    XMLValueForObject(obj, oXMLDoc, String.Format("{0}{1}/", sNode, "grpGG_Bruchteilrabatt"))
                                Case "grpCalc_5_Sicherungsmassnahmen"
                                    XMLValueForObject(obj, oXMLDoc, String.Format("{0}{1}/", sNode, "grpCalcRabatte_Sicherungsmassnahmen"))
                                Case "grpCalc_6_ZusaetzlicheGefahren"
                                    XMLValueForObject(obj, oXMLDoc, String.Format("{0}{1}/", sNode, "grpCalcZusaetzlicheGefahren"))
                                Case "grpCalc_7_ZuschlagGefahren"
                                    XMLValueForObject(obj, oXMLDoc, String.Format("{0}{1}/", sNode, "grpCalcZuschlagGefahren"))
                                Case "grpCalc_8_BesondereEinschlüsse"
                                    XMLValueForObject(obj, oXMLDoc, String.Format("{0}{1}/", sNode, "grpCalcBesondereEinschlüsse"))
                                Case "grpCalc_9_SBVarianten"
                                    XMLValueForObject(obj, oXMLDoc, String.Format("{0}{1}/", sNode, "grpCalcSBVarianten"))
                                Case "grpCalc_10_Betriebsunterbrechung"
                                    XMLValueForObject(obj, oXMLDoc, String.Format("{0}{1}/", sNode, "grpCalcBetriebsunterbrechung"))
                                Case "grpCalc_11_EE"
                                    XMLValueForObject(obj, oXMLDoc, String.Format("{0}{1}/", sNode, "grpCalc_EE"))
                                Case "grpCalc_12_Nachlässe"
                                    XMLValueForObject(obj, oXMLDoc, String.Format("{0}{1}/", sNode, "grpCalcNachlässe"))
                                Case Else
                                    XMLValueForObject(obj, oXMLDoc, String.Format("{0}{1}/", sNode, ParseAttributeName(oGroup.Name)))
                            End Select
                        Case "TableLayoutPanel", "Panel", "PanelControl"
                            XMLValueForObject(obj, oXMLDoc, sNode)
                        Case Else
                            XMLValueForObject(obj, oXMLDoc, sNode)
                    End Select
                End If
            Catch ex As Exception
                Debug.Print(ex.Message)
            End Try

            Try
                If CStr(obj.tag) <> "NoExport" Then
                    Select Case TypeName(obj)
                        Case "hiTextbox"
                            o = obj
                            Dim sFieldNode As String = sNode
                            ' When these three fields are reached under a grpCalcGrundbeitragssatz
                            ' prefix, they are read from the matching grpCalcZusaetzlicheGefahren
                            ' element instead; every other field keeps the prefix as it is.
                            If o.Name = "bsCalc_Unruhen_F" Or o.Name = "bsCalc_Fahrzeuganprall_F" Or o.Name = "bsCalc_Elementar_ST" Then
                                sFieldNode = Replace(sNode, "grpCalcGrundbeitragssatz", "grpCalcZusaetzlicheGefahren")
                            End If
                            ' An empty element clears the box instead of setting 0; a missing
                            ' element makes SelectSingleNode return Nothing, and the InnerText
                            ' access throws into the Catch below.
                            If oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sFieldNode, obj.Name)).InnerText = "" Then
                                o.EditValue = Nothing
                            Else
                                ' CDec follows the current culture, so the stored number has to
                                ' use its decimal separator.
                                o.DecimalValue = CDec(oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sFieldNode, obj.Name)).InnerText)
                            End If
                        Case "TextEdit"
                            oText = obj
                            If oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sNode, obj.Name)).InnerText = "" Then
                                oText.EditValue = Nothing
                            Else
                                oText.EditValue = oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sNode, obj.Name)).InnerText
                            End If
                        Case "MemoEdit"
                            oMemo = obj
                            If oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sNode, obj.Name)).InnerText = "" Then
                                oMemo.EditValue = Nothing
                            Else
                                oMemo.EditValue = oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sNode, obj.Name)).InnerText
                            End If
                        Case "DateEdit"
                            oDate = obj
                            If oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sNode, obj.Name)).InnerText = "" Then
                                oDate.EditValue = Nothing
                            Else
                                oDate.EditValue = oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sNode, obj.Name)).InnerText
                            End If
                        Case "ComboBoxEdit"
                            oCombo = obj
                            If oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sNode, obj.Name)).InnerText = "" Then
                                oCombo.EditValue = Nothing
                            Else
                                oCombo.EditValue = oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sNode, obj.Name)).InnerText
                            End If
                        Case "RadioGroup"
                            oOption = obj
                            If oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sNode, obj.Name)).InnerText = "" Then
                                ' An empty element clears the selection; otherwise the stored
                                ' index is applied as written, the counterpart of the
                                ' SelectedIndex exported by XMLStringByObject.
                                oOption.SelectedIndex = -1
                            Else
                                oOption.SelectedIndex = CInt(oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sNode, obj.Name)).InnerText)
                            End If
                        Case "CheckEdit"
                            oCheck = obj
                            If oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sNode, obj.Name)).InnerText = "" Then
                                ' An empty element unchecks the box; other text goes through
                                ' CBool, so "True", "False" or numbers work and anything else
                                ' throws into the Catch.
                                oCheck.EditValue = False
                            Else
                                oCheck.EditValue = CBool(oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sNode, obj.Name)).InnerText)
                            End If
                        ' The grid's DataTable is emptied first and then refilled from the inner
                        ' XML of the grid's element, i.e. what WriteXml produced when saving. If
                        ' that element is missing, the exception comes after the Clear, so the
                        ' grid ends up empty.
                        Case "GridControl"
                            oGrid = obj
                            gridView = oGrid.MainView

                            dT = New DataTable
                            dT = oGrid.DataSource
                            dT.Clear()

                            xmlText = oXMLDoc.SelectSingleNode(String.Format("{0}{1}", sNode, obj.Name)).InnerXml
                            memoryStream = New MemoryStream(System.Text.Encoding.UTF8.GetBytes(xmlText))
                            xmlStream = memoryStream
                            dT.ReadXml(xmlStream)
                    End Select
                End If
            Catch ex As Exception
                Debug.Print(ex.Message)
            End Try

        Next
    End Sub
#End Region

#Region "Rows"
    ''' <summary>
    ''' Lists the view's rows as text, one line per row with the first six columns joined by
    ''' semicolons, e.g. "1;A;B;2;3;4" followed by a line break. The loop index is passed to
    ''' GetDataRow as a row handle, so the view's sorting and filtering decide order and content.
    ''' Every row needs at least six columns.
    ''' </summary>
    Public Function RowsToString(ByRef oView As DevExpress.XtraGrid.Views.Grid.GridView) As String
        Dim sText As String = ""

        For x As Int16 = 0 To oView.RowCount - 1
            Dim r As DataRow = oView.GetDataRow(x)
            sText = sText & r.Item(0) & ";" & r.Item(1) & ";" & r.Item(2) & ";" & r.Item(3) & ";" & r.Item(4) & ";" & r.Item(5) & vbNewLine
        Next

        Return sText
    End Function

    Public Sub StringToRows(ByRef oView As DevExpress.XtraGrid.Views.Grid.GridView, ByVal sText As String)
    End Sub
#End Region

#Region "XMLReadNode"
    ''' <summary>
    ''' Returns the text of the first child of the last node matching sNode in the main tariff
    ''' document, or "" when nothing matches or the XPath is invalid. The document is rebuilt from
    ''' GetEncryptedString(FileGewerbeHaupttarif) on every call.
    ''' </summary>
    Public Function ReadNode(ByVal sNode As String) As String
        Dim objDoc As New Xml.XmlDocument
        Dim objNav As Xml.XPath.XPathNavigator
        Dim objIter As Xml.XPath.XPathNodeIterator
        Dim Result As String
        Dim objSer As Xml.XPath.XPathNavigator

        ' With XmlResolver set to Nothing, LoadXml does not fetch external DTDs or entities.
        objDoc.XmlResolver = Nothing
        objDoc.LoadXml(GetEncryptedString(FileGewerbeHaupttarif))
        objNav = objDoc.CreateNavigator()

        Result = ""
        Try
            objIter = objNav.Select(sNode)
            While objIter.MoveNext()
                objSer = objIter.Current.Clone()
                ' MoveToFirstChild usually lands on the text node, so Value is the element's own
                ' text; with no child the navigator stays on the match, and Value returns all of
                ' its descendant text.
                objSer.MoveToFirstChild()
                Result = objSer.Value
            End While
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try

        ReadNode = Result
    End Function

    ''' <summary>
    ''' Same lookup as ReadNode but takes the first match and stops. It has no Try, so an invalid
    ''' XPath or a load failure reaches the caller as an exception.
    ''' </summary>
    Public Function ReadNodeFirst(ByVal sNode As String) As String
        Dim objDoc As New Xml.XmlDocument
        Dim objNav As Xml.XPath.XPathNavigator
        Dim objIter As Xml.XPath.XPathNodeIterator

        objDoc.XmlResolver = Nothing
        objDoc.LoadXml(GetEncryptedString(FileGewerbeHaupttarif()))
        objNav = objDoc.CreateNavigator()
        objIter = objNav.Select(sNode)
        ReadNodeFirst = ""
        While objIter.MoveNext()
            Dim objSer As Xml.XPath.XPathNavigator

            objSer = objIter.Current.Clone()
            objSer.MoveToFirstChild()

            ReadNodeFirst = objSer.Value

            Exit While
        End While
    End Function

    ''' <summary>
    ''' Works like ReadNode against the Betriebsarten document and also keeps the last match;
    ''' without a Try, errors go to the caller.
    ''' </summary>
    Public Function ReadNodeBetriebsart(ByVal sNode As String) As String
        Dim objDoc As New Xml.XmlDocument
        Dim objNav As Xml.XPath.XPathNavigator
        Dim objIter As Xml.XPath.XPathNodeIterator
        Dim objSer As Xml.XPath.XPathNavigator

        objDoc.XmlResolver = Nothing
        objDoc.LoadXml(GetEncryptedString(FileGewerbeBetriebsarten()))
        objNav = objDoc.CreateNavigator()
        objIter = objNav.Select(sNode)
        ReadNodeBetriebsart = ""
        While objIter.MoveNext()
            objSer = objIter.Current.Clone()
            objSer.MoveToFirstChild()

            ReadNodeBetriebsart = objSer.Value
        End While
    End Function
#End Region

    ''' <summary>
    ''' Copies the selection of a text, date or combo editor to the clipboard; other control types
    ''' are ignored, and errors are only logged.
    ''' </summary>
    Public Sub CopyClipboard(ByRef objControl As Object)
        Dim oText As DevExpress.XtraEditors.TextEdit
        Dim oDate As DevExpress.XtraEditors.DateEdit
        Dim oCombo As DevExpress.XtraEditors.ComboBoxEdit

        Try
            If TypeOf objControl Is DevExpress.XtraEditors.TextEdit Then
                oText = objControl
                oText.Copy()
            ElseIf TypeOf objControl Is DevExpress.XtraEditors.DateEdit Then
                oDate = objControl
                oDate.Copy()
            ElseIf TypeOf objControl Is DevExpress.XtraEditors.ComboBoxEdit Then
                oCombo = objControl
                oCombo.Copy()
            End If
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of CopyClipboard that cuts the selection from the same three editor types.
    ''' </summary>
    Public Sub CutClipboard(ByRef objControl As Object)
        Dim oText As DevExpress.XtraEditors.TextEdit
        Dim oDate As DevExpress.XtraEditors.DateEdit
        Dim oCombo As DevExpress.XtraEditors.ComboBoxEdit

        Try
            If TypeOf objControl Is DevExpress.XtraEditors.TextEdit Then
                oText = objControl
                oText.Cut()
            ElseIf TypeOf objControl Is DevExpress.XtraEditors.DateEdit Then
                oDate = objControl
                oDate.Cut()
            ElseIf TypeOf objControl Is DevExpress.XtraEditors.ComboBoxEdit Then
                oCombo = objControl
                oCombo.Cut()
            End If
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts clipboard content into the same three editor types; other controls are left alone.
    ''' </summary>
    Public Sub PasteClipboard(ByRef objControl As Object)
        Dim oText As DevExpress.XtraEditors.TextEdit
        Dim oDate As DevExpress.XtraEditors.DateEdit
        Dim oCombo As DevExpress.XtraEditors.ComboBoxEdit

        Try
            If TypeOf objControl Is DevExpress.XtraEditors.TextEdit Then
                oText = objControl
                oText.Paste()
            ElseIf TypeOf objControl Is DevExpress.XtraEditors.DateEdit Then
                oDate = objControl
                oDate.Paste()
            ElseIf TypeOf objControl Is DevExpress.XtraEditors.ComboBoxEdit Then
                oCombo = objControl
                oCombo.Paste()
            End If
        Catch ex As Exception
            Debug.Print(ex.Message)
        End Try
    End Sub

#Region "Konverter"
    ''' <summary>
    ''' Converts any value to Decimal, giving 0 for Nothing, non-numeric input or a failed
    ''' conversion, so the handlers below can compare and round without checks. IsNumeric and CDec
    ''' follow the current culture, so "12,5" reads as 12.5 under German settings.
    ''' </summary>
    Function MyDec(ByVal o As Object) As Decimal
        Try
            If IsNumeric(o) Then
                MyDec = CDec(o)
            Else
                MyDec = 0
            End If
        Catch ex As Exception
            MyDec = 0
        End Try
    End Function

#End Region

#Region "DevExpress"

    ''' <summary>
    ''' Empties a text box only while it is disabled; an enabled box keeps its text.
    ''' </summary>
    Public Sub deleteByDisable(ByRef o As DevExpress.XtraEditors.TextEdit)
        If o.Enabled = False Then o.Text = ""
    End Sub

    ''' <summary>
    ''' Unchecks a check box only while it is disabled; an enabled box keeps its state.
    ''' </summary>
    Public Sub deselectByDisable(ByRef o As DevExpress.XtraEditors.CheckEdit)
        If o.Enabled = False Then o.Checked = False
    End Sub

    ''' <summary>
    ''' Validates and reformats a numeric editor, rounding up to iPotenz decimals. A negative value
    ''' sets ErrorText and returns False unless bAllowNegative is True; anything else returns True,
    ''' including an empty box, which is set to Nothing. Non-numeric text counts as 0 through MyDec
    ''' and is rewritten as zero in the given format.
    ''' </summary>
    Public Function hndlFomat(ByRef o As DevExpress.XtraEditors.TextEdit, ByVal sFormat As String, Optional ByVal iPotenz As Int16 = 2, Optional ByVal bAllowNegative As Boolean = False) As Boolean
        Try
            Dim nVal As Double
            If o.Text = "" Then
                o.Text = Nothing
            Else
                If MyDec(o.EditValue) < 0 And bAllowNegative = False Then
                    o.ErrorText = MSG_NEGATIV_NOT_ALLOWED
                    Return False
                End If

                nVal = CDbl(MyDec(o.EditValue))
                ' The value is rounded to 8 places, scaled by 10^iPotenz and rounded to 3 places;
                ' this second rounding removes binary noise before Ceiling. With iPotenz 2, 0.29
                ' times 100 is 28.999999999999996, which rounds to 29 so Ceiling keeps 0.29;
                ' Ceiling alone would give 0.30.
                nVal = Round(nVal, 8)
                nVal = nVal * (10 ^ iPotenz)
                nVal = Round(nVal, 3)
                ' Ceiling rounds toward positive infinity: 12.341 scales to 1234.1, rises to 1235
                ' and ends as 12.35, while an allowed -12.341 ends as -12.34.
                nVal = Math.Ceiling(nVal)
                nVal = nVal / (10 ^ iPotenz)

                ' Format uses the current culture's separators, so "#,##0.00 €" shows 1234.5 as
                ' "1.234,50 €" under German settings.
                o.Text = Format(nVal, sFormat)
            End If

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function hndlFomatCurrency2(ByRef o As DevExpress.XtraEditors.TextEdit) As Boolean
        ' Currency with two decimals, rounded up to the next cent.
        Return hndlFomat(o, "#,##0.00 €", 2)
    End Function

    Public Function hndlFomatCurrency0(ByRef o As DevExpress.XtraEditors.TextEdit) As Boolean
        ' Whole currency units, rounded up, so 10.01 becomes "11 €".
        Return hndlFomat(o, "#,##0 €", 0)
    End Function

    Public Function hndlFomatNumeric0(ByRef o As DevExpress.XtraEditors.TextEdit, Optional ByVal bAllowNegative As Boolean = False) As Boolean
        ' Whole numbers; negatives pass only when bAllowNegative is True.
        Return hndlFomat(o, "#,##0", 0, bAllowNegative)
    End Function

    Public Function hndlFomatNumeric1(ByRef o As DevExpress.XtraEditors.TextEdit) As Boolean
        Return hndlFomat(o, "#,##0.0", 1)
    End Function

    Public Function hndlFomatNumeric2(ByRef o As DevExpress.XtraEditors.TextEdit) As Boolean
        Return hndlFomat(o, "#,##0.00", 2)
    End Function

    Public Function hndlFomatNumeric2SN(ByRef o As DevExpress.XtraEditors.TextEdit) As Boolean
        ' Two decimals, checked through hndlPercent_100_100, so negative values between -100 and 0
        ' are accepted here unlike the other numeric handlers.
        Return hndlPercent_100_100(o, "#,##0.00", 2)
    End Function

    Public Function hndlFomatNumeric3(ByRef o As DevExpress.XtraEditors.TextEdit) As Boolean
        Return hndlFomat(o, "#,##0.000", 3)
    End Function

    ''' <summary>
    ''' Gives "" for zero instead of a formatted 0; any other value is formatted with sFormat.
    ''' </summary>
    Public Function FormatNot0(ByVal nVal As Decimal, ByVal sFormat As String) As String
        If nVal = 0 Then Return "" Else Return Format(nVal, sFormat)
    End Function

    ''' <summary>
    ''' Accepts 0 to 100 inclusive and rounds up to iPotenz decimals like hndlFomat, in one
    ''' expression without the preceding 8-place rounding. Negative input is rejected regardless of
    ''' bAllowNegative. The check runs before rounding, so 99.991 with iPotenz 2 becomes 100.00,
    ''' while 100.001 is rejected.
    ''' </summary>
    Public Function hndlPercent_0_100(ByRef o As DevExpress.XtraEditors.TextEdit, ByVal sFormat As String, Optional ByVal iPotenz As Int16 = 2, Optional ByVal bAllowNegative As Boolean = False) As Boolean
        Try
            If o.Text = "" Then
                o.Text = Nothing
            Else
                If MyDec(o.EditValue) < 0 Then
                    o.ErrorText = MSG_NEGATIV_NOT_ALLOWED
                    Return False
                End If
                If MyDec(o.EditValue) > 100 Then
                    o.ErrorText = MSG_OVER100_NOT_ALLOWED
                    Return False
                End If

                o.Text = Format((Math.Ceiling(Math.Round(CDbl(MyDec(o.EditValue)) * (10 ^ iPotenz), 3)) / (10 ^ iPotenz)), sFormat)
            End If

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Accepts values strictly between -100 and 100; both bounds and anything beyond get
    ''' MSG_100_NOT_ALLOWED. Rounding is upward as in hndlFomat, so -12.345 becomes -12.34, and
    ''' 99.999 passes the check and is shown as 100.00 in the format.
    ''' </summary>
    Public Function hndlPercent_100_100(ByRef o As DevExpress.XtraEditors.TextEdit, ByVal sFormat As String, Optional ByVal iPotenz As Int16 = 2, Optional ByVal bAllowNegative As Boolean = False) As Boolean
        Try
            If o.Text = "" Then
                o.Text = Nothing
            Else
                If MyDec(o.EditValue) <= -100 Then
                    o.ErrorText = MSG_100_NOT_ALLOWED
                    Return False
                End If
                If MyDec(o.EditValue) >= 100 Then
                    o.ErrorText = MSG_100_NOT_ALLOWED
                    Return False
                End If

                o.Text = Format((Math.Ceiling(Math.Round(CDbl(MyDec(o.EditValue)) * (10 ^ iPotenz), 3)) / (10 ^ iPotenz)), sFormat)
            End If

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
#End Region

#Region "Updates"
    ''' <summary>
    ''' The update is offered only when telraVo.exe is in the application folder.
    ''' After the user agrees, the date is stored in Updateprüfung and the application exits.
    ''' </summary>
    Public Sub UpdateApplication()
        Try
            Dim sUpdater As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "telraVo.exe")

            If My.Computer.FileSystem.FileExists(sUpdater) = True Then
                If MsgBox(String.Format("Für die Aktualisierung der Anwendung wird diese kurzzeitig geschlossen!{0}{0}Möchten Sie fortfahren?", vbNewLine), MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Dialog Gewerbe Tarifrechner") = MsgBoxResult.Yes Then
                    My.Settings.Updateprüfung = Date.Today
                    Dim prcBrowser As New System.Diagnostics.Process
                    ' Process.Start returns without waiting, so Application.Exit closes this
                    ' program while the started updater keeps running.
                    System.Diagnostics.Process.Start(sUpdater)
                    Application.Exit()
                End If
            Else
                MsgBox(String.Format("Die Aktualisierungsanwendung steht leider nicht zur Verfügung!{0}{0}Prüfen Sie bitte Ihre Installation und wenden sich ggf. an den Support.", vbNewLine), MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
            End If
        Catch ex As Exception
            MsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Hands the files to the DevExpress EmailSender with oForm as owner, using the given subject
    ''' and body and a fixed recipient; any failure is shown in a message box.
    ''' </summary>
    Public Sub SendMailWithAttach(ByRef oForm As Object, ByRef sFiles() As String, Optional ByVal sSubject As String = "Dialog Gewerbe", Optional ByVal sBody As String = "")
        Try
            Dim EmailSender As New DevExpress.XtraPrinting.Export.EmailSender(oForm)

            Dim Options As New DevExpress.XtraPrinting.EmailOptions()
            Options.Subject = sSubject
            Options.Body = sBody
            Options.RecipientAddress = "support@mail.example"
            EmailSender.Send(sFiles, Options)
        Catch ex As Exception
            MsgBox(String.Format("Anwendungsfehler aufgetreten: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try

        Dim GridOptions As New DevExpress.XtraPrinting.XpsExportOptions()
    End Sub

    ''' <summary>
    ''' Shows a print dialog that offers only whole-document printing and returns the chosen printer
    ''' name, with the copy count in iCopies; on Cancel it returns "" and sets iCopies to -1.
    ''' </summary>
    Public Function GetPrinterDevice(ByRef iCopies As Integer) As String
        Dim printDialog As PrintDialog = New PrintDialog()
        printDialog.AllowCurrentPage = False
        printDialog.AllowPrintToFile = False
        printDialog.AllowSelection = False
        printDialog.AllowSomePages = False

        If (printDialog.ShowDialog() = DialogResult.OK) Then
            iCopies = printDialog.PrinterSettings.Copies
            Return printDialog.PrinterSettings.PrinterName
        Else
            iCopies = -1
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Walks every named control under oParent, children first: read-only TextEdits lose their
    ''' border and group boxes stop using the disabled-state painter, while other types stay
    ''' unchanged. The result is always "".
    ''' </summary>
    Public Function SetRentadorFormatObject(ByRef oParent As Object) As String
        Dim obj As Object

        For Each obj In oParent.controls
            If obj.HasChildren Then SetRentadorFormatObject(obj)

            If obj.name = "" Then
            Else
                Try
                    Select Case TypeName(obj)
                        Case "LabelControl"
                        Case "TextEdit"
                            Dim oText As DevExpress.XtraEditors.TextEdit
                            oText = obj
                            If oText.Properties.ReadOnly Then
                                oText.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
                            End If
                        Case "MemoEdit", "DateEdit", "ComboBoxEdit", "RadioGroup", "CheckEdit"
                        Case "GroupControl"
                            Dim oGroup As DevExpress.XtraEditors.GroupControl
                            oGroup = obj
                            oGroup.UseDisabledStatePainter = False
                        Case "XtraTabPage", "XtraTabControl", "TableLayoutPanel", "Panel", "PanelControl", "SimpleButton", "TrackBarControl", "BarDockControl", "DockedBarControl", "GridControl", "TextBoxMaskBox"
                    End Select
                Catch ex As Exception
                End Try
            End If
        Next

        Return ""
    End Function
#End Region

#Region "Validation"
    ''' <summary>
    ''' Shows an error icon on the left of a check box when bValid is False and clears it otherwise;
    ''' the result equals bValid. The ErrorProvider overloads below follow the same pattern for
    ''' other editors.
    ''' </summary>
    Public Function ValidateCheckbox(ByRef oErrorProvider As ErrorProvider, ByRef o As CheckEdit, ByVal bValid As Boolean) As Boolean
        'validieren eines Checkbx-Feldes
        oErrorProvider.SetIconAlignment(o, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        oErrorProvider.SetIconPadding(o, 2)
        If bValid = False Then
            oErrorProvider.SetError(o, "Eingabe erforderlich")
            Return False
        Else
            oErrorProvider.SetError(o, "")
            Return True
        End If
    End Function

    Public Function ValidateOption(ByRef oErrorProvider As ErrorProvider, ByRef o As RadioGroup) As Boolean
        'validieren eines Option Buttons
        oErrorProvider.SetIconAlignment(o, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        ' No selection, index -1, is the error case.
        If o.SelectedIndex = -1 Then
            oErrorProvider.SetError(o, "Eingabe erforderlich")
            Return False
        Else
            oErrorProvider.SetError(o, "")
            Return True
        End If
    End Function

    Public Function ValidateText(ByRef oErrorProvider As ErrorProvider, ByRef o As TextEdit) As Boolean
        'validieren eines Textfeldes
        oErrorProvider.SetIconAlignment(o, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        ' An empty EditValue is the error case; the comparison is late-bound because EditValue is
        ' an Object.
        If o.EditValue = "" Then
            oErrorProvider.SetError(o, "Eingabe erforderlich")
            Return False
        Else
            oErrorProvider.SetError(o, "")
            Return True
        End If
    End Function

    Public Function ValidateDate(ByRef oErrorProvider As ErrorProvider, ByRef o As DateEdit) As Boolean
        'validieren eines DateControls
        oErrorProvider.SetIconAlignment(o, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        ' Only Nothing counts as missing; any set date passes.
        If IsNothing(o.EditValue) Then
            oErrorProvider.SetError(o, "Eingabe erforderlich")
            Return False
        Else
            oErrorProvider.SetError(o, "")
            Return True
        End If
    End Function

    Public Function ValidateCombo(ByRef oErrorProvider As ErrorProvider, ByRef o As ComboBoxEdit) As Boolean
        'validieren eines ComboBox-Controls
        oErrorProvider.SetIconAlignment(o, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        ' Only an empty value is an error here; the overload without an ErrorProvider further down
        ' also rejects the placeholder "Bitte wählen Sie...".
        If o.EditValue = "" Then
            oErrorProvider.SetError(o, "Eingabe erforderlich")
            Return False
        Else
            oErrorProvider.SetError(o, "")
            Return True
        End If
    End Function

    Public Function ValidateCombo(ByRef oErrorProvider As ErrorProvider, ByRef o As LookUpEdit) As Boolean
        'validieren eines LookUp-Controls
        oErrorProvider.SetIconAlignment(o, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        If o.EditValue = "" Then
            oErrorProvider.SetError(o, "Eingabe erforderlich")
            Return False
        Else
            oErrorProvider.SetError(o, "")
            Return True
        End If
    End Function

    ''' <summary>
    ''' Overloads without an ErrorProvider mark errors by colouring the control through
    ''' SetValidationError and return True for valid input.
    ''' </summary>
    Public Function ValidateCheckbox(ByRef o As CheckEdit, ByVal bValid As Boolean) As Boolean
        SetValidationError(Not bValid, o)
        Return bValid
    End Function

    Public Function ValidateOption(ByRef o As RadioGroup) As Boolean
        SetValidationError(o.SelectedIndex = -1, o)
        Return Not (o.SelectedIndex = -1)
    End Function

    Public Function ValidateText(ByRef o As TextEdit) As Boolean
        SetValidationError(o.EditValue = "", o)
        Return Not (o.EditValue = "")
    End Function

    Public Function ValidateDate(ByRef o As DateEdit) As Boolean
        SetValidationError(IsNothing(o.EditValue), o)
        Return Not IsNothing(o.EditValue)
    End Function

    Public Function ValidateCombo(ByRef o As ComboBoxEdit) As Boolean
        ' Besides an empty value, the placeholder entry "Bitte wählen Sie..." counts as no choice.
        SetValidationError(o.EditValue = "" Or o.EditValue = "Bitte wählen Sie...", o)
        Return Not (o.EditValue = "" Or o.EditValue = "Bitte wählen Sie...")
    End Function

    Public Function ValidateCombo(ByRef o As LookUpEdit) As Boolean
        SetValidationError(o.EditValue = "", o)
        Return Not (o.EditValue = "")
    End Function
#End Region

#Region "Functions"
    ''' <summary>
    ''' True only for a non-empty string made of the digits 0 to 9, e.g. "0042"; signs, separators
    ''' and spaces fail the digit loop even where IsNumeric accepts them, as for "-5" or "1.000".
    ''' </summary>
    Public Function NurZahlen(ByVal Text As String) As Boolean
        Dim i As Integer
        If Text.Length = 0 Then
            'Leere Zeichenkette
            Return False
        ElseIf Not IsNumeric(Text) Then
            'kein numersicher Text
            Return False
        Else
            For i = 0 To Text.Length - 1
                If Not "0123456789".Contains(Text(i)) Then
                    Return False
                End If
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' Checks characters only, not their order: digits, space and - + ( ) / are allowed, so "+49
    ''' (0) 30/123-4" passes and so does "///". Empty text fails.
    ''' </summary>
    Public Function IsTelefon(ByVal Text As String) As Boolean
        Dim i As Integer
        If Text.Length = 0 Then
            'Leere Zeichenkette
            Return False
        Else
            For i = 0 To Text.Length - 1
                If Not "0123456789-+() /".Contains(Text(i)) Then
                    Return False
                End If
            Next
        End If
        Return True
    End Function

    Public Function IsMail(ByVal sText As String) As Boolean
        Dim sPattern As String

        sPattern = "^([\w-]+\.)*?[\w-]+@[\w-]+\.([\w-]+\.)*?[\w]+$"

        Return Regex.IsMatch(sText, sPattern)
    End Function
#End Region

#Region "Application"
#Region "Paths"
    ''' <summary>
    ''' Each tariff path function builds the application folder, the Verzeichnis_Tarife setting and
    ''' a file name into one path and returns it when the file exists; otherwise, or after an
    ''' exception, it shows an error and returns "". The setting is appended straight to the
    ''' application folder, which has no trailing backslash, so the setting itself starts with one.
    ''' </summary>
    Public Function FileSelektaTarif() As String
        Try
            Dim sFile As String
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, My.Settings.Gewerbe_Betriebsarten)
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            MsgBox("Die XML-Datei mit den Betriebsarten wurden nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    Public Function FileLandwirtschaftTarif() As String
        Try
            Dim sFile As String
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, My.Settings.Landwirtschaft_Betriebsarten)
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            MsgBox("Die XML-Datei mit den Betriebsarten wurden nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    Public Function FileHaupttarif() As String
        Try
            Dim sFile As String
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, My.Settings.Gewerbe_Tarif)
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            MsgBox("Die XML-Datei mit den Betriebsarten wurden nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    Public Function FileHaftTarif() As String
        Try
            Dim sFile As String
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, "\Haft Betriebsarten.xml")
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            ' From here on the path functions report through the custom message dialog defined
            ' below rather than MsgBox.
            RentadorMsgBox("Die XML-Datei mit den Haft-Betriebsarten wurden nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    Public Function FileUnfallBetriebsarten() As String
        Try
            Dim sFile As String
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, "\Unfall Betriebsarten.xml")
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            RentadorMsgBox("Die XML-Datei mit den Unfall-Betriebsarten wurden nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    Public Function FileGebaeudeTarif() As String
        Try
            Dim sFile As String
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, "\Gebäude Betriebsarten.xml")
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            RentadorMsgBox("Die XML-Datei mit den Gebäude-Betriebsarten wurden nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    Public Function FileInhaltTarif() As String
        Try
            Dim sFile As String
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, "\Inhalt Tarifwerk.xml")
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            RentadorMsgBox("Die XML-Datei mit dem Tarifwerk für Inhalt wurden nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Same pattern for any file name passed in sFile; the parameter has no declared type and is
    ''' used as text.
    ''' </summary>
    Public Function FullPathFileTarif(ByVal sFile) As String
        Try
            Dim sRef As String
            sRef = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, sFile)
            If My.Computer.FileSystem.FileExists(sRef) Then Return sRef
            RentadorMsgBox("Die XML-Datei mit dem Tarifwerk für Inhalt wurden nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    Public Function FileHaftZusatzrisiken() As String
        Dim sRef As String
        Try
            sRef = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, "\Haft Zusatzrisiken.xml")
            If My.Computer.FileSystem.FileExists(sRef) Then Return sRef
            ' When the file is missing from the tariff folder, a second fixed absolute location is
            ' tried before the error is shown; the message appends the first path that was
            ' checked.
            If My.Computer.FileSystem.FileExists("A:\_PROJEKTE_\Rentador\Gewerbe Tarifrechner\Source\Tarifrechner\bin\Debug\Tarife\Haft Zusatzrisiken.xml") Then Return "A:\_PROJEKTE_\Rentador\Gewerbe Tarifrechner\Source\Tarifrechner\bin\Debug\Tarife\Haft Zusatzrisiken.xml"
            RentadorMsgBox("Die XML-Datei mit den Haft-Zusatzrisiken wurden nicht gefunden!" & sRef, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    Public Function FileHaftProduktbeschreibungen() As String
        Try
            Dim sFile As String
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, "\Haft Produktbeschreibungen.xml")
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            RentadorMsgBox("Die XML-Datei mit den Haft-Produktbeschreibungen wurden nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    Public Function FileGDVUmrechnungsfaktoren() As String
        Try
            Dim sFile As String
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, "\Haft GDV Faktoren.xml")
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            RentadorMsgBox("Die XML-Datei mit den GDV-Umrechnungsfaktoren wurden nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    Public Function FileGebäudeAnlagen() As String
        Try
            Dim sFile As String
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, "\Gebäude Anlagen.xml")
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            RentadorMsgBox("Die XML-Datei mit den Verweisen auf die Anlagen zur Gebäudeversicherung wurde nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    Public Function FileHaftAnlagen() As String
        Try
            Dim sFile As String
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, "\Haft Anlagen.xml")
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            RentadorMsgBox("Die XML-Datei mit den Verweisen auf die Anlagen zur Haftpflichtversicherung wurde nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    Public Function FileAnlagen() As String
        Try
            Dim sFile As String
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, My.Settings.Gewerbe_Anlagen)
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            RentadorMsgBox("Die XML-Datei mit den Verweisen auf die Anlagen zur Geschäftsversicherung wurde nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    Public Function FileLWAnlagen() As String
        Try
            Dim sFile As String
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, "\LW Anlagen.xml")
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            RentadorMsgBox("Die XML-Datei mit den Verweisen auf die Anlagen zur Geschäftsversicherung wurde nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function

    Public Function FileGUVAnlagen() As String
        Try
            Dim sFile As String
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, "\GUV Anlagen.xml")
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            RentadorMsgBox("Die XML-Datei mit den Verweisen auf die Anlagen zur Geschäftsversicherung wurde nicht gefunden!", MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Catch ex As Exception
            RentadorMsgBox(ex.Message, MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        End Try
        Return ""
    End Function
#End Region

    ''' <summary>
    ''' Shows a message in the application's own dialog, hiding the global dialog gDlg meanwhile and
    ''' showing it again afterwards. The style picks icon, buttons and a default header used when
    ''' sHeader is empty: Critical, Information and Exclamation show a single Schließen button,
    ''' Question shows Ja and Nein. Combined styles match no case, leaving the dialog's default
    ''' buttons and an empty header unless one is passed. The dialog's DialogResult is returned
    ''' converted to MsgBoxResult.
    ''' </summary>
    Public Function RentadorMsgBox(ByVal sMessage As String, ByVal oStyle As MsgBoxStyle, Optional sHeader As String = "") As MsgBoxResult
        Dim bFrm As Boolean
        Dim dlg As dlgMessage

        ' gDlg has to exist, because its Visible state is read even when it is hidden.
        bFrm = gDlg.Visible
        If bFrm Then gDlg.Visible = False
        dlg = New dlgMessage

        Select Case oStyle
            Case MsgBoxStyle.Critical
                If sHeader = "" Then sHeader = "Es ist ein Anwendungsfehler aufgetreten!"
                dlg.picError.Visible = True
                dlg.cmdCancel.Visible = False
                dlg.cmdOK.Text = "Schließen"
            Case MsgBoxStyle.Information
                If sHeader = "" Then sHeader = "Beachten Sie bitte folgende Information!"
                dlg.picInfo.Visible = True
                dlg.cmdCancel.Visible = False
                dlg.cmdOK.Text = "Schließen"
            Case MsgBoxStyle.Exclamation
                If sHeader = "" Then sHeader = "Prüfen Sie bitte die Eingabe!"
                dlg.picWarn.Visible = True
                dlg.cmdCancel.Visible = False
                dlg.cmdOK.Text = "Schließen"
            Case MsgBoxStyle.Question
                If sHeader = "" Then sHeader = "Bestätigen Sie bitte den Vorgang!"
                dlg.picQuestion.Visible = True
                dlg.cmdCancel.Visible = True
                dlg.cmdCancel.Text = "Nein"
                dlg.cmdOK.Text = "Ja"
        End Select
        dlg.lblHeader.Text = sHeader
        dlg.lblMessage.Text = sMessage

        RentadorMsgBox = dlg.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here
        ' explicitly.
        dlg.Dispose()

        If bFrm Then
            gDlg.Visible = True
            gDlg.Show()
            gDlg.Refresh()
        End If
    End Function
#End Region

#Region "Validation"
    ''' <summary>
    ''' With a message, shows it, flags the editor through ErrorText and IsError and returns True;
    ''' with "" it clears both flags and returns False, so the result says whether an error was
    ''' reported.
    ''' </summary>
    Public Function ShowValidationError(ByRef o As genTextEdit, ByVal sError As String) As Boolean
        If sError <> "" Then
            RentadorMsgBox(sError, MsgBoxStyle.Exclamation)
            o.ErrorText = sError
            o.IsError = True
            Return True
        Else
            o.ErrorText = ""
            o.IsError = False
            Return False
        End If
    End Function

    ''' <summary>
    ''' Paints the control with the shared error colour and always returns False; controls without a
    ''' BackColor property are silently ignored.
    ''' </summary>
    Public Function SetValidationError(ByRef o As Object) As Boolean
        Try
            o.BackColor = globalLayout.ERROR_BACKCOLOR
        Catch ex As Exception
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Returns the opposite of bBedingung. True sets the error colour on BackColor; False resets
    ''' Properties.Appearance.BackColor, to transparent for option and check controls and white for
    ''' all others. Exceptions from controls lacking these properties are swallowed.
    ''' </summary>
    Public Function SetValidationError(ByVal bBedingung As Boolean, ByRef o As Object) As Boolean
        If bBedingung Then
            Try
                o.BackColor = globalLayout.ERROR_BACKCOLOR
            Catch ex As Exception
            End Try
            Return False
        Else
            Try
                If TypeName(o) = "RadioGroup" Or TypeName(o) = "genOptionBox" Or TypeName(o) = "genCheckEdit" Then
                    o.Properties.Appearance.BackColor = Color.Transparent
                Else
                    o.Properties.Appearance.BackColor = Color.White
                End If
            Catch ex As Exception
            End Try
            Return True
        End If
    End Function
#End Region
End Module

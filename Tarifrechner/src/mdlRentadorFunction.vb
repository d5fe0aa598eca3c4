' Provides shared helpers for the forms: time-stamped document and ID numbers, lookup of the
' tariff, business-type and notes XML files from the settings, DevExpress tooltips, delete
' confirmation, key-press filters, rounding and version comparison. The number builders read the
' clock once per call and build the same 13 digit stamp with a mod 11 check value. When no file is
' found, or an exception occurs, the file lookups show a message box and return an empty string,
' so callers must test for an empty path before loading. The key filters take KeyPress event
' arguments, and setting Handled stops the character from reaching the control.
Imports Tarifrechner.mdlCommonFunction
Imports DevExpress.XtraEditors

Module mdlRentadorFunction
    ''' <summary>
    ''' One instance is shared by every caller of this module.
    ''' </summary>
    Public goInteressenten As New clsInteressentenDatenbank

    ''' <summary>
    ''' Builds a document number: agency prefix, then a 13 digit time stamp, then a mod-11
    ''' check value. Two calls in the same millisecond give the same number.
    ''' </summary>
    Public Function DocumentNumber(Optional ByVal sAgentur As String = "") As Object
        Dim iY As Integer
        Dim sM, sJ, sA, sH, sS, sMs As String
        Dim lNumm As Long
        ' The clock is read once, so every part of the stamp comes from the same instant. Separate
        ' reads could pair a second with the millisecond of the next second.
        Dim dNow As Date = Date.Now()

        If sAgentur = "" Then
            sAgentur = gcVM.Agentur6(-1)
        End If

        ' The characters &, quote, < and > have special meaning in XML markup. The ampersand
        ' becomes a plus and the others become spaces, so the prefix keeps its length.
        sAgentur = Replace(sAgentur, "&", "+")
        sAgentur = Replace(sAgentur, """", " ")
        sAgentur = Replace(sAgentur, "<", " ")
        sAgentur = Replace(sAgentur, ">", " ")

        iY = dNow.Year
        ' This takes only the last digit of the four digit year, for example 2024 gives "4", so
        ' stamps ten years apart can coincide.
        sJ = iY.ToString.Substring(3, 1)
        ' The day of year is padded to three digits, from 001 to 366.
        sA = Format(dNow.DayOfYear, "000")
        sH = Format(dNow.Hour, "00")
        sM = Format(dNow.Minute, "00")
        sS = Format(dNow.Second, "00")
        ' The milliseconds are padded to three digits, so the time stamp always has the same
        ' length.
        sMs = Format(dNow.Millisecond, "000")
        ' 1+3+2+2+2+3 = 13 digits, which fits in a Long. For day 5 at 09:07:03.045 in 2024
        ' this gives "4"+"005"+"09"+"07"+"03"+"045" = 4005090703045.
        lNumm = CLng(sJ & sA & sH & sM & sS & sMs)
        ' The check value is 0 to 10, so one or two characters are appended. In the example,
        ' 4005090703045 Mod 11 = 3.
        lNumm = lNumm Mod (11)
        If lNumm > 10 Then lNumm = lNumm - 10

        ' Index {7} comes first, so the prefix leads and the check value trails. With prefix "AB",
        ' the example above yields "AB40050907030453"; a check value of 10 adds two characters.
        Return String.Format("{7}{0}{1}{2}{3}{4}{5}{6}", sJ, sA, sH, sM, sS, sMs, lNumm, sAgentur)

    End Function
    ''' <summary>
    ''' Builds the same time stamp and check value as DocumentNumber, but with no agency prefix and
    ''' no lookup in gcVM. Two calls within one millisecond return the same value.
    ''' </summary>
    Public Function IDnumber() As Object
        Dim iY As Integer
        Dim sM, sJ, sA, sH, sS, sMs As String
        Dim lNumm As Long
        Dim dNow As Date = Date.Now()

        iY = dNow.Year
        sJ = iY.ToString.Substring(3, 1)
        sA = Format(dNow.DayOfYear, "000")
        sH = Format(dNow.Hour, "00")
        sM = Format(dNow.Minute, "00")
        sS = Format(dNow.Second, "00")
        sMs = Format(dNow.Millisecond, "000")
        lNumm = CLng(sJ & sA & sH & sM & sS & sMs)
        lNumm = lNumm Mod (11)
        If lNumm > 10 Then lNumm = lNumm - 10

        Return String.Format("{7}{0}{1}{2}{3}{4}{5}{6}", sJ, sA, sH, sM, sS, sMs, lNumm, "")

    End Function
    ''' <summary>
    ''' Looks for the main tariff XML first under the application directory. The folder setting is
    ''' appended to that directory with no separator inserted, then a backslash and the file setting
    ''' follow.
    ''' </summary>
    Public Function FileGewerbeHaupttarif() As String
        Try
            Dim sFile As String

            'Control
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, My.Settings.Gewerbe_Tarif)
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile

            sFile = String.Format("D:\root\Projektdaten\Rentador\Gewerbetarifrechner\Source\Tarifrechner\bin\Debug\{0}\{1}", My.Settings.Verzeichnis_Tarife, My.Settings.Gewerbe_Tarif)
            sFile = String.Format("D:\root\Projekte\Rentador\Gewerbe Tarifrechner\Source\Tarifrechner\bin\Debug\{0}\{1}", My.Settings.Verzeichnis_Tarife, My.Settings.Gewerbe_Tarif)
            sFile = String.Format("A:\_PROJEKTE_\Rentador\Gewerbe Tarifrechner\Source\Tarifrechner\bin\Debug{0}\{1}", My.Settings.Verzeichnis_Tarife, My.Settings.Gewerbe_Tarif)
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile
            MsgBox(sFile)

            ' When no path exists, the last tried path and then the not-found message are shown,
            ' and the function falls through to return an empty string.
            MsgBox("Die XML-Datei mit dem Tarif wurde nicht gefunden!", MsgBoxStyle.Critical, Tarifrechner.APPL_TITLE)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Tarifrechner.APPL_TITLE)
        End Try
        Return ""

    End Function
    ''' <summary>
    ''' Follows the same lookup as the main tariff, using the accident tariff file setting. The
    ''' not-found message names the last path tried.
    ''' </summary>
    Public Function FileUnfallTarif() As String
        Try
            Dim sFile As String

            'Control
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, My.Settings.Unfall_Tarif)
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile

            sFile = String.Format("D:\root\Projektdaten\Rentador\Gewerbetarifrechner\Source\Tarifrechner\bin\Debug\{0}\{1}", My.Settings.Verzeichnis_Tarife, My.Settings.Unfall_Tarif)
            sFile = String.Format("D:\root\Projekte\Rentador\Gewerbe Tarifrechner\Source\Tarifrechner\bin\Debug\{0}\{1}", My.Settings.Verzeichnis_Tarife, My.Settings.Unfall_Tarif)
            sFile = String.Format("A:\_PROJEKTE_\Rentador\Gewerbe Tarifrechner\Source\Tarifrechner\bin\Debug{0}\{1}", My.Settings.Verzeichnis_Tarife, My.Settings.Unfall_Tarif)
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile

            MsgBox(String.Format("Die XML-Datei '{0}' mit dem Tarif wurde nicht gefunden!", sFile), MsgBoxStyle.Critical, Tarifrechner.APPL_TITLE)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Tarifrechner.APPL_TITLE)
        End Try
        Return ""

    End Function
    ''' <summary>
    ''' Tries two locations for the business-type XML, the application directory first. If neither
    ''' exists, it returns an empty string after a message.
    ''' </summary>
    Public Function FileGewerbeBetriebsarten() As String
        Try
            Dim sFile As String

            'Control
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, My.Settings.Gewerbe_Betriebsarten)
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile

            sFile = String.Format("A:\_PROJEKTE_\Rentador\Gewerbe Tarifrechner\Source\Tarifrechner\bin\Debug{0}\{1}", My.Settings.Verzeichnis_Tarife, My.Settings.Gewerbe_Betriebsarten)
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile

            MsgBox("Die XML-Datei mit den Betriebsarten wurde nicht gefunden!", MsgBoxStyle.Critical, Tarifrechner.APPL_TITLE)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Tarifrechner.APPL_TITLE)
        End Try
        Return ""

    End Function
    ''' <summary>
    ''' Uses the same two-step lookup for the notes XML and returns an empty string when neither
    ''' file exists.
    ''' </summary>
    Public Function FileGewerbeHinweis() As String
        Try
            Dim sFile As String

            'Control
            sFile = String.Format("{0}{1}\{2}", My.Application.Info.DirectoryPath, My.Settings.Verzeichnis_Tarife, My.Settings.Gewerbe_Hinweise)
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile

            sFile = String.Format("A:\_PROJEKTE_\Rentador\Gewerbe Tarifrechner\Source\Tarifrechner\bin\Debug{0}\{1}", My.Settings.Verzeichnis_Tarife, My.Settings.Gewerbe_Hinweise)
            If My.Computer.FileSystem.FileExists(sFile) Then Return sFile

            MsgBox("Die XML-Datei mit den Hinweisen wurde nicht gefunden!", MsgBoxStyle.Critical, Tarifrechner.APPL_TITLE)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Tarifrechner.APPL_TITLE)
        End Try
        Return ""

    End Function

    ''' <summary>
    ''' Builds a DevExpress tooltip with a red title, the about icon and a light grey body. The
    ''' footer is optional.
    ''' </summary>
    Public Function GetSuperTip(sTitle As String, sText As String, Optional sFusszeile As String = "") As DevExpress.Utils.SuperToolTip
        Dim oSuperTip As New DevExpress.Utils.SuperToolTip
        Dim superToolTipSetupArgs1 As New DevExpress.Utils.SuperToolTipSetupArgs

        superToolTipSetupArgs1.Title.Text = sTitle
        superToolTipSetupArgs1.Title.Appearance.ForeColor = Color.FromArgb(153, 0, 0)
        superToolTipSetupArgs1.Contents.Appearance.BackColor = Color.FromArgb(224, 224, 227)
        superToolTipSetupArgs1.Contents.Appearance.BackColor2 = Color.FromArgb(224, 224, 227)
        ' With HTML allowed, sText can carry markup tags that the tooltip renders, rather than
        ' showing them as text.
        superToolTipSetupArgs1.Contents.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        superToolTipSetupArgs1.Contents.Text = sText
        ' The separator line appears only when a footer text is given, so an empty footer leaves
        ' no stray line.
        superToolTipSetupArgs1.ShowFooterSeparator = sFusszeile <> ""
        superToolTipSetupArgs1.Footer.Text = sFusszeile
        superToolTipSetupArgs1.Title.Appearance.Image = My.Resources.about
        superToolTipSetupArgs1.Title.Appearance.Options.UseImage = True
        superToolTipSetupArgs1.Title.Image = My.Resources.about

        oSuperTip.Padding = New System.Windows.Forms.Padding(4)
        oSuperTip.Setup(superToolTipSetupArgs1)

        Return oSuperTip

    End Function

    ''' <summary>
    ''' Returns True when the delete may go ahead. If the layout setting turns the dialog off, it
    ''' returns True without asking. Otherwise it returns True only when the message box result
    ''' equals Ok.
    ''' </summary>
    Public Function DeleteDetailRecord() As Boolean
        If globalLayout.DIALOG_DELETE_DETAIL Then
            If RentadorMsgBox("Möchten Sie den aktuellen Datensatz tatsächlich löschen?", MsgBoxStyle.Question, "") = MsgBoxResult.Ok Then Return True
        Else
            Return True
        End If

        Return False

    End Function

    Public Sub NichtImplementiert()
        RentadorMsgBox("Die aufgerufene Funktionalität ist leider noch nicht implementiert.", MsgBoxStyle.Exclamation, "Vielen Dank für das Testen der Funktionen!")

    End Sub

    Public Sub EingabeNurZiffernErlaubt(ByRef sender As Object, ByRef e As System.Windows.Forms.KeyPressEventArgs)
        ' Key codes 48 to 57 are the digits 0 to 9. Any other key, except Backspace (8), gets
        ' Handled set and is dropped.
        Select Case Asc(e.KeyChar)
            Case 8, 48 To 57             '8 = Backspace - Return True
            Case Else
                e.Handled = True
        End Select

    End Sub
    Public Sub EingabeNurZahlenErlaubt(ByRef sender As Object, ByRef e As System.Windows.Forms.KeyPressEventArgs)
        Select Case Asc(e.KeyChar)
            ' Both 44 (comma) and 46 (period) pass, and their count is not limited, so an input
            ' such as "1,2.3" can be typed.
            Case 8, 48 To 57, 44, 46  '8 = Backspace - Return True
            Case Else
                e.Handled = True
        End Select

    End Sub
    Public Sub EingabeNurZifferPunktnErlaubt(ByRef sender As Object, ByRef e As System.Windows.Forms.KeyPressEventArgs)
        Select Case Asc(e.KeyChar)
            ' Only period (46) is allowed as a separator here; a comma is dropped.
            Case 8, 48 To 57, 46      '8 = Backspace - Return True
            Case Else
                e.Handled = True
        End Select

    End Sub

    Public Sub NumericEingabeErlaubt(ByRef sender As Object, ByRef e As System.Windows.Forms.KeyPressEventArgs, bZiffern As Boolean, bKomma As Boolean, bPunkt As Boolean, bMinus As Boolean)

        Select Case Asc(e.KeyChar)
            ' Backspace returns without touching Handled, so it keeps whatever value it already
            ' had.
            Case 8  '8 = Backspace - Return True
                Return
            Case 48 To 57 'Ziffern 0-9
                e.Handled = Not bZiffern
            Case Asc(",")           'Komma
                e.Handled = Not bKomma
            Case Asc("-")           'Minus
                e.Handled = Not bMinus
            Case Asc(".")           'Punkt
                e.Handled = Not bPunkt
            Case Else
                ' Letters, spaces and every control key other than Backspace are dropped, whatever
                ' the flags say.
                e.Handled = True
        End Select
    End Sub

    Public Function Round(dValue As Decimal, Optional ByVal iPrecession As Integer = 2) As Decimal
        ' AwayFromZero moves halves up in magnitude: 2.345 rounds to 2.35 and -2.345 to -2.35. The
        ' default rounding to even would give 2.34.
        Return System.Math.Round(dValue, iPrecession, MidpointRounding.AwayFromZero)

    End Function

    ''' <summary>
    ''' Returns True only when the first version string is older than the second. The first three
    ''' dot-separated parts are compared as integers, so "1.2.9" is older than "1.10.0", although a
    ''' plain string compare would rank it higher. Equal versions give False.
    ''' </summary>
    Public Function VersionVergleichen(ByVal sDatei As String, ByVal sAnwendung As String) As Boolean
        Dim sDatVersion() As String
        Dim sAppVersion() As String
        sDatVersion = Split(sDatei, ".")
        sAppVersion = Split(sAnwendung, ".")
        '---- Version-geht---
        VersionVergleichen = False
        '   Major-Version vergleichen   (sDatVersion(0) < sAppVersion(0)) or
        '   Minor-Version vergleichen   (sDatVersion(0) = sAppVersion(0)) And (sDatVersion(1) < sAppVersion(1)) or
        '   Build vergleichen   (sDatVersion(0) = sAppVersion(0)) And (sDatVersion(1) = sAppVersion(1)) And (sDatVersion(2) < sAppVersion(2))
        VersionVergleichen = (CInt(sDatVersion(0)) < CInt(sAppVersion(0))) Or
            (CInt(sDatVersion(0)) = CInt(sAppVersion(0)) And (CInt(sDatVersion(1)) < CInt(sAppVersion(1)))) Or
            (CInt(sDatVersion(0)) = CInt(sAppVersion(0)) And (CInt(sDatVersion(1)) = CInt(sAppVersion(1))) And (CInt(sDatVersion(2)) < CInt(sAppVersion(2))))

    End Function

End Module

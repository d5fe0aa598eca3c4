' Defines the table columns for several questionnaire dialogs and copies their entries into a data
' row with matching column names. Each questionnaire has a pair of methods: an AddCol method adds
' string columns to a DataTable, and an InsertFields method reads the controls of a form held by a
' frmAntragInhalt and writes one value per column. The AddCol method must run on the table before
' a row is built from it and before InsertFields writes into that row, because each write looks up
' its column by name. The B and SK questionnaires read the objGewerbeFragebogenED form and the C
' questionnaire reads objGewerbeFragebogenElem. Every InsertFields method uses On Error with
' Resume Next, so one failing field shows a message box and the remaining fields are still
' written.
Partial Public Class clsRTFAusgabeInhalt

#Region "Dialoge / Anhänge als Tabelle aufbereiten"

    ''' <summary>
    ''' Adds 23 columns for questionnaire B. Columns.Add with only a name creates String columns, so
    ''' every value that FragebogenB_InsertFields stores becomes text. A second call on the same
    ''' table throws a duplicate-name exception, so this must run once per table.
    ''' </summary>
    Private Shared Sub FragebogenB_AddCol(ByRef oDT As DataTable)
        oDT.Columns.Add("FBB_1_EINEKEINE")
        oDT.Columns.Add("FBB_1_Klasse")
        oDT.Columns.Add("FB_FrageB13_KEINE")
        oDT.Columns.Add("FBB1_2_1")
        oDT.Columns.Add("FBB1_3_1")
        oDT.Columns.Add("FBB1_4_1")
        oDT.Columns.Add("FBB2_1")
        oDT.Columns.Add("FBB2_2_1")
        oDT.Columns.Add("FBB2_3_1")
        oDT.Columns.Add("FBB3_1_1")
        oDT.Columns.Add("FBB3_2_1")
        oDT.Columns.Add("FBB4")
        oDT.Columns.Add("FBB5")
        oDT.Columns.Add("FBB6")
        oDT.Columns.Add("FBB7")
        oDT.Columns.Add("FBB8")
        oDT.Columns.Add("FBB9")
        oDT.Columns.Add("FBB10_1")
        oDT.Columns.Add("FBB11_1")
        oDT.Columns.Add("FBB12_1")
        oDT.Columns.Add("FBB12_2")
        oDT.Columns.Add("FBB12_3")
        oDT.Columns.Add("FBB13_1")
    End Sub
    ''' <summary>
    ''' Fills the questionnaire B columns from objGewerbeFragebogenED. Option questions become words
    ''' through EINEKEINE and KEINEbeiOptionNein, and text boxes are copied exactly as entered. No
    ''' trimming or validation is done, so an empty text box gives an empty string in its column.
    ''' </summary>
    Private Shared Sub FragebogenB_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As DataRow)
        On Error GoTo ERRORHANDLING
        With oAntrag.objGewerbeFragebogenED
            ' EINEKEINE gets the raw selected index of option B1, and its result becomes the
            ' column text.
            oRow("FBB_1_EINEKEINE") = EINEKEINE(.optFB_FrageB1.SelectedIndex)
            ' Only index 0 adds the class text. For example, "3" in txtFB_FrageB1_1 gives "
            ' (Klasse 3)", with the leading space kept. Any other index, including a negative
            ' no-selection value, takes the Else branch.
            If .optFB_FrageB1.SelectedIndex = 0 Then
                oRow("FBB_1_Klasse") = String.Format(" (Klasse {0})", .txtFB_FrageB1_1.Text)
            Else
                ' An empty string is written here, so the column holds text on both paths rather
                ' than staying DBNull.
                oRow("FBB_1_Klasse") = ""
            End If
            ' The column for option B13 comes third and does not use the FBB prefix, while the
            ' free text for B13 goes to FBB13_1 at the end. Both names must match
            ' FragebogenB_AddCol exactly.
            oRow("FB_FrageB13_KEINE") = KEINEbeiOptionNein(.optFB_FrageB13.SelectedIndex)
            oRow("FBB1_2_1") = .txtFB_FrageB1_2_1.Text
            oRow("FBB1_3_1") = .txtFB_FrageB1_3_1.Text
            oRow("FBB1_4_1") = .txtFB_FrageB1_4_1.Text
            oRow("FBB2_1") = .txtFB_FrageB2_1.Text
            oRow("FBB2_2_1") = .txtFB_FrageB2_2_1.Text
            oRow("FBB2_3_1") = .txtFB_FrageB2_3_1.Text
            oRow("FBB3_1_1") = .txtFB_FrageB3_1_1.Text
            oRow("FBB3_2_1") = .txtFB_FrageB3_2_1.Text
            oRow("FBB4") = .txtFB_FrageB4.Text
            oRow("FBB5") = .txtFB_FrageB5.Text
            oRow("FBB6") = .txtFB_FrageB6.Text
            oRow("FBB7") = .txtFB_FrageB7.Text
            oRow("FBB8") = .txtFB_FrageB8.Text
            oRow("FBB9") = .txtFB_FrageB9.Text
            oRow("FBB10_1") = .txtFB_FrageB10_1.Text
            oRow("FBB11_1") = .txtFB_FrageB11_1.Text
            oRow("FBB12_1") = .txtFB_FrageB12_1.Text
            oRow("FBB12_2") = .txtFB_FrageB12_2.Text
            oRow("FBB12_3") = .txtFB_FrageB12_3.Text
            oRow("FBB13_1") = .txtFB_FrageB13_1.Text
        End With
        ' Keeps the normal path from falling through into the error handler and showing a message
        ' when nothing failed.
        Exit Sub
ERRORHANDLING:
        ' The message puts the method name first, then a line break, then the error number in
        ' parentheses and the description. For example, error 91 with description D shows
        ' "FragebogenB_InsertFields: ", a new line, then "(91) D".
        MsgBox(String.Format("{0}: {1}({2}) {3}", "FragebogenB_InsertFields", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        ' Continues with the statement after the one that failed, still inside the With block. The
        ' column that failed keeps whatever value it had before, which is DBNull for a fresh row.
        Resume Next
    End Sub

    ''' <summary>
    ''' Adds 109 columns in seven groups. Each group has one total column (SK_Tueren, SK_Tore,
    ''' SK_Schauf, SK_Keller, SK_Dach, SK_Andere, SK_Kuppel) followed by numbered Anz/Lage/SK
    ''' triples. The triple counts are 12, 7, 5, 2, 2, 5 and 1, which gives 34 × 3 + 7 = 109.
    ''' </summary>
    Private Shared Sub FragebogenSK_AddCol(ByRef oDT As DataTable)
        oDT.Columns.Add("SK_Tueren")
        oDT.Columns.Add("SK1_1_Anz")
        oDT.Columns.Add("SK1_1_Lage")
        oDT.Columns.Add("SK1_1_SK")
        oDT.Columns.Add("SK1_2_Anz")
        oDT.Columns.Add("SK1_2_Lage")
        oDT.Columns.Add("SK1_2_SK")
        oDT.Columns.Add("SK1_3_Anz")
        oDT.Columns.Add("SK1_3_Lage")
        oDT.Columns.Add("SK1_3_SK")
        oDT.Columns.Add("SK1_4_Anz")
        oDT.Columns.Add("SK1_4_Lage")
        oDT.Columns.Add("SK1_4_SK")
        oDT.Columns.Add("SK1_5_Anz")
        oDT.Columns.Add("SK1_5_Lage")
        oDT.Columns.Add("SK1_5_SK")
        oDT.Columns.Add("SK1_6_Anz")
        oDT.Columns.Add("SK1_6_Lage")
        oDT.Columns.Add("SK1_6_SK")
        oDT.Columns.Add("SK1_7_Anz")
        oDT.Columns.Add("SK1_7_Lage")
        oDT.Columns.Add("SK1_7_SK")
        oDT.Columns.Add("SK1_8_Anz")
        oDT.Columns.Add("SK1_8_Lage")
        oDT.Columns.Add("SK1_8_SK")
        oDT.Columns.Add("SK1_9_Anz")
        oDT.Columns.Add("SK1_9_Lage")
        oDT.Columns.Add("SK1_9_SK")
        oDT.Columns.Add("SK1_10_Anz")
        oDT.Columns.Add("SK1_10_Lage")
        oDT.Columns.Add("SK1_10_SK")
        oDT.Columns.Add("SK1_11_Anz")
        oDT.Columns.Add("SK1_11_Lage")
        oDT.Columns.Add("SK1_11_SK")
        oDT.Columns.Add("SK1_12_Anz")
        oDT.Columns.Add("SK1_12_Lage")
        oDT.Columns.Add("SK1_12_SK")
        ' Starts group 2. Its triples are named SK2_n_* to match the ED2 controls read in
        ' FragebogenSK_InsertFields.
        oDT.Columns.Add("SK_Tore")
        oDT.Columns.Add("SK2_1_Anz")
        oDT.Columns.Add("SK2_1_Lage")
        oDT.Columns.Add("SK2_1_SK")
        oDT.Columns.Add("SK2_2_Anz")
        oDT.Columns.Add("SK2_2_Lage")
        oDT.Columns.Add("SK2_2_SK")
        oDT.Columns.Add("SK2_3_Anz")
        oDT.Columns.Add("SK2_3_Lage")
        oDT.Columns.Add("SK2_3_SK")
        oDT.Columns.Add("SK2_4_Anz")
        oDT.Columns.Add("SK2_4_Lage")
        oDT.Columns.Add("SK2_4_SK")
        oDT.Columns.Add("SK2_5_Anz")
        oDT.Columns.Add("SK2_5_Lage")
        oDT.Columns.Add("SK2_5_SK")
        oDT.Columns.Add("SK2_6_Anz")
        oDT.Columns.Add("SK2_6_Lage")
        oDT.Columns.Add("SK2_6_SK")
        oDT.Columns.Add("SK2_7_Anz")
        oDT.Columns.Add("SK2_7_Lage")
        oDT.Columns.Add("SK2_7_SK")
        oDT.Columns.Add("SK_Schauf")
        oDT.Columns.Add("SK3_1_Anz")
        oDT.Columns.Add("SK3_1_Lage")
        oDT.Columns.Add("SK3_1_SK")
        oDT.Columns.Add("SK3_2_Anz")
        oDT.Columns.Add("SK3_2_Lage")
        oDT.Columns.Add("SK3_2_SK")
        oDT.Columns.Add("SK3_3_Anz")
        oDT.Columns.Add("SK3_3_Lage")
        oDT.Columns.Add("SK3_3_SK")
        oDT.Columns.Add("SK3_4_Anz")
        oDT.Columns.Add("SK3_4_Lage")
        oDT.Columns.Add("SK3_4_SK")
        oDT.Columns.Add("SK3_5_Anz")
        oDT.Columns.Add("SK3_5_Lage")
        oDT.Columns.Add("SK3_5_SK")
        oDT.Columns.Add("SK_Keller")
        oDT.Columns.Add("SK4_1_Anz")
        oDT.Columns.Add("SK4_1_Lage")
        oDT.Columns.Add("SK4_1_SK")
        oDT.Columns.Add("SK4_2_Anz")
        oDT.Columns.Add("SK4_2_Lage")
        oDT.Columns.Add("SK4_2_SK")
        oDT.Columns.Add("SK_Dach")
        oDT.Columns.Add("SK5_1_Anz")
        oDT.Columns.Add("SK5_1_Lage")
        oDT.Columns.Add("SK5_1_SK")
        oDT.Columns.Add("SK5_2_Anz")
        oDT.Columns.Add("SK5_2_Lage")
        oDT.Columns.Add("SK5_2_SK")
        oDT.Columns.Add("SK_Andere")
        oDT.Columns.Add("SK6_1_Anz")
        oDT.Columns.Add("SK6_1_Lage")
        oDT.Columns.Add("SK6_1_SK")
        oDT.Columns.Add("SK6_2_Anz")
        oDT.Columns.Add("SK6_2_Lage")
        oDT.Columns.Add("SK6_2_SK")
        oDT.Columns.Add("SK6_3_Anz")
        oDT.Columns.Add("SK6_3_Lage")
        oDT.Columns.Add("SK6_3_SK")
        oDT.Columns.Add("SK6_4_Anz")
        oDT.Columns.Add("SK6_4_Lage")
        oDT.Columns.Add("SK6_4_SK")
        oDT.Columns.Add("SK6_5_Anz")
        oDT.Columns.Add("SK6_5_Lage")
        oDT.Columns.Add("SK6_5_SK")
        oDT.Columns.Add("SK_Kuppel")
        oDT.Columns.Add("SK7_1_Anz")
        oDT.Columns.Add("SK7_1_Lage")
        oDT.Columns.Add("SK7_1_SK")
    End Sub
    ''' <summary>
    ''' Copies the SK group values from the same objGewerbeFragebogenED form that
    ''' FragebogenB_InsertFields reads. The group number n in the control names txtEDn… and optEDn…
    ''' maps to column prefix SKn, and each group total comes from txtEDnAnzahlGesamt. Unlike the B
    ''' and C questions, the SK option controls are copied through their Text property, not
    ''' converted from SelectedIndex.
    ''' </summary>
    Private Shared Sub FragebogenSK_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As DataRow)
        On Error GoTo ERRORHANDLING
        With oAntrag.objGewerbeFragebogenED
            oRow("SK_Tueren") = .txtED1AnzahlGesamt.Text
            oRow("SK1_1_Anz") = .txtED1_1_Anz.Text
            oRow("SK1_1_Lage") = .txtED1_1_Lage.Text
            ' Stores what the option control reports as its Text. No helper maps the selection to
            ' a word here.
            oRow("SK1_1_SK") = .optED1_1_SK.Text
            oRow("SK1_2_Anz") = .txtED1_2_Anz.Text
            oRow("SK1_2_Lage") = .txtED1_2_Lage.Text
            oRow("SK1_2_SK") = .optED1_2_SK.Text
            oRow("SK1_3_Anz") = .txtED1_3_Anz.Text
            oRow("SK1_3_Lage") = .txtED1_3_Lage.Text
            oRow("SK1_3_SK") = .optED1_3_SK.Text
            oRow("SK1_4_Anz") = .txtED1_4_Anz.Text
            oRow("SK1_4_Lage") = .txtED1_4_Lage.Text
            oRow("SK1_4_SK") = .optED1_4_SK.Text
            oRow("SK1_5_Anz") = .txtED1_5_Anz.Text
            oRow("SK1_5_Lage") = .txtED1_5_Lage.Text
            oRow("SK1_5_SK") = .optED1_5_SK.Text
            oRow("SK1_6_Anz") = .txtED1_6_Anz.Text
            oRow("SK1_6_Lage") = .txtED1_6_Lage.Text
            oRow("SK1_6_SK") = .optED1_6_SK.Text
            oRow("SK1_7_Anz") = .txtED1_7_Anz.Text
            oRow("SK1_7_Lage") = .txtED1_7_Lage.Text
            oRow("SK1_7_SK") = .optED1_7_SK.Text
            oRow("SK1_8_Anz") = .txtED1_8_Anz.Text
            oRow("SK1_8_Lage") = .txtED1_8_Lage.Text
            oRow("SK1_8_SK") = .optED1_8_SK.Text
            oRow("SK1_9_Anz") = .txtED1_9_Anz.Text
            oRow("SK1_9_Lage") = .txtED1_9_Lage.Text
            oRow("SK1_9_SK") = .optED1_9_SK.Text
            oRow("SK1_10_Anz") = .txtED1_10_Anz.Text
            oRow("SK1_10_Lage") = .txtED1_10_Lage.Text
            oRow("SK1_10_SK") = .optED1_10_SK.Text
            oRow("SK1_11_Anz") = .txtED1_11_Anz.Text
            oRow("SK1_11_Lage") = .txtED1_11_Lage.Text
            oRow("SK1_11_SK") = .optED1_11_SK.Text
            oRow("SK1_12_Anz") = .txtED1_12_Anz.Text
            oRow("SK1_12_Lage") = .txtED1_12_Lage.Text
            oRow("SK1_12_SK") = .optED1_12_SK.Text
            ' The gate group begins with its total before its seven triples, in the same order as
            ' the AddCol method.
            oRow("SK_Tore") = .txtED2AnzahlGesamt.Text
            oRow("SK2_1_Anz") = .txtED2_1_Anz.Text
            oRow("SK2_1_Lage") = .txtED2_1_Lage.Text
            oRow("SK2_1_SK") = .optED2_1_SK.Text
            oRow("SK2_2_Anz") = .txtED2_2_Anz.Text
            oRow("SK2_2_Lage") = .txtED2_2_Lage.Text
            oRow("SK2_2_SK") = .optED2_2_SK.Text
            oRow("SK2_3_Anz") = .txtED2_3_Anz.Text
            oRow("SK2_3_Lage") = .txtED2_3_Lage.Text
            oRow("SK2_3_SK") = .optED2_3_SK.Text
            oRow("SK2_4_Anz") = .txtED2_4_Anz.Text
            oRow("SK2_4_Lage") = .txtED2_4_Lage.Text
            oRow("SK2_4_SK") = .optED2_4_SK.Text
            oRow("SK2_5_Anz") = .txtED2_5_Anz.Text
            oRow("SK2_5_Lage") = .txtED2_5_Lage.Text
            oRow("SK2_5_SK") = .optED2_5_SK.Text
            oRow("SK2_6_Anz") = .txtED2_6_Anz.Text
            oRow("SK2_6_Lage") = .txtED2_6_Lage.Text
            oRow("SK2_6_SK") = .optED2_6_SK.Text
            oRow("SK2_7_Anz") = .txtED2_7_Anz.Text
            oRow("SK2_7_Lage") = .txtED2_7_Lage.Text
            oRow("SK2_7_SK") = .optED2_7_SK.Text
            ' The ED3 controls fill the SK_Schauf group, which has five triples.
            oRow("SK_Schauf") = .txtED3AnzahlGesamt.Text
            oRow("SK3_1_Anz") = .txtED3_1_Anz.Text
            oRow("SK3_1_Lage") = .txtED3_1_Lage.Text
            oRow("SK3_1_SK") = .optED3_1_SK.Text
            oRow("SK3_2_Anz") = .txtED3_2_Anz.Text
            oRow("SK3_2_Lage") = .txtED3_2_Lage.Text
            oRow("SK3_2_SK") = .optED3_2_SK.Text
            oRow("SK3_3_Anz") = .txtED3_3_Anz.Text
            oRow("SK3_3_Lage") = .txtED3_3_Lage.Text
            oRow("SK3_3_SK") = .optED3_3_SK.Text
            oRow("SK3_4_Anz") = .txtED3_4_Anz.Text
            oRow("SK3_4_Lage") = .txtED3_4_Lage.Text
            oRow("SK3_4_SK") = .optED3_4_SK.Text
            oRow("SK3_5_Anz") = .txtED3_5_Anz.Text
            oRow("SK3_5_Lage") = .txtED3_5_Lage.Text
            oRow("SK3_5_SK") = .optED3_5_SK.Text
            ' The ED4 and ED5 groups have only two triples each, which matches the columns added
            ' for SK4 and SK5.
            oRow("SK_Keller") = .txtED4AnzahlGesamt.Text
            oRow("SK4_1_Anz") = .txtED4_1_Anz.Text
            oRow("SK4_1_Lage") = .txtED4_1_Lage.Text
            oRow("SK4_1_SK") = .optED4_1_SK.Text
            oRow("SK4_2_Anz") = .txtED4_2_Anz.Text
            oRow("SK4_2_Lage") = .txtED4_2_Lage.Text
            oRow("SK4_2_SK") = .optED4_2_SK.Text
            oRow("SK_Dach") = .txtED5AnzahlGesamt.Text
            oRow("SK5_1_Anz") = .txtED5_1_Anz.Text
            oRow("SK5_1_Lage") = .txtED5_1_Lage.Text
            oRow("SK5_1_SK") = .optED5_1_SK.Text
            oRow("SK5_2_Anz") = .txtED5_2_Anz.Text
            oRow("SK5_2_Lage") = .txtED5_2_Lage.Text
            oRow("SK5_2_SK") = .optED5_2_SK.Text
            oRow("SK_Andere") = .txtED6AnzahlGesamt.Text
            oRow("SK6_1_Anz") = .txtED6_1_Anz.Text
            oRow("SK6_1_Lage") = .txtED6_1_Lage.Text
            oRow("SK6_1_SK") = .optED6_1_SK.Text
            oRow("SK6_2_Anz") = .txtED6_2_Anz.Text
            oRow("SK6_2_Lage") = .txtED6_2_Lage.Text
            oRow("SK6_2_SK") = .optED6_2_SK.Text
            oRow("SK6_3_Anz") = .txtED6_3_Anz.Text
            oRow("SK6_3_Lage") = .txtED6_3_Lage.Text
            oRow("SK6_3_SK") = .optED6_3_SK.Text
            oRow("SK6_4_Anz") = .txtED6_4_Anz.Text
            oRow("SK6_4_Lage") = .txtED6_4_Lage.Text
            oRow("SK6_4_SK") = .optED6_4_SK.Text
            oRow("SK6_5_Anz") = .txtED6_5_Anz.Text
            oRow("SK6_5_Lage") = .txtED6_5_Lage.Text
            oRow("SK6_5_SK") = .optED6_5_SK.Text
            ' The last group has a total and one triple. After it the With block ends, and Exit
            ' Sub skips the handler.
            oRow("SK_Kuppel") = .txtED7AnzahlGesamt.Text
            oRow("SK7_1_Anz") = .txtED7_1_Anz.Text
            oRow("SK7_1_Lage") = .txtED7_1_Lage.Text
            oRow("SK7_1_SK") = .optED7_1_SK.Text
        End With
        Exit Sub

ERRORHANDLING:
        ' The message has the same layout as the other handlers, with this method's name so the
        ' failing questionnaire can be told apart.
        MsgBox(String.Format("{0}: {1}({2}) {3}", "FragebogenSK_InsertFields", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Adds 23 columns for questionnaire C. Each yes/no question has a NICHT or KEINE column, and
    ''' some have detail columns such as UndZwar, Art, Name, Entfernung, or the four fields of
    ''' question 9.
    ''' </summary>
    Private Shared Sub FragebogenC_AddCol(ByRef oDT As DataTable)
        oDT.Columns.Add("FBC_ZUERSKlasse")
        oDT.Columns.Add("FBC_1_NICHT")
        oDT.Columns.Add("FBC_1_Art")
        oDT.Columns.Add("FBC_1_Name")
        oDT.Columns.Add("FBC_1_Entfernung")
        oDT.Columns.Add("FBC_2_NICHT")
        oDT.Columns.Add("FBC_3_NICHT")
        oDT.Columns.Add("FBC_4_NICHT")
        oDT.Columns.Add("FBC_4_UndZwar")
        oDT.Columns.Add("FBC_5_Keller")
        oDT.Columns.Add("FBC_6_KEINE")
        oDT.Columns.Add("FBC_6_UndZwar")
        oDT.Columns.Add("FBC_7_NICHT")
        oDT.Columns.Add("FBC_8_KEINE")
        oDT.Columns.Add("FBC_8_UndZwar")
        oDT.Columns.Add("FBC_9_NICHT")
        oDT.Columns.Add("FBC_9_Ursache")
        oDT.Columns.Add("FBC_9_Datum")
        oDT.Columns.Add("FBC_9_Anzahl")
        oDT.Columns.Add("FBC_9_Hoehe")
        oDT.Columns.Add("FBC_10_KEINE")
        oDT.Columns.Add("FBC_10_UndZwar")
        ' FBC_DUMMY is the last column, and FragebogenC_InsertFields always sets it to an empty
        ' string.
        oDT.Columns.Add("FBC_DUMMY")
    End Sub
    ''' <summary>
    ''' Fills the questionnaire C columns from objGewerbeFragebogenElem, a different form object
    ''' from the one used for B and SK. One value comes from the tariff data of objSparteGewerbe,
    ''' not from a dialog control.
    ''' </summary>
    Private Shared Sub FragebogenC_InsertFields(ByRef oAntrag As frmAntragInhalt, ByRef oRow As DataRow)
        On Error GoTo ERRORHANDLING
        With oAntrag.objGewerbeFragebogenElem
            ' Not a control value: ZoneElementar is read from TarifierungST and stored in a String
            ' column. If objSparteGewerbe or TarifierungST is Nothing, the error handler reports
            ' it and the next field is still filled.
            oRow("FBC_ZUERSKlasse") = oAntrag.objSparteGewerbe.TarifierungST.ZoneElementar
            ' NICHTbeiOptionNein receives the raw selected index, and its result fills the NICHT
            ' column. The related detail text boxes are copied regardless of which option is
            ' selected.
            oRow("FBC_1_NICHT") = NICHTbeiOptionNein(.optFB_FrageC1.SelectedIndex)
            oRow("FBC_1_Art") = .txtFB_FrageC1_1.Text
            oRow("FBC_1_Name") = .txtFB_FrageC1_2.Text
            oRow("FBC_1_Entfernung") = .txtFB_FrageC1_3.Text
            oRow("FBC_2_NICHT") = NICHTbeiOptionNein(.optFB_FrageC2.SelectedIndex)
            oRow("FBC_3_NICHT") = NICHTbeiOptionNein(.optFB_FrageC3.SelectedIndex)
            oRow("FBC_4_NICHT") = NICHTbeiOptionNein(.optFB_FrageC4.SelectedIndex)
            oRow("FBC_4_UndZwar") = .txtFB_FrageC4_1.Text
            oRow("FBC_5_Keller") = .txtFB_FrageC5.Text
            ' KEINE columns go through KEINEbeiOptionNein rather than NICHTbeiOptionNein. The
            ' UndZwar text on the next line is stored independently of that result.
            oRow("FBC_6_KEINE") = KEINEbeiOptionNein(.optFB_FrageC6.SelectedIndex)
            oRow("FBC_6_UndZwar") = .txtFB_FrageC6_1.Text
            oRow("FBC_7_NICHT") = NICHTbeiOptionNein(.optFB_FrageC7.SelectedIndex)
            oRow("FBC_8_KEINE") = KEINEbeiOptionNein(.optFB_FrageC8.SelectedIndex)
            oRow("FBC_8_UndZwar") = .txtFB_FrageC8_1.Text
            oRow("FBC_9_NICHT") = NICHTbeiOptionNein(.optFB_FrageC9.SelectedIndex)
            ' The four detail fields of question 9 are copied as plain text. FBC_9_Datum is not
            ' parsed as a date, and Anzahl and Hoehe are not converted to numbers.
            oRow("FBC_9_Ursache") = .txtFB_FrageC9_1.Text
            oRow("FBC_9_Datum") = .txtFB_FrageC9_2.Text
            oRow("FBC_9_Anzahl") = .txtFB_FrageC9_3.Text
            oRow("FBC_9_Hoehe") = .txtFB_FrageC9_4.Text
            oRow("FBC_10_KEINE") = KEINEbeiOptionNein(.optFB_FrageC10.SelectedIndex)
            oRow("FBC_10_UndZwar") = .txtFB_FrageC10_1.Text
            ' Set explicitly to an empty string so this column holds text rather than DBNull.
            oRow("FBC_DUMMY") = ""
        End With
        Exit Sub

ERRORHANDLING:
        MsgBox(String.Format("{0}: {1}({2}) {3}", "FragebogenC_InsertFields", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        Resume Next
    End Sub

    ''' <summary>
    ''' Adds 27 columns for the Gaststaette questionnaire. The opening-hour columns repeat as
    ''' von/bis/Konzession for each of the _wt_, _st_ and _ft_ groups. VeranstaltungenAnzahl has no
    ''' GS_ prefix, so any code that writes it must use that exact name.
    ''' </summary>
    Private Shared Sub FragebogenGaststaette_AddCol(ByRef oDT As DataTable)
        oDT.Columns.Add("GS_2_EINENKEINEN")
        oDT.Columns.Add("VeranstaltungenAnzahl")
        oDT.Columns.Add("GS_3_KEINE")
        oDT.Columns.Add("GS_PaechterName")
        oDT.Columns.Add("GS_4_GLEICHE")
        oDT.Columns.Add("GS_5_NICHT")
        oDT.Columns.Add("GS_NameHandelsregister")
        oDT.Columns.Add("GS_NameKonzession")
        oDT.Columns.Add("GS_InhaberKonzession")
        oDT.Columns.Add("GS_Betriebsgruendung")
        oDT.Columns.Add("GS_Oeffnung_wt_von")
        oDT.Columns.Add("GS_Oeffnung_wt_bis")
        oDT.Columns.Add("GS_Oeffnung_wt_Konzession")
        oDT.Columns.Add("GS_Oeffnung_st_von")
        oDT.Columns.Add("GS_Oeffnung_st_bis")
        oDT.Columns.Add("GS_Oeffnung_st_Konzession")
        oDT.Columns.Add("GS_Oeffnung_ft_von")
        oDT.Columns.Add("GS_Oeffnung_ft_bis")
        oDT.Columns.Add("GS_Oeffnung_ft_Konzession")
        ' The columns from GS_Saisonpause to GS_VorbetriebeZeitraum are added after the opening
        ' hours, and their order here is the order of the table's columns.
        oDT.Columns.Add("GS_Saisonpause")
        oDT.Columns.Add("GS_VeranstaltungenArt")
        oDT.Columns.Add("GS_Besitz_RaeumeSeit")
        oDT.Columns.Add("GS_Besitz_Raeume")
        oDT.Columns.Add("GS_Besitz_EinrichtungSeit")
        oDT.Columns.Add("GS_Besitz_Einrichtung")
        oDT.Columns.Add("GS_UnterpaechterAnschrift")
        oDT.Columns.Add("GS_VorbetriebeZeitraum")
    End Sub


#End Region

End Class

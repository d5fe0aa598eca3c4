Imports Tarifrechner

''' <summary>The gen* input controls' rules as the program's own helpers (mdlCommonFunction) read them.</summary>
Public Class GenControlTests

    ''' <summary>
    ''' xUnit builds a fresh instance of this class for every test, so Programm.Starten runs before
    ''' each test. The helpers read globals such as globalLayout, and these are ready by the time
    ''' each test builds its controls.
    ''' </summary>
    Public Sub New()
        Programm.Starten()
    End Sub

    <Fact>
    Public Sub Zahl_DeutschEingegeben_WirdAlsDezimalwertExportiert()
        Dim n As New genNumericEdit With {.Precision = 2}
        ' The input is in German notation, with "." grouping thousands and "," marking decimals.
        ' The control is expected to read it as 12345.6, and IsError stays False.
        n.EditValue = "12.345,6"
        Assert.Equal(12345.6D, n.DecimalValue)
        Assert.False(n.IsError)
        Assert.Equal("<Summe>" & ParseAttributeValue(n.EditValue) & "</Summe>", ExportValue("Summe", n))
        ' Round1000 is expected to change the value the control reports. For example, 12345.6
        ' becomes 12000, because 12.3456 thousands rounds to 12.
        n.Round1000 = True
        Assert.Equal(12000D, n.DecimalValue)
    End Sub

    <Fact>
    Public Sub Zahl_AusserhalbDerGrenzenOderNichtNumerisch_IstFehler()
        ' The value 6000 is above MaxValue 5000. The error text is expected to name both bounds,
        ' 100 and 5000.
        Dim n As New genNumericEdit With {.MinValue = 100, .MaxValue = 5000, .ShowErrorMsg = False}
        n.EditValue = "6000"
        Assert.True(n.IsError)
        Assert.Contains("100", n.ErrorText)
        Assert.Contains("5000", n.ErrorText)
        ' Text that is not numeric gives the control's own MsgNotNumeric text. A later valid value
        ' (4000) clears both the flag and the text.
        n.EditValue = "abc"
        Assert.True(n.IsError)
        Assert.Equal(n.MsgNotNumeric, n.ErrorText)
        n.EditValue = "4000"
        Assert.False(n.IsError)
        Assert.Equal("", n.ErrorText)
    End Sub

    <Fact>
    Public Sub Pflichtfeld_Leer_IstFehler()
        Dim n As New genNumericEdit With {.IsPflichtfeld = True}
        n.EditValue = ""
        Assert.True(n.IsError)
    End Sub

    <Fact>
    Public Sub Sperren_MitKillValueByDisabling_LoeschtWertUndExport()
        Dim n As New genNumericEdit With {.KillValueByDisabling = True}
        n.EditValue = "250"
        ' Disabling with KillValueByDisabling set clears the value to 0, and ExportValue then
        ' writes nothing. Enabling again does not bring back "250".
        n.Enabled = False
        Assert.Equal(0D, n.DecimalValue)
        Assert.Equal("", ExportValue("Summe", n))
        n.Enabled = True
        Assert.Equal("", n.Text)
    End Sub

    <Fact>
    Public Sub ValidationError_SetztUndLoestFehlerfarbe()
        Dim t As New genTextEdit
        ' SetValidationError returns the opposite of its first argument. True paints the error
        ' colour, and False gives White back to the appearance.
        Assert.False(SetValidationError(True, t))
        Assert.Equal(globalLayout.ERROR_BACKCOLOR, t.BackColor)
        Assert.True(SetValidationError(False, t))
        Assert.Equal(System.Drawing.Color.White, t.Properties.Appearance.BackColor)
        ' An empty message counts as "no error", so the call returns False and sets no error flag.
        Assert.False(ShowValidationError(t, ""))
        Assert.False(t.IsError)
    End Sub

    <Fact>
    Public Sub Format_RundetAufUndLehntNegativeWerteAb()
        Dim t As New DevExpress.XtraEditors.TextEdit
        t.Text = "1234,561"
        ' The third decimal rounds up: 1234,561 becomes 1.234,57, not 1.234,56. The currency
        ' suffix " €" is stripped before comparing.
        Assert.True(hndlFomatCurrency2(t))
        Assert.Equal("1.234,57", t.Text.Replace(" €", "").Trim)
        t.Text = "-5"
        Assert.False(hndlFomatNumeric0(t))
        Assert.Equal("Negative Eingaben sind nicht zulässig!", t.ErrorText)
    End Sub

    <Fact>
    Public Sub Grid_ZeilenAlsText()
        Dim dt As New DataTable
        For i = 0 To 5 : dt.Columns.Add("c" & i) : Next
        dt.Rows.Add("1", "Ware", "10", "2", "3", "4")
        dt.Rows.Add("2", "Gold", "11", "5", "6", "7")
        Dim g As New DevExpress.XtraGrid.GridControl With {.DataSource = dt}
        Dim v = CType(g.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Each row's cells are joined with ";" in column order. Every row, including the last,
        ' ends with vbNewLine.
        Assert.Equal("1;Ware;10;2;3;4" & vbNewLine & "2;Gold;11;5;6;7" & vbNewLine, RowsToString(v))
    End Sub
End Class

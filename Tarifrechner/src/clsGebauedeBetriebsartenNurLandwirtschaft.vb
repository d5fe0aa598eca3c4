' Builds a read-only DataTable of building operation types from the decrypted building tariff XML.
' The constructor always loads it restricted to agricultural risk codes. Callers read the table
' through GetTabele, may filter its DefaultView, and can clear that filter with ResetFilter. A
' load error is only shown in a message box, so the table may stay empty or partly filled.
Option Strict Off

Public Class clsGebauedeBetriebsartenNurLandwirtschaft
    ''' <summary>
    ''' Holds the DataSet that owns the table once loading has run.
    ''' </summary>
    Private dataSet As DataSet
    Private table As New DataTable("ParentTable")

    Public ReadOnly Property GetTabele() As DataTable
        Get
            Return table
        End Get
    End Property

    Public Sub ResetFilter()
        table.DefaultView.RowFilter = ""
    End Sub

    ''' <summary>
    ''' Must run only once per instance, because it adds the columns unconditionally and a second
    ''' call would add duplicate column names.
    ''' </summary>
    Private Sub LoadBetriebsartenGebaeude(Optional ByVal bNurLandwirtschaft As Boolean = False)

        ' Starts as Nothing, which VB string comparison treats as an empty string. A leading
        ' matching node without a Betriebsart attribute therefore adds no row, since GetAttribute
        ' returns an empty string for a missing attribute.
        Dim CurrentBetriebsartListeneintrag As String
        Dim myColumn As DataColumn

        myColumn = New DataColumn
        myColumn.DataType = System.Type.GetType("System.String")
        myColumn.ColumnName = "Betriebsart"
        myColumn.AutoIncrement = False
        myColumn.Caption = "Betriebsart"
        ' ReadOnly columns still accept values on rows built with NewRow before they are added;
        ' afterwards the values cannot be changed.
        myColumn.ReadOnly = True
        myColumn.Unique = False
        ' Add the column to the table.
        table.Columns.Add(myColumn)

        myColumn = New DataColumn
        myColumn.DataType = System.Type.GetType("System.String")
        myColumn.ColumnName = "Navigator"
        myColumn.AutoIncrement = False
        myColumn.Caption = "Navigator"
        myColumn.ReadOnly = True
        myColumn.Unique = False
        ' Add the column to the table.
        table.Columns.Add(myColumn)

        myColumn = New DataColumn
        myColumn.DataType = System.Type.GetType("System.String")
        myColumn.ColumnName = "RKZ"
        myColumn.AutoIncrement = False
        myColumn.Caption = "RKZ"
        myColumn.ReadOnly = True
        myColumn.Unique = False
        ' Add the column to the table.
        table.Columns.Add(myColumn)

        myColumn = New DataColumn
        myColumn.DataType = System.Type.GetType("System.String")
        myColumn.ColumnName = "BANR"
        myColumn.AutoIncrement = False
        myColumn.Caption = "BANR"
        myColumn.ReadOnly = True
        myColumn.Unique = False
        ' Add the column to the table.
        table.Columns.Add(myColumn)

        myColumn = New DataColumn
        myColumn.DataType = System.Type.GetType("System.String")
        myColumn.ColumnName = "FE"
        myColumn.AutoIncrement = False
        myColumn.Caption = "FE"
        myColumn.ReadOnly = True
        myColumn.Unique = False
        ' Add the column to the table.
        table.Columns.Add(myColumn)

        myColumn = New DataColumn
        myColumn.DataType = System.Type.GetType("System.String")
        myColumn.ColumnName = "LW"
        myColumn.AutoIncrement = False
        myColumn.Caption = "LW"
        myColumn.ReadOnly = True
        myColumn.Unique = False
        ' Add the column to the table.
        table.Columns.Add(myColumn)

        myColumn = New DataColumn
        myColumn.DataType = System.Type.GetType("System.String")
        myColumn.ColumnName = "ST"
        myColumn.AutoIncrement = False
        myColumn.Caption = "ST"
        myColumn.ReadOnly = True
        myColumn.Unique = False
        ' Add the column to the table.
        table.Columns.Add(myColumn)

        myColumn = New DataColumn
        myColumn.DataType = System.Type.GetType("System.String")
        myColumn.ColumnName = "Selbstbehalt"
        myColumn.AutoIncrement = False
        myColumn.Caption = "Selbstbehalt"
        myColumn.ReadOnly = True
        myColumn.Unique = False
        ' Add the column to the table.
        table.Columns.Add(myColumn)

        myColumn = New DataColumn
        myColumn.DataType = System.Type.GetType("System.String")
        myColumn.ColumnName = "Feuerrisiko"
        myColumn.AutoIncrement = False
        myColumn.Caption = "Feuerrisiko"
        myColumn.ReadOnly = True
        myColumn.Unique = False
        ' Add the column to the table.
        table.Columns.Add(myColumn)

        myColumn = New DataColumn
        myColumn.DataType = System.Type.GetType("System.String")
        myColumn.ColumnName = "Annahmehinweis"
        myColumn.AutoIncrement = False
        myColumn.Caption = "Annahmehinweis"
        myColumn.ReadOnly = True
        myColumn.Unique = False
        ' Add the column to the table.
        table.Columns.Add(myColumn)

        dataSet = New DataSet
        dataSet.Tables.Add(table)

        With New System.Xml.XmlDocument
            ' SourceXml auf die xml-Daten setzen
            .LoadXml(GetEncryptedString(FileGebaeudeTarif()))

            Dim SourceNode As System.Xml.XmlElement

            SourceNode = CType(.DocumentElement.ChildNodes(0), System.Xml.XmlElement)
            ' Durch alle Kind-Nodes der Wurzel-Node iterieren
            For Each SourceNode In .DocumentElement.ChildNodes
                ' Keeps nodes whose Hauptwagnis is "X" and whose gid is not "X", unless
                ' ApplicationLevel is 1. When bNurLandwirtschaft is set, the RKZ must also be
                ' 51010, 51020 or 51030.
                If SourceNode.GetAttribute("Hauptwagnis") = "X" And (SourceNode.GetAttribute("gid") <> "X" Or ApplicationLevel = 1) And ( _
                        Not bNurLandwirtschaft Or _
                        (SourceNode.GetAttribute("RKZ") = "51010" Or SourceNode.GetAttribute("RKZ") = "51020" Or SourceNode.GetAttribute("RKZ") = "51030")) Then

                    ' Only consecutive matching nodes with the same Betriebsart collapse into one
                    ' row, keeping the first node's attributes; a name that reappears after a
                    ' different one gets another row.
                    If CurrentBetriebsartListeneintrag <> SourceNode.GetAttribute("Betriebsart") Then
                        Dim newRow As DataRow

                        newRow = table.NewRow()
                        newRow("Betriebsart") = SourceNode.GetAttribute("Betriebsart")
                        newRow("Navigator") = SourceNode.GetAttribute("Navigator")
                        newRow("RKZ") = SourceNode.GetAttribute("RKZ")
                        newRow("BANR") = SourceNode.GetAttribute("BANR")
                        newRow("FE") = SourceNode.GetAttribute("FE")
                        newRow("LW") = SourceNode.GetAttribute("LW")
                        newRow("ST") = SourceNode.GetAttribute("ST")
                        newRow("Selbstbehalt") = SourceNode.GetAttribute("Selbstbehalt")
                        newRow("Feuerrisiko") = SourceNode.GetAttribute("Feuerrisiko")
                        newRow("Annahmehinweis") = SourceNode.GetAttribute("Annahmehinweis")
                        table.Rows.Add(newRow)

                        CurrentBetriebsartListeneintrag = SourceNode.GetAttribute("Betriebsart")
                    End If

                End If
            Next
        End With

    End Sub

    Public Sub New()
        Try
            ' The constructor passes True, so the table holds only entries with the three
            ' agricultural RKZ codes.
            LoadBetriebsartenGebaeude(True)
        Catch ex As Exception
            ' The exception is shown but not rethrown, so the object is still created and callers
            ' must cope with an incomplete table.
            RentadorMsgBox("Fehler beim Laden der Gebäude-Betriebsarten:" & ControlChars.CrLf & ControlChars.CrLf & ex.Message, MsgBoxStyle.Critical, "")
        End Try
    End Sub
End Class

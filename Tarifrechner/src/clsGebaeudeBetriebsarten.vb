Imports System.Xml

''' <summary>
''' Builds a read-only table of building business types from "Gebäude Betriebsarten.xml"
''' (FileGebaeudeTarif), all risk codes; clsGebauedeBetriebsartenNurLandwirtschaft reads the
''' agricultural subset of the same file.
''' </summary>
Public Class clsGebaeudeBetriebsarten
    Private dataSet As DataSet
    Private table As New DataTable("ParentTable")

    ''' <summary>
    ''' Each column is filled from the attribute of the same name.
    ''' </summary>
    Private ReadOnly SPALTEN() As String = {"Betriebsart", "Navigator", "RKZ", "BANR", "FE", "LW", "ST", "Selbstbehalt", "Feuerrisiko", "Annahmehinweis"}

    Public ReadOnly Property GetTabele() As DataTable
        Get
            Return table
        End Get
    End Property

    Public Sub ResetFilter()
        table.DefaultView.RowFilter = ""
    End Sub

    Private Sub LoadBetriebsartenGebaeude()
        Dim column As DataColumn
        Dim sWagnis As String = ""
        Dim newRow As DataRow
        Dim oXmlDoc As New XmlDocument
        Dim oXMLNode As XmlElement

        For Each sSpalte As String In SPALTEN
            column = New DataColumn(sSpalte, System.Type.GetType("System.String"))
            column.Caption = sSpalte
            column.ReadOnly = True
            table.Columns.Add(column)
        Next

        dataSet = New DataSet
        dataSet.Tables.Add(table)

        oXmlDoc.XmlResolver = Nothing
        oXmlDoc.LoadXml(GetEncryptedString(FileGebaeudeTarif()))

        For Each oXMLNode In oXmlDoc.DocumentElement.ChildNodes
            ' Main risks only; entries marked gid = "X" only at ApplicationLevel 1. Adjacent
            ' entries with the same Betriebsart collapse into the first.
            If oXMLNode.GetAttribute("Hauptwagnis") = "X" And (oXMLNode.GetAttribute("gid") <> "X" Or ApplicationLevel = 1) Then
                If sWagnis <> oXMLNode.GetAttribute("Betriebsart") Then
                    newRow = table.NewRow()
                    For Each sSpalte As String In SPALTEN
                        newRow(sSpalte) = oXMLNode.GetAttribute(sSpalte)
                    Next
                    table.Rows.Add(newRow)
                    sWagnis = oXMLNode.GetAttribute("Betriebsart")
                End If
            End If
        Next
    End Sub

    Public Sub New()
        Try
            LoadBetriebsartenGebaeude()
        Catch ex As Exception
            RentadorMsgBox("Fehler beim Laden der Gebäude-Betriebsarten:" & ControlChars.CrLf & ControlChars.CrLf & ex.Message, MsgBoxStyle.Critical, "")
        End Try
    End Sub

End Class

''' <summary>
''' Gemeinsame Grundlage der Detailzeilen (Filialen, Boote, Tankanlagen, Umweltrisiken ...):
''' eine Überschriftzeile mit den Spaltentiteln, darunter die Datenzeile mit laufender Nummer,
''' den Eingabefeldern und dem Löschen-Knopf.
''' </summary>
Public Class ucDetailZeile
    Inherits System.Windows.Forms.UserControl

#Region "Events"
    ''' <summary>
    ''' Raised by the delete button with the row's current LfdNummer, so the owner can tell which
    ''' row to remove.
    ''' </summary>
    Public Event DoDelete(ByVal ObjektNummer As Short)
    ''' <summary>
    ''' Raised on each value change in any field added through AddSpalte.
    ''' </summary>
    Public Event BeitragChanged()
#End Region

#Region "Member"
    ''' <summary>
    ''' Heights used by Anordnen: the caption line sits above the data row, so with both shown the
    ''' control is 18 + 24 = 42 high.
    ''' </summary>
    Private Const HOEHE_UEBERSCHRIFT As Integer = 18
    Private Const HOEHE_ZEILE As Integer = 24
    Private m_iLfdNummer As Short
    Private m_bShowCaptionLine As Boolean = True
    Private m_bShowDataRow As Boolean = True
    ''' <summary>
    ''' Left edge for the next column. It starts at 30 so columns begin right of the 28-wide number
    ''' label, and AddSpalte moves it on by each column's width plus 6.
    ''' </summary>
    Private m_iLinks As Integer = 30
    ''' <summary>
    ''' Both lists grow together in AddSpalte, so index n in each belongs to the same column.
    ''' </summary>
    Private ReadOnly m_lstUeberschriften As New List(Of Label)
    Private ReadOnly m_lstFelder As New List(Of Control)

    Friend WithEvents lblNummer As New Label
    Friend WithEvents cmdDelete As New DevExpress.XtraEditors.SimpleButton
#End Region

    Public Sub New()
        MyBase.New()
        Me.BackColor = Color.Transparent
        lblNummer.SetBounds(0, 0, 28, HOEHE_ZEILE)
        lblNummer.TextAlign = ContentAlignment.MiddleLeft
        cmdDelete.Text = "X"
        cmdDelete.TabStop = False
        cmdDelete.Size = New Size(28, 22)
        Me.Controls.Add(lblNummer)
        Me.Controls.Add(cmdDelete)
        ' Placing the number label and button here gives a usable row before any column is added.
        Anordnen()
    End Sub

#Region "Properties"
    Public Property LfdNummer() As Short
        Get
            Return m_iLfdNummer
        End Get
        Set(ByVal value As Short)
            m_iLfdNummer = value
            ' Zero or a negative number leaves the label empty, while 3 shows "3.".
            lblNummer.Text = If(value > 0, value & ".", "")
        End Set
    End Property

    ''' <summary>Nur ein Merker: die Felder bleiben eingebbar.</summary>
    Public Property AllowEdit() As Boolean = True

    Public Property AllowDelete() As Boolean
        Get
            Return cmdDelete.Enabled
        End Get
        Set(ByVal value As Boolean)
            cmdDelete.Enabled = value
        End Set
    End Property

    Public Property ShowCaptionLine() As Boolean
        Get
            Return m_bShowCaptionLine
        End Get
        Set(ByVal value As Boolean)
            m_bShowCaptionLine = value
            Anordnen()
        End Set
    End Property

    Public Property ShowDataRow() As Boolean
        Get
            Return m_bShowDataRow
        End Get
        Set(ByVal value As Boolean)
            m_bShowDataRow = value
            Anordnen()
        End Set
    End Property
#End Region

#Region "Aufbau"
    ''' <summary>
    ''' Hängt eine Spalte mit Titel und Eingabefeld rechts an; Änderungen des Feldes melden
    ''' BeitragChanged.
    ''' </summary>
    Protected Sub AddSpalte(ByVal sTitel As String, ByVal oFeld As Control, ByVal iBreite As Integer)
        ' Title and field share the same left edge and width. For example, with columns of 100 and
        ' 80 the first starts at 30, the second at 136, and m_iLinks ends at 222.
        Dim lbl As New Label With {.Text = sTitel, .AutoSize = False, .Width = iBreite, .Height = HOEHE_UEBERSCHRIFT, .Left = m_iLinks}
        oFeld.Left = m_iLinks
        oFeld.Width = iBreite
        m_iLinks += iBreite + 6
        m_lstUeberschriften.Add(lbl)
        m_lstFelder.Add(oFeld)
        Me.Controls.Add(lbl)
        Me.Controls.Add(oFeld)
        ' DevExpress editors report changes through EditValueChanged and other controls through
        ' TextChanged. Both end in Feld_Changed.
        If TypeOf oFeld Is DevExpress.XtraEditors.BaseEdit Then
            AddHandler CType(oFeld, DevExpress.XtraEditors.BaseEdit).EditValueChanged, AddressOf Feld_Changed
        Else
            AddHandler oFeld.TextChanged, AddressOf Feld_Changed
        End If
        ' Rearranging after each column keeps the delete button right of the newest field and the
        ' width large enough to show it.
        Anordnen()
    End Sub

    Private Sub Anordnen()
        ' Without the caption line the fields move up to the top edge.
        Dim iOben As Integer = If(m_bShowCaptionLine, HOEHE_UEBERSCHRIFT, 0)
        For Each lbl In m_lstUeberschriften
            lbl.Visible = m_bShowCaptionLine
        Next
        For Each oFeld In m_lstFelder
            oFeld.Top = iOben
            oFeld.Visible = m_bShowDataRow
        Next
        lblNummer.Top = iOben
        cmdDelete.Location = New Point(m_iLinks, iOben)
        ' The width only ever grows, so a larger width set by the owner is kept. With the 222
        ' example the minimum is 222 + 28 + 4 = 254.
        Me.Width = Math.Max(Me.Width, m_iLinks + cmdDelete.Width + 4)
        ' Hiding the data row leaves only the caption height, and hiding both gives height 0.
        Me.Height = iOben + If(m_bShowDataRow, HOEHE_ZEILE, 0)
    End Sub

    Private Sub Feld_Changed(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent BeitragChanged()
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdDelete.Click
        RaiseEvent DoDelete(LfdNummer)
    End Sub
#End Region

#Region "Hilfen"
    ''' <summary>Leert alle Eingabefelder der Zeile.</summary>
    Public Overridable Sub ResetValues()
        For Each oFeld In m_lstFelder
            If TypeOf oFeld Is DevExpress.XtraEditors.BaseEdit Then
                ' Clearing goes through the same value the hooked change events watch, so a field
                ' whose content really changes raises BeitragChanged.
                CType(oFeld, DevExpress.XtraEditors.BaseEdit).EditValue = Nothing
            Else
                oFeld.Text = ""
            End If
            SetValidationError(False, oFeld)
        Next
    End Sub

    ''' <summary>True, wenn in irgendeinem Feld der Zeile etwas steht.</summary>
    Public ReadOnly Property EingabeGemacht() As Boolean
        Get
            ' A numeric field holding 0 counts as empty even though its text is not blank, so a
            ' row with only zeros reports no input.
            Return m_lstFelder.Any(Function(o) o.Text.Trim <> "" AndAlso Not (TypeOf o Is genNumericEdit AndAlso CType(o, genNumericEdit).DecimalValue = 0))
        End Get
    End Property

    ''' <summary>
    ''' Markiert jedes leere Pflichtfeld (mit bError alle genannten) und gibt True zurück,
    ''' wenn keines markiert wurde.
    ''' </summary>
    Protected Function PruefeFelder(ByVal bError As Boolean, ByVal ParamArray oFelder() As Control) As Boolean
        Dim bOK As Boolean = True
        For Each oFeld In oFelder
            Dim bLeer As Boolean = oFeld.Text.Trim = "" OrElse (TypeOf oFeld Is genNumericEdit AndAlso CType(oFeld, genNumericEdit).DecimalValue = 0)
            ' The call stands before And bOK so every listed field is checked and marked, not just
            ' those before the first failure. With bError, every field is passed True.
            bOK = SetValidationError(bError Or bLeer, oFeld) And bOK
        Next
        Return bOK
    End Function
    ''' <summary>
    ''' Liest die Staffeln eines Wagnisses aus "Haft Zusatzrisiken.xml": je Eintrag ein Listeneintrag
    ''' (Info, sonst Staffel) in cmb und ein Risiko mit den Beitragssätzen und Mindestbeiträgen der vier Tarife.
    ''' </summary>
    Protected Function LadeStaffeln(ByVal sWNR As String, ByVal cmb As DevExpress.XtraEditors.ComboBoxEdit) As List(Of clsRisiko)
        Dim lst As New List(Of clsRisiko)
        Dim oXML As New Xml.XmlDocument
        ' The combo is cleared first so its entries match the list returned here, one per node.
        cmb.Properties.Items.Clear()
        Try
            oXML.LoadXml(GetEncryptedString(FileHaftZusatzrisiken))
            For Each oNode As Xml.XmlElement In oXML.SelectNodes(String.Format("/Risiko/Betriebsart[@WNR='{0}']", sWNR))
                Dim oRisiko As New clsRisiko
                ' Index i picks both the attribute suffix and the TarifEnum value. For example, i
                ' = 0 reads BS21 and MB21 into tariff 0, and i = 3 reads BS5 and MB5 into tariff
                ' 3.
                Dim arrSpalte() As String = {"21", "2", "3", "5"}
                For i As Integer = 0 To 3
                    ' Missing or non-numeric attributes are skipped, leaving that tariff's rate or
                    ' minimum at whatever a new clsRisiko holds.
                    If IsNumeric(oNode.GetAttribute("BS" & arrSpalte(i))) Then oRisiko.BeitragssatzTarif(CType(i, clsRisiko.TarifEnum)) = CDec(oNode.GetAttribute("BS" & arrSpalte(i)))
                    If IsNumeric(oNode.GetAttribute("MB" & arrSpalte(i))) Then oRisiko.MindestbeitragTarif(CType(i, clsRisiko.TarifEnum)) = CDec(oNode.GetAttribute("MB" & arrSpalte(i)))
                Next
                lst.Add(oRisiko)
                ' Info is used when it is not empty, otherwise Staffel. Both adds run per node, so
                ' a combo index equals the list index of its risk.
                cmb.Properties.Items.Add(If(oNode.GetAttribute("Info") <> "", oNode.GetAttribute("Info"), oNode.GetAttribute("Staffel")))
            Next
        Catch ex As Exception
            ' After a failure the message is shown and the entries read so far are returned, and
            ' nothing is thrown to the caller.
            RentadorMsgBox("Die Zusatzrisiken zu Wagnis " & sWNR & " konnten nicht gelesen werden.", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
        End Try
        Return lst
    End Function
#End Region

End Class

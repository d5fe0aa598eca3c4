Partial Class ucPanelProdukthaftpflicht

    Friend WithEvents grp01Basis As genGroupBox
    Friend WithEvents chkProdHaft01 As genCheckEdit
    Friend WithEvents memoProdHaft01 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents optProdHaft02 As genOptionBox
    Friend WithEvents lblProdHaft03 As genLabel
    Friend WithEvents curProdHaft03 As genNumericEdit
    Friend WithEvents chkProdHaft04 As genCheckEdit
    Friend WithEvents chkProdHaft05 As genCheckEdit
    Friend WithEvents chkProdHaft06 As genCheckEdit
    Friend WithEvents memoProdHaft06 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents chkProdHaft07 As genCheckEdit
    Friend WithEvents chkProdHaft09 As genCheckEdit
    Friend WithEvents curProdHaft09 As genNumericEdit
    Friend WithEvents chkProdHaft10 As genCheckEdit
    Friend WithEvents memoProdHaft10 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents grp02Erweitert As genGroupBox
    Friend WithEvents lblGrundversicherungssumme As genLabel
    Friend WithEvents chkZiffer4_2 As genCheckEdit
    Friend WithEvents chkZiffer4_3 As genCheckEdit
    Friend WithEvents chkZiffer4_4 As genCheckEdit
    Friend WithEvents chkZiffer4_5 As genCheckEdit
    Friend WithEvents chkZiffer4_6 As genCheckEdit
    Friend WithEvents grp03Selbstbehalte As genGroupBox
    Friend WithEvents chkDeckungserweiterungSBSV As genCheckEdit
    Friend WithEvents memoDeckungserweiterungSBSV As DevExpress.XtraEditors.MemoEdit

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.grp01Basis = Gruppe("grp01Basis", "Produkthaftpflicht", 5, 330)
        Me.chkProdHaft01 = Feld(New genCheckEdit, grp01Basis, "chkProdHaft01", 15, 30, 600, "Produkthaftpflicht-Basisdeckung für folgende Erzeugnisse:")
        Me.memoProdHaft01 = Feld(New DevExpress.XtraEditors.MemoEdit, grp01Basis, "memoProdHaft01", 40, 54, 860, "")
        Me.optProdHaft02 = Feld(New genOptionBox, grp01Basis, "optProdHaft02", 40, 84, 560, "")
        Me.optProdHaft02.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Benzinfreiheitsbestätigung"))
        Me.optProdHaft02.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "erhöhte Höchstersatzleistung"))
        Me.lblProdHaft03 = Feld(New genLabel, grp01Basis, "lblProdHaft03", 620, 86, 110, "Höchstersatz")
        Me.curProdHaft03 = Feld(New genNumericEdit, grp01Basis, "curProdHaft03", 740, 84, 130, "")
        Me.chkProdHaft04 = Feld(New genCheckEdit, grp01Basis, "chkProdHaft04", 15, 114, 400, "Tätigkeitsschäden")
        Me.chkProdHaft05 = Feld(New genCheckEdit, grp01Basis, "chkProdHaft05", 440, 114, 400, "Verbundene Unternehmen")
        Me.chkProdHaft06 = Feld(New genCheckEdit, grp01Basis, "chkProdHaft06", 15, 142, 400, "Importware, und zwar:")
        Me.memoProdHaft06 = Feld(New DevExpress.XtraEditors.MemoEdit, grp01Basis, "memoProdHaft06", 40, 166, 860, "")
        Me.chkProdHaft07 = Feld(New genCheckEdit, grp01Basis, "chkProdHaft07", 15, 196, 400, "Auslandslieferungen")
        Me.chkProdHaft09 = Feld(New genCheckEdit, grp01Basis, "chkProdHaft09", 15, 224, 400, "Lizenzbau, Lizenzeinnahmen jährlich")
        Me.curProdHaft09 = Feld(New genNumericEdit, grp01Basis, "curProdHaft09", 440, 224, 130, "")
        Me.chkProdHaft10 = Feld(New genCheckEdit, grp01Basis, "chkProdHaft10", 15, 252, 400, "Tätigkeiten von Vertretern, und zwar:")
        Me.memoProdHaft10 = Feld(New DevExpress.XtraEditors.MemoEdit, grp01Basis, "memoProdHaft10", 40, 276, 860, "")

        Me.grp02Erweitert = Gruppe("grp02Erweitert", "Erweiterte Produkthaftpflicht", 341, 200)
        Me.lblGrundversicherungssumme = Feld(New genLabel, grp02Erweitert, "lblGrundversicherungssumme", 15, 30, 600, "")
        Me.chkZiffer4_2 = Feld(New genCheckEdit, grp02Erweitert, "chkZiffer4_2", 15, 54, 700, "Ziffer 4.2 Verbindung, Vermischung, Verarbeitung")
        Me.chkZiffer4_3 = Feld(New genCheckEdit, grp02Erweitert, "chkZiffer4_3", 15, 80, 700, "Ziffer 4.3 Weiterver- und -bearbeitung")
        Me.chkZiffer4_4 = Feld(New genCheckEdit, grp02Erweitert, "chkZiffer4_4", 15, 106, 700, "Ziffer 4.4 Aus- und Einbaukosten")
        Me.chkZiffer4_5 = Feld(New genCheckEdit, grp02Erweitert, "chkZiffer4_5", 15, 132, 700, "Ziffer 4.5 Schäden durch Maschinen")
        Me.chkZiffer4_6 = Feld(New genCheckEdit, grp02Erweitert, "chkZiffer4_6", 15, 158, 700, "Ziffer 4.6 Prüf- und Sortierkosten")

        Me.grp03Selbstbehalte = Gruppe("grp03Selbstbehalte", "Selbstbehalte", 547, 110)
        Me.chkDeckungserweiterungSBSV = Feld(New genCheckEdit, grp03Selbstbehalte, "chkDeckungserweiterungSBSV", 15, 30, 600, "Sonstige Vereinbarungen zu Selbstbehalten")
        Me.memoDeckungserweiterungSBSV = Feld(New DevExpress.XtraEditors.MemoEdit, grp03Selbstbehalte, "memoDeckungserweiterungSBSV", 40, 54, 860, "")

        Me.curProdHaft03.NumericFormat = "n0"
        Me.curProdHaft09.NumericFormat = "n0"
        Me.BackColor = System.Drawing.Color.White
        Me.Size = New System.Drawing.Size(949, 665)
        Me.ResumeLayout(False)
    End Sub

    Private Function Gruppe(ByVal sName As String, ByVal sText As String, ByVal iTop As Integer, ByVal iHoehe As Integer) As genGroupBox
        Dim grp As New genGroupBox With {.Name = sName, .Text = sText}
        grp.SetBounds(5, iTop, 930, iHoehe)
        Me.Controls.Add(grp)
        Return grp
    End Function

    Private Function Feld(Of T As System.Windows.Forms.Control)(ByVal o As T, ByVal grp As genGroupBox, ByVal sName As String, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal sText As String) As T
        o.Name = sName
        o.SetBounds(x, y, w, If(TypeOf o Is DevExpress.XtraEditors.MemoEdit, 26, 22))
        If sText <> "" Then o.Text = sText
        grp.Controls.Add(o)
        Return o
    End Function

End Class

' Adds up the premium figures of the agricultural burglary, water and storm panel into the form's
' total fields, and builds the six flat-rate declaration grids for that panel. Whenever the panel
' raises one of its three Calculated events, the handler rereads all seven tariff objects and
' writes sums and differences into objBeitragsberechnung. InitPauschaldeklaration gives the six
' DataTable fields their column schema on first use and resets them on later calls. It then fills
' each table through ImportPD from the tariff XML, using a path built from the tariff key and a
' risk key, and binds the table to its grid. Rows whose text contains Rückwirkungsschäden get a
' maximum of half of BUVSU, both on import and in the adjustment method at the end, which also
' caps entries above that maximum.
Partial Public Class frmAntragLWFeuer
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Interne Datentabellen und Konstanten"
    Private oDT_F As DataTable
    ''' <summary>
    ''' Backing tables for the six declaration grids: burglary, water and storm, plus their BU
    ''' counterparts. InitPauschaldeklaration adds their columns once, on first use, and each table
    ''' is later bound as the DataSource of its grid in ImportPD.
    ''' </summary>
    Private oDT_ED As DataTable
    Private oDT_LW As DataTable
    Private oDT_ST As DataTable
    Private oDT_ED_BU As DataTable
    Private oDT_LW_BU As DataTable
    Private oDT_ST_BU As DataTable

    ''' <summary>
    ''' Risk keys used as a node name in the XPath query of ImportPD for the three main grids; the
    ''' BU grids pass the literal keys "ED_BU", "LW_BU" and "ST_BU" instead.
    ''' </summary>
    Private Const EINBRUCH As String = "ED"
    Private Const LEITUNGSWASSER As String = "LW"
    Private Const STURM As String = "ST"

#End Region


    ''' <summary>
    ''' One handler serves all three events and always recomputes every total from all seven tariff
    ''' objects, not just the part that raised the event, so the totals stay the same whatever order
    ''' the events arrive in.
    ''' </summary>
    Private Sub objSparteGewerbe_Calculated_EDLWST() Handles panelSparteLandwirtschaftEDLWST.Calculated_ED,
                                                            panelSparteLandwirtschaftEDLWST.Calculated_LW,
                                                            panelSparteLandwirtschaftEDLWST.Calculated_ST

        'Es erfolgt kein Rechenvorgang sondern:
        'Jede Einzelsparte muss sich zunächst selbst berechnen und danach erfolgt hier nur eine Addition der Einzelbeträge

        '----------------------------------------------------------------------------------
        'Gesamtergebnis

        objBeitragsberechnung.curBB_GG_NB.DecimalValue = Me.panelSparteLandwirtschaftEDLWST.TarifierungED.NettoPraemieTarif + Me.panelSparteLandwirtschaftEDLWST.TarifierungEDBU.NettoPraemieTarif _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungLW.NettoPraemieTarif + Me.panelSparteLandwirtschaftEDLWST.TarifierungLWBU.NettoPraemieTarif _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungST.NettoPraemieTarif + Me.panelSparteLandwirtschaftEDLWST.TarifierungSTBU.NettoPraemieTarif _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.NettoPraemieTarif

        '-----------------------------------------------------------------------

        'Die Tarifnachlässe addieren sich zusammen und werden zu einem Gesamtnachlass Übertragen
        'Es kann nur ein Vorzeichen haben, d.h. es kann nur eine Sonderhöhung ODER eine ReduKlau auftreten (nicht beides)
        '-> d.h. es wird nur ein Wert entweder in der einen Spalte oder in der andere Spalte stehen können (der andere Wert ist NULL)
        Dim Summe_Gesamt_SN As Decimal = 0@
        ' The sign of each group's summed Tarifnachlass decides where the whole group goes.
        ' Example: ED = 30 and EDBU = -10 give 20 > 0, so SN grows by 20; LW = -15 and LWBU = 0
        ' give -15, so RZ grows by 15. A group summing to exactly 0 takes the RZ branch and adds
        ' 0.
        Dim Summe_Gesamt_RZ As Decimal = 0@
        '.......................................................................
        '-> ED + EDBU
        If (Me.panelSparteLandwirtschaftEDLWST.TarifierungED.TarifnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungEDBU.TarifnachlassBetrag) > 0 Then
            'Sonderhöhungen
            Summe_Gesamt_SN = Summe_Gesamt_SN + Me.panelSparteLandwirtschaftEDLWST.TarifierungED.TarifnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungEDBU.TarifnachlassBetrag
        Else
            'Reduktionsklauseln
            Summe_Gesamt_RZ = Summe_Gesamt_RZ + ((-1@) * (Me.panelSparteLandwirtschaftEDLWST.TarifierungED.TarifnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungEDBU.TarifnachlassBetrag))
        End If

        '.......................................................................
        '-> LW + LWBU
        If (Me.panelSparteLandwirtschaftEDLWST.TarifierungLW.TarifnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungLWBU.TarifnachlassBetrag) > 0 Then
            'Sonderhöhungen
            Summe_Gesamt_SN = Summe_Gesamt_SN + Me.panelSparteLandwirtschaftEDLWST.TarifierungLW.TarifnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungLWBU.TarifnachlassBetrag
        Else
            'Reduktionsklauseln
            Summe_Gesamt_RZ = Summe_Gesamt_RZ + ((-1@) * (Me.panelSparteLandwirtschaftEDLWST.TarifierungLW.TarifnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungLWBU.TarifnachlassBetrag))
        End If
        '.......................................................................
        '-> ST + STBU + ST_ElementarBU

        If (Me.panelSparteLandwirtschaftEDLWST.TarifierungST.TarifnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungSTBU.TarifnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.TarifnachlassBetrag) > 0 Then
            'Sonderhöhungen
            Summe_Gesamt_SN = Summe_Gesamt_SN + Me.panelSparteLandwirtschaftEDLWST.TarifierungST.TarifnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungSTBU.TarifnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.TarifnachlassBetrag
        Else
            'Reduktionsklauseln
            Summe_Gesamt_RZ = Summe_Gesamt_RZ + ((-1@) * (Me.panelSparteLandwirtschaftEDLWST.TarifierungST.TarifnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungSTBU.TarifnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.TarifnachlassBetrag))
        End If
        '.......................................................................


        objBeitragsberechnung.curBB_GG_SN.DecimalValue = Summe_Gesamt_SN
        ' RZ is stored as a positive amount because the negated group sums were added above.
        objBeitragsberechnung.curBB_GG_RZ.DecimalValue = Summe_Gesamt_RZ
        ' ZS sums NettoPraemie for all seven parts, while the NB total above uses
        ' NettoPraemieTarif for them.
        objBeitragsberechnung.curBB_GG_ZS.DecimalValue = Me.panelSparteLandwirtschaftEDLWST.TarifierungED.NettoPraemie + Me.panelSparteLandwirtschaftEDLWST.TarifierungEDBU.NettoPraemie _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungLW.NettoPraemie + Me.panelSparteLandwirtschaftEDLWST.TarifierungLWBU.NettoPraemie _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungST.NettoPraemie + Me.panelSparteLandwirtschaftEDLWST.TarifierungSTBU.NettoPraemie _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.NettoPraemie
        ' Total of the bundle discounts over all seven tariff objects; ZS3 below subtracts it, so
        ' it must be set before ZS3.
        objBeitragsberechnung.curBB_GG_BN.DecimalValue = Me.panelSparteLandwirtschaftEDLWST.TarifierungED.BuendelnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungEDBU.BuendelnachlassBetrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungLW.BuendelnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungLWBU.BuendelnachlassBetrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungST.BuendelnachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungSTBU.BuendelnachlassBetrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.BuendelnachlassBetrag
        ' Depends on ZS and BN having already been written in this run; reordering these
        ' assignments would subtract stale values.
        objBeitragsberechnung.curBB_GG_ZS3.DecimalValue = objBeitragsberechnung.curBB_GG_ZS.DecimalValue - objBeitragsberechnung.curBB_GG_BN.DecimalValue
        ' Total of the start-up discounts; ZS4 below subtracts it from ZS3.
        objBeitragsberechnung.curBB_GG_EGN.DecimalValue = Me.panelSparteLandwirtschaftEDLWST.TarifierungED.ExistenzgruendernachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungEDBU.ExistenzgruendernachlassBetrag _
                                                        + Me.panelSparteLandwirtschaftEDLWST.TarifierungLW.ExistenzgruendernachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungLWBU.ExistenzgruendernachlassBetrag _
                                                        + Me.panelSparteLandwirtschaftEDLWST.TarifierungST.ExistenzgruendernachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungSTBU.ExistenzgruendernachlassBetrag _
                                                        + Me.panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.ExistenzgruendernachlassBetrag
        ' Example: ZS = 1000, BN = 100 and EGN = 50 give ZS3 = 900 and ZS4 = 850.
        objBeitragsberechnung.curBB_GG_ZS4.DecimalValue = objBeitragsberechnung.curBB_GG_ZS3.DecimalValue - objBeitragsberechnung.curBB_GG_EGN.DecimalValue
        ' DN is only summed here and is not subtracted from ZS4; ZS2 below comes straight from the
        ' NettojahresBeitrag values of the seven objects.
        objBeitragsberechnung.curBB_GG_DN.DecimalValue = Me.panelSparteLandwirtschaftEDLWST.TarifierungED.DauernachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungEDBU.DauernachlassBetrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungLW.DauernachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungLWBU.DauernachlassBetrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungST.DauernachlassBetrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungSTBU.DauernachlassBetrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.DauernachlassBetrag
        objBeitragsberechnung.curBB_GG_ZS2.DecimalValue = Me.panelSparteLandwirtschaftEDLWST.TarifierungED.NettojahresBeitrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungEDBU.NettojahresBeitrag _
                                                        + Me.panelSparteLandwirtschaftEDLWST.TarifierungLW.NettojahresBeitrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungLWBU.NettojahresBeitrag _
                                                        + Me.panelSparteLandwirtschaftEDLWST.TarifierungST.NettojahresBeitrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungSTBU.NettojahresBeitrag _
                                                        + Me.panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.NettojahresBeitrag
        ' The payment totals ZW, VS and GB are each a plain sum of the matching per-part amounts,
        ' with no derivation from the fields above.
        objBeitragsberechnung.curBB_GG_ZW.DecimalValue = Me.panelSparteLandwirtschaftEDLWST.TarifierungED.Nettozahlbeitrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungEDBU.Nettozahlbeitrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungLW.Nettozahlbeitrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungLWBU.Nettozahlbeitrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungST.Nettozahlbeitrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungSTBU.Nettozahlbeitrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.Nettozahlbeitrag
        objBeitragsberechnung.curBB_GG_VS.DecimalValue = Me.panelSparteLandwirtschaftEDLWST.TarifierungED.Versicherungssteuerzahlbeitrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungEDBU.Versicherungssteuerzahlbeitrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungLW.Versicherungssteuerzahlbeitrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungLWBU.Versicherungssteuerzahlbeitrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungST.Versicherungssteuerzahlbeitrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungSTBU.Versicherungssteuerzahlbeitrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.Versicherungssteuerzahlbeitrag
        objBeitragsberechnung.curBB_GG_GB.DecimalValue = Me.panelSparteLandwirtschaftEDLWST.TarifierungED.Bruttozahlbeitrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungEDBU.Bruttozahlbeitrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungLW.Bruttozahlbeitrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungLWBU.Bruttozahlbeitrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungST.Bruttozahlbeitrag + Me.panelSparteLandwirtschaftEDLWST.TarifierungSTBU.Bruttozahlbeitrag _
                                                       + Me.panelSparteLandwirtschaftEDLWST.TarifierungElementarBU.Bruttozahlbeitrag


        ' Runs only after every total field has been written, so it sees the complete set of
        ' values; AnlagenOK is then set to False on every recalculation.
        AktiviereKompenzBeitrag()
        AnlagenOK = False

    End Sub


    ''' <summary>
    ''' Returns False without doing anything while the form is loading, and True otherwise.
    ''' bMsgAllreadyOK = True suppresses the warning shown when existing tables are reset.
    ''' </summary>
    Private Function InitPauschaldeklaration(ByVal sTarif As String, _
                                    Optional ByVal bMsgAllreadyOK As Boolean = False) As Boolean

        ' Exit Function leaves the default return value, so callers receive False during loading.
        If Me.IsLoading Then Exit Function

        ' The column count of oDT_ED decides between adding columns to the six tables and resetting
        ' them.
        If Me.oDT_ED.Columns.Count = 0 Then
            ' Only the column count of oDT_ED is checked, so all six tables are expected to get
            ' their schema together here; adding the columns a second time would fail on duplicate
            ' names.
            InitPDDatatable(Me.oDT_ED)
            InitPDDatatable(Me.oDT_LW)
            InitPDDatatable(Me.oDT_ST)
            InitPDDatatable(Me.oDT_ED_BU)
            InitPDDatatable(Me.oDT_LW_BU)
            InitPDDatatable(Me.oDT_ST_BU)
        Else
            ' The warning appears only on the reset path, never on the first build of the tables.
            If Not bMsgAllreadyOK Then
                RentadorMsgBox("Durch den Wechsel des Tarifwerkes werden die erfassten Pauschaldeklarationen zurückgesetzt!", MsgBoxStyle.Exclamation, "Dialog Gewerbe Tarifrechner")
            End If

            ResetPD(Me.oDT_ED)
            ResetPD(Me.oDT_LW)
            ResetPD(Me.oDT_ST)
            ResetPD(Me.oDT_ED_BU)
            ResetPD(Me.oDT_LW_BU)
            ResetPD(Me.oDT_ST_BU)
            ' Recomputes the declaration contributions after the six ResetPD calls and before the
            ' new rows are imported.
            BerechnungBeitraegePauschaldeklartionen()
        End If

        ' Each table is filled before SetLayoutPD runs on its view, so the layout applies to the
        ' columns that now exist; at ApplicationLevel 2 only the ED view gets the extra
        ' AnfrageWgZeichnungsverbot step.
        ImportPD(Me.oDT_ED, Me.objGridControlPD_ED, sTarif, EINBRUCH)
        SetLayoutPD(Me.objGridViewPD_ED)
        If ApplicationLevel = 2 Then AnfrageWgZeichnungsverbot(Me.objGridViewPD_ED)
        ImportPD(Me.oDT_LW, Me.objGridControlPD_LW, sTarif, LEITUNGSWASSER)
        SetLayoutPD(Me.objGridViewPD_LW)
        ImportPD(Me.oDT_ST, Me.objGridControlPD_ST, sTarif, STURM)
        SetLayoutPD(Me.objGridViewPD_ST)

        ImportPD(Me.oDT_ED_BU, Me.objGridControlPD_ED_BU, sTarif, "ED_BU")
        SetLayoutPD(Me.objGridViewPD_ED_BU)
        ' At ApplicationLevel 2 the ED_BU grid's cErhoehung column gets a new caption and becomes
        ' read-only; the other BU grids keep their default.
        If ApplicationLevel = 2 Then Me.objGridViewPD_ED_BU.Columns("cErhoehung").Caption = "Anfrage wegen Zeichnungsgrenzen"
        If ApplicationLevel = 2 Then Me.objGridViewPD_ED_BU.Columns("cErhoehung").OptionsColumn.AllowEdit = False
        ImportPD(Me.oDT_LW_BU, Me.objGridControlPD_LW_BU, sTarif, "LW_BU")
        SetLayoutPD(Me.objGridViewPD_LW_BU)
        ImportPD(Me.oDT_ST_BU, Me.objGridControlPD_ST_BU, sTarif, "ST_BU")
        SetLayoutPD(Me.objGridViewPD_ST_BU)

        ' The three main grids take their limit from VSU.VSU, and the three BU grids take it from
        ' BUVSU.
        CalcVSUGrenzePD(Me.objGridViewPD_ED, Me.panelSparteLandwirtschaftEDLWST.VSU.VSU)
        CalcVSUGrenzePD(Me.objGridViewPD_LW, Me.panelSparteLandwirtschaftEDLWST.VSU.VSU)
        CalcVSUGrenzePD(Me.objGridViewPD_ST, Me.panelSparteLandwirtschaftEDLWST.VSU.VSU)
        CalcVSUGrenzePD(Me.objGridViewPD_ED_BU, Me.panelSparteLandwirtschaftEDLWST.BUVSU)
        CalcVSUGrenzePD(Me.objGridViewPD_LW_BU, Me.panelSparteLandwirtschaftEDLWST.BUVSU)
        CalcVSUGrenzePD(Me.objGridViewPD_ST_BU, Me.panelSparteLandwirtschaftEDLWST.BUVSU)

        Return True

    End Function


    'Pauschaldeklarationen Hauptvertrag
    Private Shared Sub InitPDDatatable(ByRef oDT As DataTable)
        'Anlage10
        With oDT
            ' All display columns hold preformatted text such as "25 %" or "1.50 ‰", so code that
            ' computes with them has to parse them back with MyDec.
            .Columns.Add("cZiffer", Type.GetType("System.String"))
            .Columns.Add("cKlartext", Type.GetType("System.String"))
            .Columns.Add("cBisAuf", Type.GetType("System.String"))
            .Columns.Add("cVSe", Type.GetType("System.String"))
            .Columns.Add("cHoechstens", Type.GetType("System.String"))
            .Columns.Add("cErhoehung", Type.GetType("System.String"))
            .Columns.Add("cMaximal", Type.GetType("System.String"))
            .Columns.Add("cBeitragssatz", Type.GetType("System.String"))
            .Columns.Add("cBeitrag", Type.GetType("System.String"))
            ' Marks rows that were edited by hand; ImportPD sets it to False for every imported
            ' row.
            .Columns.Add("bManuell", Type.GetType("System.Boolean"))
        End With
    End Sub


    ''' <summary>
    ''' Appends one row to oDT for each Klausel node under the tariff and risk keys, then binds oDT
    ''' to oGrid. oDT must already have the columns from InitPDDatatable, because NewRow uses its
    ''' schema.
    ''' </summary>
    Private Sub ImportPD(ByRef oDT As DataTable, ByRef oGrid As DevExpress.XtraGrid.GridControl, ByVal sTarif As String, ByVal sRisiko As String)


        Dim sHaupttarif$ = FileHaupttarif()

        'Laden der Produkt-XML-Files
        Dim xmlDocHaupttarif As New Xml.XmlDocument()
        ' The product XML is the string that GetEncryptedString returns for the tariff file name,
        ' parsed in memory.
        xmlDocHaupttarif.LoadXml(GetEncryptedString(sHaupttarif))

        Dim xmlNavigator As System.Xml.XPath.XPathNavigator = xmlDocHaupttarif.CreateNavigator()

        ' Example: sTarif "T1" and sRisiko "LW" select
        ' /Haupttarif/Pauschaldekalartion/T1/LW/Klausel. If nothing matches, no rows are added and
        ' the grid is still bound to the table.
        Dim xNI As System.Xml.XPath.XPathNodeIterator = xmlNavigator.Select(String.Format("/Haupttarif/Pauschaldekalartion/{0}/{1}/Klausel", sTarif, sRisiko))

        Do While xNI.MoveNext

            Dim oNR As System.Data.DataRow = oDT.NewRow()
            Dim xNavigator As System.Xml.XPath.XPathNavigator
            Dim xNav As System.Xml.XPath.XPathNavigator

            Dim sKlartext As String = ""

            xNavigator = xNI.Current.Clone
            ' The Ziffer read is outside any Try, so a failure here ends the import, while the
            ' optional fields below fail one by one.
            xNav = xNavigator.Select("/Ziffer").Current.Clone
            xNav.MoveToFirstChild()
            Dim sZiffer As String = xNav.Value()
            oNR("cZiffer") = sZiffer
            oNR("bManuell") = False

            xNav = xNavigator.Select("/Klartext").Current.Clone
            If xNav.MoveToChild("Klartext", "") Then
                oNR("cKlartext") = xNav.Value()
                sKlartext = xNav.Value()
            End If

            ' Each optional field has its own Try; if one fails, only that column stays unset and
            ' the row is still added.
            Try

                xNav = xNavigator.Select("/Prozent").Current.Clone
                If xNav.MoveToChild("Prozent", "") Then
                    Dim sP As String = xNav.Value()
                    If sP <> "" Then
                        ' The percent format multiplies by 100, so the division first keeps the
                        ' number. Example: "25" becomes 0.25 and is shown as "25 %".
                        sP = Format(MyDec(sP) / 100, "#,##0 %")
                    End If
                    oNR("cBisAuf") = sP
                Else
                    oNR("cBisAuf") = ""
                End If

            Catch ex As Exception

            End Try

            Try

                xNav = xNavigator.Select("/Grenze").Current.Clone
                If xNav.MoveToChild("Grenze", "") Then
                    Dim sGr As String = xNav.Value()
                    If sGr <> "" Then
                        ' Example: "50000" is shown as "50,000 €", with grouping as set by the
                        ' current culture.
                        sGr = Format(MyDec(sGr), "#,##0 €")
                    End If
                    oNR("cHoechstens") = sGr
                Else
                    oNR("cHoechstens") = ""
                End If

            Catch ex As Exception

            End Try

            Try

                xNav = xNavigator.Select("/BS").Current.Clone
                If xNav.MoveToChild("BS", "") Then
                    ' Any risk group text other than G1 to G5, including an empty one, is treated
                    ' as G1.
                    Dim sB As String = Me.txtRisikogruppe.Text
                    If sB <> "G1" And sB <> "G2" And sB <> "G3" And sB <> "G4" And sB <> "G5" Then sB = "G1"
                    ' When the BS node has attributes, the navigator moves across siblings until
                    ' it reaches the one whose Risiko attribute equals the chosen group, and takes
                    ' that node's value.
                    If xNav.HasAttributes Then
                        While xNav.GetAttribute("Risiko", "") <> sB
                            xNav.MoveToNext()
                        End While
                    End If

                    sB = xNav.Value()
                    If sB <> "" Then
                        If sB = "BBS" Or sB = "BM3" Then 'Ausn. 3702 für Elementarschäden sind "BBS" oder "BM3" Schadensätze aufgrund VSU-Anpassung
                            'BBS bedeutet das VU auf 0 Risiko zurückgreift und der Beitragssatz nicht ausgewiesen wird
                        ElseIf Me.cmbRKZ.Text = "" Then
                            ' The per-mille format multiplies by 1000, so dividing by 1000 first
                            ' keeps the number. Example: "1.5" is shown as "1.50 ‰".
                            sB = Format(MyDec(sB) / 1000, "#,##0.00 ‰")
                        ElseIf (Me.cmbRKZ.Text.Substring(0, 4) = "3916" Or Me.cmbRKZ.Text.Substring(0, 4) = "3702") And sZiffer = "III.21.a" Then 'Ausn. 3702 für Elementarschäden ist der doppelte Basesatz
                            sB = Format(2 * MyDec(sB) / 1000, "#,##0.00 ‰")
                        Else
                            sB = Format(MyDec(sB) / 1000, "#,##0.00 ‰")
                        End If
                    End If
                    oNR("cBeitragssatz") = sB
                Else
                    oNR("cBeitragssatz") = ""
                End If

            Catch ex As Exception

            End Try

            Try

                xNav = xNavigator.Select("/Maximal").Current.Clone
                If xNav.MoveToChild("Maximal", "") Then
                    Dim sG As String = xNav.Value()
                    If sG <> "" Then
                        sG = Format(MyDec(sG), "#,##0 €")
                    End If
                    oNR("cMaximal") = sG

                    ' For Rückwirkungsschäden rows the XML maximum is replaced by half of BUVSU.
                    ' Example: BUVSU 200000 gives "100,000 €".
                    If InStr(sKlartext, "Rückwirkungsschäden") <> 0 Then
                        oNR("cMaximal") = Format(0.5 * Me.panelSparteLandwirtschaftEDLWST.BUVSU, "#,##0 €")
                    End If
                Else
                    oNR("cMaximal") = ""
                End If

            Catch ex As Exception

            End Try

            ' The row is added even when some optional columns were left unset by a caught
            ' exception.
            oDT.Rows.Add(oNR)

        Loop

        ' Binding and refreshing after the loop shows every imported row at once.
        With oGrid
            .DataSource = oDT
            .RefreshDataSource()
            .ResumeLayout()
            .PerformLayout()
        End With

    End Sub

    ''' <summary>
    ''' Run after BUVSU changes. For each Rückwirkungsschäden row it sets cMaximal to half of BUVSU,
    ''' and it caps cErhoehung at that value when the entered amount is higher. The loop uses the
    ''' view's RowCount and row indexes, so it covers the rows the view currently shows.
    ''' </summary>
    Private Sub BeiAendungBUVSUAlleMaximalwerteAnpassenUndGgfWerteReduzieren(ByRef oGrid As DevExpress.XtraGrid.Views.Grid.GridView)

        Dim iAnz As Int16 = oGrid.RowCount
        Dim iRowCnt As Int16

        For iRowCnt = 0 To iAnz - 1

            Dim sText As String = CStr(oGrid.GetRowCellValue(iRowCnt, "cKlartext"))
            If InStr(sText, "Rückwirkungsschäden") <> 0 Then

                ' cErhoehung holds formatted text, so it is parsed with MyDec before being
                ' compared with the new maximum.
                Dim dBeitrag As Double = MyDec(oGrid.GetRowCellValue(iRowCnt, "cErhoehung"))
                Dim dMaxBeitrag As Double = 0.5 * Me.panelSparteLandwirtschaftEDLWST.BUVSU
                oGrid.SetRowCellValue(iRowCnt, "cMaximal", Format(dMaxBeitrag, "#,##0 €"))
                If dBeitrag > dMaxBeitrag Then
                    oGrid.SetRowCellValue(iRowCnt, "cErhoehung", Format(dMaxBeitrag, "#,##0 €"))
                    Dim dSatz As Double = MyDec(oGrid.GetRowCellValue(iRowCnt, "cBeitragssatz"))
                    ' Example: BUVSU 100000 gives a maximum of 50000. An entry of 60000 is capped
                    ' to "50,000 €", and if MyDec reads the rate as 2, cBeitrag becomes 50000 × 2
                    ' / 1000 = "100 €".
                    oGrid.SetRowCellValue(iRowCnt, "cBeitrag", Format(dMaxBeitrag * dSatz / 1000, "#,##0 €"))
                    ' Recomputes the declaration contributions after each capped row, so it can
                    ' run several times in one pass; rows below the cap only get the new cMaximal.
                    BerechnungBeitraegePauschaldeklartionen()
                End If

            End If

        Next

    End Sub

End Class

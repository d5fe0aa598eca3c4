''' <summary>
''' Looks up premium rates for contents, building and rent-loss risks from XML tariff tables, and
''' maps postal codes to zone strings. The constructor loads every tariff and zone table once. For
''' each risk, a Load_ method finds the table row keyed by BANR (plus zone, and age for Gebäude LW)
''' and hands it to its own clsRisikoBeitragssatz. The matching BS_ function then asks that object
''' for the rate belonging to a yVSU amount. BS_ works only on the row from the last Load_ call, so
''' Load_ must come first. The GetZone_ functions turn a PLZ into the zone string that the
''' zone-dependent Load_ methods take as part of their key.
''' </summary>
Public Class clsTarifwerk2014
	Private Const NENNER As Decimal = 1000000

	''' <summary>
	''' Die BANR der Geschäftsart
	''' </summary>
	Public Property BANR() As String

	''' <summary>
	''' m_InhaltFE
	''' </summary>
	Dim m_InhaltFE As New clsRisikoBeitragssatz
	''' <summary>
	''' Set up and filled in New from the Inhalt FE tariff file; Rows.Find on its table needs a
	''' primary key matching the BANR value.
	''' </summary>
	Dim oTarifInhFE As clsTarifRisiko
	''' <summary>
	''' Caches one row per risk: the table is searched only when the requested BANR differs from the
	''' one m_InhaltFE already holds, so repeated calls for the same business type skip the lookup.
	''' </summary>
	Public Sub Load_InhFE(sBANR As String)
		If m_InhaltFE.BANR <> sBANR Then
			' Rows.Find returns Nothing when no row has this key, and that Nothing is passed on to
			' GetBeitragssatz as it is.
			m_InhaltFE.GetBeitragssatz(sBANR, oTarifInhFE.GetTabele.Rows.Find(sBANR))
		End If
	End Sub
	''' <summary>
	''' Uses whatever row the last Load_InhFE call stored, so calling it before Load_InhFE, or after
	''' loading another BANR, gives the rate for that other row.
	''' </summary>
	Public Function BS_InhFE(yVSU As Decimal) As Decimal
		BS_InhFE = m_InhaltFE.BS(yVSU)
	End Function


	''' <summary>
	''' m_InhaltFE_KBU
	''' </summary>
	Dim m_InhaltFE_KBU As New clsRisikoBeitragssatz
	Dim oTarifInhFE_KBU As clsTarifRisiko
	''' <summary>
	''' Same caching pattern as Load_InhFE, but against the KBU table and its own cache object, so
	''' the two can hold different BANRs at the same time.
	''' </summary>
	Public Sub Load_InhFE_KBU(sBANR As String)
		If m_InhaltFE_KBU.BANR <> sBANR Then
			m_InhaltFE_KBU.GetBeitragssatz(sBANR, oTarifInhFE_KBU.GetTabele.Rows.Find(sBANR))
		End If
	End Sub
	Public Function BS_InhFE_KBU(yVSU As Decimal) As Decimal
		BS_InhFE_KBU = m_InhaltFE_KBU.BS(yVSU)
	End Function
	''' <summary>
	''' Inhalt FE MiBU
	''' </summary>
	Dim m_InhaltFE_MiBU As New clsRisikoBeitragssatz
	Dim oTarifInhFE_MiBU As clsTarifRisiko
	''' <summary>
	''' Same pattern again, with the MiBU table and cache.
	''' </summary>
	Public Sub Load_InhFE_MiBU(sBANR As String)
		If m_InhaltFE_MiBU.BANR <> sBANR Then
			m_InhaltFE_MiBU.GetBeitragssatz(sBANR, oTarifInhFE_MiBU.GetTabele.Rows.Find(sBANR))
		End If
	End Sub
	Public Function BS_InhFE_MiBU(yVSU As Decimal) As Decimal
		BS_InhFE_MiBU = m_InhaltFE_MiBU.BS(yVSU)
	End Function



	''' <summary>
	''' Inhalt ED
	''' </summary>
	Dim m_InhaltED As New clsRisikoBeitragssatz
	Dim oTarifInhED As clsTarifRisiko
	''' <summary>
	''' The lookup key is BANR followed directly by the zone, for example "123" and "2" give "1232".
	''' </summary>
	Public Sub Load_InhED(sBANR As String, sZone As String)
		' The condition ends in Or True, so the row is fetched again on every call, whatever the
		' cached BANR or zone.
		If m_InhaltED.BANR <> sBANR Or ZONE_INHALT_ED <> sZone Or True Then
			m_InhaltED.GetBeitragssatz(sBANR, oTarifInhED.GetTabele.Rows.Find(sBANR & sZone))
		End If
	End Sub
	Public Function BS_InhED(yVSU As Decimal) As Decimal
		BS_InhED = m_InhaltED.BS(yVSU)
	End Function

	''' <summary>
	''' m_InhaltED_KBU
	''' </summary>
	Dim m_InhaltED_KBU As New clsRisikoBeitragssatz
	Dim oTarifInhED_KBU As clsTarifRisiko
	''' <summary>
	''' Holds the zone last passed to Load_InhED_KBU; Load_InhED reads it but never sets it.
	''' </summary>
	Dim ZONE_INHALT_ED As String
	Public Sub Load_InhED_KBU(sBANR As String, sZone As String)
		' Reloads when either part of the composite key changes; comparing only the BANR would
		' keep the rate of the previous zone.
		If m_InhaltED_KBU.BANR <> sBANR Or ZONE_INHALT_ED <> sZone Then
			m_InhaltED_KBU.GetBeitragssatz(sBANR, oTarifInhED_KBU.GetTabele.Rows.Find(sBANR & sZone))
		End If
		' Set after the If, so the stored zone matches the row now held whether or not a reload
		' took place.
		ZONE_INHALT_ED = sZone
	End Sub
	Public Function BS_InhED_KBU(yVSU As Decimal) As Decimal
		BS_InhED_KBU = m_InhaltED_KBU.BS(yVSU)
	End Function
	''' <summary>
	''' Inhalt ED MiBU
	''' </summary>
	Dim m_InhaltED_MiBU As New clsRisikoBeitragssatz
	Dim oTarifInhED_MiBU As clsTarifRisiko
	''' <summary>
	''' Kept separate from ZONE_INHALT_ED, so the MiBU cache tracks its own zone and does not react
	''' to calls for the KBU variant.
	''' </summary>
	Dim ZONE_INHALT_ED_MiBU As String
	Public Sub Load_InhED_MiBU(sBANR As String, sZone As String)
		If m_InhaltED_MiBU.BANR <> sBANR Or ZONE_INHALT_ED_MiBU <> sZone Then
			m_InhaltED_MiBU.GetBeitragssatz(sBANR, oTarifInhED_MiBU.GetTabele.Rows.Find(sBANR & sZone))
		End If
		ZONE_INHALT_ED_MiBU = sZone
	End Sub
	Public Function BS_InhED_MiBU(yVSU As Decimal) As Decimal
		BS_InhED_MiBU = m_InhaltED_MiBU.BS(yVSU)
	End Function



	''' <summary>
	''' m_InhaltLW
	''' </summary>
	Dim m_InhaltLW As New clsRisikoBeitragssatz
	Dim oTarifInhLW As clsTarifRisiko
	''' <summary>
	''' Keyed by BANR alone, like the FE variants; no zone is involved.
	''' </summary>
	Public Sub Load_InhLW(sBANR As String)
		If m_InhaltLW.BANR <> sBANR Then
			m_InhaltLW.GetBeitragssatz(sBANR, oTarifInhLW.GetTabele.Rows.Find(sBANR))
		End If
	End Sub
	Public Function BS_InhLW(yVSU As Decimal) As Decimal
		BS_InhLW = m_InhaltLW.BS(yVSU)
	End Function
	''' <summary>
	''' m_InhaltLW_KBU
	''' </summary>
	Dim m_InhaltLW_KBU As New clsRisikoBeitragssatz
	Dim oTarifInhLW_KBU As clsTarifRisiko
	Public Sub Load_InhLW_KBU(sBANR As String)
		If m_InhaltLW_KBU.BANR <> sBANR Then
			m_InhaltLW_KBU.GetBeitragssatz(sBANR, oTarifInhLW_KBU.GetTabele.Rows.Find(sBANR))
		End If
	End Sub
	Public Function BS_InhLW_KBU(yVSU As Decimal) As Decimal
		BS_InhLW_KBU = m_InhaltLW_KBU.BS(yVSU)
	End Function
	''' <summary>
	''' m_InhaltLW_MiBU
	''' </summary>
	Dim m_InhaltLW_MiBU As New clsRisikoBeitragssatz
	Dim oTarifInhLW_MiBU As clsTarifRisiko
	Public Sub Load_InhLW_MiBU(sBANR As String)
		If m_InhaltLW_MiBU.BANR <> sBANR Then
			m_InhaltLW_MiBU.GetBeitragssatz(sBANR, oTarifInhLW_MiBU.GetTabele.Rows.Find(sBANR))
		End If
	End Sub
	Public Function BS_InhLW_MiBU(yVSU As Decimal) As Decimal
		BS_InhLW_MiBU = m_InhaltLW_MiBU.BS(yVSU)
	End Function


	''' <summary>
	''' Inhalt ST
	''' </summary>
	Dim m_InhaltST As New clsRisikoBeitragssatz
	Dim oTarifInhST As clsTarifRisiko
	''' <summary>
	''' Same BANR-only caching as the other Inhalt loaders, here for the ST table.
	''' </summary>
	Public Sub Load_InhST(sBANR As String)
		If m_InhaltST.BANR <> sBANR Then
			m_InhaltST.GetBeitragssatz(sBANR, oTarifInhST.GetTabele.Rows.Find(sBANR))
		End If
	End Sub
	Public Function BS_InhST(yVSU As Decimal) As Decimal
		BS_InhST = m_InhaltST.BS(yVSU)
	End Function
	''' <summary>
	''' Inhalt ST KBU
	''' </summary>
	Dim m_InhaltST_KBU As New clsRisikoBeitragssatz
	Dim oTarifInhST_KBU As clsTarifRisiko
	Public Sub Load_InhST_KBU(sBANR As String)
		If m_InhaltST_KBU.BANR <> sBANR Then
			m_InhaltST_KBU.GetBeitragssatz(sBANR, oTarifInhST_KBU.GetTabele.Rows.Find(sBANR))
		End If
	End Sub
	Public Function BS_InhST_KBU(yVSU As Decimal) As Decimal
		BS_InhST_KBU = m_InhaltST_KBU.BS(yVSU)
	End Function
	''' <summary>
	''' m_InhaltST_MiBU
	''' </summary>
	Dim m_InhaltST_MiBU As New clsRisikoBeitragssatz
	Dim oTarifInhST_MiBU As clsTarifRisiko
	Public Sub Load_InhST_MiBU(sBANR As String)
		If m_InhaltST_MiBU.BANR <> sBANR Then
			m_InhaltST_MiBU.GetBeitragssatz(sBANR, oTarifInhST_MiBU.GetTabele.Rows.Find(sBANR))
		End If
	End Sub
	Public Function BS_InhST_MiBU(yVSU As Decimal) As Decimal
		BS_InhST_MiBU = m_InhaltST_MiBU.BS(yVSU)
	End Function

	''' <summary>
	''' Gebäude FE
	''' </summary>
	Dim m_GebäudeFE As New clsRisikoBeitragssatz
	Dim oTarifGebFE As clsTarifRisiko
	Public Sub Load_GebFE(sBANR As String)
		If m_GebäudeFE.BANR <> sBANR Then
			m_GebäudeFE.GetBeitragssatz(sBANR, oTarifGebFE.GetTabele.Rows.Find(sBANR))
		End If
	End Sub
	Public Function BS_GebFE(yVSU As Decimal) As Decimal
		BS_GebFE = m_GebäudeFE.BS(yVSU)
	End Function

	''' <summary>
	''' Runs Load_GebFE and BS_GebFE in the required order in one call; with an unchanged BANR, only
	''' the rate is computed.
	''' </summary>
	Public Function GetBS_GebFE(sBANR As String, yVSU As Decimal) As Decimal
		Load_GebFE(sBANR)
		GetBS_GebFE = BS_GebFE(yVSU)
	End Function


	''' <summary>
	''' Gebäude LW
	''' </summary>
	Dim m_GebäudeLW As New clsRisikoBeitragssatz
	Dim oTarifGebLW As clsTarifRisiko
	Private Property LW_ZONE As String
	Dim m_sAlter As String
	''' <summary>
	''' The key joins three strings with no separator, for example BANR "123", zone "2" and sAlter
	''' "3" give "12323".
	''' </summary>
	Public Sub Load_GebLW(sBANR As String, sZone As String, sAlter As String)
		If m_GebäudeLW.BANR <> sBANR Or LW_ZONE <> sZone Or m_sAlter <> sAlter Then
			m_GebäudeLW.GetBeitragssatz(sBANR, oTarifGebLW.GetTabele.Rows.Find(sBANR & sZone & sAlter))
		End If
		' The next call compares its zone against this value to decide whether a new lookup is
		' needed.
		LW_ZONE = sZone
	End Sub
	Public Function BS_GebLW(yVSU As Decimal) As Decimal
		BS_GebLW = m_GebäudeLW.BS(yVSU)
	End Function

	''' <summary>
	''' Gebäude ST
	''' </summary>
	Dim m_GebäudeST As New clsRisikoBeitragssatz
	Dim oTarifGebST As clsTarifRisiko
	Private Property ST_ZONE As String
	Public Sub Load_GebST(sBANR As String, sZone As String)
		' A change of BANR or zone triggers a new lookup with the key BANR & zone.
		If m_GebäudeST.BANR <> sBANR Or ST_ZONE <> sZone Then
			m_GebäudeST.GetBeitragssatz(sBANR, oTarifGebST.GetTabele.Rows.Find(sBANR & sZone))
		End If
		ST_ZONE = sZone
	End Sub
	Public Function BS_GebST(yVSU As Decimal) As Decimal
		BS_GebST = m_GebäudeST.BS(yVSU)
	End Function

	''' <summary>
	''' Mietverlust FE
	''' </summary>
	Dim m_MietverlustFE As New clsRisikoBeitragssatz
	Dim oTarifMVFE As clsTarifRisiko
	''' <summary>
	''' BANR-only caching as for Gebäude FE, against the rent-loss table.
	''' </summary>
	Public Sub Load_MVFE(sBANR As String)
		If m_MietverlustFE.BANR <> sBANR Then
			m_MietverlustFE.GetBeitragssatz(sBANR, oTarifMVFE.GetTabele.Rows.Find(sBANR))
		End If
	End Sub
	Public Function BS_MVFE(yVSU As Decimal) As Decimal
		BS_MVFE = m_MietverlustFE.BS(yVSU)
	End Function

	''' <summary>
	''' Tarifgruppe
	''' </summary>
	Dim oTarifgruppen As New clsTarifgruppen
	''' <summary>
	''' Returns the Tarifgruppe column of the row keyed by BANR, or "-" when no row has that key.
	''' </summary>
	Public Function GetTarifgruppe(sBANR As String) As String
		Dim row As DataRow = oTarifgruppen.GetTabele.Rows.Find(sBANR)
		If row IsNot Nothing Then
			GetTarifgruppe = CStr(row("Tarifgruppe"))
		Else
			GetTarifgruppe = "-"
		End If
	End Function


	''' <summary>
	''' Zonen Inhalt ED
	''' </summary>
	Dim oZonenInhED As clsZonen
	''' <summary>
	''' An empty PLZ gives zone "1" without touching the table. Otherwise the filter picks rows
	''' whose von..bis range contains the PLZ, for example PLZ "50667" against a row with von
	''' "50000" and bis "51999" returns that row's Zone. When nothing matches, ResultZonen(0)
	''' throws, and the Catch returns "0". So "1" means no PLZ was given and "0" means no zone was
	''' found.
	''' </summary>
	Public Function GetZone_InhED(sPLZ As String) As String
		If sPLZ = "" Then Return "1"

		Try

			Dim sFilter As String = String.Format("von<='{0}' AND bis>='{0}'", sPLZ)
			Dim ResultZonen() As DataRow = oZonenInhED.GetTabele.Select(sFilter)
			Dim ResultZone As DataRow

			' When several ranges contain the PLZ, the first row returned by Select is used.
			ResultZone = ResultZonen(0)
			Return CStr(ResultZone("Zone"))
		Catch ex As Exception
			Return "0"
		End Try

	End Function

	''' <summary>
	''' Zonen Erdbeben
	''' </summary>
	Dim oZonenErdbeben As clsZonen
	''' <summary>
	''' Same range lookup and same "1"/"0" results as GetZone_InhED, against the Erdbeben zone
	''' table.
	''' </summary>
	Public Function GetZone_Erdbeben(sPLZ As String) As String
		If sPLZ = "" Then Return "1"

		Try

			Dim sFilter As String = String.Format("von<='{0}' AND bis>='{0}'", sPLZ)
			Dim ResultZonen() As DataRow = oZonenErdbeben.GetTabele.Select(sFilter)
			Dim ResultZone As DataRow

			ResultZone = ResultZonen(0)
			Return CStr(ResultZone("Zone"))
		Catch ex As Exception
			Return "0"
		End Try

	End Function


	''' <summary>
	''' Zonen Gebäude ST
	''' </summary>
	Dim oZonenGebST As clsZonen
	''' <summary>
	''' Same range lookup as GetZone_InhED, against the Gebäude ST zones; its result is meant as the
	''' sZone argument of Load_GebST.
	''' </summary>
	Public Function GetZone_GebST(sPLZ As String) As String
		If sPLZ = "" Then Return "1"

		Try

			Dim sFilter As String = String.Format("von<='{0}' AND bis>='{0}'", sPLZ)
			Dim ResultZonen() As DataRow = oZonenGebST.GetTabele.Select(sFilter)
			Dim ResultZone As DataRow

			ResultZone = ResultZonen(0)
			Return CStr(ResultZone("Zone"))
		Catch ex As Exception
			Return "0"
		End Try

	End Function

	''' <summary>
	''' Zonen Gebäude LW
	''' </summary>
	Dim oZonenGebLW As clsZonen
	''' <summary>
	''' Same range lookup, against the Gebäude LW zones used in the key of Load_GebLW.
	''' </summary>
	Public Function GetZone_GebLW(sPLZ As String) As String
		If sPLZ = "" Then Return "1"

		Try

			Dim sFilter As String = String.Format("von<='{0}' AND bis>='{0}'", sPLZ)
			Dim ResultZonen() As DataRow = oZonenGebLW.GetTabele.Select(sFilter)
			Dim ResultZone As DataRow

			ResultZone = ResultZonen(0)
			Return CStr(ResultZone("Zone"))
		Catch ex As Exception
			Return "0"
		End Try

	End Function

	''' <summary>
	''' Loads every table up front, because the Load_ and GetZone_ methods search these tables
	''' directly and work on nothing else. Each object gets its file path before its load call,
	''' which reads that file. oTarifgruppen is created with its field and loaded without a path
	''' being set here.
	''' </summary>
	Public Sub New()
		oTarifgruppen.LoadTarifgruppe()
		oZonenInhED = New clsZonen()
		oZonenInhED.ZonenDatei = FullPathFileTarif("Zonen Inhalt ED.xml")
		oZonenInhED.LoadZonen()

		oZonenErdbeben = New clsZonen()
		oZonenErdbeben.ZonenDatei = FullPathFileTarif("Zonen Erdbeben.xml")
		oZonenErdbeben.LoadZonen()

		oZonenGebST = New clsZonen()
		oZonenGebST.ZonenDatei = FullPathFileTarif("Zonen Gebäude ST.xml")
		oZonenGebST.LoadZonen()

		oZonenGebLW = New clsZonen()
		oZonenGebLW.ZonenDatei = FullPathFileTarif("Zonen Gebäude LW.xml")
		oZonenGebLW.LoadZonen()

		' Each tariff object follows the same three steps: create it, set TarifDatei to the full
		' path, then LoadTarif.
		oTarifGebFE = New clsTarifRisiko()
		oTarifGebFE.TarifDatei = FullPathFileTarif("Tarifwerk Gebäude FE.xml")
		oTarifGebFE.LoadTarif()

		oTarifGebLW = New clsTarifRisiko()
		oTarifGebLW.TarifDatei = FullPathFileTarif("Tarifwerk Gebäude LW.xml")
		oTarifGebLW.LoadTarif()

		oTarifGebST = New clsTarifRisiko()
		oTarifGebST.TarifDatei = FullPathFileTarif("Tarifwerk Gebäude ST.xml")
		oTarifGebST.LoadTarif()

		oTarifMVFE = New clsTarifRisiko()
		oTarifMVFE.TarifDatei = FullPathFileTarif("Tarifwerk Mietverlust FE.xml")
		oTarifMVFE.LoadTarif()

		oTarifInhFE = New clsTarifRisiko()
		oTarifInhFE.TarifDatei = FullPathFileTarif("Tarifwerk Inhalt FE.xml")
		oTarifInhFE.LoadTarif()

		oTarifInhED = New clsTarifRisiko()
		oTarifInhED.TarifDatei = FullPathFileTarif("Tarifwerk Inhalt ED.xml")
		oTarifInhED.LoadTarif()

		oTarifInhLW = New clsTarifRisiko()
		oTarifInhLW.TarifDatei = FullPathFileTarif("Tarifwerk Inhalt LW.xml")
		oTarifInhLW.LoadTarif()

		oTarifInhST = New clsTarifRisiko()
		oTarifInhST.TarifDatei = FullPathFileTarif("Tarifwerk Inhalt ST.xml")
		oTarifInhST.LoadTarif()

		oTarifInhFE_KBU = New clsTarifRisiko()
		oTarifInhFE_KBU.TarifDatei = FullPathFileTarif("Tarifwerk Inhalt FE KBU.xml")
		oTarifInhFE_KBU.LoadTarif()

		oTarifInhED_KBU = New clsTarifRisiko()
		oTarifInhED_KBU.TarifDatei = FullPathFileTarif("Tarifwerk Inhalt ED KBU.xml")
		oTarifInhED_KBU.LoadTarif()

		oTarifInhLW_KBU = New clsTarifRisiko()
		oTarifInhLW_KBU.TarifDatei = FullPathFileTarif("Tarifwerk Inhalt LW KBU.xml")
		oTarifInhLW_KBU.LoadTarif()

		oTarifInhST_KBU = New clsTarifRisiko()
		oTarifInhST_KBU.TarifDatei = FullPathFileTarif("Tarifwerk Inhalt ST KBU.xml")
		oTarifInhST_KBU.LoadTarif()

		oTarifInhFE_MiBU = New clsTarifRisiko()
		oTarifInhFE_MiBU.TarifDatei = FullPathFileTarif("Tarifwerk Inhalt FE MiBU.xml")
		oTarifInhFE_MiBU.LoadTarif()

		oTarifInhED_MiBU = New clsTarifRisiko()
		oTarifInhED_MiBU.TarifDatei = FullPathFileTarif("Tarifwerk Inhalt ED MiBU.xml")
		oTarifInhED_MiBU.LoadTarif()

		oTarifInhLW_MiBU = New clsTarifRisiko()
		oTarifInhLW_MiBU.TarifDatei = FullPathFileTarif("Tarifwerk Inhalt LW MiBU.xml")
		oTarifInhLW_MiBU.LoadTarif()

		oTarifInhST_MiBU = New clsTarifRisiko()
		oTarifInhST_MiBU.TarifDatei = FullPathFileTarif("Tarifwerk Inhalt ST MiBU.xml")
		oTarifInhST_MiBU.LoadTarif()
	End Sub

End Class

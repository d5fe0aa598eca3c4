''' <summary>
''' Calculates the premium for a technical insurance line from tier tables in the main tariff, a
''' chosen deductible and four optional exclusion clauses. The constructor and field initializers
''' load the rates per sum-insured tier and the clause discount rates. The inherited sum insured VSU
''' selects a tier index, which feeds the BSTarif and MindestbeitragTarif overrides. The deductible
''' and the clause flags each yield a discount rate. Each rate is applied to the inherited
''' Grundbeitrag or GrundbeitragTarif and rounded to cents, and the Gesamtbeitrag properties
''' subtract every discount from that base.
''' </summary>
Public Class clsGewerbeEL
	Inherits clsVersicherung

#Region "Constants"
	Private Const MSG_SELBSTBEHALT_NV As String = "Selbstbehaltvariante ist nicht vorhanden!"
	Private Const MSG_MAX_VSU As String = "Die Versicherungssumme darf {0:c2} nicht übersteigen!"
	Private Const MSG_SB_VARIANTEN As String = "Die Ausschluss-Klauseln TK1234 und TK1235 können nicht gleichzeitig gewählt werden."
#End Region

#Region "Shared Members"
	Public Shared ReadOnly Property Produkt() As String
		Get
			Return "Technische Versicherung"
		End Get
	End Property
	Public Shared ReadOnly Property ProduktKurz() As String
		Get
			Return "TV"
		End Get
	End Property
#End Region

	''' <summary>
	''' Upper bounds of the five sum-insured tiers, in ascending order; StaffelIndex depends on this
	''' order.
	''' </summary>
	Private ReadOnly VSU_STAFFEL As Decimal() = {25000, 50000, 100000, 250000, 500000}
	''' <summary>
	''' Parallel to VSU_STAFFEL: the constructor fills entries 0 to 4 with the rate for the tier of
	''' the same index.
	''' </summary>
	Private ReadOnly BS_STAFFEL(5) As Decimal
	Private ReadOnly MIN_STAFFEL(5) As Decimal
	Private ReadOnly SB_STAFFEL As Decimal() = {0, 250, 500, 1000}
	''' <summary>
	''' Discount fraction per deductible, matched by position to SB_STAFFEL, so a deductible of 500
	''' gives 0.2.
	''' </summary>
	Private ReadOnly NACHLASSSATZ_SB As Decimal() = {0, 0.1D, 0.2D, 0.3D}
	''' <summary>
	''' Field initializers run before the constructor body, so these four rates are fixed once per
	''' instance; the tariff gives percentages, which are divided by 100 to get fractions.
	''' </summary>
	Private ReadOnly NACHLASSSATZ_AUSSCHL_FE As Decimal = m_Haupttarif.ElementValue("Elektroniknachlass", "TK1210") / 100
	Private ReadOnly NACHLASSSATZ_AUSSCHL_LW As Decimal = m_Haupttarif.ElementValue("Elektroniknachlass", "TK1233") / 100
	Private ReadOnly NACHLASSSATZ_AUSSCHL_ED As Decimal = m_Haupttarif.ElementValue("Elektroniknachlass", "TK1234") / 100
	Private ReadOnly NACHLASSSATZ_AUSSCHL_Abhandenkommen As Decimal = m_Haupttarif.ElementValue("Elektroniknachlass", "TK1235") / 100

	Private m_ErhoehungSB As Decimal
	Private m_Ausschl_FE As Boolean
	Private m_Ausschl_LW As Boolean
	Private m_Ausschl_ED As Boolean
	Private m_Ausschl_Abhanden As Boolean

	Public Sub New()
		Dim i As Short

		'BS und Mindestbeitrag je VSU-Staffel auslesen
		For i = 0 To 4
			' The tier's upper bound, converted to a string, is the lookup key, so these table
			' keys must match VSU_STAFFEL exactly.
			BS_STAFFEL(i) = m_Haupttarif.ElementValue("Elektronik", "VSU", CStr(VSU_STAFFEL(i)), "BS")
			MIN_STAFFEL(i) = m_Haupttarif.ElementValue("Elektronik", "VSU", CStr(VSU_STAFFEL(i)), "MB")
		Next

		'Spartenmindestbeitrag
		SpartenMindestbeitrag = 100
	End Sub

	Public Property Selbstbehalt() As Decimal
		Get
			Return m_ErhoehungSB
		End Get
		Set(ByVal value As Decimal)
			Dim bFound As Boolean
			Dim i As Short

			'Prüfen ob Wert vorhanden
			bFound = False
			' Accepts only a value that is exactly one of the SB_STAFFEL entries; any other value
			' raises error 12 and leaves the previous deductible in place.
			For i = 0 To SB_STAFFEL.Length - 1
				bFound = bFound Or (value = SB_STAFFEL(i))
			Next

			If bFound Then
				m_ErhoehungSB = value
			Else
				Err.Raise(12, Nothing, MSG_SELBSTBEHALT_NV)
			End If
		End Set
	End Property
	Public Property AusschlussFE() As Boolean
		Get
			Return m_Ausschl_FE
		End Get
		Set(ByVal value As Boolean)
			m_Ausschl_FE = value
		End Set
	End Property
	Public Property AusschlussLW() As Boolean
		Get
			Return m_Ausschl_LW
		End Get
		Set(ByVal value As Boolean)
			m_Ausschl_LW = value
		End Set
	End Property
	Public Property AusschlussED() As Boolean
		Get
			Return m_Ausschl_ED
		End Get
		Set(ByVal value As Boolean)
			' ED and Abhandenkommen exclude each other, so setting either one to True while the
			' other is True raises an error. Setting False always succeeds, which means a caller
			' switching clauses must clear the other flag first.
			If (value And m_Ausschl_Abhanden) Then
				Err.Raise(vbObjectError + 4, , MSG_SB_VARIANTEN)
			Else
				m_Ausschl_ED = value
			End If
		End Set
	End Property
	Public Property AusschlussAbhandenkommen() As Boolean
		Get
			Return m_Ausschl_Abhanden
		End Get
		Set(ByVal value As Boolean)
			If (value And m_Ausschl_ED) Then
				Err.Raise(vbObjectError + 4, , MSG_SB_VARIANTEN)
			Else
				m_Ausschl_Abhanden = value
			End If
		End Set
	End Property

	Public ReadOnly Property NachlassSatzSelbstbehalt() As Decimal
		Get
			Dim i As Short
			' Finds the deductible's position in SB_STAFFEL. The Selbstbehalt setter ensures a
			' match exists, and the default of 0 matches position 0, which gives no discount.
			Do While m_ErhoehungSB <> SB_STAFFEL(i)
				i = i + 1
			Loop
			Return NACHLASSSATZ_SB(i)
		End Get
	End Property
	Public ReadOnly Property NachlassSelbstbehalt() As Decimal
		Get
			' Example: a Grundbeitrag of 400 with a deductible of 500 gives 400 × 0.2 = 80.00.
			Return clsPraemien.Round(Grundbeitrag * NachlassSatzSelbstbehalt, 2)
		End Get
	End Property
	Public ReadOnly Property NachlassSelbstbehaltTarif() As Decimal
		Get
			Return clsPraemien.Round(GrundbeitragTarif * NachlassSatzSelbstbehalt, 2)
		End Get
	End Property

	Public Overrides ReadOnly Property MindestbeitragTarif() As Decimal
		Get
			' A VSU of zero or below returns 0 without consulting StaffelIndex, so no tier error
			' can arise here.
			If VSU > 0 Then
				Return MIN_STAFFEL(StaffelIndex)
			Else
				Return 0
			End If
		End Get
	End Property

	Private ReadOnly Property StaffelIndex() As Short
		Get
			Dim i As Short

			' Values on a boundary fall into the lower tier: a VSU of 50000 gives index 1, 75000
			' gives index 2 and 500000 gives index 4.
			If (VSU <= VSU_STAFFEL(0)) Then
				i = 0
			ElseIf (VSU <= VSU_STAFFEL(1)) Then
				i = 1
			ElseIf (VSU <= VSU_STAFFEL(2)) Then
				i = 2
			ElseIf (VSU <= VSU_STAFFEL(3)) Then
				i = 3
			ElseIf (VSU <= VSU_STAFFEL(4)) Then
				i = 4
			Else
				' Any VSU above the last bound raises error 14, with the maximum formatted as
				' currency in the message.
				Err.Raise(14, , String.Format(MSG_MAX_VSU, VSU_STAFFEL(4)))
			End If

			Return i
		End Get
	End Property

	Public Overrides ReadOnly Property BSTarif() As Decimal
		Get
			' Only a VSU of exactly zero returns 0; any other value goes through the tier lookup.
			If VSU = 0 Then
				Return 0
			Else
				Return BS_STAFFEL(StaffelIndex)
			End If
		End Get
	End Property

	Public ReadOnly Property NachlassSatzAusschlussFE() As Decimal
		Get
			' Each clause rate is zero unless its flag is set, so the matching Nachlass properties
			' below yield 0.00 for unselected clauses.
			If AusschlussFE Then
				Return NACHLASSSATZ_AUSSCHL_FE
			Else
				Return 0
			End If
		End Get
	End Property
	Public ReadOnly Property NachlassAusschlussFE() As Decimal
		Get
			Return clsPraemien.Round(Grundbeitrag * NachlassSatzAusschlussFE, 2)
		End Get
	End Property
	Public ReadOnly Property NachlassAusschlussFETarif() As Decimal
		Get
			Return clsPraemien.Round(GrundbeitragTarif * NachlassSatzAusschlussFE, 2)
		End Get
	End Property

	Public ReadOnly Property NachlassSatzAusschlussLW() As Decimal
		Get
			If AusschlussLW Then
				Return NACHLASSSATZ_AUSSCHL_LW
			Else
				Return 0
			End If
		End Get
	End Property
	Public ReadOnly Property NachlassAusschlussLW() As Decimal
		Get
			Return clsPraemien.Round(Grundbeitrag * NachlassSatzAusschlussLW, 2)
		End Get
	End Property
	Public ReadOnly Property NachlassAusschlussLWTarif() As Decimal
		Get
			Return clsPraemien.Round(GrundbeitragTarif * NachlassSatzAusschlussLW, 2)
		End Get
	End Property

	Public ReadOnly Property NachlassSatzAusschlussED() As Decimal
		Get
			If AusschlussED Then
				Return NACHLASSSATZ_AUSSCHL_ED
			Else
				Return 0
			End If
		End Get
	End Property
	Public ReadOnly Property NachlassAusschlussED() As Decimal
		Get
			Return clsPraemien.Round(Grundbeitrag * NachlassSatzAusschlussED, 2)
		End Get
	End Property
	Public ReadOnly Property NachlassAusschlussEDTarif() As Decimal
		Get
			Return clsPraemien.Round(GrundbeitragTarif * NachlassSatzAusschlussED, 2)
		End Get
	End Property

	Public ReadOnly Property NachlassSatzAusschlussAbhandenkommen() As Decimal
		Get
			If AusschlussAbhandenkommen Then
				Return NACHLASSSATZ_AUSSCHL_Abhandenkommen
			Else
				Return 0
			End If
		End Get
	End Property
	Public ReadOnly Property NachlassAusschlussAbhandenkommen() As Decimal
		Get
			Return clsPraemien.Round(Grundbeitrag * NachlassSatzAusschlussAbhandenkommen, 2)
		End Get
	End Property
	Public ReadOnly Property NachlassAusschlussAbhandenkommenTarif() As Decimal
		Get
			Return clsPraemien.Round(GrundbeitragTarif * NachlassSatzAusschlussAbhandenkommen, 2)
		End Get
	End Property

	Public Overrides ReadOnly Property Gesamtbeitrag() As Decimal
		Get
			' Each discount is rounded separately before subtraction. Example: with a base of 400,
			' a 0.1 deductible rate and one clause rate of 0.05, the total is 400 − 40.00 − 20.00
			' = 340.00.
			Return Grundbeitrag - NachlassSelbstbehalt - NachlassAusschlussFE - NachlassAusschlussLW - NachlassAusschlussED - NachlassAusschlussAbhandenkommen
		End Get
	End Property
	Public Overrides ReadOnly Property GesamtbeitragTarif() As Decimal
		Get
			' Same subtraction as Gesamtbeitrag, using the tariff base and the tariff variant of
			' every discount.
			Return GrundbeitragTarif - NachlassSelbstbehaltTarif - NachlassAusschlussFETarif - NachlassAusschlussLWTarif - NachlassAusschlussEDTarif - NachlassAusschlussAbhandenkommenTarif
		End Get
	End Property
End Class

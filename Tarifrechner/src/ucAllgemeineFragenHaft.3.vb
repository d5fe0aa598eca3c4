' Validates a form's general-questions section, manages its error highlighting and forwards some
' control events to listeners. ValidateAllgemeineFragen covers the contract, address,
' subcontractor, product, environmental, hunting, boat and branch sections. It checks only the
' sections whose flag properties, such as HatBoote, are set, and folds every check into one
' Boolean result. Single fields go through mdlCommonFunction.SetValidationError, while boats and
' branches call ValidateObjekt on child controls held in the arrays marrBoote and marrFilialen,
' which are read from index 1. Highlighting is cleared per control after an edit or validation, or
' all at once by UnHighlightAfterReset, and mouse wheel and environmental-question changes are
' raised as events.
Partial Public Class ucAllgemeineFragenHaft
    Inherits System.Windows.Forms.UserControl

#Region " Public Members "
    Public Delegate Sub ClassMouseWheelEventHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Delegate Sub LaufzeitEventHandler(ByVal bHatDauernachlass As Boolean)
    Public Delegate Sub UmweltChangedEventHandler()
    Public Delegate Sub ZahlweiseEventHandler(ByVal iZW_Index As Int16)
#End Region

#Region " Private Members "
#End Region

#Region " Structures "
    ''' <summary>
    ''' Each element wraps one branch detail control; the loops here read marrFilialen from index 1
    ''' up to AnzFilialen, so they never touch index 0.
    ''' </summary>
    Private Structure stcFilialen
        Dim Objekt As Tarifrechner.ucDetailFilialen
    End Structure
    Private Structure stcBoote
        Dim Objekt As Tarifrechner.ucBoot
    End Structure
#End Region


#Region " Public Methods "
    ''' <summary>
    ''' Passes bError to every branch control from 1 to AnzFilialen and discards their results,
    ''' unlike ValidateAllgemeineFragen, which passes False and collects the results.
    ''' </summary>
    Public Sub ValidateFilialen(ByVal bError As Boolean)
        Dim i As Int16
        For i = 1 To AnzFilialen
            marrFilialen(i).Objekt.ValidateObjekt(bError)
        Next
    End Sub
#End Region

#Region " Private Methods "

    ''' <summary>
    ''' VB And does not short-circuit, so every boat's ValidateObjekt runs even after an earlier one
    ''' fails; the result is True only if all return True, and True when AnzBoote is 0 or less
    ''' because the loop is skipped.
    ''' </summary>
    Private Function ValidateBoote() As Boolean
        Dim bOK As Boolean = True
        Dim i As Int16
        For i = 1 To AnzBoote
            bOK = bOK And marrBoote(i).Objekt.ValidateObjekt
        Next
        Return bOK
    End Function
#End Region

#Region " Public Functions "
    ''' <summary>
    ''' Each check is And-ed into bOK without short-circuiting, so every applicable
    ''' SetValidationError call runs and all faulty fields in one pass are handled, not just the
    ''' first. A conditional field counts as missing only while it is Enabled.
    ''' </summary>
    Public Function ValidateAllgemeineFragen(ByVal bFilialen As Boolean, ByVal iAnzFilialen As Int16, ByVal bAntragsprozess As Boolean) As Boolean

        Dim bOK As Boolean = True

        ' An empty contract start triggers SetDefault before any check; the start date itself is
        ' never tested as an error here.
        If dtmVertragsbeginn.Text = "" Then
            SetDefault()
        End If

        bOK = bOK And mdlCommonFunction.SetValidationError(dtmVertragsende.Text = "" And dtmVertragsende.Enabled, dtmVertragsende)
        bOK = bOK And mdlCommonFunction.SetValidationError(optZahlweise.SelectedIndex = -1, optZahlweise)

        ' Address fields are required only when both the section flag and bAntragsprozess are
        ' True.
        If HatRisikoanschrift And bAntragsprozess Then
            bOK = bOK And mdlCommonFunction.SetValidationError(txtStrasse.Text = "", txtStrasse)
            bOK = bOK And mdlCommonFunction.SetValidationError(txtPLZ.Text = "", txtPLZ)
            bOK = bOK And mdlCommonFunction.SetValidationError(txtOrt.Text = "", txtOrt)
        End If

        If HatBoote Then
            bOK = bOK And ValidateBoote()
        End If

        If HatAllgemeineAngaben Then
            If HatSubunternehmer Then
                bOK = bOK And mdlCommonFunction.SetValidationError(optFrage01_03.SelectedIndex = -1, optFrage01_03)
                ' A value of zero counts as missing, so 0 cannot be accepted as an answer while
                ' the field is enabled.
                bOK = bOK And mdlCommonFunction.SetValidationError(perFrage01_04.DecimalValue = 0 And perFrage01_04.Enabled, perFrage01_04)
                bOK = bOK And mdlCommonFunction.SetValidationError(curFrage01_05.DecimalValue = 0 And curFrage01_05.Enabled, curFrage01_05)
            End If
            bOK = bOK And mdlCommonFunction.SetValidationError(memoFrage01_06.Text = "" And memoFrage01_06.Enabled, memoFrage01_06)
        End If


        If HatProdukthaft Then
            bOK = bOK And mdlCommonFunction.SetValidationError(optFrage03_01.SelectedIndex = -1, optFrage03_01)
            bOK = bOK And mdlCommonFunction.SetValidationError(memoFrage03_01a.Text = "" And memoFrage03_01a.Enabled, memoFrage03_01a)

            bOK = bOK And mdlCommonFunction.SetValidationError(optFrage03_02.SelectedIndex = -1, optFrage03_02)
            bOK = bOK And mdlCommonFunction.SetValidationError(txtFrage03_02a1.Text = "" And txtFrage03_02a1.Enabled, txtFrage03_02a1)
            bOK = bOK And mdlCommonFunction.SetValidationError(txtFrage03_02a2.Text = "" And txtFrage03_02a2.Enabled, txtFrage03_02a2)
            bOK = bOK And mdlCommonFunction.SetValidationError(perFrage03_02a3.DecimalValue = 0 And perFrage03_02a3.Enabled, perFrage03_02a3)

        End If

        If HatUmweltrisiken Then
            bOK = bOK And mdlCommonFunction.SetValidationError(optFrage04_01.SelectedIndex = -1, optFrage04_01)
            bOK = bOK And mdlCommonFunction.SetValidationError(optFrage04_02.SelectedIndex = -1, optFrage04_02)
            bOK = bOK And mdlCommonFunction.SetValidationError(txtFrage04_02a.Text = "" And txtFrage04_02a.Enabled, txtFrage04_02a)

            bOK = bOK And mdlCommonFunction.SetValidationError(optFrage04_03.SelectedIndex = -1, optFrage04_03)
            bOK = bOK And mdlCommonFunction.SetValidationError(txtFrage04_03a.Text = "" And txtFrage04_03a.Enabled, txtFrage04_03a)
        End If

        If HatJagd Then
            ' Because of the Enabled test, an unanswered hunting question is an error only while
            ' its option group is enabled.
            bOK = bOK And mdlCommonFunction.SetValidationError(optJagdBestätigung.SelectedIndex = -1 And optJagdBestätigung.Enabled = True, optJagdBestätigung)
            bOK = bOK And mdlCommonFunction.SetValidationError(optJagdKünftig.SelectedIndex = -1 And optJagdKünftig.Enabled = True, optJagdKünftig)
        End If

        If bFilialen Then
            ' iAnzFilialen is ByVal, so clamping it leaves the caller's value unchanged. For
            ' example, 5 requested with AnzFilialen = 3 becomes 3 and branches 1 to 3 are
            ' validated; with 1 or 0, only branch 1 is validated, and only if EingabeGemacht is
            ' True.
            If iAnzFilialen > AnzFilialen Then
                iAnzFilialen = AnzFilialen
            End If
            If iAnzFilialen > 1 Then
                Dim i As Int16
                For i = 1 To iAnzFilialen
                    bOK = bOK And marrFilialen(i).Objekt.ValidateObjekt(False)
                Next
            ElseIf marrFilialen(1).Objekt.EingabeGemacht = True Then
                bOK = bOK And marrFilialen(1).Objekt.ValidateObjekt(False)
            End If
        End If

        Return bOK

    End Function
#End Region

#Region " UnHighlight "
    ''' <summary>
    ''' sender is typed Object, so BackColor is resolved at run time; a sender without that property
    ''' throws, and the exception is swallowed. Editors return to White, while option groups use
    ''' Transparent.
    ''' </summary>
    Private Sub UnHighlightAfterEditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles curFrage01_05.EditValueChanged, memoFrage01_06.EditValueChanged, memoFrage03_01a.EditValueChanged, perFrage03_02a3.EditValueChanged, txtFrage03_02a2.EditValueChanged, txtFrage03_02a1.EditValueChanged, txtFrage04_03a.EditValueChanged, txtFrage04_02a.EditValueChanged, perFrage01_04.EditValueChanged, dtmVertragsende.EditValueChanged, dtmVertragsbeginn.EditValueChanged, txtPLZ.EditValueChanged, txtOrt.EditValueChanged, txtStrasse.EditValueChanged, txtVereinbarung1.EditValueChanged
        Try
            sender.BackColor = Color.White
        Catch ex As Exception
            'Do Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Option groups are cleared on Validated rather than on an edit, restoring Transparent.
    ''' </summary>
    Private Sub UnHighlightAfterValidatedOptions(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFrage01_03.Validated, optFrage03_02.Validated, optFrage03_01.Validated, optFrage04_03.Validated, optFrage04_02.Validated, optFrage04_01.Validated, optZahlweise.Validated, optJagdBestätigung.Validated, optJagdKünftig.Validated, optVertragsdauer.Validated
        Try
            sender.BackColor = Color.Transparent
        Catch ex As Exception
            'Do Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Clears the highlighting of all checked editors and option groups at once, with the same
    ''' White and Transparent split as the per-control handlers.
    ''' </summary>
    Private Sub UnHighlightAfterReset()
        dtmVertragsbeginn.BackColor = Color.White
        dtmVertragsende.BackColor = Color.White
        txtStrasse.BackColor = Color.White
        txtPLZ.BackColor = Color.White
        txtOrt.BackColor = Color.White
        perFrage01_04.BackColor = Color.White
        curFrage01_05.BackColor = Color.White
        memoFrage01_06.BackColor = Color.White
        memoFrage03_01a.BackColor = Color.White
        txtFrage03_02a1.BackColor = Color.White
        txtFrage03_02a2.BackColor = Color.White
        perFrage03_02a3.BackColor = Color.White
        txtFrage04_02a.BackColor = Color.White
        txtFrage04_03a.BackColor = Color.White
        txtVereinbarung1.BackColor = Color.White
        txtVereinbarung2.BackColor = Color.White

        optVertragsdauer.BackColor = Color.Transparent
        optZahlweise.BackColor = Color.Transparent
        optFrage01_03.BackColor = Color.Transparent
        optFrage03_01.BackColor = Color.Transparent
        optFrage03_02.BackColor = Color.Transparent
        optFrage04_01.BackColor = Color.Transparent
        optFrage04_02.BackColor = Color.Transparent
        optFrage04_03.BackColor = Color.Transparent
        optJagdBestätigung.BackColor = Color.Transparent
        optJagdKünftig.BackColor = Color.Transparent

    End Sub
#End Region

    Private Sub ucAllgemeineFragen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#Region " Mouse Scroll "
    Public Event ClassMouseWheel As ClassMouseWheelEventHandler

    ''' <summary>
    ''' Re-raises wheel movement over any of the group boxes with Me as sender, so a listener sees
    ''' one source whichever group was under the pointer; exceptions thrown by listeners are
    ''' swallowed.
    ''' </summary>
    Private Sub doScroll(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grp00LaufzeitZahlweise.MouseWheel, grp00bRisikoanschrift.MouseWheel, grp00cVereinbarungen.MouseWheel, grp01bVereinbarungenGSO.MouseWheel, grp01AllgemeineFragen.MouseWheel, grp02Filialen.MouseWheel, grp03Produkthaftpflichtversicherung.MouseWheel, grp04Umweltrisiken.MouseWheel, grp00aJagdhaftpflicht.MouseWheel
        Try
            RaiseEvent ClassMouseWheel(Me, e)
        Catch ex As Exception
            'Do Nothing
        End Try
    End Sub
#End Region

#Region " Frage 4 Nebenbedingungen - Syncronisieren "

    ''' <summary>
    ''' A change in any of the three environmental option groups raises UmweltChanged without
    ''' arguments, so listeners must read the current answers themselves.
    ''' </summary>
    Private Sub optFrage04_01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFrage04_01.SelectedIndexChanged, optFrage04_02.SelectedIndexChanged, optFrage04_03.SelectedIndexChanged
        RaiseEvent UmweltChanged()
    End Sub

#End Region

End Class

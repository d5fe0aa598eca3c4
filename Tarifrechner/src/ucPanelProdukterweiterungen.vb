' Manages a panel of coverage-extension groups, where each group is a control whose type name is
' genGroupBox and whose ucHaftZusatzwagnis children are individual risks. ResetDeckungskonzept
' resets each risk and hides, deactivates and stacks each group at Top 0, then calls SetGroupOrder
' and clears the premium reductions. ResetValues clears entered values and check boxes but leaves
' visibility and position alone. ZusatzrisikenVorhanden reads the AktivesPanel flags that
' ResetDeckungskonzept clears. Init calls InitHandler before ResetDeckungskonzept and then the
' three InitRisiko routines, and only then marks the panel as initialized.
Imports DevExpress.XtraEditors

Partial Public Class ucPanelProdukterweiterungen
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents optRisiko873200 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkRisiko021000 As genCheckEdit
    Friend WithEvents chkLWEinschluss As genCheckEdit
    Friend WithEvents txt900100_VN As genTextEdit
    Friend WithEvents txt901003_VN As genTextEdit

    Friend WithEvents grpBHV52_53 As genGroupBox
    Friend WithEvents risiko115101 As ucHaftZusatzwagnis
    Friend WithEvents risiko115102 As ucHaftZusatzwagnis
    Friend WithEvents curLWAusschlussFlurschaeden As genNumericEdit
    Friend WithEvents praefixLWAusschlussFlurschaeden As genLabel
    Friend WithEvents sufLWAusschlussFlurschaeden As genLabelEUR
    Friend WithEvents curLWAusschlussGewahrsamsschaeden As genNumericEdit
    Friend WithEvents praefixLWAusschlussGewahrsamsschaeden As genLabel
    Friend WithEvents sufLWAusschlussGewahrsamsschaeden As genLabelEUR

    Friend WithEvents grpBHV54_58 As genGroupBox
    Friend WithEvents risiko462500 As ucHaftZusatzwagnis
    Friend WithEvents risiko462400 As ucHaftZusatzwagnis
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents risiko306201 As ucHaftZusatzwagnis
    Friend WithEvents risiko306301 As ucHaftZusatzwagnis
    Friend WithEvents risiko392601 As ucHaftZusatzwagnis

#Region "Properties"

#Region "Properties nach Registerkarten (Höhe und Bereiche für Deckungserweiterungen)"

    Public Event BeitragCalculated As BeitragCalculatedEventHandler

#End Region  'Properties nach Registerkarten

#Region "Standardwerte und Variable für Deckungserweiterungen festlegen"
    Public Sub ResetDeckungskonzept()
        System.Diagnostics.Debug.Print("*** Reset Deckungskonzept ***")
        Dim ctl As Object                                                       'Variable für Controlarray

        ' Reseting stays True for the whole group loop and is cleared before SetGroupOrder and
        ' SetBeitragsabsenkung run, so those calls see it as False.
        Reseting = True

        For Each ctl In Me.Controls                                             'Controlarray mit allen Controls auf diesem Panel für Schleife anlegen

            ' TypeName returns the exact runtime class name, so a subclass of genGroupBox would
            ' not match and would be skipped.
            If TypeName(ctl) = "genGroupBox" Then
                ' alle Deckungsprodukte durchgehen
                Dim myDeckung As genGroupBox = ctl
                Debug.Print(ctl.name)

                myDeckung.AktivesPanel = False
                myDeckung.Visible = False
                ' Each matched group is put at Top 0 here, and SetGroupOrder runs only after the
                ' whole loop has finished.
                myDeckung.Top = 0

                If myDeckung.HasChildren Then
                    ' An exception while walking one group's children ends that group's walk
                    ' without a message, and the outer loop goes on to the next control.
                    Try
                        For Each subControl In myDeckung.Controls
                            'Look for a RisikoControl
                            If TypeName(subControl) = "ucHaftZusatzwagnis" Then
                                'Set the values
                                Dim myRisiko As ucHaftZusatzwagnis = CType(subControl, ucHaftZusatzwagnis)
                                myRisiko.ResetValues()
                                ' The risk is hidden only after its values have been reset.
                                myRisiko.ShowControl = False
                            End If

                        Next
                    Catch ex As Exception
                        'Huch?
                    End Try
                End If
            End If

        Next ctl

        ' Ab 06.06.2016
        ' Verfügbarkeit der Versicherungsbeginne zurücksetzen. Diese hängen vom Branchenrisiko ab und können erst in der CreateVPInpt gesetzt werden.
        Risiko873200Verfuegbar = False
        Risiko877000Verfuegbar = False
        Risiko873300Verfuegbar = False

        risiko002400.ShowControl = False
        Reseting = False
        SetGroupOrder()
        SetBeitragsabsenkung(0, 0, 0, 0)

        ' Manual premium rates are switched on only when ApplicationLevel equals 1, so a level of
        ' 2 passes False to SetManuelleBeitragssätze.
        Dim manuelleEingaben As Boolean = mdlGlobalConst.ApplicationLevel = 1
        SetManuelleBeitragssätze(manuelleEingaben)
    End Sub

    ''' <summary>
    ''' Resets the risk controls inside each group the same way ResetDeckungskonzept does, but
    ''' leaves visibility, AktivesPanel and Top untouched, and it also clears the editors and check
    ''' boxes that sit outside the groups.
    ''' </summary>
    Public Sub ResetValues()
        For Each ctl In Me.Controls                                            'Controlarray mit allen Controls auf diesem Panel für Schleife anlegen

            If TypeName(ctl) = "genGroupBox" Then
                ' alle Deckungsprodukte durchgehen
                Dim myDeckung As genGroupBox = ctl

                If myDeckung.HasChildren Then
                    Try
                        For Each subControl In myDeckung.Controls
                            'Look for a RisikoControl
                            If TypeName(subControl) = "ucHaftZusatzwagnis" Then
                                'Set the values
                                Dim myRisiko As ucHaftZusatzwagnis = CType(subControl, ucHaftZusatzwagnis)
                                myRisiko.ResetValues()
                            End If

                        Next
                    Catch ex As Exception
                        'Huch?
                    End Try
                End If
            End If

        Next ctl

        txt900100_VN.ResetValue()
        txt901003_VN.ResetValue()

        ' Deletes entry 1 while more than one entry remains, then once more; if each call lowers
        ' the count by one, a count of 3 gives two loop calls plus the final one, so three
        ' deletions in all.
        Do While AnzRisiko021000 > 1
            DelRisiko021000(1)
        Loop
        DelRisiko021000(1)

        Do While AnzRisiko873300 > 1
            DelRisiko873300(1)
        Loop
        DelRisiko873300(1)

        Do While AnzRisiko877000 > 1
            DelRisiko877000(1)
        Loop
        DelRisiko877000(1)

        chkRisiko423200.Checked = False
        ' A SelectedIndex of -1 leaves the combo box with no selection.
        cmbStaffel423200.SelectedIndex = -1
        intMenge423200.ResetValue()

        chkRisiko197000.Checked = False
        curVSU197000.ResetValue()

        chkRisiko873200.Checked = False
        optRisiko873200.SelectedIndex = -1
        chkRisiko873300.Checked = False

        chkRisiko877000.Checked = False

        chkRisiko021000.Checked = False

        chkErweiterteProdukthaftpflicht.Checked = False

        chkLWAusschlussFlurschaeden.Checked = False
        chkLWAusschlussGewahrsamsschaeden.Checked = False
        chkLWEinschluss.Checked = False

        ' This call runs last, after every value and check box above has been cleared.
        UnHighlightAfterReset()
    End Sub

    ''' <summary>
    ''' True when at least one group has AktivesPanel set, and False when there are no groups.
    ''' Because Or does not short-circuit, every group is read.
    ''' </summary>
    Public ReadOnly Property ZusatzrisikenVorhanden As Boolean
        Get
            Dim hasAdditionalRisk = False
            For Each ctl In Me.Controls                                            'Controlarray mit allen Controls auf diesem Panel für Schleife anlegen

                If TypeName(ctl) = "genGroupBox" Then
                    ' alle Deckungsprodukte durchgehen
                    Dim myDeckung As genGroupBox = ctl
                    hasAdditionalRisk = hasAdditionalRisk Or myDeckung.AktivesPanel
                End If

            Next ctl
            Return hasAdditionalRisk
        End Get

    End Property

    Public Property Loaded As Boolean

    Private Sub ucHaftDeckungskonzept_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set when the Load event fires; nothing here sets it back to False.
        Loaded = True

    End Sub

#End Region

    Private Property Initialized As Boolean
    ''' <summary>
    ''' InitHandler runs before ResetDeckungskonzept, and the 423200 and 197000 editors start
    ''' disabled. Initialized becomes True only after every step completes, so an exception in any
    ''' step leaves it False.
    ''' </summary>
    Private Sub Init()
        InitHandler()
        grpBHV01_02.Text = String.Empty
        ResetDeckungskonzept()
        cmbStaffel423200.Enabled = False
        intMenge423200.Enabled = False
        curBS423200.Enabled = False
        curMB423200.Enabled = False
        curVSU197000.Enabled = False

        InitRisiko877000()
        InitRisiko873300()
        InitRisiko021000()

        Initialized = True
    End Sub

#End Region  'Properties

End Class

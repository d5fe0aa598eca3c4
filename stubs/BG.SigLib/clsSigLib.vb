' Stand-in for the BG.SigLib signature library (BG.SigLib.clsSigLib): only the application-level
' enumeration that frmAntragInhalt compares ApplicationLevel against. ApplicationLevelVorbereitet
' (0) is the level before any user level is assigned; the program's levels start at 1.
Namespace Global.BG.SigLib

    Public Class clsSigLib

        Public Enum enumApplicationLevel As Short
            ApplicationLevelVorbereitet = 0
        End Enum

    End Class

End Namespace

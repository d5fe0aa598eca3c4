''' <summary>
''' Die Modelle der Gebäudeversicherung (frmGewerbeGebäude.Modell1..3, panelGebäudeVersicherung.Modell):
''' Multi = fertiggestellte Gebäude, Homogen = Rohbau mit Anschlussdeckung, Mittel = Rohbau ohne Anschlussdeckung.
''' </summary>
Public Enum eModelArt As Short
    Keins = 0
    Multi = 1
    Homogen = 2
    Mittel = 3
End Enum

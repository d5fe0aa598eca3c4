' Gives clsRTFAusgabeHaft shared helpers that build the text columns of a DataTable, plus one
' helper that fills a DataRow with header and footer values from an application form and global
' flags. Each Add helper only extends the table's schema, calling Columns.Add(name), which creates
' a String column. A table rejects a second column with the same name, so each helper can run at
' most once per table, and the name sets of all helpers must stay disjoint. Dokument_InsertFields
' writes by column name into a row whose table must already have those columns. Errors there are
' shown to the user and skipped rather than thrown.
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit.Commands

Imports DevExpress.XtraLayout
Imports GdPicture

Partial Public Class clsRTFAusgabeHaft


    ''' <summary>
    ''' Adds the columns for the optional extra risks to the caller's table, one block per risk
    ''' code, changing that table in place. Every block starts with the bare code column, followed
    ''' by suffixed siblings. The suffix set differs between blocks, so when copying a block for a
    ''' new code, check which suffixes that risk actually uses. Calling this twice on one table
    ''' throws at the first repeated name.
    ''' </summary>
    Private Shared Sub Dokument_AddZusatzwagnisse(ByRef oDT As DataTable)
        ' These three unsuffixed columns are positions 0 to 2 only if the table had no columns
        ' before this call. Any helper that runs earlier shifts every position, so read them by
        ' name.
        oDT.Columns.Add("WNR")
        oDT.Columns.Add("WNR_Anzahl")
        oDT.Columns.Add("WNR_Beitrag")

        'Handelswaren (Produkthaftpflicht Grunddeckung)
        oDT.Columns.Add("WNR002400")
        ' This block and the next are the only ones here with a _Min column, and neither has _MB.
        ' Their _BS comes before _Beitrag.
        oDT.Columns.Add("WNR002400_Menge")
        oDT.Columns.Add("WNR002400_BS")
        oDT.Columns.Add("WNR002400_Min")
        oDT.Columns.Add("WNR002400_Beitrag")

        'Ausstellungen/Tagungen/Kongresse
        oDT.Columns.Add("WNR197000")
        ' The second column here is _Bausumme rather than a count-like column. The rest follows
        ' the same _Min layout as the block above.
        oDT.Columns.Add("WNR197000_Bausumme")
        oDT.Columns.Add("WNR197000_BS")
        oDT.Columns.Add("WNR197000_Min")
        oDT.Columns.Add("WNR197000_Beitrag")

        'Privatfahrräder
        oDT.Columns.Add("WNR608000")
        ' From here on the second column's name changes from block to block (_Personen, _Lenker,
        ' _Fahrzeuge, _Kfz, _Zimmer, _Anzahl and so on), while _Beitrag, _BS and _MB repeat in
        ' that order. Code that builds these names from the code number must know each block's
        ' second suffix.
        oDT.Columns.Add("WNR608000_Personen")
        oDT.Columns.Add("WNR608000_Beitrag")
        oDT.Columns.Add("WNR608000_BS")
        oDT.Columns.Add("WNR608000_MB")

        'Gegenst.
        oDT.Columns.Add("WNR607100")
        oDT.Columns.Add("WNR607100_Lenker")
        oDT.Columns.Add("WNR607100_Beitrag")
        oDT.Columns.Add("WNR607100_BS")
        oDT.Columns.Add("WNR607100_MB")

        'Nutzfahrzeuge < 7t
        oDT.Columns.Add("WNR661300")
        oDT.Columns.Add("WNR661300_Fahrzeuge")
        oDT.Columns.Add("WNR661300_Beitrag")
        oDT.Columns.Add("WNR661300_BS")
        oDT.Columns.Add("WNR661300_MB")

        'Bearbeitungshehler
        oDT.Columns.Add("WNR423200")
        ' Like 159901 further down, this block has two columns between the bare code column and
        ' _Beitrag instead of one.
        oDT.Columns.Add("WNR423200_VSU")
        oDT.Columns.Add("WNR423200_Scheine")
        oDT.Columns.Add("WNR423200_Beitrag")
        oDT.Columns.Add("WNR423200_BS")
        oDT.Columns.Add("WNR423200_MB")

        'Arbeits- und Winterkleidung
        oDT.Columns.Add("WNR002600")
        oDT.Columns.Add("WNR002600_Zimmer")
        oDT.Columns.Add("WNR002600_Beitrag")
        oDT.Columns.Add("WNR002600_BS")
        oDT.Columns.Add("WNR002600_MB")

        'Private Kfz
        oDT.Columns.Add("WNR441101")
        oDT.Columns.Add("WNR441101_Kfz")
        oDT.Columns.Add("WNR441101_Beitrag")
        oDT.Columns.Add("WNR441101_BS")
        oDT.Columns.Add("WNR441101_MB")

        'Geschäftsrad
        oDT.Columns.Add("WNR449100")
        oDT.Columns.Add("WNR449100_Lenker")
        oDT.Columns.Add("WNR449100_Beitrag")
        oDT.Columns.Add("WNR449100_BS")
        oDT.Columns.Add("WNR449100_MB")

        'Glieder.-/Maulwurfsgeräte Bearbeitung
        oDT.Columns.Add("WNR630802")
        ' Only four blocks in this method end with an extra _WNR column: 630802, 630803, 235800
        ' and 238701. Do not assume it exists for other codes.
        oDT.Columns.Add("WNR630802_Anzahl")
        oDT.Columns.Add("WNR630802_Beitrag")
        oDT.Columns.Add("WNR630802_BS")
        oDT.Columns.Add("WNR630802_MB")
        oDT.Columns.Add("WNR630802_WNR")

        'Gliederketten-/Maulwurfsgeräte Bearbeitung
        oDT.Columns.Add("WNR630803")
        oDT.Columns.Add("WNR630803_Anzahl")
        oDT.Columns.Add("WNR630803_Beitrag")
        oDT.Columns.Add("WNR630803_BS")
        oDT.Columns.Add("WNR630803_MB")
        oDT.Columns.Add("WNR630803_WNR")

        'Baustellen/Montage-/ und Batterieladeger.
        oDT.Columns.Add("WNR630900")
        oDT.Columns.Add("WNR630900_Anzahl")
        oDT.Columns.Add("WNR630900_Beitrag")
        oDT.Columns.Add("WNR630900_BS")
        oDT.Columns.Add("WNR630900_MB")

        'Reinigungsanl.
        oDT.Columns.Add("WNR110700")
        oDT.Columns.Add("WNR110700_Anzahl")
        oDT.Columns.Add("WNR110700_Beitrag")
        oDT.Columns.Add("WNR110700_BS")
        oDT.Columns.Add("WNR110700_MB")

        'Schutz.-/Sicherh.vorr
        oDT.Columns.Add("WNR136400")
        oDT.Columns.Add("WNR136400_Anzahl")
        oDT.Columns.Add("WNR136400_Beitrag")
        oDT.Columns.Add("WNR136400_BS")
        oDT.Columns.Add("WNR136400_MB")

        'Trink- und Wassermessstation
        oDT.Columns.Add("WNR136600")
        oDT.Columns.Add("WNR136600_Anzahl")
        oDT.Columns.Add("WNR136600_Beitrag")
        oDT.Columns.Add("WNR136600_BS")
        oDT.Columns.Add("WNR136600_MB")

        'Anlage zur Beseitigung infektiöser Medien
        oDT.Columns.Add("WNR196400")
        oDT.Columns.Add("WNR196400_Anzahl")
        oDT.Columns.Add("WNR196400_Beitrag")
        oDT.Columns.Add("WNR196400_BS")
        oDT.Columns.Add("WNR196400_MB")

        'Abwasser- und Kanalbetreiber
        oDT.Columns.Add("WNR152407")
        oDT.Columns.Add("WNR152407_Anzahl")
        oDT.Columns.Add("WNR152407_Beitrag")
        oDT.Columns.Add("WNR152407_BS")
        oDT.Columns.Add("WNR152407_MB")

        'Feuerlöschgeräte
        oDT.Columns.Add("WNR300200")
        oDT.Columns.Add("WNR300200_Anzahl")
        oDT.Columns.Add("WNR300200_Beitrag")
        oDT.Columns.Add("WNR300200_BS")
        oDT.Columns.Add("WNR300200_MB")

        'Pacht Inhaber Ertrag
        oDT.Columns.Add("WNRLWE1")
        ' LWE1 has only a _Beitrag sibling. The LWA1 and LWA2 columns that follow have no _Beitrag
        ' at all, and their _Nachlass variants are single standalone columns.
        oDT.Columns.Add("WNRLWE1_Beitrag")

        'Pflanzenbaubetrieb Fläche
        oDT.Columns.Add("WNRLWA1")

        'Viehbesatzdichte
        oDT.Columns.Add("WNRLWA2")

        'Pflanzenbaubetrieb mit Nachlass
        oDT.Columns.Add("WNRLWA1_Nachlass")

        'Viehbesatzdichte mit Nachlass
        oDT.Columns.Add("WNRLWA2_Nachlass")

        'Dekorationswaren
        oDT.Columns.Add("WNR300700")
        oDT.Columns.Add("WNR300700_Anzahl")
        oDT.Columns.Add("WNR300700_Beitrag")
        oDT.Columns.Add("WNR300700_BS")
        oDT.Columns.Add("WNR300700_MB")

        'Bausätze
        oDT.Columns.Add("WNR302606")
        oDT.Columns.Add("WNR302606_Anzahl")
        oDT.Columns.Add("WNR302606_Beitrag")
        oDT.Columns.Add("WNR302606_BS")
        oDT.Columns.Add("WNR302606_MB")

        'Montagezeug
        oDT.Columns.Add("WNR302602")
        oDT.Columns.Add("WNR302602_Anzahl")
        oDT.Columns.Add("WNR302602_Beitrag")
        oDT.Columns.Add("WNR302602_BS")
        oDT.Columns.Add("WNR302602_MB")

        'Leergut, Kisten, Paletten, Behälter
        oDT.Columns.Add("WNR302603")
        oDT.Columns.Add("WNR302603_Anzahl")
        oDT.Columns.Add("WNR302603_Beitrag")
        oDT.Columns.Add("WNR302603_BS")
        oDT.Columns.Add("WNR302603_MB")

        'Monteure in gewerblichen Objekten (einfach)
        oDT.Columns.Add("WNR302801")
        oDT.Columns.Add("WNR302801_Anzahl")
        oDT.Columns.Add("WNR302801_Beitrag")
        oDT.Columns.Add("WNR302801_BS")
        oDT.Columns.Add("WNR302801_MB")

        'Reklame mit techn. Einr.,eigenem Strom u. Treibstoff
        oDT.Columns.Add("WNR302604")
        oDT.Columns.Add("WNR302604_Anzahl")
        oDT.Columns.Add("WNR302604_Beitrag")
        oDT.Columns.Add("WNR302604_BS")
        oDT.Columns.Add("WNR302604_MB")

        'Diverse Gegenstände, die auf fremden Fahrzeugen befestigt sind
        oDT.Columns.Add("WNR302605")
        oDT.Columns.Add("WNR302605_Anzahl")
        oDT.Columns.Add("WNR302605_Beitrag")
        oDT.Columns.Add("WNR302605_BS")
        oDT.Columns.Add("WNR302605_MB")

        'Elektrokarren
        oDT.Columns.Add("WNR461300")
        oDT.Columns.Add("WNR461300_Anzahl")
        oDT.Columns.Add("WNR461300_Beitrag")
        oDT.Columns.Add("WNR461300_BS")
        oDT.Columns.Add("WNR461300_MB")

        'Hebebühne
        oDT.Columns.Add("WNR235800")
        ' This block and the next also carry the _WNR column, matching the 630802 and 630803
        ' blocks.
        oDT.Columns.Add("WNR235800_Anzahl")
        oDT.Columns.Add("WNR235800_Beitrag")
        oDT.Columns.Add("WNR235800_BS")
        oDT.Columns.Add("WNR235800_MB")
        oDT.Columns.Add("WNR235800_WNR")

        'Waren Schauraum
        oDT.Columns.Add("WNR238701")
        oDT.Columns.Add("WNR238701_Anzahl")
        oDT.Columns.Add("WNR238701_Beitrag")
        oDT.Columns.Add("WNR238701_BS")
        oDT.Columns.Add("WNR238701_MB")
        oDT.Columns.Add("WNR238701_WNR")

        'Mobile EDV- Anlagen
        oDT.Columns.Add("WNR240200")
        oDT.Columns.Add("WNR240200_Anzahl")
        oDT.Columns.Add("WNR240200_Beitrag")
        oDT.Columns.Add("WNR240200_BS")
        oDT.Columns.Add("WNR240200_MB")

        'Waren für Klein-Grossmärkte
        oDT.Columns.Add("WNR240600")
        oDT.Columns.Add("WNR240600_Anzahl")
        oDT.Columns.Add("WNR240600_Beitrag")
        oDT.Columns.Add("WNR240600_BS")
        oDT.Columns.Add("WNR240600_MB")

        'Fotovoltaik
        oDT.Columns.Add("WNR183000")
        ' Here _BS is added before _Beitrag, the reverse of most blocks around it. This changes
        ' positions only, not names.
        oDT.Columns.Add("WNR183000_Mietwert")
        oDT.Columns.Add("WNR183000_BS")
        oDT.Columns.Add("WNR183000_Beitrag")

        'Feuchtigkeitsschaden am Gebäude
        oDT.Columns.Add("WNR901000")
        ' The 901000 block has only _Anzahl and _Beitrag, with no _BS or _MB.
        oDT.Columns.Add("WNR901000_Anzahl")
        oDT.Columns.Add("WNR901000_Beitrag")

        'Mietsachschäden Bauteile Freiwillig
        oDT.Columns.Add("WNR901003")
        ' The 901003 block ends with _VN instead of _MB.
        oDT.Columns.Add("WNR901003_Anzahl")
        oDT.Columns.Add("WNR901003_Beitrag")
        oDT.Columns.Add("WNR901003_BS")
        oDT.Columns.Add("WNR901003_VN")

        'Diebstahl aus Räumen an Unterkünften
        oDT.Columns.Add("WNR306201")
        ' This block and the three after it stop at _BS; none of them has an _MB column.
        oDT.Columns.Add("WNR306201_Anzahl")
        oDT.Columns.Add("WNR306201_Beitrag")
        oDT.Columns.Add("WNR306201_BS")

        'Alleinreisende
        oDT.Columns.Add("WNR306301")
        oDT.Columns.Add("WNR306301_Anzahl")
        oDT.Columns.Add("WNR306301_Beitrag")
        oDT.Columns.Add("WNR306301_BS")

        'Diebstahl von versch. im Büronebengebäude an Dienstwagen
        oDT.Columns.Add("WNR302601")
        oDT.Columns.Add("WNR302601_Anzahl")
        oDT.Columns.Add("WNR302601_Beitrag")
        oDT.Columns.Add("WNR302601_BS")

        'Blanko-Quittungen
        oDT.Columns.Add("WNR462400")
        oDT.Columns.Add("WNR462400_Anzahl")
        oDT.Columns.Add("WNR462400_Beitrag")
        oDT.Columns.Add("WNR462400_BS")

        'Algen- und Fischzuchtanlagen
        oDT.Columns.Add("WNR462500")
        oDT.Columns.Add("WNR462500_Anzahl")
        oDT.Columns.Add("WNR462500_Beitrag")
        oDT.Columns.Add("WNR462500_BS")

        'Ascheentsorgung/-zerkleinerung (PHPV)
        oDT.Columns.Add("WNR465701")
        ' Both ash blocks and the 496200 block use _Flaeche as their second column instead of a
        ' count.
        oDT.Columns.Add("WNR465701_Flaeche")
        oDT.Columns.Add("WNR465701_Beitrag")
        oDT.Columns.Add("WNR465701_BS")
        oDT.Columns.Add("WNR465701_MB")

        'Ascheentsorgung/-zerkleinerung (PHUHV)
        oDT.Columns.Add("WNR465702")
        oDT.Columns.Add("WNR465702_Flaeche")
        oDT.Columns.Add("WNR465702_Beitrag")
        oDT.Columns.Add("WNR465702_BS")
        oDT.Columns.Add("WNR465702_MB")

        'Maschinenleasing
        oDT.Columns.Add("WNR496200")
        oDT.Columns.Add("WNR496200_Flaeche")
        oDT.Columns.Add("WNR496200_Beitrag")
        oDT.Columns.Add("WNR496200_BS")
        oDT.Columns.Add("WNR496200_MB")

        'Grundwasserschäden Industrie
        oDT.Columns.Add("WNR400111")
        oDT.Columns.Add("WNR400111_Anzahl")
        oDT.Columns.Add("WNR400111_Beitrag")
        oDT.Columns.Add("WNR400111_BS")
        oDT.Columns.Add("WNR400111_MB")

        'Bohrmaterial
        oDT.Columns.Add("WNR465800")
        oDT.Columns.Add("WNR465800_Anzahl")
        oDT.Columns.Add("WNR465800_Beitrag")
        oDT.Columns.Add("WNR465800_BS")
        oDT.Columns.Add("WNR465800_MB")

        'Zahnärztliche Geräte
        oDT.Columns.Add("WNR464300")
        oDT.Columns.Add("WNR464300_Anzahl")
        oDT.Columns.Add("WNR464300_Beitrag")
        oDT.Columns.Add("WNR464300_BS")
        oDT.Columns.Add("WNR464300_MB")

        'Forstbetrieb
        oDT.Columns.Add("WNR300102")
        oDT.Columns.Add("WNR300102_Anzahl")
        oDT.Columns.Add("WNR300102_Beitrag")
        oDT.Columns.Add("WNR300102_BS")
        oDT.Columns.Add("WNR300102_MB")

        'Einmietung in fremden Kühlanlagen
        oDT.Columns.Add("WNR301006")
        oDT.Columns.Add("WNR301006_Anzahl")
        oDT.Columns.Add("WNR301006_Beitrag")
        oDT.Columns.Add("WNR301006_BS")
        oDT.Columns.Add("WNR301006_MB")

        'Regenfallrohre und Dachrinnen
        oDT.Columns.Add("WNR706400")
        oDT.Columns.Add("WNR706400_Anzahl")
        oDT.Columns.Add("WNR706400_Beitrag")
        oDT.Columns.Add("WNR706400_BS")
        oDT.Columns.Add("WNR706400_MB")

        'Grundstückszäune, Stützmauern, Gartenanlagen
        oDT.Columns.Add("WNR706800")
        oDT.Columns.Add("WNR706800_Anzahl")
        oDT.Columns.Add("WNR706800_Beitrag")
        oDT.Columns.Add("WNR706800_BS")
        oDT.Columns.Add("WNR706800_MB")

        'Dach und Fassadenbegrünung
        oDT.Columns.Add("WNR707000")
        oDT.Columns.Add("WNR707000_Anzahl")
        oDT.Columns.Add("WNR707000_Beitrag")
        oDT.Columns.Add("WNR707000_BS")
        oDT.Columns.Add("WNR707000_MB")

        'Betriebsunterbrechungsversicherung
        oDT.Columns.Add("WNR159901")
        ' 159901 has _Wagnis and _Eigenleistung before the usual trio. 801001 below carries the
        ' same German label but only a _Wagnis column. The differing codes keep the names apart,
        ' so the repeated label causes no duplicate-name error.
        oDT.Columns.Add("WNR159901_Wagnis")
        oDT.Columns.Add("WNR159901_Eigenleistung")
        oDT.Columns.Add("WNR159901_Beitrag")
        oDT.Columns.Add("WNR159901_BS")
        oDT.Columns.Add("WNR159901_MB")

        'Betriebsunterbrechungsversicherung
        oDT.Columns.Add("WNR801001")
        oDT.Columns.Add("WNR801001_Wagnis")

        'Tagesentschädigungsversicherung
        oDT.Columns.Add("WNR495000")
        ' This block and the two after it have only a _Beitrag sibling.
        oDT.Columns.Add("WNR495000_Beitrag")

        'Allg. Bewegungsfreiheit für betriebsbezogenen Gebrauch
        oDT.Columns.Add("WNR115101")
        oDT.Columns.Add("WNR115101_Beitrag")

        'Fahrten und Wege Ehegatten
        oDT.Columns.Add("WNR115102")
        oDT.Columns.Add("WNR115102_Beitrag")

        'VOB/B
        oDT.Columns.Add("WNR419200")
        oDT.Columns.Add("WNR419200_Anzahl")
        oDT.Columns.Add("WNR419200_Beitrag")
        oDT.Columns.Add("WNR419200_BS")
        oDT.Columns.Add("WNR419200_MB")

        'Schlechtwetterentschädigung (Lohnausfallversicherung)
        oDT.Columns.Add("WNR969000")
        oDT.Columns.Add("WNR969000_Anzahl")
        oDT.Columns.Add("WNR969000_Beitrag")
        oDT.Columns.Add("WNR969000_BS")
        oDT.Columns.Add("WNR969000_MB")

        'Insolvenzversicherung
        oDT.Columns.Add("WNR969400")
        oDT.Columns.Add("WNR969400_Anzahl")
        oDT.Columns.Add("WNR969400_Beitrag")
        oDT.Columns.Add("WNR969400_BS")
        oDT.Columns.Add("WNR969400_MB")

        'Mehrkostenversicherung
        oDT.Columns.Add("WNR969500")
        oDT.Columns.Add("WNR969500_Anzahl")
        oDT.Columns.Add("WNR969500_Beitrag")
        oDT.Columns.Add("WNR969500_BS")
        oDT.Columns.Add("WNR969500_MB")

        'Versicherung von Gefahren aus Tatbeständen in EDV- oder Telekommunikationsanlagen
        oDT.Columns.Add("WNR969200")
        oDT.Columns.Add("WNR969200_Anzahl")
        oDT.Columns.Add("WNR969200_Beitrag")
        oDT.Columns.Add("WNR969200_BS")
        oDT.Columns.Add("WNR969200_MB")

        'Forderungsausfallrisiko
        oDT.Columns.Add("WNR969600")
        oDT.Columns.Add("WNR969600_Anzahl")
        oDT.Columns.Add("WNR969600_Beitrag")
        oDT.Columns.Add("WNR969600_BS")
        oDT.Columns.Add("WNR969600_MB")

        'Mehrkostenversicherung
        oDT.Columns.Add("WNR969700")
        ' 969700 shares its label with 969500 above, and only the code number keeps their columns
        ' apart. Changing one code to match the other would make Columns.Add throw.
        oDT.Columns.Add("WNR969700_Anzahl")
        oDT.Columns.Add("WNR969700_Beitrag")
        oDT.Columns.Add("WNR969700_BS")
        oDT.Columns.Add("WNR969700_MB")

        'Ertragsausfallversicherung
        oDT.Columns.Add("WNR969800")
        oDT.Columns.Add("WNR969800_Anzahl")
        oDT.Columns.Add("WNR969800_Beitrag")
        oDT.Columns.Add("WNR969800_BS")
        oDT.Columns.Add("WNR969800_MB")

        'Politische Risiken
        oDT.Columns.Add("WNR969900")
        oDT.Columns.Add("WNR969900_Anzahl")
        oDT.Columns.Add("WNR969900_Beitrag")
        oDT.Columns.Add("WNR969900_BS")
        oDT.Columns.Add("WNR969900_MB")

        'Immaterielle Kosten
        oDT.Columns.Add("WNR947400")
        oDT.Columns.Add("WNR947400_Anzahl")
        oDT.Columns.Add("WNR947400_Beitrag")
        oDT.Columns.Add("WNR947400_BS")
        oDT.Columns.Add("WNR947400_MB")

        'Wiederherstellungskosten
        oDT.Columns.Add("WNR947500")
        oDT.Columns.Add("WNR947500_Anzahl")
        oDT.Columns.Add("WNR947500_Beitrag")
        oDT.Columns.Add("WNR947500_BS")
        oDT.Columns.Add("WNR947500_MB")

        'Stillstandunterhaltungskosten
        oDT.Columns.Add("WNR947600")
        oDT.Columns.Add("WNR947600_Anzahl")
        oDT.Columns.Add("WNR947600_Beitrag")
        oDT.Columns.Add("WNR947600_BS")
        oDT.Columns.Add("WNR947600_MB")

        'Leasingerstattungsversicherung
        oDT.Columns.Add("WNR947700")
        oDT.Columns.Add("WNR947700_Anzahl")
        oDT.Columns.Add("WNR947700_Beitrag")
        oDT.Columns.Add("WNR947700_BS")
        oDT.Columns.Add("WNR947700_MB")

        'Überspannung
        oDT.Columns.Add("WNR944800")
        oDT.Columns.Add("WNR944800_Anzahl")
        oDT.Columns.Add("WNR944800_Beitrag")
        oDT.Columns.Add("WNR944800_BS")
        oDT.Columns.Add("WNR944800_MB")

        'Datenkosten
        oDT.Columns.Add("WNR945000")
        oDT.Columns.Add("WNR945000_Anzahl")
        oDT.Columns.Add("WNR945000_Beitrag")
        oDT.Columns.Add("WNR945000_BS")
        oDT.Columns.Add("WNR945000_MB")

        'Bestands- und Wertveränderungskosten
        oDT.Columns.Add("WNR946300")
        oDT.Columns.Add("WNR946300_Anzahl")
        oDT.Columns.Add("WNR946300_Beitrag")
        oDT.Columns.Add("WNR946300_BS")
        oDT.Columns.Add("WNR946300_MB")

        'Unmittelbarkeitskosten
        oDT.Columns.Add("WNR945400")
        oDT.Columns.Add("WNR945400_Anzahl")
        oDT.Columns.Add("WNR945400_Beitrag")
        oDT.Columns.Add("WNR945400_BS")
        oDT.Columns.Add("WNR945400_MB")

    End Sub
    ''' <summary>
    ''' Adds the columns for three PHV items. The leasing and loan-tool groups share one marker
    ''' column, WNR300100_301000. The 301000 group has no bare column of its own, only _Anzahl, _BS
    ''' and _Beitrag. All three groups add _BS before _Beitrag.
    ''' </summary>
    Private Shared Sub Dokument_AddPHV(ByRef oDT As DataTable)
        'Schmuck, Foto, TV, HIFI
        oDT.Columns.Add("WNR900100")
        ' The 900100 block ends with _VN, like 901003 among the extra-risk columns.
        oDT.Columns.Add("WNR900100_Anzahl")
        oDT.Columns.Add("WNR900100_BS")
        oDT.Columns.Add("WNR900100_Beitrag")
        oDT.Columns.Add("WNR900100_VN")

        'Leasing spezial
        oDT.Columns.Add("WNR300100_301000")
        oDT.Columns.Add("WNR300100_Anzahl")
        oDT.Columns.Add("WNR300100_BS")
        oDT.Columns.Add("WNR300100_Beitrag")

        'Werkzeug Leih
        oDT.Columns.Add("WNR301000_Anzahl")
        oDT.Columns.Add("WNR301000_BS")
        oDT.Columns.Add("WNR301000_Beitrag")
    End Sub

    ''' <summary>
    ''' Adds the premium summary columns for the doubled header and the split document. Beitrag_PHV
    ''' here is a different name from the Beitrag_PHV_1 … Beitrag_PHV_Brutto set in
    ''' Dokument_AddBeitragsberechnung, so both helpers can run on the same table.
    ''' </summary>
    Private Shared Sub Dokument_AddCalc(ByRef oDT As DataTable)

        'Beitragsberechnung doppeltes Kopfdaten
        oDT.Columns.Add("Beitrag_Haft")
        oDT.Columns.Add("Beitrag_USV")
        oDT.Columns.Add("Beitrag_PHV")
        oDT.Columns.Add("Beitrag_Jahresnetto")
        oDT.Columns.Add("JahresnettobeitragTitel")

        'Beitragsberechnung insgesamt in geteiltem Dokument
        oDT.Columns.Add("GesamtbeitragZW")

    End Sub
    ''' <summary>
    ''' The numeric suffixes 01, 03, 06, 09 and 10 are exact names, not a range. A loop that builds
    ''' these names from a counter would hit names that were never added and fail on lookup.
    ''' </summary>
    Private Shared Sub Dokument_AddProdHaft(ByRef oDT As DataTable)

        ' Produkthaftpflichtversicherung
        oDT.Columns.Add("memoProdHaft01")
        oDT.Columns.Add("curProdHaft03")
        oDT.Columns.Add("memoProdHaft06")
        oDT.Columns.Add("curProdHaft09")
        oDT.Columns.Add("memoProdHaft10")


        oDT.Columns.Add("ProdHaftSelbstbehalte")

    End Sub

    ''' <summary>
    ''' ListeAuslandsschäden contains a non-ASCII letter. Any code that writes or looks up this
    ''' column must use the same spelling, umlaut included.
    ''' </summary>
    Private Shared Sub Dokument_AddDeckungserweiterungen(ByRef oDT As DataTable)

        ' Deckungserweiterungen
        oDT.Columns.Add("ListeNebenwagnisse")
        oDT.Columns.Add("SummeNebenwagnisse")
        oDT.Columns.Add("ListeAuslandsschäden")
        oDT.Columns.Add("ListeSelbstbehalte")

    End Sub

    ''' <summary>
    ''' BHV, UHV and PHV each get the same six suffixes: _1, _DN, _2, _ZW, _VS and _Brutto. The
    ''' total set that follows uses Beitrag_Summe_1, Beitrag_DN, Beitrag_Summe_2, Beitrag_ZW and
    ''' Beitrag_VS, with no Beitrag_Brutto. Code that loops over the three prefixes cannot treat the
    ''' total the same way.
    ''' </summary>
    Private Shared Sub Dokument_AddBeitragsberechnung(ByRef oDT As DataTable)

        ' Beitragsberechnung
        oDT.Columns.Add("Beitrag_BHV_1")
        oDT.Columns.Add("Beitrag_BHV_DN")
        oDT.Columns.Add("Beitrag_BHV_2")
        oDT.Columns.Add("Beitrag_BHV_ZW")
        oDT.Columns.Add("Beitrag_BHV_VS")
        oDT.Columns.Add("Beitrag_BHV_Brutto")
        oDT.Columns.Add("Beitrag_UHV_1")
        oDT.Columns.Add("Beitrag_UHV_DN")
        oDT.Columns.Add("Beitrag_UHV_2")
        oDT.Columns.Add("Beitrag_UHV_ZW")
        oDT.Columns.Add("Beitrag_UHV_VS")
        oDT.Columns.Add("Beitrag_UHV_Brutto")
        oDT.Columns.Add("Beitrag_PHV_1")
        oDT.Columns.Add("Beitrag_PHV_DN")
        oDT.Columns.Add("Beitrag_PHV_2")
        oDT.Columns.Add("Beitrag_PHV_ZW")
        oDT.Columns.Add("Beitrag_PHV_VS")
        oDT.Columns.Add("Beitrag_PHV_Brutto")
        oDT.Columns.Add("Beitrag_Summe_1")
        oDT.Columns.Add("Beitrag_DN")
        oDT.Columns.Add("Beitrag_Summe_2")
        oDT.Columns.Add("Beitrag_ZW")
        oDT.Columns.Add("Beitrag_VS")
        ' The attachment-list and agreement columns below are added by this same call. A table
        ' that needs them always gets the premium columns too.
        oDT.Columns.Add("NettobeitragText")
        oDT.Columns.Add("BeitragText")
        oDT.Columns.Add("Gesamtbeitrag")
        oDT.Columns.Add("Ratenzahlungszuschlag")

        ' Anlagenliste
        oDT.Columns.Add("Anlagenliste")
        oDT.Columns.Add("AnlagenlisteKurz")
        oDT.Columns.Add("ListeAllerFragen")

        ' Vereinbarungen
        oDT.Columns.Add("memoVereinbarungen")

    End Sub

    ''' <summary>
    ''' Adds the environmental liability columns. optFrage04_02 and optFrage04_03 each have a txt
    ''' companion ending in a; optFrage04_01 has none. Each risk block then has a chk, a cur and a
    ''' list column, except 873200, which has a cmb column instead of a list. The word order in the
    ''' amount names varies (curRisiko873200Beitrag, curBeitragRisiko873300, curUHVWasserBeitrag01),
    ''' so copy names exactly.
    ''' </summary>
    Private Shared Sub Dokument_AddUmwelt(ByRef oDT As DataTable)

        '  UHV
        oDT.Columns.Add("optFrage04_01")
        oDT.Columns.Add("optFrage04_02")
        oDT.Columns.Add("txtFrage04_02a")
        oDT.Columns.Add("optFrage04_03")
        oDT.Columns.Add("txtFrage04_03a")

        '  UHV Basis
        oDT.Columns.Add("UHV_Baustein1")
        oDT.Columns.Add("UHV_Baustein2")
        oDT.Columns.Add("UHV_Altlasten")
        oDT.Columns.Add("UHV_Klauseln")

        '  Risiko 873200
        oDT.Columns.Add("chkRisiko873200")
        oDT.Columns.Add("cmbRisiko873200")
        oDT.Columns.Add("curRisiko873200Beitrag")

        '  Risiko 873300
        oDT.Columns.Add("chkRisiko873300")
        oDT.Columns.Add("curBeitragRisiko873300")
        oDT.Columns.Add("UHV_Liste873300")

        '  Risiko 877000
        oDT.Columns.Add("chkRisiko877000")
        oDT.Columns.Add("curBeitragRisiko877000")
        oDT.Columns.Add("UHV_Liste877000")

        '  Risiko 1 (Wasser)
        oDT.Columns.Add("chkUHVWasser01")
        oDT.Columns.Add("curUHVWasserBeitrag01")
        oDT.Columns.Add("UHV_ListeWasser01")

        '  Risiko 873100
        oDT.Columns.Add("chkRisiko873100")
        oDT.Columns.Add("curRisiko873100Beitrag")
        oDT.Columns.Add("UHV_Liste873100")

        '  Risiko 2 (Sonstige)
        oDT.Columns.Add("chkUHVSonst01")
        oDT.Columns.Add("curUHVSonstBeitrag01")
        oDT.Columns.Add("UHV_ListeSonst01")

        '  Risiko 002100
        oDT.Columns.Add("chkRisiko002100")
        oDT.Columns.Add("curBeitragRisiko002100")
        oDT.Columns.Add("UHV_Liste002100")

        '  UHV BaustoffBE-BS
        oDT.Columns.Add("UHV_04_Anzahl")
        oDT.Columns.Add("UHV_04_Beitragssatz")
        oDT.Columns.Add("UHV_04_Beitrag")

        '  UHV BaustoffBE-UM
        oDT.Columns.Add("UHV_05_Anzahl")
        oDT.Columns.Add("UHV_05_Beitragssatz")
        oDT.Columns.Add("UHV_05_Beitrag")

        '  UHV BaustoffBE-BHV
        oDT.Columns.Add("UHV_06_Anzahl")
        oDT.Columns.Add("UHV_06_Beitragssatz")
        oDT.Columns.Add("UHV_06_Beitrag")

    End Sub


    ''' <summary>
    ''' Fills the header and footer cells of one output row from the form and from the shared flags
    ''' FremdLogo and ApplicationLevel. The row's table must already contain Footer_Left,
    ''' Footer_Right, Version, Tarifstand, Tarifierung, Aufsichtsrat, Vorstand1, Vorstand2 and
    ''' Datum; none of the Add helpers in this class creates them. Neither argument is reassigned
    ''' here.
    ''' </summary>
    Private Shared Sub Dokument_InsertFields(ByRef oAntrag As frmAntragHaft, ByRef oRow As DataRow)
        ' Any run-time error below jumps to L0, such as a column name missing from the row's
        ' table. A null oAntrag would raise one error per member read. The handler reports the
        ' error and continues after the failing statement, so one bad field leaves only that cell
        ' unset.
        On Error GoTo L0
        With oAntrag

            ' When FremdLogo is set, Footer_Right gets only the fixed prefix ending in a space,
            ' with nothing after it; otherwise the full sentence is written. Footer_Left is
            ' emptied in both branches.
            If FremdLogo = True Then
                oRow("Footer_Left") = ""
                oRow("Footer_Right") = "Ein Unternehmen der "

            Else
                oRow("Footer_Left") = ""
                oRow("Footer_Right") = "Ein Unternehmen der Rentador Gruppe"
            End If

            ' For levels 1, 2 and 3, the assembly version is followed by a space and a
            ' three-letter tag. For example, level 3 gives the version string followed by " vfs".
            ' Any other level matches no branch and leaves Version unchanged.
            If ApplicationLevel = 1 Then
                oRow("Version") = My.Application.Info.Version.ToString & " gid"
            ElseIf ApplicationLevel = 2 Then
                oRow("Version") = My.Application.Info.Version.ToString & " gso"
            ElseIf ApplicationLevel = 3 Then
                oRow("Version") = My.Application.Info.Version.ToString & " vfs"
            End If

            ' These five values are copied from the form's members as they are, with no formatting
            ' or checks in this method.
            oRow("Tarifstand") = .KonditionenStand
            oRow("Tarifierung") = .Vorgang
            oRow("Aufsichtsrat") = .Aufsichtsrat
            oRow("Vorstand1") = .Vorstand1
            oRow("Vorstand2") = .Vorstand2
            ' The date is built day first, with two-digit day and month and a four-digit year. For
            ' example, the fifth of March comes out as "05.03." followed by the year. The dots are
            ' literal characters in this format, not culture-specific separators.
            oRow("Datum") = Format(Today, "dd.MM.yyyy")

        End With

        ' Exit Sub stops the normal path from falling into the error handler below.
        Exit Sub
' Reached only through the On Error jump. The Err values read here describe the statement that
' failed.
L0:
        ' The message names the method and puts Err.Number in parentheses before Err.Description,
        ' after a line break. MsgBox is modal, so building the row pauses at each failing
        ' statement until the user closes the box.
        MsgBox(String.Format("Dokument_InsertFields: {0}({1}) {2}", vbNewLine, Err.Number, Err.Description), MsgBoxStyle.Critical, "Dialog Gewerbe Tarifrechner")
        ' Resume Next returns to the statement after the failing one, still inside the With block.
        ' A later field is still written even when an earlier one failed, and the method ends
        ' normally without rethrowing.
        Resume Next

    End Sub

End Class

''' <summary>
''' Translates each combobox text to a Byte code for the XML project files, and translates the code
''' back. Each group numbers its entries from 1, so the same code means different things in
''' different groups: 1 is Herr, Dr, Erdgas, Nord and so on. A stored code is only meaningful
''' together with the lookup of its own group. An unmatched text gives 0 (KEINE), and an unmatched
''' code gives "" in most Get_Str functions, so an unknown selection reloads as an empty one. The
''' numbers are written to files, so renumbering an existing constant changes how earlier files are
''' read. All codes are Byte, so they must stay within 0 to 255.
''' </summary>
Module Modul_Konstanten

    ' Konstanten für alle Tabellen/ Tabellenblätter/ Tabellenspalten

    '?????????????????? Konstanten der Comboboxen ???????????????????????
    '' Da beim Öffnen / Speichern von XML-Dateien die Combo-Boxen auch über einen numerischen 
    '' Key (der im XML-File gespeichert wird) angesprochen werden sollen, 
    '' müssen numerische Constanten für die Einträge der Comboboxen erzeugt werden.
    ''
    '' Jedem Schlüssel einer Combo-Box wird ein numerischer Wert (Constante) zugeordnet.

    Public Const KEINE As Byte = 0

    'Anrede
    Public Const Herr As Byte = 1
    ''' <summary>
    ''' Anrede codes run 1 to 3. Get_Const_Anrede and Get_Str_Anrede both cover all three, so each
    ''' code read from a file comes back as its own entry. Code 0 and any code from 4 to 255 reload
    ''' as an empty selection.
    ''' </summary>
    Public Const Frau As Byte = 2
    Public Const Firma As Byte = 3

    'Titel
    Public Const Dr As Byte = 1
    ''' <summary>
    ''' Code 3 belongs to the single combined entry "Prof. Dr.", not to Prof and Dr together.
    ''' Get_Const_Titel has to see that full text, including both dots and the space, to return 3.
    ''' </summary>
    Public Const Prof As Byte = 2
    Public Const ProfDr As Byte = 3

    'Koordinaten
    Public Const KoordGK As Byte = 1
    Public Const KoordGeo As Byte = 2
    Public Const KoordPX As Byte = 3

    'Gebäudenutzung
    Public Const Wohngebaeude As Byte = 1
    ''' <summary>
    ''' Gebäudenutzung codes run 1 to 8 without a gap. Get_Const_GebNutzung and Get_Str_GebNutzung
    ''' each handle all eight, so every code in that range survives a save and a reload.
    ''' </summary>
    Public Const Buerogebaeude As Byte = 2
    Public Const SchuleKindergarten As Byte = 3
    Public Const EinzelhandelKaufhausGaststaette As Byte = 4
    Public Const Sportzweckgebaeude As Byte = 5
    Public Const Werkstatt As Byte = 6
    Public Const Hotel As Byte = 7
    Public Const Krankenhaus As Byte = 8

    'Heizsystem
    Public Const Erdgas As Byte = 1
    ''' <summary>
    ''' Erdgas (1) and Gas (2) are separate entries. "Erdgas-Zentralheizung" gives 1 and
    ''' "Gas-Etagenheizung" gives 2, so the fuel and the system type together pick the code.
    ''' </summary>
    Public Const Gas As Byte = 2
    Public Const Heizoel As Byte = 3
    Public Const Biomasse As Byte = 4
    Public Const Kohle As Byte = 5
    Public Const Nachtspeicher As Byte = 6
    Public Const Waermepumpe As Byte = 7
    Public Const Fernwaerme As Byte = 8
    Public Const Einzelfeuerstaetten As Byte = 9

    'Gebäudehöhe
    Public Const unter8m As Byte = 1
    ''' <summary>
    ''' The Gebäudehöhe codes stand for height bands, not for metres. For example, "8 m bis 20 m" is
    ''' stored as 2 and "über 100 m" as 4.
    ''' </summary>
    Public Const m8bis20 As Byte = 2
    Public Const m20bis100 As Byte = 3
    Public Const ueber100m As Byte = 4

    'Geschossigkeit
    Public Const bis2 As Byte = 1
    ''' <summary>
    ''' There are only two storey bands, so a valid Geschossigkeit code is 1 or 2. Any other code
    ''' reads back as "".
    ''' </summary>
    Public Const ueber2 As Byte = 2

    'Gebäudetyp
    Public Const Einfamilienhaus As Byte = 1
    ''' <summary>
    ''' Doppelhaus (2) is shown as "Doppelhaushälfte / Reihenendhaus", so an end-of-terrace house is
    ''' stored with 2. Reihenhaus (3) is the text "Reihenmittelhaus".
    ''' </summary>
    Public Const Doppelhaus As Byte = 2
    Public Const Reihenhaus As Byte = 3
    Public Const Mehrfamilienhaus As Byte = 4

    'Lüftung
    Public Const Lueftungsanlage As Byte = 1
    ''' <summary>
    ''' freieLueftung (2) is shown as "überwiegend Fensterlüftung". The constant name does not
    ''' appear in either display text.
    ''' </summary>
    Public Const freieLueftung As Byte = 2

    'Windexposition
    Public Const keineAbschirmung As Byte = 1
    Public Const durchschnittlicheAbschirmung As Byte = 2
    Public Const deutlicheAbschirmung As Byte = 3

    'Strahlungsaustausch
    Public Const unverbauteLage As Byte = 1
    Public Const durchschnittlicheLage As Byte = 2
    Public Const eingebetteteLage As Byte = 3

    'Außenlärm
    Public Const Schalldaemmung As Byte = 1
    ''' <summary>
    ''' keinAussenlaerm (4) records an explicit choice of no outside noise. It is distinct from
    ''' KEINE (0), which means nothing was chosen.
    ''' </summary>
    Public Const Beurteilungspegel As Byte = 2
    Public Const Abschaetzung As Byte = 3
    Public Const keinAussenlaerm As Byte = 4
    ''' <summary>
    ''' The enum is declared As Byte and each member takes its value from a constant. A stored Byte
    ''' code therefore converts to the enum with CType and back without change. For example, code 3
    ''' becomes Grobabschaetzung_Laerm_aus_StrausSchienenverkehr.
    ''' </summary>
    Public Enum enuAussenlaermsituation As Byte
        ''' <summary>
        ''' nicht_bestimmt reuses KEINE. A code of 0 therefore means no selection whether it is held
        ''' as a Byte or as this enum.
        ''' </summary>
        nicht_bestimmt = KEINE
        Schalldaemmung_erechnet = Schalldaemmung
        Beurteilungspegel_berechnet = Beurteilungspegel
        Grobabschaetzung_Laerm_aus_StrausSchienenverkehr = Abschaetzung
        kein = keinAussenlaerm
    End Enum

    'Strassenverkehrssituation
    Public Const Wohnstrasse As Byte = 1
    ''' <summary>
    ''' Road types are numbered from Wohnstrasse (1) up to Autobahn (4). The lane counts appear only
    ''' in the display texts, such as "Autobahn (6 Streifen)" for 4.
    ''' </summary>
    Public Const Gemeindestrasse As Byte = 2
    Public Const Landstrasse As Byte = 3
    Public Const Autobahn As Byte = 4

    'StrassenVerkehrtsaufkommen
    Public Const gering As Byte = 1
    ''' <summary>
    ''' Each display text is the constant name in lower case. Because VB names ignore case, Case
    ''' "mittel" compares against a string, while Return mittel returns the constant 2.
    ''' </summary>
    Public Const mittel As Byte = 2
    Public Const stark As Byte = 3

    'Sicherheit
    Public Const ohneSchutzfunktion As Byte = 1
    ''' <summary>
    ''' Sicherheit codes are 1 to 5 in declaration order. absturzsichereVerglasungTRAV is 5 even
    ''' though Get_Const_Sicherheit tests its text first.
    ''' </summary>
    Public Const einbruchhemmendesFenster As Byte = 2
    Public Const durchwurfhemmendeVerglasung As Byte = 3
    Public Const durchbruchhemmendeVerglasung As Byte = 4
    Public Const absturzsichereVerglasungTRAV As Byte = 5

    'Baujahr
    Public Const vor1978 As Byte = 1
    ''' <summary>
    ''' The years at the band edges appear in two neighbouring texts, so the selected text alone
    ''' decides the code. For example, "1978 bis 1989" gives 2 and "1989 bis 1998" gives 3.
    ''' </summary>
    Public Const j1978bis1989 As Byte = 2
    Public Const j1989bis1998 As Byte = 3
    Public Const j1998bis2005 As Byte = 4
    Public Const nach2005 As Byte = 5
    ''' <summary>
    ''' unbekannt has the same value as KEINE. Get_Const_Baujahr therefore returns 0 both for
    ''' "unbekannt" and for any unmatched text. Get_Str_Baujahr turns 0 back into "unbekannt", so an
    ''' unknown Baujahr text reloads as "unbekannt" and not as an empty selection.
    ''' </summary>
    Public Const unbekannt As Byte = 0

    ' Baualtersklassen, die Get_Baualtersklasse liefert (Codes wie oben)
    Public Enum eBaujahr As Byte
        ''' <summary>
        ''' Each member takes its value from a Baujahr constant, so enum values and stored codes
        ''' agree. The member names carry other year bounds than the display texts:
        ''' Baujahr_1979_bis_1988 has the value of j1978bis1989 (2) and shows as "1978 bis 1989".
        ''' </summary>
        Baujahr_undefiniert = unbekannt
        Baujahr_bis_1978 = vor1978
        Baujahr_1979_bis_1988 = j1978bis1989
        Baujahr_1989_bis_1997 = j1989bis1998
        Baujahr_1998_bis_2005 = j1998bis2005
        Baujahr_ab_2006 = nach2005
    End Enum

    'Orientierung
    Public Const Nord As Byte = 1
    ''' <summary>
    ''' The eight directions are numbered clockwise from Nord (1) to NordWest (8). Opposite
    ''' directions differ by 4; for example, Ost is 3 and West is 7, and Nord is 1 and Sued is 5.
    ''' </summary>
    Public Const NordOst As Byte = 2
    Public Const Ost As Byte = 3
    Public Const SuedOst As Byte = 4
    Public Const Sued As Byte = 5
    Public Const SuedWest As Byte = 6
    Public Const West As Byte = 7
    Public Const NordWest As Byte = 8

    'Neigung
    Public Const G90senkrecht As Byte = 1
    ''' <summary>
    ''' The codes count up while the angle goes down: 90° is 1 and 0° is 5. The code is not the
    ''' angle.
    ''' </summary>
    Public Const G60 As Byte = 2
    Public Const G45 As Byte = 3
    Public Const G30 As Byte = 4
    Public Const G0horizontal As Byte = 5

    'Brandschutz
    Public Const keineAnforderungen As Byte = 1
    ''' <summary>
    ''' keineAnforderungen (1) stores an explicit "no requirements" choice. Only an unmatched text
    ''' gives 0, so the two cases stay apart in a file.
    ''' </summary>
    Public Const GVerglasung As Byte = 2
    Public Const FVerglasung As Byte = 3

    'Rahmenart
    Public Const Einfachfenster As Byte = 1
    ''' <summary>
    ''' The Rahmenart codes 1 to 3 use display texts identical to the constant names, for example
    ''' "Kastenfenster" for 3.
    ''' </summary>
    Public Const Verbundfenster As Byte = 2
    Public Const Kastenfenster As Byte = 3

    'Rahmenmaterial
    Public Const Holz As Byte = 1
    ''' <summary>
    ''' The Rahmenmaterial codes are Holz 1, AluStahlEdel 2, Kunststoff 3 and HolzAlu 4. The names
    ''' Holz, Kunststoff and HolzAlu are reused as parameter names in several sub-group functions
    ''' below, where they hide these constants.
    ''' </summary>
    Public Const AluStahlEdel As Byte = 2
    Public Const Kunststoff As Byte = 3
    Public Const HolzAlu As Byte = 4

    'Holz
    Public Const Hartholz As Byte = 1
    ''' <summary>
    ''' Here Hartholz is 1 and Weichholz is 2. The R_ Rahmenwerkstoff group numbers the same two
    ''' woods the other way round.
    ''' </summary>
    Public Const Weichholz As Byte = 2

    'AluStahl_Rahmen
    Public Const ohneThermischeTrennung As Byte = 1
    ''' <summary>
    ''' ohneThermischeTrennung is 1 and mitThermischerTrennung is 2. Get_Const_RahmenAluStahl lists
    ''' "mit" first, but that does not change its code.
    ''' </summary>
    Public Const mitThermischerTrennung As Byte = 2

    'Kunststoff Fenster
    Public Const PVCgroesser5Hohl As Byte = 1
    ''' <summary>
    ''' These codes do not follow the chamber count. PVCgroesser5Hohl is 1, PVC2Hohl is 2, and
    ''' PVCgroesser2Hohl is 3, which is the "&gt;= 3 Hohlkammern" entry.
    ''' </summary>
    Public Const PVC2Hohl As Byte = 2
    Public Const PVCgroesser2Hohl As Byte = 3

    'HolzAlu Fenster
    Public Const AluAussenUngedaemmt As Byte = 1
    Public Const Holzrahmen As Byte = 2
    Public Const AluBlendeGedaemmt As Byte = 3

    'Funktionsfuge
    Public Const Falzdichtungen_mehrAls1 As Byte = 1
    ''' <summary>
    ''' Falzdichtungen_verzogenerFluegelrahmen is declared second but holds 4. Only the values
    ''' matter, and the four codes 1 to 4 must stay distinct.
    ''' </summary>
    Public Const Falzdichtungen_verzogenerFluegelrahmen As Byte = 4
    Public Const Falzdichtungen_genau1 As Byte = 2
    Public Const Falzdichtung_ohneOderBeschaedigt As Byte = 3

    'Rahmenluefter
    Public Const Rahmenluefter_ohne As Byte = 1
    ''' <summary>
    ''' The Rahmenluefter codes are 1 to 3. The text "aufgesetzt" also exists in the Sprossenart
    ''' group, where it happens to map to 3 as well.
    ''' </summary>
    Public Const Rahmenluefter_imBlendrahmen As Byte = 2
    Public Const Rahmenluefter_aufgesetzt As Byte = 3

    'Verglasungsaufbau
    Public Const einfach As Byte = 1
    ''' <summary>
    ''' Verglasungsaufbau codes count panes from einfach (1) to dreifach (3). The two combined forms
    ''' follow as V2mal1 (4) and V2plus1 (5), shown as "2 mal 1" and "2 plus 1".
    ''' </summary>
    Public Const zweifach As Byte = 2
    Public Const dreifach As Byte = 3
    Public Const V2mal1 As Byte = 4
    Public Const V2plus1 As Byte = 5

    'Sprossenart
    Public Const Glasteilend As Byte = 1
    Public Const Scheibenzwischenraum As Byte = 2
    Public Const Aufgesetzt As Byte = 3
    Public Const WienerSprosse As Byte = 4
    ''' <summary>
    ''' Each member is qualified with Modul_Konstanten. because VB names ignore case. Inside the
    ''' enum, an unqualified glasteilend = Glasteilend would refer to the member itself rather than
    ''' to the module constant, and the same holds for keine and KEINE.
    ''' </summary>
    Public Enum SprossenArt As Byte
        keine = Modul_Konstanten.KEINE
        glasteilend = Modul_Konstanten.Glasteilend
        Scheibenzwischenraum = Modul_Konstanten.Scheibenzwischenraum
        aufgesetzt = Modul_Konstanten.Aufgesetzt
        WienerSprosse = Modul_Konstanten.WienerSprosse
    End Enum

    'Sprossenkreuz
    Public Const KreuzEinfach As Byte = 1
    ''' <summary>
    ''' KreuzEinfach (1) is shown as "1 Kreuz" and KreuzMehrfach (2) as "mehrfach".
    ''' </summary>
    Public Const KreuzMehrfach As Byte = 2

    'Randverbund
    Public Const RV_Abstand_AluStahl As Byte = 1
    ''' <summary>
    ''' RV_Abstand_AluStahl (1) and RV_Abstand_KunstEdel (2) are shown as "Alu / Stahl" and
    ''' "Kunststoff / Edelstahl", with spaces around the slash.
    ''' </summary>
    Public Const RV_Abstand_KunstEdel As Byte = 2

    'RandverbundThermisch
    Public Const nachDINEN10077 As Byte = 1
    ''' <summary>
    ''' Thermal spacer codes run 1 to 15. Codes 11, 12 and 13 have constants but no branch in
    ''' Get_Const_RandverbundThermisch or Get_Str_RandverbundThermisch. A 13 read from a file
    ''' therefore displays as "", and no text ever produces 11 to 13.
    ''' </summary>
    Public Const Swisspacer_EdelstahlKunststoff As Byte = 2
    Public Const Edgetech_Silikonschaum As Byte = 3
    Public Const TPS_Polyisobutylen As Byte = 4
    Public Const Thermix_EdelstahlKunststoff As Byte = 5
    Public Const Chromatech_EdelstahlPolycarbonat As Byte = 6
    Public Const TGI_EdelstahlKunststoff As Byte = 7
    Public Const Swisspacer_AluminiumKunststoff As Byte = 8
    Public Const GTS_Edelstahl As Byte = 9
    Public Const Nirotec015_Edelstahl As Byte = 10
    Public Const ChromatechPlus_Edelstahl As Byte = 11
    Public Const WEPPremium_Edelstahl As Byte = 12
    Public Const Nirotec017_Edelstahl As Byte = 13
    Public Const Chromatech_Edelstahl As Byte = 14
    Public Const WEPClassic_Edelstahl As Byte = 15

    'Scheibenzwischenräume
    Public Const mm6 As Byte = 1
    ''' <summary>
    ''' Code n from 1 to 10 stands for 4 + 2n mm, so 1 is 6 mm and 10 is 24 mm. Code 11 is "über 24
    ''' mm". For example, mm16 is 6.
    ''' </summary>
    Public Const mm8 As Byte = 2
    Public Const mm10 As Byte = 3
    Public Const mm12 As Byte = 4
    Public Const mm14 As Byte = 5
    Public Const mm16 As Byte = 6
    Public Const mm18 As Byte = 7
    Public Const mm20 As Byte = 8
    Public Const mm22 As Byte = 9
    Public Const mm24 As Byte = 10
    Public Const uebermm24 As Byte = 11

    'Beschichtung
    Public Const ohne As Byte = 1
    ''' <summary>
    ''' LowE_Sonnenschutz is 3 and Sonnenschutz is 4. The lookups list "Sonnenschutz" first, but the
    ''' order of Case branches does not matter; only these values do.
    ''' </summary>
    Public Const LowE As Byte = 2
    Public Const LowE_Sonnenschutz As Byte = 3
    Public Const Sonnenschutz As Byte = 4

    'Einbausituation
    Public Const anschlagStumpf As Byte = 1
    ''' <summary>
    ''' anschlagStumpf (1), anschlagInnen (2) and anschlagAussen (3) are shown as "Stumpfer
    ''' Anschlag", "Innenanschlag" and "Außenanschlag".
    ''' </summary>
    Public Const anschlagInnen As Byte = 2
    Public Const anschlagAussen As Byte = 3

    'Rollladenkasten
    Public Const RLKohne As Byte = 1
    ''' <summary>
    ''' RLKohne (1) is a real selection meaning no box; the box types follow as 2 to 4.
    ''' </summary>
    Public Const RLKEinbau As Byte = 2
    Public Const RLKVorbau As Byte = 3
    Public Const RLKAufsatz As Byte = 4

    'Testreferenzjahr
    Public Const TRY_1_Bremerhaven As Byte = 1
    Public Const TRY_2_Rostock As Byte = 2
    Public Const TRY_3_Hamburg As Byte = 3
    Public Const TRY_4_Potsdam As Byte = 4
    Public Const TRY_5_Essen As Byte = 5
    Public Const TRY_6_BadMarienberg As Byte = 6
    Public Const TRY_7_Kassel As Byte = 7
    Public Const TRY_8_Braunlage As Byte = 8
    Public Const TRY_9_Chemnitz As Byte = 9
    Public Const TRY_10_Hof As Byte = 10
    Public Const TRY_11_Fichtelberg As Byte = 11
    Public Const TRY_12_Mannheim As Byte = 12
    Public Const TRY_13_Passau As Byte = 13
    Public Const TRY_14_Stoetten As Byte = 14
    Public Const TRY_15_GarmischPartenkirchen As Byte = 15

    'Vorbaurollladenkasten
    Public Const Vorbau_Behanginnen As Byte = 1
    ''' <summary>
    ''' Vorbau_Behanginnen (1) is shown as "Behang innenliegend" and Vorbau_BehangAussen (2) as
    ''' "Behang außenliegend".
    ''' </summary>
    Public Const Vorbau_BehangAussen As Byte = 2

    'Aufsatzrollladenkasten
    Public Const unGedaemmt As Byte = 1
    ''' <summary>
    ''' These three codes carry U-values through Get_UWert_AufsatzRK: unGedaemmt 1 gives 2.0,
    ''' nachtraeglichGedaemmt 2 gives 1.5 and superGedaemmt 3 gives 0.5.
    ''' </summary>
    Public Const nachtraeglichGedaemmt As Byte = 2
    Public Const superGedaemmt As Byte = 3

    'Fenster
    Public Const F_VonBestand As Byte = 1
    Public Const F_neuerFenstertyp As Byte = 2

    'Rollladen
    Public Const RL_neuAufsatz As Byte = 1
    Public Const RL_entfaellt As Byte = 2
    Public Enum enuRollladen_Typ As Byte
        nicht_bestimmt = KEINE
        Rollladen_Aufsatz = RL_neuAufsatz
        Rollladen_entfaellt = RL_entfaellt
        ''' <summary>
        ''' kein_Rollladen is the literal 3, which has no RL_ constant behind it. RL_neuAufsatz (1),
        ''' RL_entfaellt (2) and this 3 must stay distinct for the enum members to differ.
        ''' </summary>
        kein_Rollladen = 3
    End Enum

    'Rahmenwerkstoff
    Public Const R_Weichholz As Byte = 1
    Public Const R_Hartholz As Byte = 2
    Public Const R_Kunststoff As Byte = 3
    Public Const R_Aluminium As Byte = 4
    Public Const R_HolzAluminium As Byte = 5
    Public Const R_Verbundrahmen As Byte = 6

    'Bedienung
    Public Const Gurt As Byte = 1
    ''' <summary>
    ''' Bedienung codes are Gurt 1, Kurbel 2 and Motor 3. Motor is shown as "Elektrischer Motor".
    ''' </summary>
    Public Const Kurbel As Byte = 2
    Public Const Motor As Byte = 3

    'EntfernungStrasse / EntfernungSchiene
    Public bis10m As Byte = 1
    ''' <summary>
    ''' Like bis10m above, these are Public fields, not constants. Road and rail distances share
    ''' them, so both store the same codes 1 to 3. Select Case compares against the value a field
    ''' holds when the function runs, so assigning to one of them changes both what is written and
    ''' what is read back.
    ''' </summary>
    Public m10bis40 As Byte = 2
    Public ueber40m As Byte = 3


    'Anrede
    Function Get_Const_Anrede(ByVal Anrede As String) As Byte
        ' Select Case matches the whole text. Every Get_Const function has a Get_Str counterpart,
        ' and the two must use the same texts so that a saved code reads back to the entry it came
        ' from.
        Select Case Anrede
            ' Under the default Option Compare Binary the match is case-sensitive and exact.
            ' "herr" or "Herr " with a trailing space fall through to Case Else and are stored as
            ' KEINE.
            Case "Herr"
                Return Herr

            Case "Frau"
                Return Frau

            Case "Firma"
                Return Firma

            ' Nothing compares like an empty string in Select Case. Both land here and give KEINE,
            ' the same as any unknown text.
            Case Else
                Return KEINE
        End Select
    End Function

    ''' <summary>
    ''' Reverses Get_Const_Anrede; for example, code 2 gives "Frau". KEINE and any code from 4 to
    ''' 255 reach Case Else and give "".
    ''' </summary>
    Function Get_Str_Anrede(ByVal btAnrede As Byte) As String
        Select Case btAnrede
            Case Herr
                Return "Herr"

            Case Frau
                Return "Frau"

            Case Firma
                Return "Firma"

            Case Else
                Return ""
        End Select
    End Function



    'Titel
    Function Get_Const_Titel(ByVal Titel As String) As Byte
        ' The texts include their dots. "Dr" without the dot matches nothing and gives KEINE.
        Select Case Titel
            Case "Dr."
                Return Dr

            Case "Prof."
                Return Prof

            Case "Prof. Dr."
                Return ProfDr

            Case Else
                Return KEINE
        End Select
    End Function

    ''' <summary>
    ''' Get_Str_Titel(3) returns "Prof. Dr.", which Get_Const_Titel maps back to 3. Each code 1 to 3
    ''' survives a round trip as long as both functions keep the same spelling.
    ''' </summary>
    Function Get_Str_Titel(ByVal btTitel As Byte) As String
        Select Case btTitel
            Case Dr
                Return "Dr."

            Case Prof
                Return "Prof."

            Case ProfDr
                Return "Prof. Dr."

            Case Else
                Return ""
        End Select
    End Function

    'Heizsystem
    Function Get_Const_Heizsystem(ByVal Heizsystem As String) As Byte
        ' Only the full text matches; "Erdgas" on its own gives 0. The umlauts in
        ' "Heizöl-Zentralheizung", "Wärmepumpe elektrisch" and similar texts are part of the
        ' comparison.
        Select Case Heizsystem
            Case "Erdgas-Zentralheizung"
                Return Erdgas

            Case "Gas-Etagenheizung"
                Return Gas

            Case "Heizöl-Zentralheizung"
                Return Heizoel

            Case "Biomasse-Zentralheizung"
                Return Biomasse

            Case "Kohle-Zentralheizung"
                Return Kohle

            Case "Nachtspeicher elektrisch"
                Return Nachtspeicher

            Case "Wärmepumpe elektrisch"
                Return Waermepumpe

            Case "Fernwärme"
                Return Fernwaerme

            Case "Einzelfeuerstätten"
                Return Einzelfeuerstaetten

            Case Else
                ' The literal 0 is the value of KEINE.
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Mirror of Get_Const_Heizsystem for codes 1 to 9. For example, 7 gives "Wärmepumpe
    ''' elektrisch", and 0 or 10 to 255 give "".
    ''' </summary>
    Function Get_Str_Heizsystem(ByVal btHeizsystem As Byte) As String
        Select Case btHeizsystem
            Case Erdgas
                Return "Erdgas-Zentralheizung"

            Case Gas
                Return "Gas-Etagenheizung"

            Case Heizoel
                Return "Heizöl-Zentralheizung"

            Case Biomasse
                Return "Biomasse-Zentralheizung"

            Case Kohle
                Return "Kohle-Zentralheizung"

            Case Nachtspeicher
                Return "Nachtspeicher elektrisch"

            Case Waermepumpe
                Return "Wärmepumpe elektrisch"

            Case Fernwaerme
                Return "Fernwärme"

            Case Einzelfeuerstaetten
                Return "Einzelfeuerstätten"

            Case Else
                Return ""
        End Select
    End Function

    'Gebäudenutzung
    Function Get_Const_GebNutzung(ByVal GebNutzung As String) As Byte
        ' Spaces around each slash are part of the text. "Schule / Kindergarten" gives 3, but
        ' "Schule/Kindergarten" gives 0.
        Select Case GebNutzung
            Case "Wohngebäude"
                Return Wohngebaeude

            Case "Bürogebäude"
                Return Buerogebaeude

            Case "Schule / Kindergarten"
                Return SchuleKindergarten

            Case "Einzelhandel / Kaufhaus / Gaststätte"
                Return EinzelhandelKaufhausGaststaette

            Case "Sportzweckgebäude"
                Return Sportzweckgebaeude

            Case "Werkstatt (niedrig beheizt)"
                Return Werkstatt

            Case "Hotel"
                Return Hotel

            Case "Krankenhaus"
                Return Krankenhaus

            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' For example, 6 returns "Werkstatt (niedrig beheizt)", with the parenthesis, so
    ''' Get_Const_GebNutzung maps it back to 6.
    ''' </summary>
    Function Get_Str_GebNutzung(ByVal btGebNutzung As Byte) As String
        Select Case btGebNutzung
            Case Wohngebaeude
                Return "Wohngebäude"

            Case Buerogebaeude
                Return "Bürogebäude"

            Case SchuleKindergarten
                Return "Schule / Kindergarten"

            Case EinzelhandelKaufhausGaststaette
                Return "Einzelhandel / Kaufhaus / Gaststätte"

            Case Sportzweckgebaeude
                Return "Sportzweckgebäude"

            Case Werkstatt
                Return "Werkstatt (niedrig beheizt)"

            Case Hotel
                Return "Hotel"

            Case Krankenhaus
                Return "Krankenhaus"

            Case Else
                Return ""
        End Select
    End Function

    'Geschossigkeit
    Function Get_Const_Geschosszahl(ByVal Geschosszahl As String) As Byte
        ' The two texts differ in ending, "Vollgeschossen" in the first and "Vollgeschosse" in the
        ' second. Get_Str_Geschosszahl returns exactly these strings, so the round trip holds only
        ' while both keep this spelling.
        Select Case Geschosszahl
            Case "bis zu 2 Vollgeschossen"
                Return bis2

            Case "über 2 Vollgeschosse"
                Return ueber2

            Case Else
                Return 0
        End Select
    End Function

    'Gebäudetyp
    Function Get_Const_Gebaeudetyp(ByVal Gebaeudetyp As String) As Byte
        ' "Doppelhaushälfte / Reihenendhaus" gives Doppelhaus (2), while "Reihenmittelhaus" gives
        ' Reihenhaus (3).
        Select Case Gebaeudetyp
            Case "Einfamilienhaus freistehend"
                Return Einfamilienhaus

            Case "Doppelhaushälfte / Reihenendhaus"
                Return Doppelhaus

            Case "Reihenmittelhaus"
                Return Reihenhaus

            Case "Mehrfamilienhaus"
                Return Mehrfamilienhaus

            Case Else
                Return 0
        End Select
    End Function

    'Lüftung
    Function Get_Const_Lueftung(ByVal Lueftung As String) As Byte
        ' Only the two listed texts give a code. Anything else, including the empty string, is
        ' stored as 0.
        Select Case Lueftung
            Case "Lüftungsanlage"
                Return Lueftungsanlage

            Case "überwiegend Fensterlüftung"
                Return freieLueftung

            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Code 1 gives "Lüftungsanlage" and 2 gives "überwiegend Fensterlüftung". Both texts match
    ''' Get_Const_Lueftung exactly.
    ''' </summary>
    Function Get_Str_Lueftung(ByVal btLueftung As Byte) As String
        Select Case btLueftung
            Case Lueftungsanlage
                Return "Lüftungsanlage"

            Case freieLueftung
                Return "überwiegend Fensterlüftung"

            Case Else
                Return ""
        End Select
    End Function

    'Strassenverkehrssituation
    Function Get_Const_Strassenverkehrssituation(ByVal Strassenverkehrssituation As String) As Byte
        ' The lane counts in parentheses are part of each text; for example, "Landstraße (2-6
        ' Streifen)" gives 3.
        Select Case Strassenverkehrssituation
            Case "Wohn- oder Wohnsammelstraße"
                Return Wohnstrasse

            Case "Gemeindestraße (2 Streifen)"
                Return Gemeindestrasse

            Case "Landstraße (2-6 Streifen)"
                Return Landstrasse

            Case "Autobahn (6 Streifen)"
                Return Autobahn

            Case Else
                Return 0
        End Select
    End Function

    'StrassenVerkehrtsAufkommen
    Function Get_Const_StrassenVerkehrtsaufkommen(ByVal StrassenVerkehrtsaufkommen As String) As Byte
        ' The parameter is a String, while gering, mittel and stark in the Return lines are the
        ' module constants 1 to 3.
        Select Case StrassenVerkehrtsaufkommen
            Case "gering"
                Return gering

            Case "mittel"
                Return mittel

            Case "stark"
                Return stark

            Case Else
                Return 0
        End Select
    End Function

    'EntfernungStrasse
    Function Get_Const_Entfernungstrasse(ByVal EntfernungStrasse As String) As Byte
        ' bis10m, m10bis40 and ueber40m are fields, so these Return lines give whatever the fields
        ' hold at call time. With their initial values, "< 10 m" gives 1 and "> 40 m" gives 3.
        Select Case EntfernungStrasse
            Case "< 10 m"
                Return bis10m

            Case "10 m bis 40 m"
                Return m10bis40

            Case "> 40 m"
                Return ueber40m

            Case Else
                Return 0
        End Select
    End Function

    'EntfernungSchiene
    Function Get_Const_EntfernungSchiene(ByVal EntfernungSchiene As String) As Byte
        ' Uses the same texts and the same fields as Get_Const_Entfernungstrasse. A road distance
        ' and a rail distance of "> 40 m" are therefore both stored as 3.
        Select Case EntfernungSchiene
            Case "< 10 m"
                Return bis10m

            Case "10 m bis 40 m"
                Return m10bis40

            Case "> 40 m"
                Return ueber40m

            Case Else
                Return 0
        End Select
    End Function

    'Strahlungsaustausch
    Function Get_Const_Strahlungsaustausch(ByVal Strahlungsaustausch As String) As Byte
        ' "unverbaut" gives 1, "durchschnittlich" gives 2 and "eingebettete Lage" gives 3.
        Select Case Strahlungsaustausch
            Case "unverbaut"
                Return unverbauteLage

            Case "durchschnittlich"
                Return durchschnittlicheLage

            Case "eingebettete Lage"
                Return eingebetteteLage

            Case Else
                Return 0
        End Select
    End Function

    'Windexposition
    Function Get_Const_Windexposition(ByVal Windexposition As String) As Byte
        Select Case Windexposition
            Case "keine Abschirmung"
                Return keineAbschirmung

            ' "durchschnittlich" is also an entry of Strahlungsaustausch. Both map to 2, so
            ' neither the text nor the code alone identifies the group.
            Case "durchschnittlich"
                Return durchschnittlicheAbschirmung

            Case "deutliche Abschirmung"
                Return deutlicheAbschirmung

            Case Else
                Return 0
        End Select
    End Function

    'Einbausituation
    Function Get_Const_Einbausituation(ByVal Einbausituation As String) As Byte
        ' "Außenanschlag" contains ß, and the match is on that exact spelling.
        Select Case Einbausituation
            Case "Stumpfer Anschlag"
                Return anschlagStumpf

            Case "Innenanschlag"
                Return anschlagInnen

            Case "Außenanschlag"
                Return anschlagAussen

            Case Else
                Return 0
        End Select
    End Function

    'Funktionsfuge
    Function Get_Const_Funktionsfugen(ByVal Funktionsfuge As String) As Byte
        ' The Case order here is 3, 2, 1, 4, not the code order. For example, "mit einer
        ' umlaufenden Falzdichtung" gives Falzdichtungen_genau1, which is 2.
        Select Case Funktionsfuge
            Case "ohne oder mit beschädigten Falzdichtungen"
                Return Falzdichtung_ohneOderBeschaedigt

            Case "mit einer umlaufenden Falzdichtung"
                Return Falzdichtungen_genau1

            Case "mit mehreren umlaufenden Falzdichtungen"
                Return Falzdichtungen_mehrAls1

            Case "verzogener, nicht dicht schließender Flügelrahmen"
                Return Falzdichtungen_verzogenerFluegelrahmen

            Case Else
                Return 0
        End Select
    End Function

    'Rahmenluefter
    Function Get_Const_Rahmenluefter(ByVal Rahmenluefter As String) As Byte
        ' "aufgesetzt" is also a Sprossenart text, where Get_Const_SprossenArt returns Aufgesetzt
        ' (3). Here it gives Rahmenluefter_aufgesetzt, also 3, so the code alone does not tell
        ' which group it came from.
        Select Case Rahmenluefter
            Case "ohne"
                Return Rahmenluefter_ohne

            Case "im Blendrahmen"
                Return Rahmenluefter_imBlendrahmen

            Case "aufgesetzt"
                Return Rahmenluefter_aufgesetzt

            Case Else
                Return 0
        End Select
    End Function

    'Rahmenart
    Function Get_Const_Rahmenart(ByVal Rahmenart As String) As Byte
        ' Each text equals its constant name: Einfachfenster 1, Verbundfenster 2, Kastenfenster 3.
        Select Case Rahmenart
            Case "Einfachfenster"
                Return Einfachfenster

            Case "Verbundfenster"
                Return Verbundfenster

            Case "Kastenfenster"
                Return Kastenfenster

            Case Else
                Return 0
        End Select
    End Function

    'Rahmenmaterial
    Function Get_Const_Rahmenmaterial(ByVal Rahmenmaterial As String) As Byte
        ' The Case order differs from the code order: "Holz-Aluminium" is 4 and "Aluminium oder
        ' Stahl" is 2. Only the constants decide what is stored.
        Select Case Rahmenmaterial
            Case "Holz"
                Return Holz

            Case "Holz-Aluminium"
                Return HolzAlu

            Case "Kunststoff"
                Return Kunststoff

            Case "Aluminium oder Stahl"
                Return AluStahlEdel

            Case Else
                Return 0
        End Select
    End Function

    'Randverbund
    Function Get_Const_RandverbundAbstand(ByVal Randverbund As String) As Byte
        ' The texts use " / " with spaces. Get_Str_RandverbundAbstand returns the same strings, so
        ' codes 1 and 2 round-trip.
        Select Case Randverbund
            Case "Alu / Stahl"
                Return RV_Abstand_AluStahl

            Case "Kunststoff / Edelstahl"
                Return RV_Abstand_KunstEdel

            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Code 1 gives "Alu / Stahl" and code 2 gives "Kunststoff / Edelstahl". 0 and 3 to 255 give
    ''' "".
    ''' </summary>
    Function Get_Str_RandverbundAbstand(ByVal btRandverbundAbstand As Byte) As String
        Select Case btRandverbundAbstand
            Case RV_Abstand_AluStahl
                Return "Alu / Stahl"

            Case RV_Abstand_KunstEdel
                Return "Kunststoff / Edelstahl"

            Case Else
                Return ""
        End Select
    End Function

    'RandverbundThermisch
    Function Get_Const_RandverbundThermisch(ByVal RandverbundThermisch As String) As Byte
        ' Twelve texts map to codes 1 to 10, 14 and 15. Each text must match exactly, including
        ' nested parentheses and punctuation. Any change to a displayed text must also be made in
        ' Get_Str_RandverbundThermisch.
        Select Case RandverbundThermisch
            Case "nach DIN EN 10077-1"
                Return nachDINEN10077

            Case "Swisspacer V (Saint Gobain Glass Solutions Suisse AG) (Edelstahl/Kunststoff)"
                Return Swisspacer_EdelstahlKunststoff

            Case "Edgetech(Mylarfolie / Silikonschaum)"
                Return Edgetech_Silikonschaum

            Case "TPS Kömmerling Pirmasens Polyisobutylen"
                Return TPS_Polyisobutylen

            Case "Thermix TX.N 6, Einsinger Edelstahl/Kunststoff"
                Return Thermix_EdelstahlKunststoff

            Case "Chromatech Ultra (Rolltech (DK-Hjörring) Edelstahl/Polycarbonat)"
                Return Chromatech_EdelstahlPolycarbonat

            Case "TGI-Spacer (Technoform Glassinuslation, Kassel) Edelstahl/Kunststoff"
                Return TGI_EdelstahlKunststoff

            Case "Swisspacer(Aluminium / Kunststoff)"
                Return Swisspacer_AluminiumKunststoff

            Case "GTS (Allmetal Wiedemar) Edelstahl"
                Return GTS_Edelstahl

            Case "Nirotec 015 (Lingemann, Wuppertal) Edelstahl"
                Return Nirotec015_Edelstahl

            ' This branch returns 14, and the branch below returns 15. Between this branch and the
            ' one above, codes 11 to 13 are skipped.
            Case "Chromatech (Rolltech (DK-Hjörring) Edelstahl"
                Return Chromatech_Edelstahl

            Case "WEP Classic (Glaswerke Arnold Merkendorf) Edelstahl"
                Return WEPClassic_Edelstahl

            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Codes 11, 12 and 13 fall to Case Else and return "", as do 0 and 16 to 255.
    ''' </summary>
    Function Get_Str_RandverbundThermisch(ByVal btRandverbundThermisch As Byte) As String
        Select Case btRandverbundThermisch
            Case nachDINEN10077
                Return "nach DIN EN 10077-1"

            Case Swisspacer_EdelstahlKunststoff
                Return "Swisspacer V (Saint Gobain Glass Solutions Suisse AG) (Edelstahl/Kunststoff)"

            Case Edgetech_Silikonschaum
                Return "Edgetech(Mylarfolie / Silikonschaum)"

            Case TPS_Polyisobutylen
                Return "TPS Kömmerling Pirmasens Polyisobutylen"

            Case Thermix_EdelstahlKunststoff
                Return "Thermix TX.N 6, Einsinger Edelstahl/Kunststoff"

            Case Chromatech_EdelstahlPolycarbonat
                Return "Chromatech Ultra (Rolltech (DK-Hjörring) Edelstahl/Polycarbonat)"

            Case TGI_EdelstahlKunststoff
                Return "TGI-Spacer (Technoform Glassinuslation, Kassel) Edelstahl/Kunststoff"

            Case Swisspacer_AluminiumKunststoff
                Return "Swisspacer(Aluminium / Kunststoff)"

            Case GTS_Edelstahl
                Return "GTS (Allmetal Wiedemar) Edelstahl"

            Case Nirotec015_Edelstahl
                Return "Nirotec 015 (Lingemann, Wuppertal) Edelstahl"

            Case Chromatech_Edelstahl
                Return "Chromatech (Rolltech (DK-Hjörring) Edelstahl"

            Case WEPClassic_Edelstahl
                Return "WEP Classic (Glaswerke Arnold Merkendorf) Edelstahl"

            Case Else
                Return ""
        End Select
    End Function

    'Baujahr
    Function Get_Const_Baujahr(ByVal Baujahr As String) As Byte
        ' The selected text alone decides the band. For example, "1989 bis 1998" gives 3 and "nach
        ' 2005" gives 5.
        Select Case Baujahr
            Case "vor 1978"
                Return vor1978

            Case "1978 bis 1989"
                Return j1978bis1989

            Case "1989 bis 1998"
                Return j1989bis1998

            Case "1998 bis 2005"
                Return j1998bis2005

            Case "nach 2005"
                Return nach2005

            Case "unbekannt"
                Return unbekannt

            Case Else
                Return 0

        End Select
    End Function

    Function Get_Str_Baujahr(ByVal btBaujahr As Byte) As String
        Select Case btBaujahr
            Case vor1978
                Return "vor 1978"

            Case j1978bis1989
                Return "1978 bis 1989"

            Case j1989bis1998
                Return "1989 bis 1998"

            Case j1998bis2005
                Return "1998 bis 2005"

            Case nach2005
                Return "nach 2005"

            Case unbekannt
                Return "unbekannt"

            ' Only codes 6 to 255 reach here, because 0 is caught by the unbekannt branch above.
            Case Else
                Return ""
        End Select
    End Function

    'Rollladenkasten
    Function Get_Const_Rollladenkasten(ByVal Rollladenkasten As String) As Byte
        ' "ohne" is an explicit choice stored as RLKohne, which is 1. 0 only comes from an
        ' unmatched text, so a file distinguishes "no shutter box" from "nothing chosen". The
        ' "ohne" entries of Rahmenluefter and Beschichtung work the same way.
        Select Case Rollladenkasten
            Case "ohne"
                Return RLKohne

            Case "Einbau-Rollladenkasten"
                Return RLKEinbau

            Case "Vorbau-Rollladenkasten"
                Return RLKVorbau

            Case "Aufsatz-Rollladenkasten"
                Return RLKAufsatz

            Case Else
                Return 0
        End Select
    End Function

    'HolzPVC_Rahmen

    'Holz
    Function Get_Const_RahmenHolz(ByVal Holz As String) As Byte
        ' Here Holz is the String parameter, which hides the module constant Holz of the
        ' Rahmenmaterial group. That constant cannot be used by its short name inside this
        ' function.
        Select Case Holz
            ' Hartholz and Weichholz in these Return lines are still the constants 1 and 2. Only
            ' the constant Holz is hidden by the parameter.
            Case "Hartholz"
                Return Hartholz

            Case "Weichholz"
                Return Weichholz

            Case Else
                Return 0
        End Select
    End Function

    'HolzAlu Fenster
    Function Get_Const_RahmenHolzAlu(ByVal HolzAlu As String) As Byte
        ' The parameter HolzAlu hides the Rahmenmaterial constant of the same name inside this
        ' function.
        Select Case HolzAlu
            ' The comma, spaces and hyphen are part of each match. For example, "Holzrahmen
            ' glasumgreifend, mit Metallabdeckung" gives 2.
            Case "Aluminium außen ungedämmt"
                Return AluAussenUngedaemmt

            Case "Holzrahmen glasumgreifend, mit Metallabdeckung"
                Return Holzrahmen

            Case "Aluminium-Blende gedämmt"
                Return AluBlendeGedaemmt

            Case Else
                Return 0
        End Select
    End Function

    'Kunststoff Fenster
    Function Get_Const_RahmenKunststoff(ByVal Kunststoff As String) As Byte
        ' The parameter Kunststoff hides the Rahmenmaterial constant Kunststoff inside this
        ' function.
        Select Case Kunststoff
            ' The Case order follows the chamber count, but the codes do not. "PVC-Hohlprofil: >=
            ' 5 Hohlkammern (ab etwa 1995)" gives PVCgroesser5Hohl, which is 1.
            Case "PVC-Hohlprofil: 2 Hohlkammern (bis etwa 1983)"
                Return PVC2Hohl

            Case "PVC-Hohlprofil: >= 3 Hohlkammern (d > 60 mm)"
                Return PVCgroesser2Hohl

            Case "PVC-Hohlprofil: >= 5 Hohlkammern (ab etwa 1995)"
                Return PVCgroesser5Hohl

            Case Else
                Return 0
        End Select
    End Function

    'AluStahl_Rahmen
    Function Get_Const_RahmenAluStahl(ByVal AluStahl As String) As Byte
        ' "mit thermischer Trennung" gives 2 and "ohne thermische Trennung" gives 1.
        Select Case AluStahl
            Case "mit thermischer Trennung"
                Return mitThermischerTrennung

            Case "ohne thermische Trennung"
                Return ohneThermischeTrennung

            Case Else
                Return 0
        End Select
    End Function

    'Neigung
    Function Get_Const_Neigung(ByVal Neigung As String) As Byte
        ' The degree sign is part of each text. "90 senkrecht" without it gives 0.
        Select Case Neigung
            Case "90° senkrecht"
                Return G90senkrecht

            Case "60°"
                Return G60

            Case "45°"
                Return G45

            Case "30°"
                Return G30

            Case "0° horizontal"
                Return G0horizontal

            Case Else
                Return 0
        End Select
    End Function

    'Brandschutz
    Function Get_Const_Brandschutz(ByVal Brandschutz As String) As Byte
        ' The letters G and F and the parenthetical notes are part of the matched text.
        ' "G-Verglasung (ohne Strahlungsschutz)" gives 2.
        Select Case Brandschutz
            Case "keine Anforderungen"
                Return keineAnforderungen

            Case "G-Verglasung (ohne Strahlungsschutz)"
                Return GVerglasung

            Case "F-Verglasung (mit Strahlungsschutz)"
                Return FVerglasung

            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Reverses Get_Const_Brandschutz. 1 gives "keine Anforderungen", and 0 or 4 to 255 give "".
    ''' </summary>
    Function Get_Str_Brandschutz(ByVal btBrandschutz As Byte) As String
        Select Case btBrandschutz
            Case keineAnforderungen
                Return "keine Anforderungen"

            Case GVerglasung
                Return "G-Verglasung (ohne Strahlungsschutz)"

            Case FVerglasung
                Return "F-Verglasung (mit Strahlungsschutz)"

            Case Else
                Return ""
        End Select
    End Function


    'Sicherheit
    Function Get_Const_Sicherheit(ByVal Sicherheit As String) As Byte
        ' The TRAV text is tested first, but it returns absturzsichereVerglasungTRAV, which is 5.
        ' Branch order has no effect on the stored code.
        Select Case Sicherheit
            Case "absturzsichere Verglasung (TRAV)"
                Return absturzsichereVerglasungTRAV

            Case "ohne weitere Schutzfunktion"
                Return ohneSchutzfunktion

            Case "einbruchhemmendes Fenster"
                Return einbruchhemmendesFenster

            Case "durchwurfhemmende Verglasung"
                Return durchwurfhemmendeVerglasung

            Case "durchbruchhemmende Verglasung"
                Return durchbruchhemmendeVerglasung

            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Branches run in code order 1 to 5. For example, 3 gives "durchwurfhemmende Verglasung".
    ''' </summary>
    Function Get_Str_Sicherheit(ByVal btSicherheit As Byte) As String
        Select Case btSicherheit
            Case ohneSchutzfunktion
                Return "ohne weitere Schutzfunktion"

            Case einbruchhemmendesFenster
                Return "einbruchhemmendes Fenster"

            Case durchwurfhemmendeVerglasung
                Return "durchwurfhemmende Verglasung"

            Case durchbruchhemmendeVerglasung
                Return "durchbruchhemmende Verglasung"

            Case absturzsichereVerglasungTRAV
                Return "absturzsichere Verglasung (TRAV)"

            Case Else
                Return ""
        End Select
    End Function

    'Bedienung
    Function Get_Const_Bedienung(ByVal Bedienung As String) As Byte
        ' "Elektrischer Motor" maps to Motor (3), while "Motor" on its own gives 0.
        Select Case Bedienung
            Case "Gurt"
                Return Gurt

            Case "Kurbel"
                Return Kurbel

            Case "Elektrischer Motor"
                Return Motor

            Case Else
                Return 0
        End Select
    End Function

    'Jalousie, Rolladen, Raffstore Bedienung
    Function Get_Str_Bedienung(ByVal btBedienung As Byte) As String
        ' Code 3 returns "Elektrischer Motor", the same text Get_Const_Bedienung expects, so all
        ' three codes round-trip.
        Select Case btBedienung
            Case Gurt
                Return "Gurt"

            Case Kurbel
                Return "Kurbel"

            Case Motor
                Return "Elektrischer Motor"

            Case Else
                Return ""
        End Select
    End Function


    'Rahmenwerkstoff
    Function Get_Const_R_Rahmenwerkstoff(ByVal Rahmenwerkstoff As String) As Byte
        ' The R_ codes are numbered separately from the Holz and Rahmenmaterial groups.
        ' "Weichholz" is 1 here but 2 in Get_Const_RahmenHolz, and "Hartholz" is 2 here but 1
        ' there. "Holz-Aluminium" is 5 here but 4 in Get_Const_Rahmenmaterial. A stored code must
        ' be read back with the function of the group that wrote it.
        Select Case Rahmenwerkstoff
            Case "Weichholz"
                Return R_Weichholz

            Case "Hartholz"
                Return R_Hartholz

            Case "Kunststoff"
                Return R_Kunststoff

            ' In this group the text is plain "Aluminium". "Aluminium oder Stahl", the
            ' Rahmenmaterial text, gives 0 here.
            Case "Aluminium"
                Return R_Aluminium

            Case "Holz-Aluminium"
                Return R_HolzAluminium


            Case "Verbundrahmen"
                Return R_Verbundrahmen

            Case Else
                Return 0
        End Select


    End Function
    ''' <summary>
    ''' Returns plain material names. "Weichholz" from here, given to Get_Const_RahmenHolz, would
    ''' yield 2 rather than R_Weichholz (1), so a code must be read back within the R_ group.
    ''' </summary>
    Function Get_Str_R_Rahmenwerkstoff(ByVal btRahmenwerkstoff As Byte) As String
        Select Case btRahmenwerkstoff
            Case R_Weichholz
                Return "Weichholz"

            Case R_Hartholz
                Return "Hartholz"

            Case R_Kunststoff
                Return "Kunststoff"

            Case R_Aluminium
                Return "Aluminium"

            Case R_HolzAluminium
                Return "Holz-Aluminium"

            Case R_Verbundrahmen
                Return "Verbundrahmen"

            Case Else
                Return ""

        End Select
    End Function

    'Testreferenzort
    Function Get_Const_Testreferenzjahr(ByVal TestReferenzJahr As String) As Byte
        ' The number in front of each text equals its code; for example, "7 - Kassel" gives 7.
        Select Case TestReferenzJahr
            Case "1 - Bremerhaven"
                Return TRY_1_Bremerhaven

            Case "2 - Rostock"
                Return TRY_2_Rostock

            Case "3 - Hamburg"
                Return TRY_3_Hamburg

            Case "4 - Potsdam"
                Return TRY_4_Potsdam

            Case "5 - Essen"
                Return TRY_5_Essen

            Case "6 - Bad Marienberg"
                Return TRY_6_BadMarienberg

            Case "7 - Kassel"
                Return TRY_7_Kassel

            Case "8 - Braunlage"
                Return TRY_8_Braunlage

            Case "9 - Chemnitz"
                Return TRY_9_Chemnitz

            Case "10 - Hof"
                Return TRY_10_Hof

            Case "11 - Fichtelberg"
                Return TRY_11_Fichtelberg

            Case "12 - Mannheim"
                Return TRY_12_Mannheim

            Case "13 - Passau"
                Return TRY_13_Passau

            ' The umlaut in "14 - Stötten" is part of the match, although the constant name spells
            ' it with oe.
            Case "14 - Stötten"
                Return TRY_14_Stoetten

            Case "15 - Garmisch-Partenkirchen"
                Return TRY_15_GarmischPartenkirchen

            Case Else
                ' An unmatched text here gives the literal 4, the code of TRY_4_Potsdam, instead
                ' of 0. The literal does not follow the constant if TRY_4_Potsdam is ever
                ' renumbered. Get_Str_Testreferenzjahr has no such default and returns "" for 0.
                Return TRY_4_Potsdam ' Standard
        End Select
    End Function

    Function Get_Str_Testreferenzjahr(ByVal btTestReferenzJahr As Byte) As String
        Select Case btTestReferenzJahr
            Case TRY_1_Bremerhaven
                Return "1 - Bremerhaven"

            Case TRY_2_Rostock
                Return "2 - Rostock"

            Case TRY_3_Hamburg
                Return "3 - Hamburg"

            ' An unknown or empty text saved through Get_Const_Testreferenzjahr is stored as 4. It
            ' therefore reloads through this branch as "4 - Potsdam".
            Case TRY_4_Potsdam
                Return "4 - Potsdam"

            Case TRY_5_Essen
                Return "5 - Essen"

            Case TRY_6_BadMarienberg
                Return "6 - Bad Marienberg"

            Case TRY_7_Kassel
                Return "7 - Kassel"

            Case TRY_8_Braunlage
                Return "8 - Braunlage"

            Case TRY_9_Chemnitz
                Return "9 - Chemnitz"

            Case TRY_10_Hof
                Return "10 - Hof"

            Case TRY_11_Fichtelberg
                Return "11 - Fichtelberg"

            Case TRY_12_Mannheim
                Return "12 - Mannheim"

            Case TRY_13_Passau
                Return "13 - Passau"

            Case TRY_14_Stoetten
                Return "14 - Stötten"

            Case TRY_15_GarmischPartenkirchen
                Return "15 - Garmisch-Partenkirchen"

            Case Else
                Return ""
        End Select
    End Function


    'Vorbaurollladenkasten

    Function Get_Const_RK_Vorbau_Behang(ByVal Behang As String) As Byte
        ' "Behang innenliegend" gives 1 and "Behang außenliegend" gives 2. Any other text gives 0.
        Select Case Behang
            Case "Behang innenliegend"
                Return Vorbau_Behanginnen

            Case "Behang außenliegend"
                Return Vorbau_BehangAussen

            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' The Byte parameter has the same name, Behang, as the String parameter of
    ''' Get_Const_RK_Vorbau_Behang; only the types differ.
    ''' </summary>
    Function Get_Str_RK_Vorbau_Behang(ByVal Behang As Byte) As String
        Select Case Behang
            Case Vorbau_Behanginnen
                Return "Behang innenliegend"

            Case Vorbau_BehangAussen
                Return "Behang außenliegend"

            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' The U-value is part of the matched text. Changing a number in the display requires the same
    ''' change in Get_Str_RK_Aufsatz_UWert and in Get_UWert_AufsatzRK.
    ''' </summary>
    Function Get_Const_RK_Aufsatz_UWert(ByVal UWert As String) As Byte
        Select Case UWert
            Case "ungedämmt, 2.0 W/(m²K)"
                Return unGedaemmt

            Case "nachträglich gedämmt, 1.5 W/(m²K)"
                Return nachtraeglichGedaemmt

            ' The U-value is literal text with a dot as decimal separator, not a formatted number,
            ' so the match does not depend on the current culture.
            Case "überdurchschnittlich gedämmt, 0.5 W/(m²K)"
                Return superGedaemmt

            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Returns the full texts with U-values, which Get_Const_RK_Aufsatz_UWert maps back to the same
    ''' codes. For example, 2 gives "nachträglich gedämmt, 1.5 W/(m²K)".
    ''' </summary>
    Function Get_Str_RK_Aufsatz_UWert(ByVal UWert As Byte) As String
        Select Case UWert
            Case unGedaemmt
                Return "ungedämmt, 2.0 W/(m²K)"

            Case nachtraeglichGedaemmt
                Return "nachträglich gedämmt, 1.5 W/(m²K)"

            Case superGedaemmt
                Return "überdurchschnittlich gedämmt, 0.5 W/(m²K)"

            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Uses the same codes as Get_Str_RK_Aufsatz_UWert but leaves the U-value out of the text. Its
    ''' result therefore does not match any case of Get_Const_RK_Aufsatz_UWert, which expects the
    ''' full text.
    ''' </summary>
    Function Get_Str_UWert_AufsatzRK(ByVal UWert As Byte) As String
        Select Case UWert
            Case unGedaemmt
                Return "ungedämmt"

            Case nachtraeglichGedaemmt
                Return "nachträglich gedämmt"

            Case superGedaemmt
                Return "überdurchschnittlich gedämmt"

            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Returns the U-value in W/(m²K) for an Aufsatz code; for example, nachtraeglichGedaemmt (2)
    ''' gives 1.5. These numbers must agree with the values written into the texts of
    ''' Get_Const_RK_Aufsatz_UWert and Get_Str_RK_Aufsatz_UWert. Any other code, including 0, gives
    ''' a U-value of 0.
    ''' </summary>
    Function Get_UWert_AufsatzRK(ByVal UWert As Byte) As Single
        Select Case UWert
            Case unGedaemmt
                Return 2.0

            Case nachtraeglichGedaemmt
                Return 1.5

            Case superGedaemmt
                Return 0.5

            Case Else
                Return 0
        End Select
    End Function
    Function Get_Const_Scheibenzwischenraeume(ByVal Scheibenzwischenraeume As String) As Byte
        ' There is no Case Else. strSZR starts at the Byte default 0, so an unmatched text returns
        ' 0, as KEINE does elsewhere.
        Dim strSZR As Byte
        Select Case Scheibenzwischenraeume
            Case "6 mm"
                strSZR = mm6

            Case "8 mm"
                strSZR = mm8

            Case "10 mm"
                strSZR = mm10

            Case "12 mm"
                strSZR = mm12

            Case "14 mm"
                strSZR = mm14

            ' "16 mm" sets 6, so the stored code is not the width in millimetres.
            Case "16 mm"
                strSZR = mm16

            Case "18 mm"
                strSZR = mm18

            Case "20 mm"
                strSZR = mm20

            Case "22 mm"
                strSZR = mm22

            Case "24 mm"
                strSZR = mm24

            ' The text starts with "über" written with an umlaut. "ueber 24 mm" matches nothing
            ' and leaves strSZR at 0.
            Case "über 24 mm"
                strSZR = uebermm24

        End Select
        Return strSZR
    End Function

    ''' <summary>
    ''' Code n from 1 to 10 returns (4 + 2n) mm, so 3 gives "10 mm". 11 gives "über 24 mm", and 0 or
    ''' 12 to 255 give "".
    ''' </summary>
    Function Get_Str_Scheibenzwischenraeume(ByVal btScheibenzwischenraeume As Byte) As String
        Select Case btScheibenzwischenraeume
            Case mm6
                Return "6 mm"

            Case mm8
                Return "8 mm"

            Case mm10
                Return "10 mm"

            Case mm12
                Return "12 mm"

            Case mm14
                Return "14 mm"

            Case mm16
                Return "16 mm"

            Case mm18
                Return "18 mm"

            Case mm20
                Return "20 mm"

            Case mm22
                Return "22 mm"

            Case mm24
                Return "24 mm"

            Case uebermm24
                Return "über 24 mm"

            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' The String parameter SprossenArt hides the enum SprossenArt inside this function, so the
    ''' enum type can't be used by its short name here. SprArt starts at the Byte default 0.
    ''' </summary>
    Function Get_Const_SprossenArt(ByVal SprossenArt As String) As Byte
        Dim SprArt As Byte
        Select Case SprossenArt
            Case "glasteilend"
                SprArt = Glasteilend

            ' The display text is "im Scheibenzwischenraum", while Scheibenzwischenraum is the
            ' constant 2. Without "im " the text matches nothing and gives 0.
            Case "im Scheibenzwischenraum"
                SprArt = Scheibenzwischenraum

            Case "aufgesetzt"
                SprArt = Aufgesetzt

            Case "Wiener-Sprosse"
                SprArt = WienerSprosse

            ' "keine" gives KEINE, which is 0. That is the same value an unmatched text gets
            ' through the Byte default of SprArt, so "no bars" and an unknown text are stored
            ' alike.
            Case "keine"
                SprArt = KEINE

        End Select
        Return SprArt
    End Function

    Function Get_Str_SprossenArt(ByVal btSprossenArt As Byte) As String
        ' Get_Str_SprossenArt(0) gives "keine", which Get_Const_SprossenArt maps back to KEINE.
        ' Code 0 therefore round-trips through the text "keine".
        Select Case btSprossenArt
            Case Glasteilend
                Return "glasteilend"

            Case Scheibenzwischenraum
                Return "im Scheibenzwischenraum"

            Case Aufgesetzt
                Return "aufgesetzt"

            Case WienerSprosse
                Return "Wiener-Sprosse"

            ' The fallback here is "keine" rather than "", so code 0 and any unknown code both
            ' display as "keine".
            Case Else
                Return "keine"
        End Select
    End Function

    Function Get_Const_SprossenKreuz(ByVal SprossenKreuz As String) As Byte
        ' There is no Case Else. Kreuz stays 0 when the text matches neither entry.
        Dim Kreuz As Byte
        Select Case SprossenKreuz
            ' The digit and the space are part of the text. "1 Kreuz" gives 1 and "mehrfach" gives
            ' 2.
            Case "1 Kreuz"
                Kreuz = KreuzEinfach

            Case "mehrfach"
                Kreuz = KreuzMehrfach

        End Select
        Return Kreuz
    End Function

    ''' <summary>
    ''' Reverses Get_Const_SprossenKreuz. 0 and 3 to 255 give "", which Get_Const_SprossenKreuz
    ''' turns back into 0.
    ''' </summary>
    Function Get_Str_SprossenKreuz(ByVal btSprossenKreuz As Byte) As String
        Select Case btSprossenKreuz
            Case KreuzEinfach
                Return "1 Kreuz"

            Case KreuzMehrfach
                Return "mehrfach"

            Case Else
                Return ""
        End Select
    End Function

    Function Get_Const_Verglasungsaufbau(ByVal Verglasung As String) As Byte
        ' There is no Case Else. Vergl stays 0 for an unmatched text.
        Dim Vergl As Byte
        Select Case Verglasung
            Case "einfach"
                Vergl = einfach

            Case "zweifach"
                Vergl = zweifach

            Case "dreifach"
                Vergl = dreifach

            ' The two combined forms are written out as words with spaces: "2 mal 1" gives 4 and
            ' "2 plus 1" gives 5.
            Case "2 mal 1"
                Vergl = V2mal1

            Case "2 plus 1"
                Vergl = V2plus1

        End Select
        Return Vergl
    End Function

    ''' <summary>
    ''' For example, 5 returns "2 plus 1". The texts equal those of Get_Const_Verglasungsaufbau, so
    ''' codes 1 to 5 round-trip.
    ''' </summary>
    Function Get_Str_Verglasungsaufbau(ByVal btVerglasung As Byte) As String
        Select Case btVerglasung
            Case einfach
                Return "einfach"

            Case zweifach
                Return "zweifach"

            Case dreifach
                Return "dreifach"

            Case V2mal1
                Return "2 mal 1"

            Case V2plus1
                Return "2 plus 1"

            Case Else
                Return ""
        End Select
    End Function

    Function Get_Const_Beschichtung(ByVal Beschichtung As String) As Byte
        Select Case Beschichtung
            Case "ohne"
                Return ohne

            Case "Low-E"
                Return LowE

            Case "Sonnenschutz"
                Return Sonnenschutz

            ' "Low-E + Sonnenschutz" must match with the hyphen and the spaced plus sign. It gives
            ' LowE_Sonnenschutz, which is 3, not 4.
            Case "Low-E + Sonnenschutz"
                Return LowE_Sonnenschutz

            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' "ohne" for 1 is an explicit choice. Code 0 and 5 to 255 give "".
    ''' </summary>
    Function Get_Str_Beschichtung(ByVal btBeschichtung As Byte) As String
        Select Case btBeschichtung
            Case ohne
                Return "ohne"

            Case LowE
                Return "Low-E"

            Case Sonnenschutz
                Return "Sonnenschutz"

            Case LowE_Sonnenschutz
                Return "Low-E + Sonnenschutz"

            Case Else
                Return ""
        End Select
    End Function

    ' ORIENTIERUNG Fenster

    Function Get_Str_Orientierung(ByVal btOrientierung As Byte) As String
        ' For example, Sued (5) returns "Süd". The compound directions use a hyphen, so SuedWest
        ' (6) is "Süd-West".
        Select Case btOrientierung
            Case Nord
                Return "Nord"

            Case NordOst
                Return "Nord-Ost"

            Case Ost
                Return "Ost"

            Case SuedOst
                Return "Süd-Ost"

            Case Sued
                Return "Süd"

            Case SuedWest
                Return "Süd-West"

            Case West
                Return "West"

            Case NordWest
                Return "Nord-West"

            Case Else
                Return ""
        End Select
    End Function

    ' NEIGUNG Fenster

    Function Get_Str_Neigung(ByVal btNeigung As Byte) As String
        ' Code 1 is the steepest angle, "90° senkrecht", and 5 is "0° horizontal". The returned
        ' texts match Get_Const_Neigung, degree signs included.
        Select Case btNeigung
            Case G90senkrecht
                Return "90° senkrecht"

            Case G60
                Return "60°"

            Case G45
                Return "45°"

            Case G30
                Return "30°"

            Case G0horizontal
                Return "0° horizontal"

            Case Else
                Return ""
        End Select
    End Function

    'Gebaeudehoehe
    Function Get_Const_Gebaeudehoehe(ByVal Gebaeudehoehe As String) As Byte
        ' Texts include spaces before "m"; for example, "20 m bis 100 m" gives 3.
        Select Case Gebaeudehoehe
            Case "unter 8 m"
                Return unter8m

            Case "8 m bis 20 m"
                Return m8bis20

            Case "20 m bis 100 m"
                Return m20bis100

            Case "über 100 m"
                Return ueber100m

            Case Else
                Return 0
        End Select

    End Function

    ' Gebaeudehoehe
    Function Get_Str_Gebaeudehoehe(ByVal Gebaeudehoehe As Byte) As String
        ' The parameter Gebaeudehoehe is a Byte here but a String in Get_Const_Gebaeudehoehe. Code
        ' 2 returns "8 m bis 20 m".
        Select Case Gebaeudehoehe
            Case unter8m
                Return "unter 8 m"

            Case m8bis20
                Return "8 m bis 20 m"

            Case m20bis100
                Return "20 m bis 100 m"

            Case ueber100m
                Return "über 100 m"

            Case Else
                Return ""
        End Select

    End Function

    ' Geschosszahl
    Function Get_Str_Geschosszahl(ByVal Geschosszahl As Byte) As String
        ' Returns exactly the two texts Get_Const_Geschosszahl matches, so 1 and 2 round-trip and
        ' anything else gives "".
        Select Case Geschosszahl
            Case bis2
                Return "bis zu 2 Vollgeschossen"

            Case ueber2
                Return "über 2 Vollgeschosse"

            Case Else
                Return ""
        End Select
    End Function

    'Gebaeudetyp
    Function Get_Str_Gebaeudetyp(ByVal btGebaeudetyp As Byte) As String
        ' Code 2 returns "Doppelhaushälfte / Reihenendhaus", one entry covering both house forms.
        Select Case btGebaeudetyp
            Case Einfamilienhaus
                Return "Einfamilienhaus freistehend"

            Case Doppelhaus
                Return "Doppelhaushälfte / Reihenendhaus"

            Case Reihenhaus
                Return "Reihenmittelhaus"

            Case Mehrfamilienhaus
                Return "Mehrfamilienhaus"

            Case Else
                Return ""
        End Select

    End Function

    ' Strahlungsaustausch
    Function Get_str_Strahlungsaustausch(ByVal Strahlungsaustausch As Byte) As String
        ' Returns "durchschnittlich" for 2. Get_str_Windexposition returns the same text for its
        ' own 2.
        Select Case Strahlungsaustausch
            Case unverbauteLage
                Return "unverbaut"

            Case durchschnittlicheLage
                Return "durchschnittlich"

            Case eingebetteteLage
                Return "eingebettete Lage"

            Case Else
                Return ""
        End Select
    End Function

    'Windexposition
    Function Get_str_Windexposition(ByVal Windexposition As Byte) As String
        Select Case Windexposition
            Case keineAbschirmung
                Return "keine Abschirmung"

            Case durchschnittlicheAbschirmung
                Return "durchschnittlich"

            Case deutlicheAbschirmung
                Return "deutliche Abschirmung"

            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Mirror of Get_Const_Strassenverkehrssituation. For example, 4 gives "Autobahn (6 Streifen)".
    ''' </summary>
    Function Get_Str_Strassenverkehrssituation(ByVal Strassenverkehrssituation As Byte) As String
        Select Case Strassenverkehrssituation
            Case Wohnstrasse
                Return "Wohn- oder Wohnsammelstraße"

            Case Gemeindestrasse
                Return "Gemeindestraße (2 Streifen)"

            Case Landstrasse
                Return "Landstraße (2-6 Streifen)"

            Case Autobahn
                Return "Autobahn (6 Streifen)"

            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Code 1 gives "gering", 2 "mittel" and 3 "stark". Other codes give "".
    ''' </summary>
    Function Get_Str_StrassenVerkehrtsaufkommen(ByVal StrassenVerkehrtsaufkommen As Byte) As String
        Select Case StrassenVerkehrtsaufkommen
            Case gering
                Return "gering"

            Case mittel
                Return "mittel"

            Case stark
                Return "stark"

            Case Else
                Return ""
        End Select
    End Function

    ' Entfernung Strasse
    Function Get_Str_EntfernungStrasse(ByVal EntfernungStrasse As Byte) As String
        ' Case bis10m compares against a field's current value. Select Case takes the first
        ' matching branch, so if two of the three fields held the same value, the earlier text
        ' would be returned for both.
        Select Case EntfernungStrasse
            Case bis10m
                Return "< 10 m"

            Case m10bis40
                Return "10 m bis 40 m"

            Case ueber40m
                Return "> 40 m"

            Case Else
                Return ""
        End Select
    End Function
    'Schienenverkehrssituation
    Public Strassenbahn As Byte = 1
    ''' <summary>
    ''' These rail codes 1 to 4 are also fields, not constants. Their Case branches compare against
    ''' the values held at call time.
    ''' </summary>
    Public SBahn As Byte = 2
    Public Regional As Byte = 3
    Public Fernverkehr As Byte = 4

    ''' <summary>
    ''' Returns the current values of the fields Strassenbahn, SBahn, Regional and Fernverkehr,
    ''' which start as 1 to 4. For example, "S-Bahn" gives 2 with those initial values.
    ''' </summary>
    Function Get_Const_Schienenverkehrssituation(ByVal Schienenverkehrssituation As String) As Byte
        Select Case Schienenverkehrssituation
            Case "Straßenbahn Innenstadt"
                Return Strassenbahn

            Case "S-Bahn"
                Return SBahn

            Case "mehrgleisiger Regionalverkehr"
                Return Regional

            Case "mehrgleisiger Fernverkehr"
                Return Fernverkehr

            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Branches compare against the same four fields. A code written while the fields held other
    ''' values reads back according to what they hold now.
    ''' </summary>
    Function Get_Str_Schienenverkehrssituation(ByVal Schienenverkehrssituation As Byte) As String
        Select Case Schienenverkehrssituation
            Case Strassenbahn
                Return "Straßenbahn Innenstadt"

            Case SBahn
                Return "S-Bahn"

            Case Regional
                Return "mehrgleisiger Regionalverkehr"

            Case Fernverkehr
                Return "mehrgleisiger Fernverkehr"

            Case Else
                Return ""
        End Select
    End Function

    ' Entfernung Schiene
    Function Get_Str_EntfernungSchiene(ByVal EntfernungSchiene As Byte) As String
        ' Same branches as Get_Str_EntfernungStrasse, so a distance code reads back the same text
        ' whichever of the two is called.
        Select Case EntfernungSchiene
            Case bis10m
                Return "< 10 m"

            Case m10bis40
                Return "10 m bis 40 m"

            Case ueber40m
                Return "> 40 m"

            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Code 2 returns "Innenanschlag". 0 and 4 to 255 give "".
    ''' </summary>
    Function Get_Str_Einbausituation(ByVal Einbausituation As Byte) As String
        Select Case Einbausituation
            Case anschlagStumpf
                Return "Stumpfer Anschlag"

            Case anschlagInnen
                Return "Innenanschlag"

            Case anschlagAussen
                Return "Außenanschlag"

            Case Else
                Return ""
        End Select
    End Function
    ' Rollladenkasten

    Function Get_Str_Rollladenkasten(ByVal Rollladenkasten As Byte) As String
        ' Code 1 returns "ohne" and 0 returns "". Codes 5 to 255 also reach Case Else.
        Select Case Rollladenkasten
            Case RLKohne
                Return "ohne"

            Case RLKEinbau
                Return "Einbau-Rollladenkasten"

            Case RLKVorbau
                Return "Vorbau-Rollladenkasten"

            Case RLKAufsatz
                Return "Aufsatz-Rollladenkasten"

            Case Else
                Return ""
        End Select
    End Function
    'Holz PVC Fenster
    Function Get_Str_RahmenHolz(ByVal Holz As Byte) As String
        ' The Byte parameter Holz hides the module constant Holz, so this compares only against
        ' Hartholz and Weichholz.
        Select Case Holz
            Case Hartholz
                Return "Hartholz"

            Case Weichholz
                Return "Weichholz"

            Case Else
                Return ""
        End Select
    End Function

    'HolzAlu Fenster
    Function Get_Str_RahmenHolzAlu(ByVal HolzAlu As Byte) As String
        ' The parameter HolzAlu hides the Rahmenmaterial constant HolzAlu (4). The branches only
        ' use the sub-group codes 1 to 3.
        Select Case HolzAlu
            Case AluAussenUngedaemmt
                Return "Aluminium außen ungedämmt"

            Case Holzrahmen
                Return "Holzrahmen glasumgreifend, mit Metallabdeckung"

            Case AluBlendeGedaemmt
                Return "Aluminium-Blende gedämmt"

            Case Else
                Return ""
        End Select
    End Function

    'Kunststoff Fenster
    Function Get_Str_RahmenKunststoff(ByVal Kunststoff As Byte) As String
        ' The Byte parameter Kunststoff hides the Rahmenmaterial constant of the same name inside
        ' this function.
        Select Case Kunststoff
            Case PVC2Hohl
                Return "PVC-Hohlprofil: 2 Hohlkammern (bis etwa 1983)"

            ' PVCgroesser2Hohl (3) is the ">= 3 Hohlkammern" entry, so a code of 3 reads back as
            ' the three-chamber profile.
            Case PVCgroesser2Hohl
                Return "PVC-Hohlprofil: >= 3 Hohlkammern (d > 60 mm)"

            Case PVCgroesser5Hohl
                Return "PVC-Hohlprofil: >= 5 Hohlkammern (ab etwa 1995)"

            Case Else
                Return ""
        End Select
    End Function

    'AluStahl_Rahmen
    Function Get_Str_RahmenAluStahl(ByVal AluStahl As Byte) As String
        ' Code 2 returns "mit thermischer Trennung" and 1 returns "ohne thermische Trennung".
        Select Case AluStahl
            Case mitThermischerTrennung
                Return "mit thermischer Trennung"

            Case ohneThermischeTrennung
                Return "ohne thermische Trennung"

            Case Else
                Return ""
        End Select
    End Function


    ''' <summary>
    ''' Branches follow the declaration order 1, 4, 2, 3. Any order gives the same result because
    ''' each code appears once.
    ''' </summary>
    Function Get_Str_Funktionsfugen(ByVal Funktionsfuge As Byte) As String
        Select Case Funktionsfuge
            Case Falzdichtungen_mehrAls1
                Return "mit mehreren umlaufenden Falzdichtungen"

            Case Falzdichtungen_verzogenerFluegelrahmen
                Return "verzogener, nicht dicht schließender Flügelrahmen"

            Case Falzdichtungen_genau1
                Return "mit einer umlaufenden Falzdichtung"

            Case Falzdichtung_ohneOderBeschaedigt
                Return "ohne oder mit beschädigten Falzdichtungen"

            Case Else
                Return ""
        End Select

    End Function
    ''' <summary>
    ''' "ohne" and "aufgesetzt" also appear as texts of other groups. The caller must know the group
    ''' to interpret the code.
    ''' </summary>
    Function Get_Str_Rahmenluefter(ByVal Rahmenluefter As Byte) As String
        Select Case Rahmenluefter
            Case Rahmenluefter_ohne
                Return "ohne"

            Case Rahmenluefter_imBlendrahmen
                Return "im Blendrahmen"

            Case Rahmenluefter_aufgesetzt
                Return "aufgesetzt"

            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Each code 1 to 3 returns its constant name as text. Other codes give "".
    ''' </summary>
    Function Get_Str_Rahmenart(ByVal Rahmenart As Byte) As String
        Select Case Rahmenart
            Case Einfachfenster
                Return "Einfachfenster"

            Case Verbundfenster
                Return "Verbundfenster"

            Case Kastenfenster
                Return "Kastenfenster"

            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' No parameter hides Holz, HolzAlu or Kunststoff here, so these Cases use the Rahmenmaterial
    ''' constants 1, 4 and 3. This differs from Get_Str_RahmenHolz, Get_Str_RahmenHolzAlu and
    ''' Get_Str_RahmenKunststoff.
    ''' </summary>
    Function Get_Str_Rahmenmaterial(ByVal Rahmenmaterial As Byte) As String
        Select Case Rahmenmaterial
            Case Holz
                Return "Holz"

            Case HolzAlu
                Return "Holz-Aluminium"

            Case Kunststoff
                Return "Kunststoff"

            Case AluStahlEdel
                Return "Aluminium oder Stahl"

            Case Else
                Return ""
        End Select
    End Function


End Module

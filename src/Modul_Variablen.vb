''' <summary>
''' Holds the application-wide state and the record layouts for a window assessment project. The
''' state covers the program folder, the project name, folder and status, the one loaded project, a
''' set of defaults for new projects, a list of reference windows, and one held window with two
''' indices. A Projekt_DATA nests client, object, site and building records plus an array of
''' facades, and each facade carries its own array of windows. Each window is assembled from
''' sub-records for basic data, frame, frame geometry, glazing, installation, roller shutter and
''' replacement. Every record is a Structure, so assigning one copies its nested structures, but the
''' Fassade and Fenster arrays inside are references that copies share.
''' </summary>
Module Modul_Variablen

    ''' <summary>
    ''' Evaluated once, when the module is first touched; it gives the folder of the process's entry
    ''' assembly, not the current working directory.
    ''' </summary>
    Public exeDir As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetEntryAssembly.Location)                             ' Pfad, indem sich das Programm befindet

    Public stProjekt_Name As String                                                                                 ' Name des Projekts
    Public stProjekt_Pfad As String                                                                                 ' Projektordner

    Public bStatus_Projekt As Boolean                                                                               ' Projektstatus

    Structure Auftraggeber_DATA                                                                                     ' Auftraggeberinformation
        Dim Auftraggeber As String                                                                                  ' Firma
        ''' <summary>
        ''' Anrede and Titel are stored as Byte codes rather than text, so each holds only 0 to 255;
        ''' Objekt_DATA uses the same pair.
        ''' </summary>
        Dim Anrede As Byte                                                                                          ' frau/herr
        Dim Titel As Byte                                                                                           ' Dr./Prof
        Dim Strasse As String
        Dim Nr As String
        Dim PLZ As String
        Dim Ort As String
        Dim Land As String
        Dim EMail As String
        Dim Telefon As String
    End Structure

    Structure Austauschfenster_Data                                                                                 ' Bei Austausch Fenster "Referenzfenster"
        Dim F_Geometrie As Byte                                                                                     ' Grundriss-Geometrie

        Dim F_Rahmenanteil As Rahmenanteil_DATA                                                                     ' Rahmen-ansichten

        ''' <summary>
        ''' This Boolean is paired with R_Sprossen below, and RL_VonBestand is paired with the RL_
        ''' fields; the values stay stored in the record whatever the flag holds.
        ''' </summary>
        Dim R_Sprossen_VonBestand As Boolean
        Dim R_Sprossen As Sprossen_Data                                                                             ' Sprossen

        Dim RL_VonBestand As Boolean
        Dim RL_Typ As Byte
        Dim RL_Durchgangskoeff As Single
        Dim RL_Hoehe As Single

        ''' <summary>
        ''' Nested by value, so each window holds its own copy of the seven reference-window fields,
        ''' independent of the module-level REFERENZ_Fenster array.
        ''' </summary>
        Dim Referenzfenster As REFERENZ_Fenster_DATA                                                                ' Referenzfenster-info
    End Structure

    ''' <summary>
    ''' Mirrors the shared records of Projekt_DATA but holds a single Fassade and a single Fenster
    ''' template instead of arrays, and lacks the two bMit flags.
    ''' </summary>
    Structure DEFAULT_Projekt_DATA                                                                                  ' Standardwerte für neue Projekte
        Dim Datum As Date
        Dim FensterChecker As FensterChecker_DATA
        Dim Auftraggeber As Auftraggeber_DATA
        Dim Objekt As Objekt_DATA
        Dim Standort As Standort_DATA
        Dim GebaeudeInfo As GebaeudeInfo_DATA
        ''' <summary>
        ''' The template facade has its own Fenster() array, which stays Nothing unless allocated;
        ''' the separate Fenster field below is the single template window.
        ''' </summary>
        Dim Fassade As Fassaden_DATA
        Dim Fenster As Fenster_DATA
    End Structure

    Structure Einbauinfo_DATA                                                                                       ' Info zum Fenstereinbau
        Dim FugeInnen As Boolean
        Dim FugeAussen As Boolean
        Dim Einbausituation As Byte
        Dim erschwerterAusbau As Boolean
        Dim Fenstertuer_Sonstiges As String
        Dim Ausbau_erschwert As String
        Dim Ausbau_Schadstoffe As Boolean
        Dim BodengleicheSchwelle As Boolean
        Dim Sonstiges As Boolean
    End Structure

    Structure Fassaden_DATA                                                                                         ' Fassaden-info
        Dim Bezeichnung As String
        Dim Himmelsrichtung As Single

        Dim Windexposition As Byte
        Dim Strahlungsaustausch As Byte

        Dim Aussenlaermsituation As Byte                                                                            ' Aussenlaerm
        Dim Schalldaemmung As Integer
        Dim Beurteilungspegel As Integer

        Dim Strassenverkehr As Boolean
        Dim Strassenverkehrssituation As Byte
        Dim StrassenVerkehrtsaufkommen As Byte

        Dim Schienenverkehr As Boolean
        Dim Schienenverkehrssituation As Byte

        ''' <summary>
        ''' Declared without bounds, so the array is Nothing until ReDim or assignment; copying a
        ''' Fassaden_DATA copies only the array reference, and both copies then see the same
        ''' windows.
        ''' </summary>
        Dim Fenster() As Fenster_DATA                                                                               ' Fenster
    End Structure

    Structure FensterChecker_DATA                                                                                   ' Fenster-Zertifizierer
        Dim Firma As String
        Dim Name As String
        Dim Strasse As String
        Dim Nr As String
        Dim PLZ As String
        Dim Ort As String
        Dim Land As String
        Dim EMail As String
        Dim Telefon As String
    End Structure

    ''' <summary>
    ''' Contains no arrays at any depth, only structures, strings and values, so assigning one
    ''' Fenster_DATA to another gives a fully independent copy of all seven sub-records.
    ''' </summary>
    Structure Fenster_DATA                                                                                          ' Fenster-info
        Dim Fensterinfo As Fensterinfo_DATA
        Dim Rahmeninfo As Rahmeninfo_DATA
        Dim Rahmenanteil As Rahmenanteil_DATA                                                                       ' Rahmegeometrie
        Dim Verglasungsinfo1 As Verglasungsinfo1_DATA
        Dim Einbauinfo As Einbauinfo_DATA

        Dim Rollladen As Rollladen_DATA
        Dim Austauschfenster As Austauschfenster_Data
    End Structure

    Structure Fensterinfo_DATA                                                                                      ' Basis-Info
        Dim Anzahl As Integer
        Dim lfdNr As String
        Dim Kommentar As String

        Dim Neigung As Byte
        Dim Brandschutz As Byte
        Dim Sicherheit As Byte
        Dim Schallschutzfenster As Boolean
        Dim BaujahrAbweichend As Boolean
        ''' <summary>
        ''' Byte, so only 0 to 255 fits here, unlike the Integer Baujahr in GebaeudeInfo_DATA;
        ''' BaujahrAbweichend above is the flag that goes with it.
        ''' </summary>
        Dim Baujahr As Byte

        ''' <summary>
        ''' This flag goes with the window's own Himmelsrichtung below, while Fassaden_DATA carries
        ''' a separate Himmelsrichtung for the whole facade.
        ''' </summary>
        Dim OrientierungAbweichend As Boolean
        Dim Himmelsrichtung As Single                                                                               ' Orientierung Fenster

        ''' <summary>
        ''' Four independent flags, one per side, so any combination may be set at once.
        ''' </summary>
        Dim Verschattung_Oben As Boolean
        Dim Verschattung_Links As Boolean
        Dim Verschattung_Rechts As Boolean
        Dim Verschattung_Vorne As Boolean
    End Structure


    Structure GebaeudeInfo_DATA
        Dim GebNutzung As Byte
        Dim Heizsystem As Byte
        Dim SollTemperaturen As Integer
        Dim Baujahr As Integer
        ''' <summary>
        ''' istSaniert is the flag that goes with JahrSaniert; JahrSaniert is 0 while unset.
        ''' </summary>
        Dim istSaniert As Boolean
        Dim JahrSaniert As Integer
        Dim Restnutzung As Integer
        Dim Gebaeudehoehe As Byte
        Dim Geschosszahl As Byte
        Dim Gebaeudetyp As Byte
        Dim Lueftung As Byte
    End Structure

    Structure Objekt_DATA                                                                                           ' Objekt Info
        Dim Nutzer As String
        Dim Anrede As Byte
        Dim Titel As Byte

        Dim Strasse As String
        Dim Nr As String
        Dim PLZ As String
        Dim Ort As String

        Dim Wohneinheit As String
        Dim EMail As String
        Dim Telefon As String
    End Structure


    Structure Projekt_DATA                                                                                          ' Alle zugehörigen DATAsätze zusammengefasst
        ''' <summary>
        ''' These two flags exist only in Projekt_DATA and have no counterpart in
        ''' DEFAULT_Projekt_DATA, so the defaults cannot supply them.
        ''' </summary>
        Dim bMitLueftungswaermeverluste As Boolean
        Dim bMitSolargewinne As Boolean

        Dim Datum As Date
        Dim FensterChecker As FensterChecker_DATA
        Dim Auftraggeber As Auftraggeber_DATA
        Dim Objekt As Objekt_DATA
        Dim Standort As Standort_DATA
        Dim GebaeudeInfo As GebaeudeInfo_DATA

        ''' <summary>
        ''' The only array at project level; each element holds its own Fenster array, so a single
        ''' window is reached as Fassade(i).Fenster(j).
        ''' </summary>
        Dim Fassade() As Fassaden_DATA
    End Structure

    Structure REFERENZ_Fenster_DATA                                                                                 ' Referenzfenster (Austausch)
        Dim Bezeichnung As String
        Dim R_Werkstoff As Byte
        Dim R_Uf As Single
        Dim V_Ug As Single
        Dim V_g As Single
        Dim V_Psi As Single
        Dim P_Durchlasswiderstand As Single
    End Structure

    Structure Rahmenanteil_DATA                                                                                     ' Rahmengeometrie
        Dim Fenstertyp As Byte
        Dim h1 As Single
        Dim h2 As Single
        Dim b1 As Single
        Dim b2 As Single
        Dim a As Single

        ''' <summary>
        ''' Each bRV_ Boolean is paired with the RV_ Single that follows it, five pairs in all, and
        ''' each value stays stored whatever its flag holds.
        ''' </summary>
        Dim bRV_oben As Boolean
        Dim RV_oben As Single
        Dim bRV_unten As Boolean
        Dim RV_unten As Single
        Dim bRV_unter_h2 As Boolean
        Dim RV_unter_h2 As Single
        Dim bRV_Seite_h1 As Boolean
        Dim RV_Seite_h1 As Single
        Dim bRV_Seite_h2 As Boolean
        Dim RV_Seite_h2 As Single
    End Structure

    Structure Rahmeninfo_DATA                                                                                       ' Rahmenmaterial
        Dim Rahmenart As Byte                                                                                       ' Fensterart
        Dim Rahmenmaterial As Byte                                                                                  ' Holz, Kunstoff, metal
        Dim RahmenmaterialArt As Byte
        Dim Blendrahmen As Integer
        Dim Fluegelrahmen As Integer
        Dim Funktionsfugen As Byte
        Dim Rahmenluefter As Byte
    End Structure

    Structure Rollladen_DATA                                                                                        ' Rollladenkasten info
        Dim Rollladenkasten As Byte
        Dim Vorbau_Behang As Byte
        Dim Hohe_AufsatzRK As Single
        ''' <summary>
        ''' Byte, so this holds a whole number from 0 to 255, unlike the Single Hohe_AufsatzRK
        ''' above.
        ''' </summary>
        Dim UWert_AufsatzRK As Byte
        Dim Bedienung As Byte
    End Structure

    ''' <summary>
    ''' Used both for the glazing in Verglasungsinfo1_DATA and for the replacement data in
    ''' Austauschfenster_Data; both fields are Byte codes.
    ''' </summary>
    Structure Sprossen_Data                                                                                         ' Sprossen
        Dim SprossenArt As Byte
        Dim SprossenKreuz As Byte
    End Structure

    Structure Standort_DATA
        ''' <summary>
        ''' Only Rechts and Hoch are numeric Singles; Laengengrad, Breitengrad, HoeheNN and the
        ''' climate values below are Strings and must be parsed before any arithmetic.
        ''' </summary>
        Dim Rechts As Single                                                                                        ' X-Wert gauss
        Dim Hoch As Single
        Dim Laengengrad As String
        Dim Breitengrad As String
        Dim Bundesland As String
        Dim HoeheNN As String

        Dim SommerKlimaregion As String
        Dim strTRY As String
        Dim Windzone As String
        Dim Windgeschwindigkeit As String
        Dim Schlagregen_Gruppe As String
        Dim Jahresniederschlag As String
        Dim Radon As String
        Dim Fluglaerm As Boolean
    End Structure

    Structure Verglasungsinfo1_DATA                                                                                 ' ganze Verglasung
        Dim Baujahr As Byte
        Dim gleichFenster As Boolean

        Dim Verglasungsaufbau As Byte
        Dim Sprossen As Sprossen_Data
        Dim RandverbundAbstand As Byte
        Dim RandverbundThermisch As Byte
        Dim Scheibenzwischenraeume As Byte
        Dim Beschichtung As Byte
        Dim Zustand_Beschlag As Boolean
        Dim Zustand_Schaeden As Boolean
        Dim Zustand_Gasfuellung As Boolean
        ''' <summary>
        ''' Messwert is the flag that goes with the two Ug values below; both values stay stored
        ''' whatever it holds.
        ''' </summary>
        Dim Messwert As Boolean
        Dim UgWert_Berechnet As Single
        Dim UgWert_Messwert As Single
    End Structure

    ' ##### Variablen ########################################################################
    Public DEFAULT_Projekt As DEFAULT_Projekt_DATA
    ''' <summary>
    ''' Holds one window. Fenster_DATA contains no arrays, so assigning a window here takes an
    ''' independent copy that later edits to the source do not change.
    ''' </summary>
    Public Copy_Fenster As Fenster_DATA
    ''' <summary>
    ''' In VB.NET both names in this declaration are Integer, and both start at 0, which is also a
    ''' valid array index.
    ''' </summary>
    Public iCut_Fassade, iCut_Fenster As Integer

    ''' <summary>
    ''' Fassade starts as Nothing, so it must be allocated before indexing. Array elements of a
    ''' structure type are variables, so an assignment such as
    ''' Projekt.Fassade(0).Fenster(1).Fensterinfo.Anzahl = 2 changes the stored window in place.
    ''' </summary>
    Public Projekt As Projekt_DATA
    ''' <summary>
    ''' Kept outside Projekt, so copying a Projekt_DATA does not include these reference windows;
    ''' the array is Nothing until allocated.
    ''' </summary>
    Public REFERENZ_Fenster() As REFERENZ_Fenster_DATA

End Module

''' <summary>
''' Fills one template project, DEFAULT_Projekt, with fixed starting values, and then copies those
''' values into the working Projekt. Set_StandardDEFAULT writes the template: the site, the building
''' data, one facade and one window with its frame, glazing, installation, shutter and
''' replacement-window settings. DEFAULT_Var_Projekt cuts the working project down to one facade,
''' DEFAULT_Var_Fassade gives that facade one window, and DEFAULT_Var_Fenster passes each part of
''' that window to its own Set_DEFAULT_ routine. Every copy routine reads DEFAULT_Projekt, so
''' Set_StandardDEFAULT has to run before them for these values to reach Projekt. The per-part
''' routines take a facade index and a window index, and those array elements must already exist.
''' </summary>
Module Modul_DEFAULT

    ''' <summary>
    ''' Writes every template value in one pass. It assigns only fields of DEFAULT_Projekt and
    ''' touches nothing in Projekt, so calling it again just restores the same template.
    ''' </summary>
    Sub Set_StandardDEFAULT()

        ' Site values are held as strings: the coordinates use a comma as decimal separator, and
        ' the classes are ranges or labels such as "< 600". They are therefore text here, not
        ' numbers.
        DEFAULT_Projekt.Standort.Breitengrad = "52,37181"
        DEFAULT_Projekt.Standort.Laengengrad = "13,02456"
        DEFAULT_Projekt.Standort.Bundesland = "Brandenburg"
        DEFAULT_Projekt.Standort.Jahresniederschlag = "< 600"
        DEFAULT_Projekt.Standort.Radon = "20 - 40"
        DEFAULT_Projekt.Standort.Schlagregen_Gruppe = "I"
        DEFAULT_Projekt.Standort.SommerKlimaregion = "C - sommerheiß"
        DEFAULT_Projekt.Standort.strTRY = "4 - Potsdam"
        DEFAULT_Projekt.Standort.Windgeschwindigkeit = "4"
        DEFAULT_Projekt.Standort.Windzone = "2"

        ' Building data mixes plain numbers (construction year, Restnutzung 30, set temperature
        ' 20) with enumeration members for height, use, heating, storeys, type and ventilation.
        DEFAULT_Projekt.GebaeudeInfo.Baujahr = 1979
        DEFAULT_Projekt.GebaeudeInfo.Gebaeudehoehe = unter8m
        DEFAULT_Projekt.GebaeudeInfo.GebNutzung = Wohngebaeude
        DEFAULT_Projekt.GebaeudeInfo.Heizsystem = Heizoel
        DEFAULT_Projekt.GebaeudeInfo.Geschosszahl = bis2
        DEFAULT_Projekt.GebaeudeInfo.Gebaeudetyp = Einfamilienhaus
        DEFAULT_Projekt.GebaeudeInfo.istSaniert = False
        DEFAULT_Projekt.GebaeudeInfo.JahrSaniert = 1975
        DEFAULT_Projekt.GebaeudeInfo.Lueftung = freieLueftung
        DEFAULT_Projekt.GebaeudeInfo.Restnutzung = 30
        DEFAULT_Projekt.GebaeudeInfo.SollTemperaturen = 20

        ' The facade direction comes from Get_HimmelsrichtungsWinkel instead of being stored as
        ' text. The window makes the same call, so the template window faces the same way as its
        ' facade, which matches OrientierungAbweichend being False.
        DEFAULT_Projekt.Fassade.Himmelsrichtung = Get_HimmelsrichtungsWinkel("West")
        DEFAULT_Projekt.Fassade.Bezeichnung = "West Fassade"
        DEFAULT_Projekt.Fassade.Windexposition = durchschnittlicheAbschirmung
        DEFAULT_Projekt.Fassade.Strahlungsaustausch = durchschnittlicheLage
        DEFAULT_Projekt.Fassade.Aussenlaermsituation = enuAussenlaermsituation.kein
        DEFAULT_Projekt.Fassade.Beurteilungspegel = 45
        DEFAULT_Projekt.Fassade.Schalldaemmung = 20
        ' Rail traffic is off and its situation is 0, while road traffic is on with Wohnstrasse
        ' and mittel volume, so the template facade carries road noise only.
        DEFAULT_Projekt.Fassade.Schienenverkehr = False
        DEFAULT_Projekt.Fassade.Schienenverkehrssituation = 0
        DEFAULT_Projekt.Fassade.Strassenverkehr = True
        DEFAULT_Projekt.Fassade.Strassenverkehrssituation = Wohnstrasse
        DEFAULT_Projekt.Fassade.StrassenVerkehrtsaufkommen = mittel

        ' The template window stands for a single existing window (Anzahl 1). None of its four
        ' sides is shaded, and it has no fire, security or sound-protection setting switched on.
        DEFAULT_Projekt.Fenster.Fensterinfo.Anzahl = 1
        DEFAULT_Projekt.Fenster.Fensterinfo.lfdNr = "X. Bestandsfenster"
        DEFAULT_Projekt.Fenster.Fensterinfo.Baujahr = j1978bis1989
        DEFAULT_Projekt.Fenster.Fensterinfo.BaujahrAbweichend = False
        DEFAULT_Projekt.Fenster.Fensterinfo.Himmelsrichtung = Get_HimmelsrichtungsWinkel("West")
        DEFAULT_Projekt.Fenster.Fensterinfo.Neigung = G90senkrecht
        DEFAULT_Projekt.Fenster.Fensterinfo.Brandschutz = keineAnforderungen
        DEFAULT_Projekt.Fenster.Fensterinfo.Sicherheit = ohneSchutzfunktion
        DEFAULT_Projekt.Fenster.Fensterinfo.Schallschutzfenster = False
        DEFAULT_Projekt.Fenster.Fensterinfo.OrientierungAbweichend = False
        DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Links = False
        DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Oben = False
        DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Rechts = False
        DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Vorne = False

        DEFAULT_Projekt.Fenster.Rahmeninfo.Blendrahmen = 68
        DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenluefter = Rahmenluefter_ohne
        DEFAULT_Projekt.Fenster.Rahmeninfo.Funktionsfugen = Falzdichtungen_mehrAls1
        DEFAULT_Projekt.Fenster.Rahmeninfo.Fluegelrahmen = 68
        DEFAULT_Projekt.Fenster.Rahmeninfo.Funktionsfugen = Falzdichtung_ohneOderBeschaedigt
        DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenart = Einfachfenster
        DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial = Holz
        DEFAULT_Projekt.Fenster.Rahmeninfo.RahmenmaterialArt = Weichholz

        ' The frame-share geometry uses a = 100, b1 = 1230 and h1 = 1480. Every bRV_ flag is False
        ' and each matching RV_ value is 0, so no RV_ section is switched on.
        DEFAULT_Projekt.Fenster.Rahmenanteil.Fenstertyp = 1
        DEFAULT_Projekt.Fenster.Rahmenanteil.b1 = 1230
        DEFAULT_Projekt.Fenster.Rahmenanteil.b2 = 860
        DEFAULT_Projekt.Fenster.Rahmenanteil.h1 = 1480
        DEFAULT_Projekt.Fenster.Rahmenanteil.h2 = 2000
        DEFAULT_Projekt.Fenster.Rahmenanteil.a = 100
        DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_oben = False
        DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_Seite_h1 = False
        DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_Seite_h2 = False
        DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_unten = False
        DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_unter_h2 = False
        DEFAULT_Projekt.Fenster.Rahmenanteil.RV_oben = 0
        DEFAULT_Projekt.Fenster.Rahmenanteil.RV_Seite_h1 = 0
        DEFAULT_Projekt.Fenster.Rahmenanteil.RV_Seite_h2 = 0
        DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unten = 0
        DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unter_h2 = 0

        ' The glazing has the same year class as the window (j1978bis1989) and gleichFenster is
        ' True. With Messwert False, both Ug fields start at 0.
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.Baujahr = j1978bis1989
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.gleichFenster = True
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.RandverbundAbstand = RV_Abstand_AluStahl
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.RandverbundThermisch = 0
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.Scheibenzwischenraeume = mm12
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenArt = 0
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenKreuz = KreuzEinfach
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.Verglasungsaufbau = zweifach
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.Beschichtung = ohne
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.Messwert = False
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.UgWert_Berechnet = 0
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.UgWert_Messwert = 0
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Beschlag = False
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Gasfuellung = False
        DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Schaeden = False

        ' Both the outer and the inner joint are marked as present, and removal is not flagged as
        ' harder.
        DEFAULT_Projekt.Fenster.Einbauinfo.Einbausituation = anschlagStumpf
        DEFAULT_Projekt.Fenster.Einbauinfo.erschwerterAusbau = False
        DEFAULT_Projekt.Fenster.Einbauinfo.FugeAussen = True
        DEFAULT_Projekt.Fenster.Einbauinfo.FugeInnen = True

        DEFAULT_Projekt.Fenster.Rollladen.UWert_AufsatzRK = nachtraeglichGedaemmt
        ' The shutter top-box height of 200 is the same as RL_Hoehe on the replacement window.
        DEFAULT_Projekt.Fenster.Rollladen.Hohe_AufsatzRK = 200
        DEFAULT_Projekt.Fenster.Rollladen.Rollladenkasten = RLKEinbau
        DEFAULT_Projekt.Fenster.Rollladen.Vorbau_Behang = Vorbau_Behanginnen
        DEFAULT_Projekt.Fenster.Rollladen.Bedienung = Gurt

        ' The replacement window takes its geometry, bars and shutter from the existing window
        ' (F_VonBestand, R_Sprossen_VonBestand and RL_VonBestand True). Its own F_Rahmenanteil is
        ' still filled, with the same a, b1, h1, h2, Fenstertyp and zeroed RV_ values as the
        ' existing window.
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Geometrie = F_VonBestand
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.a = 100
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.b1 = 1230
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.b2 = 680
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_oben = False
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_Seite_h1 = False
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_Seite_h2 = False
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_unten = False
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_unter_h2 = False
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.Fenstertyp = 1
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.h1 = 1480
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.h2 = 2000
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_oben = 0
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_Seite_h1 = 0
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_Seite_h2 = 0
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_unten = 0
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_unter_h2 = 0
        DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen.SprossenArt = 0
        DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen.SprossenKreuz = KreuzEinfach
        DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen_VonBestand = True
        DEFAULT_Projekt.Fenster.Austauschfenster.RL_Durchgangskoeff = 0.85
        DEFAULT_Projekt.Fenster.Austauschfenster.RL_Hoehe = 200
        DEFAULT_Projekt.Fenster.Austauschfenster.RL_Typ = RL_entfaellt
        DEFAULT_Projekt.Fenster.Austauschfenster.RL_VonBestand = True
        ' The reference window starts from element 0 of REFERENZ_Fenster; the next line then gives
        ' the template's reference window the name "Grundeinstellung".
        DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster = REFERENZ_Fenster(0)
        DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.Bezeichnung = "Grundeinstellung"

    End Sub

    ''' <summary>
    ''' Resets the working Projekt from the template. FensterChecker, building data and site are
    ''' taken over as whole members, the date is stamped, and the facade list is set to exactly one
    ''' element.
    ''' </summary>
    Sub DEFAULT_Var_Projekt()

        Projekt.FensterChecker = DEFAULT_Projekt.FensterChecker
        Projekt.GebaeudeInfo = DEFAULT_Projekt.GebaeudeInfo
        Projekt.Standort = DEFAULT_Projekt.Standort
        ' The date comes from the clock instead of the template, so each reset records the moment
        ' it ran.
        Projekt.Datum = Now

        Dim iLetzteFassade As Integer = 0
        ' ReDim Preserve with upper bound 0 leaves exactly one facade. Preserve keeps an existing
        ' first facade and drops all later ones, so a project with three facades ends with only
        ' index 0, and the next call then overwrites that facade's values.
        ReDim Preserve Projekt.Fassade(iLetzteFassade)
        DEFAULT_Var_Fassade(iLetzteFassade)

    End Sub

    ''' <summary>
    ''' Resets facade iFassade to the template and leaves it with one default window. The element
    ''' must already exist in Projekt.Fassade, which DEFAULT_Var_Projekt ensures for index 0.
    ''' </summary>
    Sub DEFAULT_Var_Fassade(ByVal iFassade As Integer)

        With Projekt.Fassade(iFassade)
            .Himmelsrichtung = DEFAULT_Projekt.Fassade.Himmelsrichtung
            .Bezeichnung = DEFAULT_Projekt.Fassade.Bezeichnung
            ' Microclimate and noise each have their own routine, so either can also reset just
            ' that part of a facade without touching its windows.
            Set_DEFAULT_Mikroklima(iFassade)
            Set_DEFAULT_Aussenlaermsituation(iFassade)
        End With

        ' ReDim without Preserve discards every window this facade had and leaves one element at
        ' index 0. That element must exist before DEFAULT_Var_Fenster indexes Fenster(0).
        ReDim Projekt.Fassade(iFassade).Fenster(0)
        DEFAULT_Var_Fenster(iFassade, 0)

    End Sub

    ''' <summary>
    ''' Copies only the wind exposure and the radiation exchange from the template facade.
    ''' </summary>
    Sub Set_DEFAULT_Mikroklima(ByVal iFassade As Integer)

        With Projekt.Fassade(iFassade)
            .Windexposition = DEFAULT_Projekt.Fassade.Windexposition
            .Strahlungsaustausch = DEFAULT_Projekt.Fassade.Strahlungsaustausch
        End With

    End Sub

    ''' <summary>
    ''' Copies the assessment level, sound insulation and noise situation, plus the road and rail
    ''' settings. With the template values this turns road traffic on and rail traffic off.
    ''' </summary>
    Sub Set_DEFAULT_Aussenlaermsituation(ByVal iFassade As Integer)

        With Projekt.Fassade(iFassade)
            .Beurteilungspegel = DEFAULT_Projekt.Fassade.Beurteilungspegel
            .Schalldaemmung = DEFAULT_Projekt.Fassade.Schalldaemmung
            .Aussenlaermsituation = DEFAULT_Projekt.Fassade.Aussenlaermsituation
            ' Strassenverkehr
            .Strassenverkehr = DEFAULT_Projekt.Fassade.Strassenverkehr
            .Strassenverkehrssituation = DEFAULT_Projekt.Fassade.Strassenverkehrssituation
            .StrassenVerkehrtsaufkommen = DEFAULT_Projekt.Fassade.StrassenVerkehrtsaufkommen
            ' Schienenverkehr
            .Schienenverkehr = DEFAULT_Projekt.Fassade.Schienenverkehr
            .Schienenverkehrssituation = DEFAULT_Projekt.Fassade.Schienenverkehrssituation
        End With

    End Sub

    ''' <summary>
    ''' Runs the seven part routines for one window. Each writes a different member of the window
    ''' and reads only DEFAULT_Projekt, so their order does not change the result.
    ''' Fassade(iFassade).Fenster(iFenster) has to exist beforehand.
    ''' </summary>
    Sub DEFAULT_Var_Fenster(ByVal iFassade As Integer, ByVal iFenster As Integer)

        Set_DEFAULT_Fensterinfo(iFassade, iFenster)
        Set_DEFAULT_Rahmeninfo(iFassade, iFenster)
        Set_DEFAULT_Rahmenanteil(iFassade, iFenster)
        Set_DEFAULT_Verglasungsinfo1(iFassade, iFenster)
        Set_DEFAULT_Einbauinfo(iFassade, iFenster)
        Set_DEFAULT_Rollladenkasten(iFassade, iFenster)
        Set_DEFAULT_Austauschfenster(iFassade, iFenster)

    End Sub

    Sub Set_DEFAULT_Fensterinfo(ByVal iFassade As Integer, ByVal iFenster As Integer)

        With Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo
            .Anzahl = DEFAULT_Projekt.Fenster.Fensterinfo.Anzahl
            .Schallschutzfenster = DEFAULT_Projekt.Fenster.Fensterinfo.Schallschutzfenster
            .BaujahrAbweichend = DEFAULT_Projekt.Fenster.Fensterinfo.BaujahrAbweichend
            .Baujahr = DEFAULT_Projekt.Fenster.Fensterinfo.Baujahr
            ' lfdNr is written from a literal rather than from the template, so changing
            ' DEFAULT_Projekt.Fenster.Fensterinfo.lfdNr alone would not change this value.
            .lfdNr = "X. Bestandsfenster"
            .OrientierungAbweichend = DEFAULT_Projekt.Fenster.Fensterinfo.OrientierungAbweichend
            .Himmelsrichtung = DEFAULT_Projekt.Fenster.Fensterinfo.Himmelsrichtung
            .Verschattung_Oben = DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Oben
            .Verschattung_Links = DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Links
            .Verschattung_Rechts = DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Rechts
            .Verschattung_Vorne = DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Vorne
            .Neigung = DEFAULT_Projekt.Fenster.Fensterinfo.Neigung
            .Brandschutz = DEFAULT_Projekt.Fenster.Fensterinfo.Brandschutz
            .Sicherheit = DEFAULT_Projekt.Fenster.Fensterinfo.Sicherheit

        End With

    End Sub

    Sub Set_DEFAULT_Rahmeninfo(ByVal iFassade As Integer, ByVal iFenster As Integer)

        ' Copies the frame depths, frame type, material, material kind, vent and joints field by
        ' field from the template window.
        With Projekt.Fassade(iFassade).Fenster(iFenster).Rahmeninfo
            .Blendrahmen = DEFAULT_Projekt.Fenster.Rahmeninfo.Blendrahmen
            .Fluegelrahmen = DEFAULT_Projekt.Fenster.Rahmeninfo.Fluegelrahmen
            .Rahmenart = DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenart
            .Rahmenmaterial = DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial
            .RahmenmaterialArt = DEFAULT_Projekt.Fenster.Rahmeninfo.RahmenmaterialArt
            .Rahmenluefter = DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenluefter
            .Funktionsfugen = DEFAULT_Projekt.Fenster.Rahmeninfo.Funktionsfugen
        End With

    End Sub

    Sub Set_DEFAULT_Rahmenanteil(ByVal iFassade As Integer, ByVal iFenster As Integer)

        ' Copies the sixteen frame-share fields one at a time, so any field of Rahmenanteil not
        ' listed here keeps whatever value the window had before.
        With Projekt.Fassade(iFassade).Fenster(iFenster).Rahmenanteil
            .a = DEFAULT_Projekt.Fenster.Rahmenanteil.a
            .b1 = DEFAULT_Projekt.Fenster.Rahmenanteil.b1
            .b2 = DEFAULT_Projekt.Fenster.Rahmenanteil.b2
            .bRV_oben = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_oben
            .bRV_Seite_h1 = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_Seite_h1
            .bRV_Seite_h2 = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_Seite_h2
            .bRV_unten = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_unten
            .bRV_unter_h2 = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_unter_h2
            .Fenstertyp = DEFAULT_Projekt.Fenster.Rahmenanteil.Fenstertyp
            .h1 = DEFAULT_Projekt.Fenster.Rahmenanteil.h1
            .h2 = DEFAULT_Projekt.Fenster.Rahmenanteil.h2
            .RV_oben = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_oben
            .RV_Seite_h1 = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_Seite_h1
            .RV_Seite_h2 = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_Seite_h2
            .RV_unten = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unten
            .RV_unter_h2 = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unter_h2
        End With

    End Sub

    Sub Set_DEFAULT_Verglasungsinfo1(ByVal iFassade As Integer, ByVal iFenster As Integer)

        With Projekt.Fassade(iFassade).Fenster(iFenster).Verglasungsinfo1
            .Baujahr = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Baujahr
            .gleichFenster = DEFAULT_Projekt.Fenster.Verglasungsinfo1.gleichFenster
            .RandverbundAbstand = DEFAULT_Projekt.Fenster.Verglasungsinfo1.RandverbundAbstand
            .RandverbundThermisch = DEFAULT_Projekt.Fenster.Verglasungsinfo1.RandverbundThermisch
            .Scheibenzwischenraeume = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Scheibenzwischenraeume
            ' Sprossen is assigned as a whole member, while the other glazing values are copied
            ' one field at a time.
            .Sprossen = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen
            .Verglasungsaufbau = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Verglasungsaufbau
            .Beschichtung = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Beschichtung
            .Messwert = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Messwert
            .UgWert_Messwert = DEFAULT_Projekt.Fenster.Verglasungsinfo1.UgWert_Messwert
            .Zustand_Beschlag = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Beschlag
            .Zustand_Gasfuellung = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Gasfuellung
            .Zustand_Schaeden = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Schaeden
        End With

    End Sub
    Sub Set_DEFAULT_Einbauinfo(ByVal iFassade As Integer, ByVal iFenster As Integer)

        ' Copies the installation case, the harder-removal flag and both joint flags.
        With Projekt.Fassade(iFassade).Fenster(iFenster).Einbauinfo
            .Einbausituation = DEFAULT_Projekt.Fenster.Einbauinfo.Einbausituation
            .erschwerterAusbau = DEFAULT_Projekt.Fenster.Einbauinfo.erschwerterAusbau
            .FugeAussen = DEFAULT_Projekt.Fenster.Einbauinfo.FugeAussen
            .FugeInnen = DEFAULT_Projekt.Fenster.Einbauinfo.FugeInnen
        End With

    End Sub

    ''' <summary>
    ''' Like the other part routines, this needs the window element at iFassade and iFenster to
    ''' exist.
    ''' </summary>
    Sub Set_DEFAULT_Rollladenkasten(ByVal iFassade As Integer, ByVal iFenster As Integer)

        ' Copies the shutter-box type, the top-box U-value and height, the front-mounted curtain
        ' and the operation mode.
        With Projekt.Fassade(iFassade).Fenster(iFenster).Rollladen
            .UWert_AufsatzRK = DEFAULT_Projekt.Fenster.Rollladen.UWert_AufsatzRK
            .Vorbau_Behang = DEFAULT_Projekt.Fenster.Rollladen.Vorbau_Behang
            .Rollladenkasten = DEFAULT_Projekt.Fenster.Rollladen.Rollladenkasten
            .Hohe_AufsatzRK = DEFAULT_Projekt.Fenster.Rollladen.Hohe_AufsatzRK
            .Bedienung = DEFAULT_Projekt.Fenster.Rollladen.Bedienung
        End With

    End Sub

    Sub Set_DEFAULT_Austauschfenster(ByVal iFassade As Integer, ByVal iFenster As Integer)

        ' F_Rahmenanteil, R_Sprossen and Referenzfenster are assigned as whole members, unlike the
        ' field-by-field copy in Set_DEFAULT_Rahmenanteil, so each comes over from the template in
        ' one assignment.
        With Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster
            .F_Geometrie = DEFAULT_Projekt.Fenster.Austauschfenster.F_Geometrie
            .F_Rahmenanteil = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil
            .R_Sprossen = DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen
            .R_Sprossen_VonBestand = DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen_VonBestand
            .RL_Durchgangskoeff = DEFAULT_Projekt.Fenster.Austauschfenster.RL_Durchgangskoeff
            .RL_Hoehe = DEFAULT_Projekt.Fenster.Austauschfenster.RL_Hoehe
            .RL_Typ = DEFAULT_Projekt.Fenster.Austauschfenster.RL_Typ
            .RL_VonBestand = DEFAULT_Projekt.Fenster.Austauschfenster.RL_VonBestand
            .Referenzfenster = DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster
        End With

    End Sub

End Module

' Renders a multi-page project report onto System.Drawing.Graphics pages: a general data page,
' facade pages with up to six facades each, two pages per window, and summary pages listing every
' window's U-values. All drawing moves one shared cursor (xPos, yPos) through small helpers:
' Print_Text advances right by the measured text width, Print_Tab jumps to a millimetre offset
' from xPage, and Print_Zeilenumbruch and Print_ZeilenRueckbruch step down or up by size-dependent
' amounts. Each of the five public page routines first draws its centred "page / iMaxPage" footer,
' which overwrites yPos, and only then resets the cursor to xPage/yPage. Progress across pages is
' carried in Form_Haupt.Print_Fassade, Form_Haupt.Print_Fenster and iSeiteAbschluss, and page
' numbers are recomputed from these and the facade and window counts.
Imports System.Drawing.Printing

Module Modul_Print
    ''' <summary>
    ''' Denominator of every footer. Nothing in this module assigns it, so it must hold the final
    ''' count before the first page is drawn.
    ''' </summary>
    Public iMaxPage As Integer 'Gesamtseitenzahl
    ''' <summary>
    ''' Only Y and Height are read: every footer is drawn 40 units above the bottom edge of this
    ''' rectangle.
    ''' </summary>
    Public pageRect As Rectangle 'Seitendimension mit Rändern
    ''' <summary>
    ''' xPage/yPage are the origin each page resets the cursor to, and every Print_Tab offset is
    ''' measured from xPage. wPage is the width used by centred text, the title and
    ''' Get_Zoll_u_width, and hPage is read only by Get_Zoll_u_height. None of them is assigned
    ''' here.
    ''' </summary>
    Public xPage, yPage, wPage, hPage As Integer 'Seitendimension ohne Rändern
    ''' <summary>
    ''' Cursor shared by all text helpers. Both fields are Integer, so every Single width or step
    ''' assigned to them is rounded, and small fractional moves are lost.
    ''' </summary>
    Private xPos, yPos As Integer 'Aktuelle Druckzeile(x,y)
    ''' <summary>
    ''' Number of summary pages already drawn. Print_Abschluss_Seite adds it to the page number and
    ''' then increments it. Nothing in this module resets it, so it keeps growing across print runs
    ''' unless reset elsewhere.
    ''' </summary>
    Public iSeiteAbschluss As Integer

#Region "Seite1: Allgemeine Daten"
    ''' <summary>
    ''' Builds page 1 from Projekt and, for the result table, from label texts on Form_Haupt. The
    ''' page has four numbered sections: project data with an object column and a client column,
    ''' location, building data and the summary result. When iDoc is 1, an extra radon row is added
    ''' to the location section. The cursor starts at the top margin after the footer is drawn.
    ''' </summary>
    Public Sub Print_Seite1(ByVal gr As System.Drawing.Graphics, ByVal iDoc As Byte)

        ' The footer must come first. Print_Text_Zentrier sets yPos to the footer line, so the
        ' cursor reset below is required. Without it, all page content would start at the bottom
        ' of the page.
        Print_Text_Zentrier("1 / " & iMaxPage, gr, False, 10, "Arial", pageRect.Y + pageRect.Height - 40)

        'Position initialisieren
        xPos = xPage
        ' From here the page flows downward: every Print_Zeilenumbruch returns x to xPage and adds
        ' a fixed step to yPos.
        yPos = yPage

        'Logo zeichnen (Breite der Page: 1000, Breite der kleinen Zeichenfläche: 113) -> 113 / 1000 = 8 
        gr.DrawImage(Dialog_Info.Panel_Logo.BackgroundImage, xPage, yPos, CInt(Dialog_Info.Panel_Logo.BackgroundImage.Width / 8), CInt(Dialog_Info.Panel_Logo.BackgroundImage.Height / 8))

        'Titel: Projektname
        Print_Zeilenumbruch(16)
        ' The title is drawn at the current yPos in the area right of the logo and does not move
        ' the cursor. The 28-size break that follows supplies the vertical advance for the title
        ' line.
        Print_Text_Titel(stProjekt_Name, gr, True, 28, "Arial")
        Print_Zeilenumbruch(28)

        ' Two extra 16-size breaks of 25.59 units each leave a gap between the title and the first
        ' section.
        Print_Zeilenumbruch(16)
        Print_Zeilenumbruch(16)

        'Namen, Anschrift etc.
        Print_Ueberschrift(gr, 1, "1.  Projektdaten", True)
        ' A level-4 heading without a break leaves xPos just past the heading text. Print_Tab(40)
        ' then jumps to an absolute 40 mm, so the heading and the first name share one row. This
        ' works only while the heading is narrower than the tab position.
        Print_Ueberschrift(gr, 4, "Objekt / Nutzer", False)
        Print_Tab(40)   '4cm tabulieren
        ' Salutation, title and name are joined with single spaces whatever each part contains.
        Print_Text(Get_Str_Anrede(Projekt.Objekt.Anrede) & " " & Get_Str_Titel(Projekt.Objekt.Titel) & " " & Projekt.Objekt.Nutzer, gr, False, 10, "Times New Roman")

        ' The client column repeats the pattern: its heading sits at 105 mm and its values at 128
        ' mm. Each row therefore carries one object value and one client value before the break.
        Print_Tab(105)  'tab auf > 10cm
        Print_Ueberschrift(gr, 4, "Auftraggeber", False)
        Print_Tab(128)  'tab auf > 12,8cm
        Print_Text(Get_Str_Anrede(Projekt.Auftraggeber.Anrede) & " " & Get_Str_Titel(Projekt.Auftraggeber.Titel) & " " & Projekt.Auftraggeber.Auftraggeber, gr, False, 10, "Times New Roman")

        ' Each size-10 break moves 15.748 units down and back to xPage. This is why every value
        ' row begins with its own Print_Tab.
        Print_Zeilenumbruch(10)
        Print_Tab(40)   '4cm tabulieren
        Print_Text(Projekt.Objekt.Strasse & " " & Projekt.Objekt.Nr, gr, False, 10, "Times New Roman")

        Print_Tab(128)  'tab auf > 12,8cm
        Print_Text(Projekt.Auftraggeber.Strasse & " " & Projekt.Auftraggeber.Nr, gr, False, 10, "Times New Roman")

        Print_Zeilenumbruch(10)
        Print_Tab(40)   '4cm tabulieren
        Print_Text(Projekt.Objekt.PLZ & " " & Projekt.Objekt.Ort, gr, False, 10, "Times New Roman")

        Print_Tab(128)  'tab auf > 12,8cm
        Print_Text(Projekt.Auftraggeber.PLZ & " " & Projekt.Auftraggeber.Ort, gr, False, 10, "Times New Roman")

        ' The double break leaves one empty row between the address block and the next pair of
        ' values.
        Print_Zeilenumbruch(10)
        Print_Zeilenumbruch(10)

        Print_Tab(40)   '4cm tabulieren
        Print_Text(Projekt.Objekt.Wohneinheit, gr, False, 10, "Times New Roman")

        Print_Tab(128)  'tab auf > 12,8cm
        Print_Text(Projekt.Auftraggeber.Land, gr, False, 10, "Times New Roman")

        Print_Zeilenumbruch(10)
        Print_Zeilenumbruch(10)

        Print_Tab(40)   '4cm tabulieren
        Print_Text(Projekt.Objekt.EMail, gr, False, 10, "Times New Roman")

        Print_Tab(128)  'tab auf > 12,8cm
        Print_Text(Projekt.Auftraggeber.EMail, gr, False, 10, "Times New Roman")

        Print_Zeilenumbruch(12)

        Print_Tab(40)   '4cm tabulieren
        Print_Text(Projekt.Objekt.Telefon, gr, False, 10, "Times New Roman")

        Print_Tab(128)  'tab auf > 12,8cm
        Print_Text(Projekt.Auftraggeber.Telefon, gr, False, 10, "Times New Roman")

        Print_Zeilenumbruch(10)
        Print_Zeilenumbruch(10)

        ' The adviser block uses a single column at 40 mm, with one value per row.
        Print_Ueberschrift(gr, 4, "Objektberater", False)
        Print_Tab(40)   '4cm tabulieren
        Print_Text(Projekt.FensterChecker.Firma, gr, False, 10, "Times New Roman")

        Print_Zeilenumbruch(10)
        Print_Tab(40)   '4cm tabulieren
        Print_Text(Projekt.FensterChecker.Name, gr, False, 10, "Times New Roman")

        Print_Zeilenumbruch(10)
        Print_Tab(40)   '4cm tabulieren
        Print_Text(Projekt.FensterChecker.Strasse & " " & Projekt.FensterChecker.Nr, gr, False, 10, "Times New Roman")

        Print_Zeilenumbruch(10)
        Print_Tab(40)   '4cm tabulieren
        Print_Text(Projekt.FensterChecker.PLZ & " " & Projekt.FensterChecker.Ort, gr, False, 10, "Times New Roman")

        Print_Zeilenumbruch(10)
        Print_Tab(40)   '4cm tabulieren
        Print_Text(Projekt.FensterChecker.Land, gr, False, 10, "Times New Roman")

        Print_Zeilenumbruch(10)
        Print_Zeilenumbruch(10)
        Print_Tab(40)   '4cm tabulieren
        Print_Text(Projekt.FensterChecker.EMail, gr, False, 10, "Times New Roman")

        Print_Zeilenumbruch(10)
        Print_Tab(40)   '4cm tabulieren
        Print_Text(Projekt.FensterChecker.Telefon, gr, False, 10, "Times New Roman")

        Print_Zeilenumbruch(10)
        Print_Zeilenumbruch(10)

        ' This level-1 heading has no break: it adds its 4-unit top offset and then returns with
        ' xPos after its text. The first "Bundesland" row is therefore drawn on the heading's line
        ' at 40 mm.
        Print_Ueberschrift(gr, 1, "2.  Standort", False)
        ' Reused scratch string for every row whose printed text depends on a condition.
        Dim str As String = ""

        Print_Tab(40)
        Print_Text("Bundesland:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        Print_Text(Projekt.Standort.Bundesland, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Sommer-Klimaregion:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        Print_Text(Projekt.Standort.SommerKlimaregion, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Test-Referenzjahr-Region:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        Print_Text(Projekt.Standort.strTRY, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Höhe über NN:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        str = "-"
        ' An empty height value prints "-" rather than a lone unit. Any other value gets " m"
        ' appended.
        If (Projekt.Standort.HoeheNN <> "") Then str = Projekt.Standort.HoeheNN & " m"
        Print_Text(str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Windzone:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        Print_Text(Projekt.Standort.Windzone, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Windgeschwindigkeit:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        ' The unit is appended unconditionally, so an empty speed still prints " m/s".
        Print_Text(Projekt.Standort.Windgeschwindigkeit & " m/s", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Schlagregenbeanspruchungsgruppe:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        Print_Text(Projekt.Standort.Schlagregen_Gruppe, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Jahresniederschlagsmenge:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        Print_Text(Projekt.Standort.Jahresniederschlag & " mm/a", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Fluglärmzone in der Nähe:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        str = "nein"
        ' The Boolean flag is turned into German "ja"/"nein". The same pattern is used for every
        ' yes/no row below.
        If (Projekt.Standort.Fluglaerm = True) Then str = "ja"
        Print_Text(str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        ' The radon row is printed only when iDoc is 1. Any other iDoc value skips it without
        ' leaving a gap.
        If (iDoc = 1) Then
            Print_Tab(40)
            Print_Text("Radon-Exposition:", gr, False, 10, "Times New Roman")
            Print_Tab(105)
            Print_Text(Projekt.Standort.Radon & " kBq/m³", gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        End If

        Print_Zeilenumbruch(10)
        ' The preceding break plus this heading's own break places section 3 one empty row below
        ' the location block.
        Print_Ueberschrift(gr, 1, "3.  Gebäudeinformationen", True)
        Print_Tab(40)
        Print_Text("Gebäudenutzung:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        Print_Text(Get_Str_GebNutzung(Projekt.GebaeudeInfo.GebNutzung), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Baujahr:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        Print_Text(Projekt.GebaeudeInfo.Baujahr, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Energetisch saniert:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        str = "nein"
        ' A renovated building prints its renovation year in place of "ja". An unrenovated one
        ' prints "nein".
        If (Projekt.GebaeudeInfo.istSaniert = True) Then str = Projekt.GebaeudeInfo.JahrSaniert
        Print_Text(str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Heizsystem:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        Print_Text(Get_Str_Heizsystem(Projekt.GebaeudeInfo.Heizsystem), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Lüftung:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        Print_Text(Get_Str_Lueftung(Projekt.GebaeudeInfo.Lueftung), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Raumtemperatur:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        Print_Text(Projekt.GebaeudeInfo.SollTemperaturen & " °C", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Restnutzungsdauer des Gebäudes:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        Print_Text(Projekt.GebaeudeInfo.Restnutzung & " Jahre", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Gebäudehöhe:", gr, False, 10, "Times New Roman")
        Print_Tab(105)
        Print_Text(Get_Str_Gebaeudehoehe(Projekt.GebaeudeInfo.Gebaeudehoehe), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        ' Storey count and building type are printed only when GebNutzung equals 1. For every
        ' other use, the section ends after the building height.
        If (Projekt.GebaeudeInfo.GebNutzung = 1) Then
            Print_Tab(40)
            Print_Text("Geschosszahl:", gr, False, 10, "Times New Roman")
            Print_Tab(105)
            Print_Text(Get_Str_Geschosszahl(Projekt.GebaeudeInfo.Geschosszahl), gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)

            Print_Tab(40)
            Print_Text("Gebäudetyp:", gr, False, 10, "Times New Roman")
            Print_Tab(105)
            Print_Text(Get_Str_Gebaeudetyp(Projekt.GebaeudeInfo.Gebaeudetyp), gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        End If

        Print_Zeilenumbruch(10)
        Print_Ueberschrift(gr, 1, "4.  Zusammenfassendes Ergebnis", True)

        Print_Tab(40)
        Print_Text("Ausgabe der Energiekennzahlen erfolgt ohne Lüftungswärmeverluste:", gr, False, 10, "Times New Roman")
        Print_Tab(145)
        ' The question is phrased as "ohne", so the answer is inverted: "ja" is printed when
        ' bMitLueftungswaermeverluste is False. The solar row below works the same way.
        str = "ja"
        If (Projekt.bMitLueftungswaermeverluste = True) Then str = "nein"
        Print_Text(str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Ausgabe der Energiekennzahlen erfolgt ohne Solargewinne:", gr, False, 10, "Times New Roman")
        Print_Tab(145)
        str = "ja"
        If (Projekt.bMitSolargewinne = True) Then str = "nein"
        Print_Text(str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Zeilenumbruch(10)
        ' Bold column headers for the existing window, the replacement and their difference sit at
        ' 80, 110 and 140 mm. The value rows below start their right-aligned boxes at the same
        ' tabs.
        Print_Tab(80)
        Print_Text("Bestand", gr, True, 10, "Times New Roman")
        Print_Tab(110)
        Print_Text("Austausch", gr, True, 10, "Times New Roman")
        Print_Tab(140)
        Print_Text("Differenz", gr, True, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Uw  [W/m²K]", gr, True, 10, "Times New Roman")
        Print_Tab(80)
        ' Values are copied verbatim from the main form's result labels, so they show whatever
        ' formatting those labels hold. Print_Text_Rechts does not advance xPos, which is why each
        ' value needs its own Print_Tab.
        Print_Text_Rechts(Form_Haupt.Label_Erg_Uw.Text, gr, False, 10, "Times New Roman")
        Print_Tab(110)
        Print_Text_Rechts(Form_Haupt.Label_Erg_Uw_Aus.Text, gr, False, 10, "Times New Roman")
        Print_Tab(140)
        Print_Text_Rechts(Form_Haupt.Label_Erg_Uw_Dif.Text, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Aw  [m²]", gr, True, 10, "Times New Roman")
        Print_Tab(80)
        Print_Text_Rechts(Form_Haupt.Label_Erg_Aw.Text, gr, False, 10, "Times New Roman")
        Print_Tab(110)
        Print_Text_Rechts(Form_Haupt.Label_Erg_Aw_Aus.Text, gr, False, 10, "Times New Roman")
        Print_Tab(140)
        Print_Text_Rechts(Form_Haupt.Label_Erg_Aw_Dif.Text, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("Qe,ges  [kWh/a]", gr, True, 10, "Times New Roman")
        Print_Tab(80)
        Print_Text_Rechts(Form_Haupt.Label_Erg_Qe.Text, gr, False, 10, "Times New Roman")
        Print_Tab(110)
        Print_Text_Rechts(Form_Haupt.Label_Erg_Qe_Aus.Text, gr, False, 10, "Times New Roman")
        Print_Tab(140)
        Print_Text_Rechts(Form_Haupt.Label_Erg_Qe_Dif.Text, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(40)
        Print_Text("CO2,ges  [kg/a]", gr, True, 10, "Times New Roman")
        Print_Tab(80)
        Print_Text_Rechts(Form_Haupt.Label_Erg_CO2.Text, gr, False, 10, "Times New Roman")
        Print_Tab(110)
        Print_Text_Rechts(Form_Haupt.Label_Erg_CO2_Aus.Text, gr, False, 10, "Times New Roman")
        Print_Tab(140)
        ' The last table row has no trailing break because nothing else is drawn on this page.
        Print_Text_Rechts(Form_Haupt.Label_Erg_CO2_Dif.Text, gr, False, 10, "Times New Roman")

    End Sub

#End Region

#Region "Seite2-3: Fassade"

    ''' <summary>
    ''' Page number of the facade page holding the current start facade: 2 plus the integer quotient
    ''' of Form_Haupt.Print_Fassade by 6. The remainder lands in i and is ignored. For example,
    ''' indices 0 to 5 give page 2, index 6 gives page 3 and index 13 gives page 4.
    ''' </summary>
    Private Function Get_Seitenzahl_Fassade() As Integer
        'Bestimmen der Seitenzahl an dessen Position Fassade gelandet ist (Jede Seite 6 Fassaden)
        Dim i As Integer
        Get_Seitenzahl_Fassade = 2 + Math.DivRem(Form_Haupt.Print_Fassade, 6, i)

    End Function

    ''' <summary>
    ''' Draws one facade page: up to six facade blocks, starting at Form_Haupt.Print_Fassade, and
    ''' advances that shared counter as it goes. Each block shows the name heading, window count,
    ''' orientation, microclimate and outside noise data. The page number is fixed from the starting
    ''' index before the loop.
    ''' </summary>
    Public Sub Print_Fassade_Seite(ByVal gr As System.Drawing.Graphics)
        Dim iFas As Integer
        Dim str As String = ""
        Dim i As Integer

        ' Computed before the loop changes Form_Haupt.Print_Fassade, so the footer reflects the
        ' first facade on the page.
        Print_Text_Zentrier(Get_Seitenzahl_Fassade() & " / " & iMaxPage, gr, False, 10, "Arial", pageRect.Y + pageRect.Height - 40)

        xPos = xPage
        yPos = yPage

        For i = 1 To 6
            ' iFas takes the shared counter at the start of each pass. The heading and the window
            ' count still read Form_Haupt.Print_Fassade directly, and both hold the same value
            ' within a pass.
            iFas = Form_Haupt.Print_Fassade

            ' The facade section number is 5 plus the zero-based index, so the first facade is
            ' section 5, continuing after the four sections on page 1.
            Print_Ueberschrift(gr, 1, CStr(5 + Form_Haupt.Print_Fassade) & ".  Fassade: " & Projekt.Fassade(iFas).Bezeichnung, True)
            Print_Tab(55)
            Print_Text("Anzahl Fenster in der Fassade: ", gr, False, 10, "Times New Roman")
            Print_Tab(113)
            ' The window count is passed to the String parameter by implicit conversion.
            Print_Text(Calc_AnzahlFenster_inFassade(Form_Haupt.Print_Fassade), gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)

            Print_Tab(55)
            Print_Text("Orientierung: ", gr, False, 10, "Times New Roman")
            Print_Tab(113)
            Print_Text(Get_Orientierung(Projekt.Fassade(iFas).Himmelsrichtung), gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)

            ' Level-4 headings without a break are followed by a break-free tab. The first
            ' microclimate row therefore starts on the next line only because the preceding row
            ' ended with a break.
            Print_Ueberschrift(gr, 4, "Mikroklima:", False)
            Print_Tab(55)
            Print_Text("Windexposition:", gr, False, 10, "Times New Roman")
            Print_Tab(113)
            Print_Text(Get_str_Windexposition(Projekt.Fassade(iFas).Windexposition), gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)

            Print_Tab(55)
            Print_Text("Langwelliger Strahlungsaustausch:", gr, False, 10, "Times New Roman")
            Print_Tab(113)
            Print_Text(Get_str_Strahlungsaustausch(Projekt.Fassade(iFas).Strahlungsaustausch), gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(12)

            Print_Ueberschrift(gr, 4, "Außenlärmsituation:", False)
            ' Four noise cases: no noise, a given sound insulation in dB, an assessment level in
            ' dB(A), and otherwise separate road and rail entries. Each of the first three prints
            ' a single row.
            If (Projekt.Fassade(iFas).Aussenlaermsituation = enuAussenlaermsituation.kein) Then
                'kein Lärm
                Print_Tab(55)
                Print_Text("kein Außenlärm", gr, False, 10, "Times New Roman")
            ElseIf (Projekt.Fassade(iFas).Aussenlaermsituation = enuAussenlaermsituation.Schalldaemmung_erechnet) Then
                'Rw = ..
                Print_Tab(55)
                Print_Text("Anforderungen an die Schalldämmung: ", gr, False, 10, "Times New Roman")
                Print_Tab(113)
                Print_Text(Projekt.Fassade(iFas).Schalldaemmung & " dB", gr, False, 10, "Times New Roman")
            ElseIf (Projekt.Fassade(iFas).Aussenlaermsituation = enuAussenlaermsituation.Beurteilungspegel_berechnet) Then
                'dB(A)
                Print_Tab(55)
                Print_Text("Beurteilungspegel aus Lärmkarte:", gr, False, 10, "Times New Roman")
                Print_Tab(113)
                Print_Text(Projekt.Fassade(iFas).Beurteilungspegel & " dB(A)", gr, False, 10, "Times New Roman")
            Else
                'true = Straßenverkehr, false = Schienenverkehr
                Print_Tab(55)
                Print_Text("Straßenverkehr: ", gr, False, 10, "Times New Roman")
                Print_Tab(113)
                str = "keiner"
                ' "keiner" is printed unless the road flag is set. Only then is the situation text
                ' shown, followed by a second row with the traffic volume indented at 113 mm.
                If (Projekt.Fassade(iFas).Strassenverkehr = True) Then str = Get_Str_Strassenverkehrssituation(Projekt.Fassade(iFas).Strassenverkehrssituation)
                Print_Text(str, gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)

                If (Projekt.Fassade(iFas).Strassenverkehr = True) Then
                    Print_Tab(113)
                    Print_Text(Get_Str_StrassenVerkehrtsaufkommen(Projekt.Fassade(iFas).StrassenVerkehrtsaufkommen), gr, False, 10, "Times New Roman")
                    Print_Zeilenumbruch(10)
                End If

                Print_Tab(55)
                Print_Text("Schienenverkehr: ", gr, False, 10, "Times New Roman")
                Print_Tab(113)
                str = "keiner"
                If (Projekt.Fassade(iFas).Schienenverkehr = True) Then str = Get_Str_Schienenverkehrssituation(Projekt.Fassade(iFas).Schienenverkehrssituation)
                ' Like the single-row cases above, the rail row has no break of its own. The first
                ' of the two breaks below ends the row and the second leaves a blank line before
                ' the next facade.
                Print_Text(str, gr, False, 10, "Times New Roman")
            End If

            'Leerzeichen zwischen den Fassaden einfügen
            Print_Zeilenumbruch(10)
            Print_Zeilenumbruch(10)

            ' Leaves the loop when the current facade is the last one. A page can therefore hold
            ' fewer than six blocks, and the counter stays on that last facade.
            If (Form_Haupt.Print_Fassade + 1 > Projekt.Fassade.Length - 1) Then Exit For
            ' Advancing is skipped on the sixth pass, so after a full page the counter is left on
            ' the sixth facade printed, not on the next one.
            If (i < 6) Then Form_Haupt.Print_Fassade += 1
        Next
    End Sub

#End Region

#Region "Seite4-7: Fenster"
    ''' <summary>
    ''' Page number of the first of the two pages for the window at Form_Haupt.Print_Fassade /
    ''' Form_Haupt.Print_Fenster. It adds the facade pages, two pages for every window of each
    ''' earlier facade, and two for each earlier window of the current facade, plus one.
    ''' </summary>
    Private Function Get_Seitenzahl_Fenster() As Integer
        'Abschlussseiten der Fassade
        Dim i As Integer
        ' Start value 2 + (Length - 1) \ 6, so 2 for up to six facades, which fit on one page.
        Get_Seitenzahl_Fenster = 2 + Math.DivRem(Projekt.Fassade.Length - 1, 6, i)

        'Fenstereinträge davor
        For iFas As Integer = 0 To Form_Haupt.Print_Fassade - 1
            ' Each earlier facade contributes two pages per window, because every window has a
            ' page 1 and a page 2.
            Get_Seitenzahl_Fenster += Projekt.Fassade(iFas).Fenster.Length * 2
        Next

        ' Example: with three facades, the start value is 2. If facade 0 has two windows (+4) and
        ' the cursor is on facade 1, window 1 (+2+1), the result is 9. That is page 1, page 2 for
        ' the facades, pages 3 to 6 for facade 0, pages 7 and 8 for window 0, then page 9.
        Get_Seitenzahl_Fenster += (Form_Haupt.Print_Fenster * 2) + 1

    End Function

    ''' <summary>
    ''' First page for one window: general window data, shading, roller shutter box, frame, type
    ''' graphic with sizes and frame widenings, run lengths and glazing. The content comes from
    ''' iFas/iFen, but the page number comes from the Form_Haupt counters, so both must point at the
    ''' same window.
    ''' </summary>
    Public Sub Print_Fenster_Seite1(ByVal gr As System.Drawing.Graphics, ByVal iFas As Integer, _
                               ByVal iFen As Integer)
        Dim str As String = ""
        ' The footer runs first and moves yPos to the bottom of the page, which is why the cursor
        ' is reset right after it.
        Print_Text_Zentrier(Get_Seitenzahl_Fenster() & " / " & iMaxPage, gr, False, 10, "Arial", pageRect.Y + pageRect.Height - 40)

        xPos = xPage
        yPos = yPage


        ' Window sections are numbered facade section dot window number. For example, iFas 0 and
        ' iFen 2 give "5.3.". The line number text follows.
        Print_Ueberschrift(gr, 2, CStr(5 + iFas) & "." & CStr(1 + iFen) & ".  Fenster: " & Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.lfdNr, True)
        Print_Zeilenumbruch(12)
        Print_Tab(55)
        Print_Text("Fassadenname: ", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        Print_Text(Projekt.Fassade(iFas).Bezeichnung & ".", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)
        Print_Tab(55)
        Print_Text("Anzahl des Fensters in Fassade: ", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Anzahl, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        ' No tab is set here, so the label sits at xPage, where the preceding break left the
        ' cursor.
        Print_Text("Kommentar:", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        If (Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Kommentar <> "") Then
            ' The comment is measured with a new Times New Roman 10 font. Its box is drawn at the
            ' cursor before the text is written over it, so the frame and the text share one
            ' origin.
            Dim sgf As New SizeF(gr.MeasureString(Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Kommentar, New Font("Times New Roman", 10)))
            gr.DrawRectangle(Pens.Black, xPos, yPos, sgf.Width, sgf.Height)
            Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Kommentar, gr, False, 10, "Times New Roman")
        Else : Print_Text("-", gr, False, 10, "Times New Roman")
        End If

        Print_Zeilenumbruch(10)
        Print_Zeilenumbruch(10)

        Print_Ueberschrift(gr, 4, "Eigenschaften", False)
        Print_Tab(55)
        Print_Text("Neigung:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        Print_Text(Get_Str_Neigung(Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Neigung), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Orientierung:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        str = " (gleich wie Fassade)"
        ' The orientation text gets a suffix telling whether it differs from the facade. The
        ' construction age row below does the same relative to the building.
        If (Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.OrientierungAbweichend = True) Then str = " (abweichend von Fassade)"
        Print_Text(Get_Orientierung(Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Himmelsrichtung) & str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)
        '******

        Print_Tab(55)
        Print_Text("Baualtersklasse:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        str = " (gleich wie Gebäude)"
        If (Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.BaujahrAbweichend = True) Then str = " (abweichend von Gebäude)"
        Print_Text(Get_Str_Baujahr(Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Baujahr) & str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)
        '******

        Print_Tab(55)
        Print_Text("Schallschutzfenster:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        str = "nein"
        If (Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Schallschutzfenster = True) Then str = "ja"
        Print_Text(str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Sicherheit:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        Print_Text(Get_Str_Sicherheit(Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Sicherheit), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Brandschutz:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        Print_Text(Get_Str_Brandschutz(Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Brandschutz), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        'Verschattung
        Print_Tab(55)
        Print_Text("Verschattung:", gr, False, 10, "Times New Roman")

        ' Each active shading side gets its own row at 113 mm. The first one shares the row of the
        ' "Verschattung:" label, and each one ends with its own break.
        If (Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Verschattung_Links = True) Then
            Print_Tab(113)
            Print_Text("Seitlich links", gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        End If

        If (Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Verschattung_Rechts = True) Then
            Print_Tab(113)
            Print_Text("Seitlich rechts", gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        End If

        If (Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Verschattung_Oben = True) Then
            Print_Tab(113)
            Print_Text("Oberhalb", gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        End If

        If (Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Verschattung_Vorne = True) Then
            Print_Tab(113)
            Print_Text("Von vorne", gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        End If

        ' In Visual Basic, CInt(True) is -1, so anz is minus the number of active sides, ranging
        ' from 0 to -4.
        Dim anz As Integer = CInt(Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Verschattung_Links) + CInt(Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Verschattung_Oben) + CInt(Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Verschattung_Rechts) + CInt(Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.Verschattung_Vorne)

        ' With no shading, "-" goes on the label row without a break. The loop below then moves
        ' the cursor down.
        If anz = 0 Then
            Print_Tab(113)
            Print_Text("-", gr, False, 10, "Times New Roman")
        End If

        '******

        For i As Integer = anz To 4
            ' The loop runs 5 - anz times. For example, no shading gives 5 breaks and two active
            ' sides give 7, on top of the two rows those sides already broke.
            Print_Zeilenumbruch(10)
        Next


        'Fensterdetails

        'render Rollladenkasten
        Print_Ueberschrift(gr, 3, (CStr(5 + iFas) & "." & CStr(1 + iFen) & ".1.  Rollladenkasten"), False)
        ' The level-3 heading did not break. This 1-size step only moves down 1.97 units and
        ' returns x to xPage, so the content placed at 55 mm sits beside the heading rather than
        ' under it.
        Print_Zeilenumbruch(1)

        Print_Tab(55)

        ' Only the four box constants produce text. Any other value prints nothing before the
        ' closing break.
        Select Case Projekt.Fassade(iFas).Fenster(iFen).Rollladen.Rollladenkasten
            Case RLKohne
                Print_Text("Am Fenster befindet sich kein Rollladenkasten.", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)

            Case RLKEinbau
                Print_Text("Am Fenster befindet sich ein Einbau-Rollladenkasten.", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)

            Case RLKVorbau
                Print_Text("Am Fenster befindet sich ein Vorbau-Rollladenkasten.", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)

            Case RLKAufsatz
                Print_Text("Am Fenster befindet sich ein Aufsatz-Rollladenkasten mit:", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
                Print_Tab(55)
                Print_Text("- einer Höhe von hR = " & Projekt.Fassade(iFas).Fenster(iFen).Rollladen.Hohe_AufsatzRK & " mm und", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
                ' The U-value text is combined from two lookups on the same stored selection: the
                ' numeric value and its describing text in parentheses.
                Print_Text("- einem U-Wert von UF = " & Get_UWert_AufsatzRK(Projekt.Fassade(iFas).Fenster(iFen).Rollladen.UWert_AufsatzRK) & " W/(m² K) (" & Get_Str_UWert_AufsatzRK(Projekt.Fassade(iFas).Fenster(iFen).Rollladen.UWert_AufsatzRK) & ")", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
        End Select

        Print_Zeilenumbruch(10)

        'render Rahmen
        Print_Ueberschrift(gr, 3, (CStr(5 + iFas) & "." & CStr(1 + iFen) & ".2.  Rahmen"), False)
        Print_Zeilenumbruch(1)

        Print_Tab(55)
        Print_Text("Rahmenart:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        ' Frame type and material are shown as texts obtained from the stored selections, one row
        ' each at 113 mm.
        Print_Text(Get_Str_Rahmenart(Projekt.Fassade(iFas).Fenster(iFen).Rahmeninfo.Rahmenart), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Rahmenmaterial:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        Print_Text(Get_Str_Rahmenmaterial(Projekt.Fassade(iFas).Fenster(iFen).Rahmeninfo.Rahmenmaterial), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        ' Only materials 1 to 4 add a detail row.
        If (Projekt.Fassade(iFas).Fenster(iFen).Rahmeninfo.Rahmenmaterial = Holz) Then
            'Holz
            Print_Tab(113)
            ' The detail code RahmenmaterialArt is interpreted per material, so each material uses
            ' its own text lookup. A material matching none of the four constants prints no detail
            ' row.
            Print_Text(Get_Str_RahmenHolz(Projekt.Fassade(iFas).Fenster(iFen).Rahmeninfo.RahmenmaterialArt), gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        ElseIf (Projekt.Fassade(iFas).Fenster(iFen).Rahmeninfo.Rahmenmaterial = HolzAlu) Then
            'Holz-Alu
            Print_Tab(113)
            Print_Text(Get_Str_RahmenHolzAlu(Projekt.Fassade(iFas).Fenster(iFen).Rahmeninfo.RahmenmaterialArt), gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        ElseIf (Projekt.Fassade(iFas).Fenster(iFen).Rahmeninfo.Rahmenmaterial = Kunststoff) Then
            'Kunststoff
            Print_Tab(113)
            Print_Text(Get_Str_RahmenKunststoff(Projekt.Fassade(iFas).Fenster(iFen).Rahmeninfo.RahmenmaterialArt), gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        ElseIf (Projekt.Fassade(iFas).Fenster(iFen).Rahmeninfo.Rahmenmaterial = AluStahlEdel) Then
            'Alu-Stahl
            Print_Tab(113)
            Print_Text(Get_Str_RahmenAluStahl(Projekt.Fassade(iFas).Fenster(iFen).Rahmeninfo.RahmenmaterialArt), gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        End If

        Print_Tab(55)
        Print_Text("Rahmentiefe:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        'Zeile "Rahmentiefe" mit "Blendrahmen" überschreiben
        Print_Text("Blendrahmen d1= " & Projekt.Fassade(iFas).Fenster(iFen).Rahmeninfo.Blendrahmen & " mm", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)
        Print_Tab(113)
        Print_Text("Flügelrahmen d2= " & Projekt.Fassade(iFas).Fenster(iFen).Rahmeninfo.Fluegelrahmen & " mm", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Funktionsfugen:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        ' Joints and frame vents are each printed as the text returned for their stored selection.
        Print_Text(Get_Str_Funktionsfugen(Projekt.Fassade(iFas).Fenster(iFen).Rahmeninfo.Funktionsfugen), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Rahmenlüfter:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        Print_Text(Get_Str_Rahmenluefter(Projekt.Fassade(iFas).Fenster(iFen).Rahmeninfo.Rahmenluefter), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Zeilenumbruch(10)

#Region "Fenstertyp Grafik, etc."

        ' Header row of the type block: three level-4 headings at xPage, 55 mm and 113 mm. Only
        ' the last one breaks, so all three sit on one line.
        Print_Ueberschrift(gr, 4, "Fenstertyp", False)
        Print_Tab(55)
        Print_Ueberschrift(gr, 4, "Fenstergröße netto:", False)
        Print_Tab(113)
        Print_Ueberschrift(gr, 4, "Rahmenverbreiterungen:", True)

        Print_Tab(55)
        Print_Text("Rahmenbreite: ", gr, False, 10, "Times New Roman")
        ' Two Print_Text calls chain: the value starts where the label ended, because Print_Text
        ' advances xPos by the measured width.
        Print_Text("a = " & Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.a & " mm", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)
        Print_Zeilenumbruch(10)

        ' Controls.Find with True searches all nested controls for the name "PB_" plus the type
        ' code, and (0) takes the first match. If no match exists, indexing the empty array
        ' throws, and a non-PictureBox match fails the cast. The image is drawn at double the
        ' control size at xPage, left of the size table.
        Dim pb = CType(Dialog_Fenstertyp_Auswahl.Controls.Find("PB_" & Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.Fenstertyp, True)(0), PictureBox)
        gr.DrawImage(pb.Image, xPos, yPos, pb.Width * 2, pb.Height * 2)

        Print_Tab(55)
        Print_Text("Breite [mm]", gr, False, 10, "Times New Roman")
        Print_Tab(80)
        Print_Text("Höhe [mm]", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("b1", gr, False, 10, "Times New Roman")
        Print_Tab(67.5)
        ' b1 and h1 values sit at 67.5 and 92.5 mm, right of their labels at 55 and 80 mm. The
        ' b2/h2 row repeats this layout.
        Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.b1, gr, False, 10, "Times New Roman")
        Print_Tab(80)
        Print_Text("h1", gr, False, 10, "Times New Roman")
        Print_Tab(92.5)
        Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.h1, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("b2", gr, False, 10, "Times New Roman")
        Print_Tab(67.5)
        Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.b2, gr, False, 10, "Times New Roman")
        Print_Tab(80)
        Print_Text("h2", gr, False, 10, "Times New Roman")
        Print_Tab(92.5)
        Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.h2, gr, False, 10, "Times New Roman")

        ' The b2/h2 row has no break. Four size-10 steps back up return the cursor to the
        ' "Rahmenbreite" row, so the widening list at 113 mm runs beside the size table.
        Print_ZeilenRueckbruch(10)
        Print_ZeilenRueckbruch(10)
        Print_ZeilenRueckbruch(10)
        Print_ZeilenRueckbruch(10)

        ' All five widening flags are false, so the widening column shows "keine". Its four breaks
        ' bring the cursor back down to the b2/h2 row.
        If Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_Seite_h1 = False And
           Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_oben = False And
           Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_Seite_h2 = False And
           Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_unten = False And
           Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_unter_h2 = False Then

            Print_Tab(113)
            Print_Text("keine", gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
            Print_Zeilenumbruch(10)
            Print_Zeilenumbruch(10)
            Print_Zeilenumbruch(10)

        Else
            'Rahmenverbreiterungen

            If Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_Seite_h1 = True Then
                Print_Tab(113)
                Print_Text("Seite h1", gr, False, 10, "Times New Roman")
                Print_Tab(130)
                Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.RV_Seite_h1 & " mm", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
            End If

            If Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_Seite_h2 = True Then
                Print_Tab(113)
                Print_Text("Seite h2", gr, False, 10, "Times New Roman")
                Print_Tab(130)
                Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.RV_Seite_h2 & " mm", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
            End If

            If Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_oben = True Then
                Print_Tab(113)
                Print_Text("Oben", gr, False, 10, "Times New Roman")
                Print_Tab(130)
                Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.RV_oben & " mm", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
            End If

            If Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_unten = True Then
                Print_Tab(113)
                Print_Text("Unten", gr, False, 10, "Times New Roman")
                Print_Tab(130)
                Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.RV_unten & " mm", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
            End If

            If Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_unter_h2 = True Then
                Print_Tab(113)
                Print_Text("Unten h2", gr, False, 10, "Times New Roman")
                Print_Tab(130)
                Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.RV_unter_h2 & " mm", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
            End If

            ' Each set flag contributes -1 through CInt(True), so the sum is minus the number of
            ' widenings.
            Dim anzRVerbreiterungen = CInt(Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_oben) +
                                      CInt(Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_Seite_h1) +
                                      CInt(Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_Seite_h2) +
                                      CInt(Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_unten) +
                                      CInt(Projekt.Fassade(iFas).Fenster(iFen).Rahmenanteil.bRV_unter_h2)

            ' The loop from -5 to the sum runs 6 - k times for k widenings. Together with the k
            ' rows already broken, this always gives six rows below the "Rahmenbreite" row. For
            ' example, two widenings get four extra breaks.
            For i = -5 To anzRVerbreiterungen
                Print_Zeilenumbruch(10)
            Next

        End If

        ' Two more breaks separate the type block from the run lengths.
        Print_Zeilenumbruch(10)
        Print_Zeilenumbruch(10)


#End Region


        Print_Tab(55)
        ' Print_Ueberschrift draws at the current xPos, so the tab puts this heading at 55 mm. Its
        ' break then returns to xPage.
        Print_Ueberschrift(gr, 4, "Lauflängen", True)


        Print_Tab(55)
        Print_Text("Baukörperanschlussfuge", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        ' False is passed to all four length getters on this page, while page 2 calls the same
        ' getters with True for the replacement.
        Print_Text(Get_Laenge_BaukoerperAnschlussFuge(iFas, iFen, False) & " m", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Dichtungen", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        Print_Text(Get_Laenge_Dichtung(iFas, iFen, False) & " m", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)


        Print_Tab(55)
        Print_Text("Randverbund Glas", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        Print_Text(Get_Randverbund_Glas(iFas, iFen, False) & " m", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)


        Print_Tab(55)
        Print_Text("Randverbund Paneel", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        ' The paneel getter takes a Byte, so CByte throws OverflowException if the window index
        ' exceeds 255.
        Print_Text(Get_Randverbund_Paneel(iFas, CByte(iFen), False) & " m", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)


        Print_Zeilenumbruch(10)

        Print_Ueberschrift(gr, 3, (CStr(5 + iFas) & "." & CStr(1 + iFen) & ".3.  Verglasung"), False)
        ' A 2-size step of 3.94 units: the content at 55 mm again sits beside the level-3 heading.
        Print_Zeilenumbruch(2)
        Print_Tab(55)
        Print_Text("Baualtersklasse:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        Print_Text(Get_Str_Baujahr(Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.Baujahr), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Verglasungsaufbau:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        Print_Text(Get_Str_Verglasungsaufbau(Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.Verglasungsaufbau), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Sprossen:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        ' The bar cross type is appended after a comma unless the text returned for the bar kind
        ' is exactly "keine".
        str = Get_Str_SprossenArt(Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.Sprossen.SprossenArt)

        If (str <> "keine") Then
            str += ", " & Get_Str_SprossenKreuz(Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.Sprossen.SprossenKreuz)
        End If

        Print_Text(str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Randverbund Abstandhalter:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        Print_Text(Get_Str_RandverbundAbstand(Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.RandverbundAbstand), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Scheibenzwischenräume:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.Scheibenzwischenraeume & " mm", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Beschichtung:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        Print_Text(Get_Str_Beschichtung(Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.Beschichtung), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)
        '******

        Print_Tab(55)
        Print_Text("Zustandsinformationen:", gr, False, 10, "Times New Roman")
        ' The first true condition flag is printed on the label row at 113 mm. Each further flag
        ' gets a row of its own.
        If (Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.Zustand_Beschlag = True) Then
            Print_Tab(113)
            Print_Text("Scheibenbeschlag im SZR", gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        End If
        '******

        If (Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.Zustand_Schaeden = True) Then
            Print_Tab(113)
            Print_Text("Schäden", gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        End If

        If (Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.Zustand_Gasfuellung = True) Then
            Print_Tab(113)
            Print_Text("SF6-Verdacht (Schallschutzfenster)", gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        End If

        ' If no condition flag is set, this single break closes the label row so the next block
        ' does not overwrite it.
        If (Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.Zustand_Beschlag = False And
            Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.Zustand_Gasfuellung = False And
            Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.Zustand_Schaeden = False) Then
            Print_Zeilenumbruch(10)
        End If

        Print_Zeilenumbruch(10)
        Print_Ueberschrift(gr, 4, "Waermedurchgangskoeffizient", False)
        Print_Tab(55)
        Print_Text("Aus Eingabe bestimmter U-Wert:", gr, False, 10, "Times New Roman")
        Print_Tab(113)
        ' The computed Ug value is concatenated as stored, with no rounding applied here.
        Print_Text("Ug = " & Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.UgWert_Berechnet & " W/(m² K)", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        'Messwerte
        If Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.Messwert = True Then
            ' The measured Ug row appears only when the measurement flag is set. It ends with a
            ' 12-size break of 19.69 units.
            Print_Tab(55)
            Print_Text("Messwert:", gr, False, 10, "Times New Roman")
            Print_Tab(113)
            Print_Text("Ug = " & Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.UgWert_Messwert & " W/(m² K)", gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(12)
        End If

    End Sub

    ''' <summary>
    ''' Second page for one window: installation details, door and removal notes, then the
    ''' replacement window's geometry, type graphic, run lengths, glazing bars and roller shutter.
    ''' It ends with the reference window data, the Uw comparison and surface temperatures for the
    ''' existing and replacement windows.
    ''' </summary>
    Public Sub Print_Fenster_Seite2(ByVal gr As System.Drawing.Graphics, _
                               ByVal iFas As Integer, _
                               ByVal iFen As Integer)
        Dim str As String = ""

        ' Page 2 of a window is numbered one more than page 1, using the same Form_Haupt counters.
        Print_Text_Zentrier((Get_Seitenzahl_Fenster() + 1) & " / " & iMaxPage, gr, False, 10, "Arial", pageRect.Y + pageRect.Height - 40)


        xPos = xPage
        yPos = yPage


        'render Einbauinformationen 
        Print_Ueberschrift(gr, 3, (CStr(5 + iFas) & "." & CStr(1 + iFen) & ".4.  Einbauinformationen"), False)
        Print_Zeilenumbruch(1)

        Print_Tab(55)
        ' Long questions are answered at 142.5 mm. The answer shows "nein" only when the flag is
        ' False.
        Print_Text("Einbaufuge innen luft- und diffunsionsdicht: ", gr, False, 10, "Times New Roman")
        Print_Tab(142.5)
        str = "ja"
        If (Projekt.Fassade(iFas).Fenster(iFen).Einbauinfo.FugeInnen = False) Then str = "nein"
        Print_Text(str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Einbaufuge außen schlagregendicht und diffusionsoffen: ", gr, False, 10, "Times New Roman")
        Print_Tab(142.5)
        str = "ja"
        If (Projekt.Fassade(iFas).Fenster(iFen).Einbauinfo.FugeAussen = False) Then str = "nein"
        Print_Text(str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Zeilenumbruch(10)
        Print_Ueberschrift(gr, 4, "Einbausituation", False)
        Print_Tab(55)
        Print_Text(Get_Str_Einbausituation(Projekt.Fassade(iFas).Fenster(iFen).Einbauinfo.Einbausituation), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Ueberschrift(gr, 4, "Fenstertür", True)
        Print_Tab(55)
        Print_Text("bodengleiche Schwelle:", gr, False, 10, "Times New Roman")
        Print_Tab(130)
        str = "nein"
        If (Projekt.Fassade(iFas).Fenster(iFen).Einbauinfo.BodengleicheSchwelle = True) Then str = "ja"
        Print_Text(str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Sonstiges:", gr, False, 10, "Times New Roman")
        Print_Tab(130)
        str = "nein"
        If (Projekt.Fassade(iFas).Fenster(iFen).Einbauinfo.Sonstiges = True) Then str = "ja"
        Print_Text(str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        ' The free-text note is printed on its own row at 130 mm only when it is non-empty. The
        ' same holds for the removal note below.
        If (Projekt.Fassade(iFas).Fenster(iFen).Einbauinfo.Fenstertuer_Sonstiges <> "") Then
            Print_Tab(130)
            Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Einbauinfo.Fenstertuer_Sonstiges, gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        End If

        Print_Ueberschrift(gr, 4, "Ausbau", True)
        Print_Tab(55)
        Print_Text("Erschwerter Ausbau:", gr, False, 10, "Times New Roman")
        Print_Tab(130)
        str = "nein"
        If (Projekt.Fassade(iFas).Fenster(iFen).Einbauinfo.erschwerterAusbau = True) Then str = "ja"
        Print_Text(str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        If (Projekt.Fassade(iFas).Fenster(iFen).Einbauinfo.Ausbau_erschwert <> "") Then
            Print_Tab(130)
            Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Einbauinfo.Ausbau_erschwert, gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
        End If

        Print_Tab(55)
        Print_Text("Verdacht auf Schadstoffe:", gr, False, 10, "Times New Roman")

        Print_Tab(130)
        str = "nein"
        If (Projekt.Fassade(iFas).Fenster(iFen).Einbauinfo.Ausbau_Schadstoffe = True) Then str = "ja"
        Print_Text(str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        'render Austauschfenster
        Dim Fas = iFas
        ' Fas/Fen are plain copies of iFas/iFen. The replacement block reads through them, while
        ' some later calls still use the original parameters with the same values.
        Dim Fen = iFen
        Print_Ueberschrift(gr, 3, (CStr(5 + iFas) & "." & CStr(1 + iFen) & ".5.  Austauschfenster"), True)
        Print_Ueberschrift(gr, 4, "Geometrie:", False)

        ' Only F_neuerFenstertyp prints "Neuer Fenstertyp". Every other value reports taking over
        ' the existing geometry. The text follows the heading on the same line.
        If (Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Geometrie = F_neuerFenstertyp) Then
            Print_Text("Neuer Fenstertyp", gr, False, 10, "Times New Roman")
        Else
            Print_Text("Von Bestandsfenster übernehmen", gr, False, 10, "Times New Roman")
        End If

        Print_Zeilenumbruch(10)
        Print_Zeilenumbruch(10)

        'render Fenstergröße Austauschfenster
        'render Fenstertyp Austauschfenster

        Print_Ueberschrift(gr, 4, "Fenstertyp:", False)
        Print_Tab(55)
        Print_Ueberschrift(gr, 4, "Fenstergröße netto:", False)
        Print_Tab(130)
        ' On this page the widening column sits at 130 mm and its values at 155 mm, instead of 113
        ' and 130 mm on page 1.
        Print_Ueberschrift(gr, 4, "Rahmenverbreiterungen:", False)

        ' None of the three headings broke, so this explicit break ends the header row.
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Rahmenbreite: ", gr, False, 10, "Times New Roman")
        Print_Text("a = " & Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.a & " mm", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)
        Print_Zeilenumbruch(10)

        ' The same control lookup as on page 1, now with the replacement type code. It throws the
        ' same way if no matching control exists.
        Dim pb = CType(Dialog_Fenstertyp_Auswahl.Controls.Find("PB_" & Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.Fenstertyp, True)(0), PictureBox)
        gr.DrawImage(pb.Image, xPos, yPos, pb.Width * 2, pb.Height * 2)

        Print_Tab(55)
        Print_Text("Breite [mm]", gr, False, 10, "Times New Roman")
        Print_Tab(80)
        Print_Text("Höhe [mm]", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("b1", gr, False, 10, "Times New Roman")
        Print_Tab(67.5)
        Print_Text(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.b1, gr, False, 10, "Times New Roman")
        Print_Tab(80)
        Print_Text("h1", gr, False, 10, "Times New Roman")
        Print_Tab(92.5)
        Print_Text(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.h1, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("b2", gr, False, 10, "Times New Roman")
        Print_Tab(67.5)
        Print_Text(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.b2, gr, False, 10, "Times New Roman")
        Print_Tab(80)
        Print_Text("h2", gr, False, 10, "Times New Roman")
        Print_Tab(92.5)
        Print_Text(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.h2, gr, False, 10, "Times New Roman")

        ' The four steps back up return to the "Rahmenbreite" row, exactly as on page 1.
        Print_ZeilenRueckbruch(10)
        Print_ZeilenRueckbruch(10)
        Print_ZeilenRueckbruch(10)
        Print_ZeilenRueckbruch(10)

        If Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_Seite_h1 = False And
           Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_oben = False And
           Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_Seite_h2 = False And
           Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_unten = False And
           Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_unter_h2 = False Then

            Print_Tab(130)
            Print_Text("keine", gr, False, 10, "Times New Roman")
            Print_Zeilenumbruch(10)
            Print_Zeilenumbruch(10)
            Print_Zeilenumbruch(10)
            Print_Zeilenumbruch(10)

        Else

            If Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_Seite_h1 = True Then
                Print_Tab(130)
                Print_Text("Seite h1", gr, False, 10, "Times New Roman")
                Print_Tab(155)
                Print_Text(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.RV_Seite_h1 & " mm", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
            End If

            If Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_Seite_h2 = True Then
                Print_Tab(130)
                Print_Text("Seite h2", gr, False, 10, "Times New Roman")
                Print_Tab(155)
                Print_Text(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.RV_Seite_h2 & " mm", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
            End If

            If Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_oben = True Then
                Print_Tab(130)
                Print_Text("Oben", gr, False, 10, "Times New Roman")
                Print_Tab(155)
                Print_Text(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.RV_oben & " mm", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
            End If

            If Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_unten = True Then
                Print_Tab(130)
                Print_Text("Unten", gr, False, 10, "Times New Roman")
                Print_Tab(155)
                Print_Text(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.RV_unten & " mm", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
            End If

            If Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_unter_h2 = True Then
                Print_Tab(130)
                Print_Text("Unten h2", gr, False, 10, "Times New Roman")
                Print_Tab(155)
                Print_Text(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.RV_unter_h2 & " mm", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
            End If

            Dim anzRVerbreiterungen = CInt(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_oben) +
                                      CInt(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_Seite_h1) +
                                      CInt(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_Seite_h2) +
                                      CInt(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_unten) +
                                      CInt(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.F_Rahmenanteil.bRV_unter_h2)

            ' The same 6 - k padding as on page 1 keeps six rows below the "Rahmenbreite" row for
            ' any number of widenings.
            For i = -5 To anzRVerbreiterungen
                Print_Zeilenumbruch(10)
            Next

        End If

        Print_Zeilenumbruch(10)
        Print_Zeilenumbruch(10)

        'render Lauflängen 
        Print_Tab(55)
        Print_Ueberschrift(gr, 4, "Lauflängen:", True)

        Print_Tab(55)
        Print_Text("Baukörperanschlussfuge:", gr, False, 10, "Times New Roman")
        Print_Tab(92.5)
        ' True selects the replacement window's run lengths from the same getters used on page 1.
        Print_Text(Get_Laenge_BaukoerperAnschlussFuge(iFas, iFen, True) & " m", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Dichtungen:", gr, False, 10, "Times New Roman")
        Print_Tab(92.5)
        Print_Text(Get_Laenge_Dichtung(iFas, iFen, True) & " m", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Randverbund Glas:", gr, False, 10, "Times New Roman")
        Print_Tab(92.5)
        Print_Text(Get_Randverbund_Glas(iFas, iFen, True) & " m", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Tab(55)
        Print_Text("Randverbund Paneel:", gr, False, 10, "Times New Roman")
        Print_Tab(92.5)
        Print_Text(Get_Randverbund_Paneel(iFas, CByte(iFen), True) & " m", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)


        Print_Zeilenumbruch(10)
        Print_Ueberschrift(gr, 4, "Sprossen:", False)
        Print_Tab(55)

        ' Here the cross type is left out when the bar kind code is 0, whereas page 1 compares the
        ' returned text with "keine".
        If (Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.R_Sprossen.SprossenArt = 0) Then
            str = Get_Str_SprossenArt(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.R_Sprossen.SprossenArt)
        Else
            str = Get_Str_SprossenArt(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.R_Sprossen.SprossenArt) & ", " & Get_Str_SprossenKreuz(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.R_Sprossen.SprossenKreuz)
        End If

        ' The suffix notes that the bars were taken from the existing window.
        If (Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.R_Sprossen_VonBestand = True) Then
            str = str & " (von Bestandsfenster übernommen)"
        End If

        Print_Text(str, gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Zeilenumbruch(10)
        Print_Ueberschrift(gr, 4, "Rollladen:", False)

        ' When the shutter is taken from the existing window, the texts come from that window's
        ' own Rollladen data, not from the Austauschfenster fields.
        If (Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.RL_VonBestand = True) Then

            Print_Tab(55)

            Select Case Projekt.Fassade(iFas).Fenster(iFen).Rollladen.Rollladenkasten
                Case RLKohne
                    Print_Text("kein", gr, False, 10, "Times New Roman")
                    Print_Text(" Rollladenkasten von Bestand übernehmen.", gr, False, 10, "Times New Roman")
                    Print_Zeilenumbruch(10)

                Case RLKEinbau
                    Print_Text("Einbau-Rollladenkasten", gr, False, 10, "Times New Roman")
                    Print_Text(" von Bestand übernehmen.", gr, False, 10, "Times New Roman")
                    Print_Zeilenumbruch(10)

                Case RLKVorbau
                    Print_Text("Vorbau-Rollladenkasten", gr, False, 10, "Times New Roman")
                    Print_Text(" von Bestand übernehmen.", gr, False, 10, "Times New Roman")
                    Print_Zeilenumbruch(10)

                Case RLKAufsatz
                    Print_Text("Aufsatz-Rollladenkasten", gr, False, 10, "Times New Roman")
                    Print_Text(" von Bestand übernehmen:", gr, False, 10, "Times New Roman")
                    Print_Zeilenumbruch(10)

                    Print_Tab(55)
                    Print_Text("Höhe des neuen Rollladenkastens", gr, False, 10, "Times New Roman")
                    Print_Tab(130)
                    ' The height value is the only bold text in this block.
                    Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Rollladen.Hohe_AufsatzRK & " mm", gr, True, 10, "Times New Roman")
                    Print_Zeilenumbruch(10)

                    Print_Text("Wärmedurchgangskoeffizient", gr, False, 10, "Times New Roman")
                    Print_Text(Get_UWert_AufsatzRK(Projekt.Fassade(iFas).Fenster(iFen).Rollladen.UWert_AufsatzRK) & " W/(m² K)", gr, False, 10, "Times New Roman")
                    Print_Text(" (" & Get_Str_UWert_AufsatzRK(Projekt.Fassade(iFas).Fenster(iFen).Rollladen.UWert_AufsatzRK) & ")", gr, False, 10, "Times New Roman")

                    Print_Zeilenumbruch(10)
            End Select

            Print_Zeilenumbruch(10)

        Else

            ' Only two replacement shutter types print anything: a new top-mounted box with its
            ' coefficient and height from Austauschfenster, or the note that the shutter is
            ' dropped. Any other RL_Typ leaves the block empty.
            If (Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.RL_Typ = RL_neuAufsatz) Then
                Print_Tab(55)
                Print_Text("Neuer Aufsatz-Rollladen", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)

                Print_Tab(55)
                Print_Text("Wärmedurchgangskoeffizient", gr, False, 10, "Times New Roman")
                Print_Tab(130)
                Print_Text(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.RL_Durchgangskoeff & " W/(m² K)", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)

                Print_Tab(55)
                Print_Text("Höhe des neuen Rollladens", gr, False, 10, "Times New Roman")
                Print_Tab(130)
                Print_Text(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.RL_Hoehe & " mm", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
                Print_Zeilenumbruch(10)

            ElseIf (Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.RL_Typ = RL_entfaellt) Then
                Print_Tab(55)
                Print_Text("Rollladen entfällt, Fenster wird größer.", gr, False, 10, "Times New Roman")
                Print_Zeilenumbruch(10)
                Print_Zeilenumbruch(10)
            End If

        End If

        ' The heading carries the reference window's name and breaks. Each group label below then
        ' sits at xPage, with its detail at 55 mm and its value at 130 mm on the same row.
        Print_Ueberschrift(gr, 4, "Referenzfenster: " & Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.Referenzfenster.Bezeichnung, True)
        Print_Text("Rahmen:", gr, False, 10, "Times New Roman")
        Print_Tab(55)
        Print_Text("Rahmenwerkstoff:", gr, False, 10, "Times New Roman")
        Print_Tab(130)
        Print_Text(Get_Str_R_Rahmenwerkstoff(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.Referenzfenster.R_Werkstoff), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)
        Print_Text("Rahmenprofil", gr, False, 10, "Times New Roman")
        Print_Tab(55)
        Print_Text("Wärmedurchgangskoeffizient Uf", gr, False, 10, "Times New Roman")
        Print_Tab(130)
        Print_Text(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.Referenzfenster.R_Uf & " W/(m² K)", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Text("Verglasung:", gr, False, 10, "Times New Roman")
        Print_Tab(55)
        Print_Text("Wärmedurchgangskoeffizient der Verglasung Ug:", gr, False, 10, "Times New Roman")
        Print_Tab(130)
        Print_Text(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.Referenzfenster.V_Ug & " W/(m² K)", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)
        Print_Tab(55)
        Print_Text("Gesamtenergiedurchlassgrad g:", gr, False, 10, "Times New Roman")
        Print_Tab(130)
        Print_Text(CStr(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.Referenzfenster.V_g), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)
        Print_Tab(55)
        Print_Text("Linearer Wärmedurchgangskoeffizient des", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)
        ' The second half of the long label is indented to 57 mm so it lines up under the first
        ' half at 55 mm.
        Print_Tab(57)
        Print_Text("Abstandhalters nach DIN EN ISO 10077:", gr, False, 10, "Times New Roman")
        Print_Tab(130)
        Print_Text(CStr(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.Referenzfenster.V_Psi), gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        Print_Text("Paneel:", gr, False, 10, "Times New Roman")
        Print_Tab(55)
        Print_Text("Wärmedurchlasswiderstand der opaken Füllung:", gr, False, 10, "Times New Roman")
        Print_Tab(130)
        Print_Text(Projekt.Fassade(Fas).Fenster(Fen).Austauschfenster.Referenzfenster.P_Durchlasswiderstand & " m² K/W", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)
        Print_Zeilenumbruch(10)

        ' Render Waermedurchgangskoeffizient 
        Print_Ueberschrift(gr, 4, "Wärmedurchgangskoeffizient Uw", False)
        Print_Tab(55)
        Print_Text("des Bestandsfensters:", gr, False, 10, "Times New Roman")
        Print_Tab(130)
        ' CInt(x * 100) / 100 rounds to two decimals with Visual Basic's round-half-to-even. For
        ' example, 1.2345 becomes 123.45, then 123, then 1.23. The result is turned into text in
        ' the current culture, and the unit follows without a space.
        Print_Text(CInt(Get_Uw(iFas, iFen, False) * 100) / 100 & "W/(m² K)", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)
        Print_Tab(55)
        Print_Text("des Austauschfensters:", gr, False, 10, "Times New Roman")
        Print_Tab(130)
        Print_Text(CInt(Get_Uw(iFas, iFen, True) * 100) / 100 & "W/(m² K)", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

        ' Render Scheibenoberflaechentemperatur
        Print_Ueberschrift(gr, 4, "Scheibenoberflächentemperatur", False)

        ' Ug values are copied into Single locals for the surface temperature formula below.
        Dim vugBestand As Single = Projekt.Fassade(iFas).Fenster(iFen).Verglasungsinfo1.UgWert_Berechnet
        Dim vugAustausch As Single = Projekt.Fassade(iFas).Fenster(iFen).Austauschfenster.Referenzfenster.V_Ug

        Print_Tab(55)
        Print_Text("des Bestandsfensters:", gr, False, 10, "Times New Roman")
        Print_Tab(130)
        ' Surface temperature is the target room temperature minus 3.25 times Ug, rounded to whole
        ' degrees. For example, 20 °C with Ug 2.8 gives 20 - 9.1 = 10.9, printed as 11°C.
        Print_Text(CInt(Projekt.GebaeudeInfo.SollTemperaturen - (3.25 * vugBestand)) & "°C", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)
        Print_Tab(55)
        Print_Text("des Austauschfensters:", gr, False, 10, "Times New Roman")
        Print_Tab(130)
        Print_Text(CInt(Projekt.GebaeudeInfo.SollTemperaturen - (3.25 * vugAustausch)) & "°C", gr, False, 10, "Times New Roman")
        Print_Zeilenumbruch(10)

    End Sub
#End Region

#Region "Seite8-9: Ergebnis"
    ''' <summary>
    ''' Page number of a summary page. In bSeite2 mode it counts from 2 plus the summary pages
    ''' already drawn. Otherwise it starts after all facade and window pages.
    ''' </summary>
    Private Function Get_Seitenzahl_Abschlussseiten(ByVal bSeite2 As Boolean) As Integer
        'Abschlussseiten der Fassade
        Get_Seitenzahl_Abschlussseiten = 0


        If bSeite2 = True Then
            'Letzte Seite
            Get_Seitenzahl_Abschlussseiten = 2 + iSeiteAbschluss

        Else
            'Fenstereinträge davor
            For iFas As Integer = 0 To Projekt.Fassade.Length - 1
                Get_Seitenzahl_Abschlussseiten += Projekt.Fassade(iFas).Fenster.Length * 2
            Next

            'Letzte Seiten abzüglich aktueller Seite
            Get_Seitenzahl_Abschlussseiten = Get_Seitenzahl_Abschlussseiten + 2 + Math.DivRem(Projekt.Fassade.Length - 1, 6, Nothing)
            Get_Seitenzahl_Abschlussseiten = Get_Seitenzahl_Abschlussseiten + 1 + iSeiteAbschluss
        End If

    End Function

    ''' <summary>
    ''' Draws one summary page with a row per window (facade name, window number, existing and
    ''' replacement Uw). It resumes at Form_Haupt.Print_Fassade / Form_Haupt.Print_Fenster and
    ''' writes the next resume point back into them. The section number depends on bSeite2.
    ''' </summary>
    Public Sub Print_Abschluss_Seite(ByVal gr As System.Drawing.Graphics, ByVal bSeite2 As Boolean)

        Print_Text_Zentrier(Get_Seitenzahl_Abschlussseiten(bSeite2) & " / " & iMaxPage, gr, False, 10, "Arial", pageRect.Y + pageRect.Height - 40)
        ' Incremented only after the footer number is computed, so the first summary page uses an
        ' offset of 0.
        iSeiteAbschluss += 1

        'Position initialisieren
        xPos = xPage
        yPos = yPage

        If bSeite2 = True Then
            Print_Ueberschrift(gr, 3, 5 & ". Übersicht aller Fenster", True)

        Else
            ' Without bSeite2, the summary is numbered after the last facade section. For example,
            ' three facades (sections 5 to 7) give section 8.
            Print_Ueberschrift(gr, 3, 5 + Projekt.Fassade.Length & ". Übersicht aller Fenster", True)
        End If

        Print_Zeilenumbruch(12)
        Print_Text("Fassade", gr, True, 12, "Times New Roman")
        Print_Tab(45)
        Print_Text("Fenster", gr, True, 12, "Times New Roman")
        Print_Tab(95)
        Print_Text("U-Wert, Bestand", gr, True, 12, "Times New Roman")
        Print_Tab(130)
        Print_Text("U-Wert, Austausch", gr, True, 12, "Times New Roman")
        Print_Zeilenumbruch(12)

        Dim zeile As Integer = 0
        Dim iFas, iFen As Integer
        ' The saved window index applies only to the first facade visited. Later facades restart
        ' at window 0.
        Dim iFenStart As Integer = Form_Haupt.Print_Fenster

        For iFas = Form_Haupt.Print_Fassade To (Projekt.Fassade.Length - 1)
            For iFen = iFenStart To (Projekt.Fassade(iFas).Fenster.Length - 1)

                ' Rows are counted from 0 and the check fires at 46, so a page holds 46 rows. The
                ' unprinted window is stored as the resume point before leaving.
                If (zeile > 45) Then
                    'Das Ende der Seite markieren
                    Form_Haupt.Print_Fassade = iFas
                    Form_Haupt.Print_Fenster = iFen
                    Exit Sub
                End If

                Print_Text(Projekt.Fassade(iFas).Bezeichnung, gr, False, 12, "Times New Roman")
                Print_Tab(45)
                Print_Text(Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.lfdNr, gr, False, 12, "Times New Roman")
                Print_Tab(105)
                ' Both U-values use the same two-decimal half-to-even rounding as on the window
                ' pages.
                Print_Text(CInt(Get_Uw(iFas, iFen, False) * 100) / 100, gr, False, 12, "Times New Roman")
                Print_Tab(140)
                Print_Text(CInt(Get_Uw(iFas, iFen, True) * 100) / 100, gr, False, 12, "Times New Roman")
                Print_Zeilenumbruch(12)

                zeile += 1
            Next
            iFenStart = 0
        Next

        ' After both loops finish normally, Visual Basic leaves iFas at one past the last facade
        ' index and iFen at the last facade's window count. The stored resume point therefore lies
        ' past the data.
        Form_Haupt.Print_Fassade = iFas
        Form_Haupt.Print_Fenster = iFen
    End Sub

#End Region

#Region "Druckhilfsfunktionen"

#Region "Formatierung der Texte"

    ''' <summary>
    ''' Draws a heading at the cursor and moves xPos past it. Levels 1 to 3 use bold Arial at 13, 12
    ''' and 11 points with a top offset of 4, 10 and 10 units. Level 4 is underlined Times New Roman
    ''' 10 with no offset. Any other level draws nothing.
    ''' </summary>
    Private Sub Print_Ueberschrift(ByVal gr As System.Drawing.Graphics, _
                         ByVal Nr As Integer, ByVal Text As String, ByVal bZeilenUmbruch As Boolean)
        Select Case Nr
            Case 1
                yPos += 4
                Dim Groesse As Integer = 13
                Dim f As New Font("Arial", 13, FontStyle.Bold)
                Dim ZeilenUmbruch As Integer = 4
                gr.DrawString(Text, f, System.Drawing.Brushes.Black, xPos, yPos)
                xPos = xPos + gr.MeasureString(Text, f).Width

                If bZeilenUmbruch Then
                    yPos = yPos + ZeilenUmbruch
                    ' With a break, level 1 adds 4 units and then a 13-size step of 21.65, so the
                    ' next line starts 25.65 units below the heading's drawing position.
                    Call Print_Zeilenumbruch(Groesse)
                End If

            Case 2
                yPos += 10
                Dim Groesse As Integer = 12
                Dim f As New Font("Arial", 12, FontStyle.Bold)
                Dim ZeilenUmbruch As Integer = 4
                gr.DrawString(Text, f, System.Drawing.Brushes.Black, xPos, yPos)
                Dim sgf As New SizeF(gr.MeasureString(Text, f))
                xPos = xPos + sgf.Width

                If bZeilenUmbruch Then
                    yPos = yPos + ZeilenUmbruch
                    Call Print_Zeilenumbruch(Groesse)
                End If

            Case 3
                yPos += 10
                Dim Groesse As Integer = 11
                Dim f As New Font("Arial", 11, FontStyle.Bold)
                Dim ZeilenUmbruch As Integer = 4
                gr.DrawString(Text, f, System.Drawing.Brushes.Black, xPos, yPos)
                Dim sgf As New SizeF(gr.MeasureString(Text, f))
                xPos = xPos + sgf.Width

                If bZeilenUmbruch Then
                    yPos = yPos + ZeilenUmbruch
                    Call Print_Zeilenumbruch(Groesse)
                End If

            ' Level 4 has no top offset, and z stays 0, so its break adds only the size-10 step of
            ' 15.748 units.
            Case 4
                Dim Groesse As Integer = 10
                Dim f As New Font("Times New Roman", Groesse, FontStyle.Underline)
                Dim z As Integer = 0

                gr.DrawString(Text, f, System.Drawing.Brushes.Black, xPos, yPos)
                Dim sgf As New SizeF(gr.MeasureString(Text, f))
                xPos = xPos + sgf.Width

                If bZeilenUmbruch Then
                    yPos = yPos + z
                    Call Print_Zeilenumbruch(Groesse)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Moves the cursor back up one line and returns x to xPage. Only size 10 is defined. Any other
    ''' size leaves Wert at 0 and only resets x.
    ''' </summary>
    Private Sub Print_ZeilenRueckbruch(ByVal Groesse As Integer)
        Dim Wert As Single

        Select Case Groesse
            Case 10
                Wert = 15.748032
        End Select

        xPos = xPage
        yPos = yPos - Wert
    End Sub

    ''' <summary>
    ''' Line break: returns x to xPage and moves y down by a step chosen from the size. Every step
    ''' is a multiple of 1.968504, which is 0.5 divided by Print_Tab's 0.254 factor. So a size-10
    ''' step of 15.748 corresponds to 4 in Print_Tab's units. An unlisted size moves nothing
    ''' vertically but still resets x.
    ''' </summary>
    Private Sub Print_Zeilenumbruch(ByVal Groesse As Integer)
        Dim Wert As Single

        Select Case Groesse
            Case 16
                Wert = 25.590551
            Case 24
                Wert = 37.401573
            Case 28
                Wert = 45.27559
            Case 13
                Wert = 21.653543
            Case 12
                Wert = 19.68504
            Case 11
                Wert = 17.716536
            Case 10
                Wert = 15.748032
            Case 2
                Wert = 3.937008
            Case 1
                Wert = 1.968504
        End Select

        xPos = xPage
        yPos = yPos + Wert
    End Sub

    ''' <summary>
    ''' Draws left-aligned text at the cursor, bold or regular, and advances xPos by the measured
    ''' width so consecutive calls continue the same line. It never changes yPos.
    ''' </summary>
    Private Sub Print_Text(ByVal Text As String, _
                              ByVal gr As System.Drawing.Graphics, _
                              ByVal Fett As Boolean, _
                              ByVal Groesse As Integer, _
                              ByVal Schriftart As String)

        Dim f As Font

        If Fett = True Then
            f = New Font(Schriftart, Groesse, FontStyle.Bold)
        Else
            f = New Font(Schriftart, Groesse)
        End If

        gr.DrawString(Text, f, System.Drawing.Brushes.Black, xPos, yPos)
        xPos = xPos + gr.MeasureString(Text, f).Width
    End Sub


    ''' <summary>
    ''' Absolute tab: the millimetre value is divided by 0.254 and added to xPage, then rounded into
    ''' the Integer xPos. For example, 40 gives 157.48 and becomes 157, and 67.5 gives 265.75 and
    ''' becomes 266.
    ''' </summary>
    Private Sub Print_Tab(ByVal TabMM As Single)
        xPos = xPage + (TabMM / 0.254)
    End Sub

    ''' <summary>
    ''' Right-aligns text inside a box 60 units wide that starts at the cursor. The box is as tall
    ''' as the measured text. The cursor is left unchanged, so callers must tab before each value.
    ''' </summary>
    Private Sub Print_Text_Rechts(ByVal Text As String, _
                              ByVal gr As System.Drawing.Graphics, _
                              ByVal Fett As Boolean, _
                              ByVal Groesse As Integer, _
                              ByVal Schriftart As String)

        Dim f As Font

        If Fett = True Then
            f = New Font(Schriftart, Groesse, FontStyle.Bold)
        Else
            f = New Font(Schriftart, Groesse)
        End If
        Dim sf As New StringFormat
        sf.Alignment = StringAlignment.Far
        Dim rec As New Rectangle(xPos, yPos, 60, CInt(gr.MeasureString(Text, f).Height))
        gr.DrawString(Text, f, System.Drawing.Brushes.Black, rec, sf)

    End Sub


    Private Sub Print_Text_Zentrier(ByVal Text As String, _
                              ByVal gr As System.Drawing.Graphics, _
                              ByVal Fett As Boolean, _
                              ByVal Groesse As Integer, _
                              ByVal Schriftart As String, _
                              Optional ByVal yPosEnde As Integer = -1)

        Dim f As Font
        Dim sf As New StringFormat
        Dim rec As Rectangle

        ' -1 is the "no position" sentinel. Any other value moves the shared yPos there
        ' permanently, which is why each page resets the cursor after drawing its footer.
        If yPosEnde <> -1 Then yPos = yPosEnde

        If (Fett) Then
            f = New Font(Schriftart, Groesse, FontStyle.Bold)
        Else
            f = New Font(Schriftart, Groesse)
        End If

        sf.Alignment = StringAlignment.Center
        ' The centring box spans the full page width from xPage, so the current xPos plays no
        ' part.
        rec = New Rectangle(xPage, yPos, wPage, CInt(gr.MeasureString(Text, f).Height))

        gr.DrawString(Text, f, System.Drawing.Brushes.Black, rec, sf)
    End Sub

    ''' <summary>
    ''' Draws the title centred in the area right of the logo, whose drawn width is one eighth of
    ''' the image width. If the title is too wide, it inserts one line break at a space. Only when
    ''' no earlier space is found does it also shrink the font until the text fits. The cursor is
    ''' not moved.
    ''' </summary>
    Private Sub Print_Text_Titel(ByVal Text As String, _
                                 ByVal gr As System.Drawing.Graphics, _
                                 ByVal Fett As Boolean, _
                                 ByVal Groesse As Integer, _
                                 ByVal Schriftart As String)
        Dim f As Font
        Dim sf As New StringFormat
        Dim rec As Rectangle
        Dim AnzZeichen, pos As Integer
        Dim width As Single

        If Fett = True Then
            f = New Font(Schriftart, Groesse, FontStyle.Bold)
        Else
            f = New Font(Schriftart, Groesse)
        End If

        'Prüfen: Text breiter als Seite? -> Neuen Font wählen oder Zeilenumbruch durchführen
        If (wPage - CInt(Dialog_Info.Panel_Logo.BackgroundImage.Width / 8)) < gr.MeasureString(Text, f).Width Then
            'Text passt nicht in die Zeile -> richtigen Zeilenumbruch / Fontgröße finden
            AnzZeichen = Text.Length
            ' The available width is the page width minus the logo width as drawn on page 1.
            width = wPage - CInt(Dialog_Info.Panel_Logo.BackgroundImage.Width / 8)

            ' Counts how many leading characters fit in that width. The loop stops at the latest
            ' when the prefix is empty.
            While (gr.MeasureString(Left(Text, AnzZeichen), f).Width > width)
                AnzZeichen -= 1
            End While

            'Zeile zu lang -> Ersten möglichen Zeilenumbruch oberhalb der Seitenbreite finden
            pos = InStr(Text.Length - AnzZeichen, StrReverse(Text), " ")

            ' The space is searched in the reversed title from position Length - AnzZeichen, which
            ' finds the last space at or before original position AnzZeichen + 1. Example: "Neubau
            ' Wohnhaus Sued" (20 characters) with 12 fitting characters finds the space at
            ' original position 7, giving "Neubau" and " Wohnhaus Sued".
            If pos > 0 Then
                'Erster Umbruch von hinten möglich
                Text = Left(Text, Text.Length - pos) & vbCrLf & Right(Text, pos)
            Else
                'Gibt es mir vorne möglich?
                pos = InStr(AnzZeichen, Text, " ")
                ' Fallback: the first space after the fitting prefix is used, and the break goes
                ' right after it.
                If pos > 0 Then
                    Text = Left(Text, pos) & vbCrLf & Right(Text, Text.Length - pos)
                End If

                ' The text is measured with its line break, so the widest line decides. The font
                ' shrinks by one point per pass and is always rebuilt in bold, whatever Fett was.
                While gr.MeasureString(Text, f).Width > width
                    Groesse -= 1
                    f = New Font(Schriftart, Groesse, FontStyle.Bold)
                End While
            End If
        End If

        sf.Alignment = StringAlignment.Center
        ' The box starts right of the logo and is as tall as the possibly two-line measured text.
        rec = New Rectangle(xPage + CInt(Dialog_Info.Panel_Logo.BackgroundImage.Width / 8), yPos, wPage - CInt(Dialog_Info.Panel_Logo.BackgroundImage.Width / 8), CInt(gr.MeasureString(Text, f).Height))

        gr.DrawString(Text, f, System.Drawing.Brushes.Black, rec, sf)
    End Sub


    ''' <summary>
    ''' Draws 6-point Arial text with xPos/yPos given relative to the page origin, vertically
    ''' centred in a band of yHeight. The parameters shadow the module cursor, which is neither read
    ''' nor changed.
    ''' </summary>
    Private Sub Print_Left_Center_Norm_6(ByVal Text As String, _
                                         ByVal xPos As Integer, _
                                         ByVal yPos As Integer, _
                                         ByVal yHeight As Integer, _
                                         ByVal gr As System.Drawing.Graphics)
        Dim f As New Font("Arial", 6)
        Dim sf As New StringFormat

        sf.Alignment = StringAlignment.Near
        sf.LineAlignment = StringAlignment.Center
        gr.DrawString(Text, f, System.Drawing.Brushes.Black, _
                      xPage + xPos, yPage + yPos + (yHeight / 2), sf)
    End Sub

#End Region

#Region "Umrechnungsfunktionen"
    'Diese Funktionen werden gebraucht um das Ausgabefenster auf allen Auflösungen nahe an DIN A4 zu bekommen

    'By default: UWinMainForm Resolution: 1145x1985 (easier to calculate)
#End Region

    ''' <summary>
    ''' Scales a width measured against a 1145-unit reference to the page width. For example, 229
    ''' maps to one fifth of wPage, rounded by CInt.
    ''' </summary>
    Private Function Get_Zoll_u_width(ByVal Pixel As Integer) As Integer
        Return CInt((Pixel * wPage) / 1145)
    End Function

    ''' <summary>
    ''' Same scaling for heights against a 1985-unit reference using hPage. For example, 397 maps to
    ''' one fifth of hPage.
    ''' </summary>
    Private Function Get_Zoll_u_height(ByVal Pixel As Integer) As Integer
        Return CInt((Pixel * hPage) / 1985)
    End Function

#End Region

End Module

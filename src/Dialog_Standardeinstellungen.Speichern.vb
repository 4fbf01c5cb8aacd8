' Copies the settings shown in this dialog into the shared DEFAULT_Projekt record and keeps the
' dialog's dependent controls in step with the user's choices. Save_Var writes one group after
' another: address, site, building, facade, window, frame, glazing, installation and roller
' shutter. Along the way it calls Save_Var_Rahmenanteil, Save_Var_Sprossen and finally
' Save_Var_Austauschfenster. Only OK calls it, so Cancel leaves DEFAULT_Projekt as it was. The
' form-level flag bLoad is set while the form load and the Standard button refill the controls
' through Update_Anzeige, and every Save_Var routine does nothing while it is True.
Imports System.Math

Partial Public Class Dialog_Standardeinstellungen
    Inherits System.Windows.Forms.Form

#Region "Init Dialog, Save und Exit"
    'Variablen abspeichern
    Private Sub Save_Var()

        ' While bLoad is True the whole copy is skipped, so nothing reaches DEFAULT_Projekt while
        ' the dialog is being filled from it.
        If bLoad = False Then
            'Allgemein FensterChecker
            DEFAULT_Projekt.FensterChecker.EMail = TB_FeC_Email.Text
            DEFAULT_Projekt.FensterChecker.Firma = TB_FeC_Firma.Text
            DEFAULT_Projekt.FensterChecker.Land = TB_FeC_Land.Text
            DEFAULT_Projekt.FensterChecker.Name = TB_FeC_Name.Text
            DEFAULT_Projekt.FensterChecker.Nr = TB_FeC_Nr.Text
            DEFAULT_Projekt.FensterChecker.Ort = TB_FeC_Ort.Text
            DEFAULT_Projekt.FensterChecker.PLZ = TB_FeC_PLZ.Text
            DEFAULT_Projekt.FensterChecker.Strasse = TB_FeC_Strasse.Text
            DEFAULT_Projekt.FensterChecker.Telefon = TB_FeC_Telefon.Text
            'Standort
            DEFAULT_Projekt.Standort.Breitengrad = TB_Breitengrad.Text
            DEFAULT_Projekt.Standort.Laengengrad = TB_Laengengrad.Text
            DEFAULT_Projekt.Standort.Bundesland = TB_Bundesland.Text
            DEFAULT_Projekt.Standort.Fluglaerm = ChB_Fluglaerm.Checked
            DEFAULT_Projekt.Standort.HoeheNN = TB_Hoehe.Text
            DEFAULT_Projekt.Standort.Jahresniederschlag = TB_Menge_Schlagregen.Text
            DEFAULT_Projekt.Standort.Radon = TB_Radon.Text
            DEFAULT_Projekt.Standort.Schlagregen_Gruppe = TB_Schlagregen.Text
            DEFAULT_Projekt.Standort.SommerKlimaregion = TB_Klima.Text
            DEFAULT_Projekt.Standort.strTRY = TB_Testreferenzjahr.Text
            DEFAULT_Projekt.Standort.Windgeschwindigkeit = TB_Windgeschwindigkeit.Text
            DEFAULT_Projekt.Standort.Windzone = TB_Windlastzone.Text
            '----------------
            'Gebaeudeinformation
            DEFAULT_Projekt.GebaeudeInfo.Baujahr = NUD_Gebaeude_Baujahr.Value
            DEFAULT_Projekt.GebaeudeInfo.Gebaeudehoehe = Get_Const_Gebaeudehoehe(CB_Gebaeudehoehe.Text)
            DEFAULT_Projekt.GebaeudeInfo.GebNutzung = Get_Const_GebNutzung(CB_Gebaeudenutzung.Text)
            DEFAULT_Projekt.GebaeudeInfo.Gebaeudetyp = Get_Const_Gebaeudetyp(CB_Gebaeudetyp.Text)
            DEFAULT_Projekt.GebaeudeInfo.Heizsystem = Get_Const_Heizsystem(CB_Heizsystem.Text)
            DEFAULT_Projekt.GebaeudeInfo.Geschosszahl = Get_Const_Geschosszahl(CB_Geschosszahl.Text)
            DEFAULT_Projekt.GebaeudeInfo.istSaniert = ChB_Saniert.Checked
            DEFAULT_Projekt.GebaeudeInfo.JahrSaniert = NUD_Saniert.Value
            DEFAULT_Projekt.GebaeudeInfo.Lueftung = Get_Const_Lueftung(CB_Lueftung.Text)
            DEFAULT_Projekt.GebaeudeInfo.Restnutzung = NUD_Restnutzung.Value
            DEFAULT_Projekt.GebaeudeInfo.SollTemperaturen = NUD_SollTemperaturen.Value
            '--------------------
            'Standort Fassade
            DEFAULT_Projekt.Fassade.Himmelsrichtung = Get_HimmelsrichtungsWinkel(CB_Fassade_Orientierung.Text)
            DEFAULT_Projekt.Fassade.Strahlungsaustausch = Get_Const_Strahlungsaustausch(CB_Strahlungsaustausch.Text)
            DEFAULT_Projekt.Fassade.Windexposition = Get_Const_Windexposition(CB_Windexposition.Text)
            'Aussenlaermsituationlaerm
            If RB_keinAussenlaerm.Checked = True Then
                DEFAULT_Projekt.Fassade.Aussenlaermsituation = enuAussenlaermsituation.kein
            ElseIf RB_Schalldaemmung.Checked = True Then
                DEFAULT_Projekt.Fassade.Aussenlaermsituation = enuAussenlaermsituation.Schalldaemmung_erechnet
            ElseIf RB_Beurteilungspegel.Checked = True Then
                DEFAULT_Projekt.Fassade.Aussenlaermsituation = enuAussenlaermsituation.Beurteilungspegel_berechnet
            ElseIf RB_Abschaetzung.Checked = True Then
                DEFAULT_Projekt.Fassade.Aussenlaermsituation = enuAussenlaermsituation.Grobabschaetzung_Laerm_aus_StrausSchienenverkehr
            End If
            ' Both noise values are stored whichever radio button is chosen, even though each
            ' input is enabled only with its own button.
            DEFAULT_Projekt.Fassade.Schalldaemmung = NUD_Schalldaemmung.Value		'dB
            DEFAULT_Projekt.Fassade.Beurteilungspegel = NUD_Beurteilungspegel.Value	'dB(A)
            'Strassenverkehr	
            If ChB_Strassenverkehr.Checked = True Then
                DEFAULT_Projekt.Fassade.Strassenverkehr = True
            Else
                DEFAULT_Projekt.Fassade.Strassenverkehr = False
            End If
            ' Road situation and traffic volume are stored even when the road-traffic box is
            ' clear, so they keep the combo selections for later.
            DEFAULT_Projekt.Fassade.Strassenverkehrssituation = Get_Const_Strassenverkehrssituation(CB_Strassensituation.Text)
            DEFAULT_Projekt.Fassade.StrassenVerkehrtsaufkommen = Get_Const_StrassenVerkehrtsaufkommen(CB_StrassenVerkehrtsaufkommen.Text)
            'Schienenverkehr
            If ChB_Schienenverkehr.Checked = True Then
                DEFAULT_Projekt.Fassade.Schienenverkehr = True
            Else
                DEFAULT_Projekt.Fassade.Schienenverkehr = False
            End If
            DEFAULT_Projekt.Fassade.Schienenverkehrssituation = Get_Const_Schienenverkehrssituation(CB_Schienenverkehr.Text)
            '--------------------
            'Fensterinformation / Modul Bestand
            'Modul Allgemein Fenster Info
            DEFAULT_Projekt.Fenster.Fensterinfo.Anzahl = 1
            DEFAULT_Projekt.Fenster.Fensterinfo.Schallschutzfenster = ChB_Schallschutzfenster.Checked
            DEFAULT_Projekt.Fenster.Fensterinfo.BaujahrAbweichend = ChB_Fenster_Baujahr.Checked
            ' CB_Baujahr is read even when hidden. With ChB_Fenster_Baujahr clear, its handler has
            ' filled it from the building year's age class, as of the moment the box was cleared.
            DEFAULT_Projekt.Fenster.Fensterinfo.Baujahr = Get_Const_Baujahr(CB_Baujahr.Text)
            DEFAULT_Projekt.Fenster.Fensterinfo.OrientierungAbweichend = ChB_Fenster_Orientierung.Checked
            ' As with the year, clearing ChB_Fenster_Orientierung copies the facade orientation
            ' text into this combo before it is read here.
            DEFAULT_Projekt.Fenster.Fensterinfo.Himmelsrichtung = Get_HimmelsrichtungsWinkel(CB_Fenster_Orientierung.Text)
            DEFAULT_Projekt.Fenster.Fensterinfo.Neigung = Get_Const_Neigung(CB_Neigung.Text)
            DEFAULT_Projekt.Fenster.Fensterinfo.Brandschutz = Get_Const_Brandschutz(CB_Brandschutz.Text)
            DEFAULT_Projekt.Fenster.Fensterinfo.Sicherheit = Get_Const_Sicherheit(CB_Sicherheit.Text)
            DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Links = ChB_links.Checked
            DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Rechts = ChB_rechts.Checked
            DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Oben = ChB_oben.Checked
            DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Vorne = ChB_vorne.Checked
            'Rahmen
            DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenart = Get_Const_Rahmenart(CB_Rahmenart.Text)
            DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial = Get_Const_Rahmenmaterial(CB_Rahmenmaterial.Text)
            'Rahmenmaterial Detail
            Select Case DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial
                Case Holz 'Holz
                    DEFAULT_Projekt.Fenster.Rahmeninfo.RahmenmaterialArt = Get_Const_RahmenHolz(CB_Holz.Text)
                Case HolzAlu 'Holz-Alu
                    DEFAULT_Projekt.Fenster.Rahmeninfo.RahmenmaterialArt = Get_Const_RahmenHolzAlu(CB_HolzAlu.Text)
                Case Kunststoff 'Kunststoff
                    DEFAULT_Projekt.Fenster.Rahmeninfo.RahmenmaterialArt = Get_Const_RahmenKunststoff(CB_Kunststoff.Text)
                Case AluStahlEdel 'Alu/Stahl
                    DEFAULT_Projekt.Fenster.Rahmeninfo.RahmenmaterialArt = Get_Const_RahmenAluStahl(CB_AluStahl.Text)
            End Select
            DEFAULT_Projekt.Fenster.Rahmeninfo.Blendrahmen = NUD_Blendrahmen.Value
            DEFAULT_Projekt.Fenster.Rahmeninfo.Fluegelrahmen = NUD_Fluegelrahmen.Value
            DEFAULT_Projekt.Fenster.Rahmeninfo.Funktionsfugen = Get_Const_Funktionsfugen(CB_Funktionsfuge.Text)
            DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenluefter = Get_Const_Rahmenluefter(Me.CB_Rahmenluefter.Text)
            ' Frame-share geometry is written by its own routine, which repeats the bLoad check so
            ' it can also be called alone.
            Save_Var_Rahmenanteil()
            'Verglasung
            DEFAULT_Projekt.Fenster.Verglasungsinfo1.Baujahr = Get_Const_Baujahr(CB_Verglasung_BaujahrgleichFenster.Text)
            DEFAULT_Projekt.Fenster.Verglasungsinfo1.gleichFenster = ChB_Verglasung_BaujahrgleichFenster.Checked
            DEFAULT_Projekt.Fenster.Verglasungsinfo1.RandverbundAbstand = Get_Const_RandverbundAbstand(CB_Verglasung_Randverbund.Text)
            DEFAULT_Projekt.Fenster.Verglasungsinfo1.Scheibenzwischenraeume = Get_Const_Scheibenzwischenraeume(CB_Verglasung_Scheibenzwischenraeume.Text)
            'Sprossen
            Save_Var_Sprossen()

            DEFAULT_Projekt.Fenster.Verglasungsinfo1.Verglasungsaufbau = Get_Const_Verglasungsaufbau(CB_Verglasungsaufbau.Text)
            DEFAULT_Projekt.Fenster.Verglasungsinfo1.Beschichtung = Get_Const_Beschichtung(CB_Verglasung_Beschichtung.Text)
            DEFAULT_Projekt.Fenster.Verglasungsinfo1.Messwert = ChB_Verglasung_MesswertEingabe.Checked
            ' The measured Ug value is stored even when its input is disabled because measurement
            ' entry is off; the Messwert flag tells which to use.
            DEFAULT_Projekt.Fenster.Verglasungsinfo1.UgWert_Messwert = NUD_Verglasung_Ug.Value
            DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Beschlag = ChB_Verglasung_Beschlag.Checked
            DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Gasfuellung = ChB_Verglasung_Gasfuellung.Checked
            DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Schaeden = ChB_Verglasung_Schaeden.Checked
            'Einbauinfo
            DEFAULT_Projekt.Fenster.Einbauinfo.Einbausituation = Get_Const_Einbausituation(CB_Einbausituation.Text)
            DEFAULT_Projekt.Fenster.Einbauinfo.erschwerterAusbau = ChB_erschwerterAusbau.Checked
            ' Only the "Ja" radio buttons are read, so False means either the "no" option or no
            ' choice made.
            DEFAULT_Projekt.Fenster.Einbauinfo.FugeAussen = RB_Schlagregen_Ja.Checked
            DEFAULT_Projekt.Fenster.Einbauinfo.FugeInnen = RB_Luftdicht_Ja.Checked
            'Rollladen/Rolladenkasten
            DEFAULT_Projekt.Fenster.Rollladen.Rollladenkasten = Get_Const_Rollladenkasten(CB_Rollladenkasten.Text)
            DEFAULT_Projekt.Fenster.Rollladen.Hohe_AufsatzRK = NUD_Hoehe_RK.Value
            DEFAULT_Projekt.Fenster.Rollladen.Vorbau_Behang = Get_Const_RK_Vorbau_Behang(CB_Vorbau_Behang.Text)
            DEFAULT_Projekt.Fenster.Rollladen.UWert_AufsatzRK = Get_Const_RK_Aufsatz_UWert(CB_Aufsatz_UWert.Text)
            DEFAULT_Projekt.Fenster.Rollladen.Bedienung = Get_Const_Bedienung(CB_Bedienung.Text)

            '------------------------
            'Fenster Austausch Modul
            Save_Var_Austauschfenster()
        End If
    End Sub

    'Save_Var: Sprossen
    Private Sub Save_Var_Sprossen()
        ' Same bLoad guard as Save_Var, so calls during dialog filling write nothing.
        If bLoad = False Then
            ' With the bars box clear, both values become 0 whatever the combos show; the checkbox
            ' handler also blanks those combos.
            If ChB_Verglasung_Sprossen.Checked = False Then
                DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenArt = 0
                DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenKreuz = 0
            Else
                DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenArt = Get_Const_SprossenArt(Me.CB_Verglasung_Sprossen.Text)
                DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenKreuz = Get_Const_SprossenKreuz(CB_Verglasung_SprossenKreuz.Text)
            End If
        End If
    End Sub
    'Save_var: RahmenAnteil
    Private Sub Save_Var_Rahmenanteil()
        If bLoad = False Then
            ' Frame-share geometry of the existing window comes only from up-down controls; all
            ' lengths are in metres.
            DEFAULT_Projekt.Fenster.Rahmenanteil.Fenstertyp = NUD_Fenstertyp.Value
            DEFAULT_Projekt.Fenster.Rahmenanteil.a = NUD_a.Value 'in m
            DEFAULT_Projekt.Fenster.Rahmenanteil.b1 = NUD_b1.Value 'in m
            DEFAULT_Projekt.Fenster.Rahmenanteil.b2 = NUD_b2.Value 'in m
            DEFAULT_Projekt.Fenster.Rahmenanteil.h1 = NUD_h1.Value 'in m
            DEFAULT_Projekt.Fenster.Rahmenanteil.h2 = NUD_h2.Value 'in m
            ' The bRV flags record which edge lengths apply. The matching RV lengths below are
            ' stored whether or not their flag is set.
            DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_oben = ChB_RV_oben.Checked '= RV in m
            DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_Seite_h1 = ChB_RV_h1.Checked '= RV_links/rechts in m
            DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_Seite_h2 = ChB_RV_h2.Checked '= RV_links/rechts _unter_h2 in m
            DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_unten = ChB_RV_unten.Checked '= RV in m
            DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_unter_h2 = ChB_RV_unter_h2.Checked '= RV_unter_h2 in m

            DEFAULT_Projekt.Fenster.Rahmenanteil.RV_oben = NUD_RV_oben.Value 'in m
            DEFAULT_Projekt.Fenster.Rahmenanteil.RV_Seite_h1 = NUD_RV_Seite_h1.Value 'in m
            DEFAULT_Projekt.Fenster.Rahmenanteil.RV_Seite_h2 = NUD_RV_Seite_h2.Value 'in m
            DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unten = NUD_RV_unten.Value 'in m
            DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unter_h2 = NUD_RV_unter_h2.Value 'in m
        End If
    End Sub
    'Save_var: Fensteraustausch
    Private Sub Save_Var_Austauschfenster()
        ' Guarded by bLoad like the other Save_Var routines.
        If bLoad = False Then
            'Geometrie
            If RB_neuerFenstertyp.Checked = True Then
                DEFAULT_Projekt.Fenster.Austauschfenster.F_Geometrie = F_neuerFenstertyp
            ElseIf RB_FenstertypVonBestand.Checked = True Then
                DEFAULT_Projekt.Fenster.Austauschfenster.F_Geometrie = F_VonBestand
            End If
            'Rahmenanteil.a etc.
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.Fenstertyp = NUD_A_Fenstertyp.Value
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.a = NUD_A_a.Value 'in m
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.b1 = NUD_A_b1.Value 'in m
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.b2 = NUD_A_b2.Value 'in m
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.h1 = NUD_A_h1.Value 'in m
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.h2 = NUD_A_h2.Value 'in m
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_oben = NUD_A_RV_oben.Value 'in m
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_Seite_h1 = NUD_A_RV_h1.Value 'in m
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_Seite_h2 = NUD_A_RV_h2.Value 'in m
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_unten = NUD_A_RV_unten.Value 'in m
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_unter_h2 = NUD_A_RV_unter_h2.Value 'in m
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_oben = ChB_A_RV_oben.Checked '= RV in m
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_Seite_h1 = ChB_A_RV_h1.Checked '= RV_links/rechts in m
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_Seite_h2 = ChB_A_RV_h2.Checked '= RV_links/rechts _unter_h2 in m
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_unten = ChB_A_RV_unten.Checked '= RV in m
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_unter_h2 = ChB_A_RV_unter_h2.Checked '= RV_unter_h2 in m
            'Sprossen
            DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen_VonBestand = ChB_A_Sprossen.Checked
            DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen.SprossenArt = Get_Const_SprossenArt(Me.CB_A_Sprossen.Text)
            DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen.SprossenKreuz = Get_Const_SprossenKreuz(CB_A_SprossenKreuz.Text)
            'Rollladen
            DEFAULT_Projekt.Fenster.Austauschfenster.RL_VonBestand = ChB_A_RL_VonBestand.Checked
            ' As with geometry, RL_Typ is left unchanged when neither roller-shutter radio button
            ' is checked.
            If RB_A_RL_Aufsatz.Checked = True Then
                DEFAULT_Projekt.Fenster.Austauschfenster.RL_Typ = RL_neuAufsatz
            ElseIf RB_A_RL_entfaellt.Checked = True Then
                DEFAULT_Projekt.Fenster.Austauschfenster.RL_Typ = RL_entfaellt
            End If
            ' Height and transmission coefficient are stored regardless of the chosen
            ' roller-shutter type.
            DEFAULT_Projekt.Fenster.Austauschfenster.RL_Hoehe = NUD_A_RL_Hoehe.Value
            DEFAULT_Projekt.Fenster.Austauschfenster.RL_Durchgangskoeff = NUD_A_RL_Durchgangskoeff.Value
            'Referenztypen für Austauschfenster
            Dim ID As Integer = 0
            If IsNothing(CB_ReferenzTyp.Items) = False Then
                ' The loop stops at the first list item equal to the combo text; without a match
                ' ID falls back to 0. ID is used for both lists, so the combo must list the
                ' reference windows in the same order as REFERENZ_Fenster.
                For ID = 0 To CB_ReferenzTyp.Items.Count - 1
                    If CB_ReferenzTyp.Items(ID) = CB_ReferenzTyp.Text Then
                        Exit For
                    End If
                Next
                ' Example: with three items and no match the loop counter leaves the loop as 3,
                ' one past the last item index, and this line resets it to 0. With an empty list
                ' the loop does not run at all, and ID, still 0, equals Count and stays 0.
                If ID = CB_ReferenzTyp.Items.Count Then ID = 0

            End If
            ' The name is the combo text as typed. When nothing matched, it is stored next to the
            ' values of entry 0.
            DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.Bezeichnung = CB_ReferenzTyp.Text
            ' Each reference value is copied field by field from the REFERENZ_Fenster entry at
            ' index ID.
            DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.P_Durchlasswiderstand = REFERENZ_Fenster(ID).P_Durchlasswiderstand
            DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.R_Uf = REFERENZ_Fenster(ID).R_Uf
            DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.R_Werkstoff = REFERENZ_Fenster(ID).R_Werkstoff
            DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.V_g = REFERENZ_Fenster(ID).V_g
            DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.V_Psi = REFERENZ_Fenster(ID).V_Psi
            DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.V_Ug = REFERENZ_Fenster(ID).V_Ug
        End If
    End Sub

    'OK
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Saving comes before setting DialogResult and closing, so the caller finds
        ' DEFAULT_Projekt updated once the dialog returns OK.
        Save_Var()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    'Abbrechen
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel writes nothing. Control changes made by the handlers below stay in the form only
        ' and never reach DEFAULT_Projekt.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


#End Region

#Region "Dialogoberfläche"
    'Fenster Baujahr Checkbox
    Private Sub ChB_Fenster_Baujahr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Fenster_Baujahr.CheckedChanged
        ' A ticked box means the window year differs from the building year, so the year combo is
        ' shown for its own choice.
        If ChB_Fenster_Baujahr.Checked = True Then
            CB_Baujahr.Visible = True
        Else
            CB_Baujahr.Visible = False
            ' When the box is cleared, the combo is hidden and set to the text for the age class
            ' of the building year. Save_Var later reads this text.
            CB_Baujahr.Text = Get_Str_Baujahr(Get_Baualtersklasse(NUD_Gebaeude_Baujahr.Value))
        End If
    End Sub
    'Fensterorientierung
    Private Sub ChB_Fenster_Orientierung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Fenster_Orientierung.CheckedChanged
        If ChB_Fenster_Orientierung.Checked = True Then
            CB_Fenster_Orientierung.Enabled = True
        Else
            ' The facade orientation is copied before the combo is disabled, so Save_Var stores
            ' the facade direction for the window.
            CB_Fenster_Orientierung.Text = CB_Fassade_Orientierung.Text
            CB_Fenster_Orientierung.Enabled = False
        End If
    End Sub
    'Glas Baujahr gleich Fensterbaujahr
    Private Sub ChB_Glas_BaujahrgleichFenster_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Verglasung_BaujahrgleichFenster.CheckedChanged
        ' A ticked box means the glass is as old as the window, so the separate glass-year combo
        ' is hidden.
        If ChB_Verglasung_BaujahrgleichFenster.Checked = True Then
            CB_Verglasung_BaujahrgleichFenster.Visible = False
        Else
            CB_Verglasung_BaujahrgleichFenster.Visible = True
        End If
    End Sub
    'Glas Sprossen
    Private Sub ChB_Sprossen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Verglasung_Sprossen.CheckedChanged
        If ChB_Verglasung_Sprossen.Checked = True Then
            CB_Verglasung_Sprossen.Visible = True
            CB_Verglasung_SprossenKreuz.Visible = True
        Else
            CB_Verglasung_Sprossen.Visible = False
            CB_Verglasung_SprossenKreuz.Visible = False
            ' Clearing the bar combos means a later re-tick starts with no selection.
            ' Save_Var_Sprossen stores 0 for a clear box anyway.
            CB_Verglasung_Sprossen.Text = Nothing
            CB_Verglasung_SprossenKreuz.Text = Nothing
        End If
        ' Runs only after the combos are visible again. It hands over to the routine that copies
        ' bars into the replacement window when that window takes them from the existing one.
        If ChB_Verglasung_Sprossen.Checked = True Then
            Update_VonBestand_Sprossen()
        End If
    End Sub
    'Sprossen vom Bestand übernehmen
    Private Sub Update_VonBestand_Sprossen()
        ' Only when the replacement window is set to take its bars from the existing window.
        If ChB_A_Sprossen.Checked = True Then
            Set_Bestand_Sprossen()
        End If
    End Sub
    'Glasmesswert
    Private Sub ChB_MesswertEingabe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Verglasung_MesswertEingabe.CheckedChanged
        ' The Ug input can be edited only while measurement entry is ticked.
        If ChB_Verglasung_MesswertEingabe.Checked = True Then
            NUD_Verglasung_Ug.Enabled = True
        Else
            NUD_Verglasung_Ug.Enabled = False
        End If
    End Sub
    'Rahmenmaterial Holzart
    Private Sub CB_Rahmenmaterial_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Rahmenmaterial.SelectedIndexChanged
        ' All four detail combos are hidden first, so at most one is visible after the Select
        ' Case.
        CB_Holz.Visible = False
        CB_HolzAlu.Visible = False
        CB_AluStahl.Visible = False
        CB_Kunststoff.Visible = False
        ' The combo shown here is the one Save_Var reads only if Holz, AluStahlEdel, Kunststoff
        ' and HolzAlu equal 1, 2, 3 and 4. Any other material value leaves all four hidden.
        Select Case Get_Const_Rahmenmaterial(CB_Rahmenmaterial.Text)
            Case 1
                CB_Holz.Visible = True
            Case 2
                CB_AluStahl.Visible = True
            Case 3
                CB_Kunststoff.Visible = True
            Case 4
                CB_HolzAlu.Visible = True
        End Select
    End Sub
    'Aussenlärmsituation
    Private Sub RB_Schalldaemmung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Schalldaemmung.CheckedChanged
        ' Within a radio group, CheckedChanged fires for the button losing its check too. That
        ' disables the input belonging to the option just left.
        If RB_Schalldaemmung.Checked = True Then
            NUD_Schalldaemmung.Enabled = True
        Else
            NUD_Schalldaemmung.Enabled = False
        End If
    End Sub
    Private Sub RB_Beurteilungspegel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Beurteilungspegel.CheckedChanged
        ' Same pattern as the sound-insulation option: this input is enabled only while its radio
        ' button is selected.
        If RB_Beurteilungspegel.Checked = True Then
            NUD_Beurteilungspegel.Enabled = True
        Else
            NUD_Beurteilungspegel.Enabled = False
        End If
    End Sub
    Private Sub RB_Abschaetzung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Abschaetzung.CheckedChanged
        ' For the rough estimate the whole panel of road and rail inputs is enabled or disabled at
        ' once.
        If RB_Abschaetzung.Checked = True Then
            Panel_Abschaetzung.Enabled = True
        Else
            Panel_Abschaetzung.Enabled = False
        End If
    End Sub
    'Rollladenkasten
    Private Sub CB_Rollladenkasten_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Rollladenkasten.SelectedIndexChanged
        ' A top-mounted box shows the height panel and a front-mounted box shows the curtain
        ' combo. Every other type hides both.
        If Get_Const_Rollladenkasten(CB_Rollladenkasten.Text) = RLKAufsatz Then 'Aufsatz
            CB_Vorbau_Behang.Visible = False
            Panel_Hoehe_AufbauRK.Visible = True
        ElseIf Get_Const_Rollladenkasten(CB_Rollladenkasten.Text) = RLKVorbau Then 'Vorbaurollladen
            CB_Vorbau_Behang.Visible = True
            Panel_Hoehe_AufbauRK.Visible = False
        Else
            CB_Vorbau_Behang.Visible = False
            Panel_Hoehe_AufbauRK.Visible = False
        End If
    End Sub
    'Botton Standard
    Private Sub Button_Standard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Standard.Click

        ' bLoad stays True while the defaults are reset and redrawn, so any guarded Save_Var
        ' routine reached in between writes nothing. It is cleared afterwards so OK saves again.
        bLoad = True
        Set_StandardDEFAULT()
        Update_Anzeige()
        bLoad = False

    End Sub


    'Dialog Form Load
    Private Sub Dialog_Standardeinstellungen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Same bracketing as the Standard button: the controls are filled from the current data
        ' with saving switched off, then saving is enabled again.
        bLoad = True
        Update_Anzeige()
        bLoad = False

    End Sub


#End Region


End Class

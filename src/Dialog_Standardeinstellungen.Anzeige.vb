' Copies the default project settings held in DEFAULT_Projekt into the dialog's controls, from
' model to screen only. Update_Anzeige is the entry point: it fills the contact fields, reloads
' the reference-type list from REFERENZ_Fenster, then calls Update_Anzeige_Austauschfenster, which
' runs the frame-type, glazing-bar and roller-shutter helpers for the replacement window before
' selecting the reference window by its name. After that it fills the location, building, facade,
' window, frame, glazing, installation and roller-shutter controls. Enum values are turned into
' display text by Get_Str_ functions, and numeric values go straight into the Value of the NUD_
' controls.
Partial Public Class Dialog_Standardeinstellungen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The two radio buttons are chosen by comparing F_Geometrie with F_neuerFenstertyp: equal
    ''' checks the new-type option, any other value checks the from-existing option. The rest copies
    ''' frame type, dimensions, edge flags and edge amounts from Austauschfenster.F_Rahmenanteil
    ''' into the A_ controls.
    ''' </summary>
    Private Sub Update_Anzeige_A_Fenstertyp()
        ' Only the matching option is set to True here; the other radio button is not explicitly
        ' set to False.
        If DEFAULT_Projekt.Fenster.Austauschfenster.F_Geometrie = F_neuerFenstertyp Then
            RB_neuerFenstertyp.Checked = True
        Else
            RB_FenstertypVonBestand.Checked = True
        End If
        NUD_A_Fenstertyp.Value = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.Fenstertyp
        NUD_A_b1.Value = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.b1
        NUD_A_b2.Value = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.b2
        NUD_A_h1.Value = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.h1
        NUD_A_h2.Value = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.h2
        NUD_A_a.Value = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.a
        ' The edge flags and the edge amounts set further down are copied independently, so an
        ' amount is shown even when its flag is off.
        ChB_A_RV_oben.Checked = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_oben
        ChB_A_RV_unten.Checked = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_unten
        ChB_A_RV_unter_h2.Checked = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_unter_h2
        ChB_A_RV_h1.Checked = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_Seite_h1
        ChB_A_RV_h2.Checked = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_Seite_h2
        NUD_A_RV_oben.Value = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_oben
        NUD_A_RV_h1.Value = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_Seite_h1
        NUD_A_RV_h2.Value = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_Seite_h2
        NUD_A_RV_unten.Value = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_unten
        NUD_A_RV_unter_h2.Value = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_unter_h2
    End Sub

    Private Sub Update_Anzeige_A_Rollladen()
        ChB_A_RL_VonBestand.Checked = DEFAULT_Projekt.Fenster.Austauschfenster.RL_VonBestand
        ' nicht_bestimmt and kein_Rollladen select no option, so whichever shutter radio button
        ' was checked before stays checked. For example, with RL_Typ = kein_Rollladen, neither
        ' RB_A_RL_entfaellt nor RB_A_RL_Aufsatz is touched. An enum value not listed here also
        ' changes nothing.
        Select Case DEFAULT_Projekt.Fenster.Austauschfenster.RL_Typ
            Case enuRollladen_Typ.nicht_bestimmt, enuRollladen_Typ.kein_Rollladen
            Case enuRollladen_Typ.Rollladen_entfaellt
                RB_A_RL_entfaellt.Checked = True

            Case enuRollladen_Typ.Rollladen_Aufsatz
                RB_A_RL_Aufsatz.Checked = True
        End Select
        ' Height and transmission coefficient are shown whatever the shutter type is.
        NUD_A_RL_Hoehe.Value = DEFAULT_Projekt.Fenster.Austauschfenster.RL_Hoehe
        NUD_A_RL_Durchgangskoeff.Value = DEFAULT_Projekt.Fenster.Austauschfenster.RL_Durchgangskoeff
    End Sub

    ''' <summary>
    ''' Unlike the glazing-bar block for the existing window in Update_Anzeige, the bar type and
    ''' cross texts are always written, even when no bars are set.
    ''' </summary>
    Private Sub Update_Anzeige_A_Sprossen()
        ChB_A_Sprossen.Checked = DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen_VonBestand
        CB_A_Sprossen.Text = Get_Str_SprossenArt(DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen.SprossenArt)
        CB_A_SprossenKreuz.Text = Get_Str_SprossenKreuz(DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen.SprossenKreuz)
    End Sub

    ''' <summary>
    ''' Runs the three replacement-window helpers and then sets the reference type. It depends on
    ''' CB_ReferenzTyp already holding the list that Update_Anzeige loads just before calling this
    ''' method.
    ''' </summary>
    Private Sub Update_Anzeige_Austauschfenster()
        Update_Anzeige_A_Fenstertyp()
        ' 20110518 nach vorne gezogen, weil: Austauschfenster.Referenzfenster.Bezeichnung benötigt wird.
        Update_Anzeige_A_Sprossen()
        Update_Anzeige_A_Rollladen()
        ' The name is written as text into a list that was refilled from REFERENZ_Fenster just
        ' before, so a name that is not in that array shows as text with no matching entry.
        CB_ReferenzTyp.Text = DEFAULT_Projekt.Fenster.Austauschfenster.Referenzfenster.Bezeichnung
    End Sub

    ''' <summary>
    ''' Fills every control from DEFAULT_Projekt. Sections are written in a fixed order, and the
    ''' reference list must be loaded before Update_Anzeige_Austauschfenster runs. Several branches
    ''' write only the controls of the chosen case and leave the other controls as they were.
    ''' </summary>
    Private Sub Update_Anzeige()
        'UWin Meldungen:
        ' 20100413 In diese Sub "Update_Anzeige" kommen ALLE Elemente rein, die direkt angezeigt werden sollen.

        TB_FeC_Email.Text = DEFAULT_Projekt.FensterChecker.EMail
        TB_FeC_Firma.Text = DEFAULT_Projekt.FensterChecker.Firma
        TB_FeC_Land.Text = DEFAULT_Projekt.FensterChecker.Land
        TB_FeC_Name.Text = DEFAULT_Projekt.FensterChecker.Name
        TB_FeC_Nr.Text = DEFAULT_Projekt.FensterChecker.Nr
        TB_FeC_Ort.Text = DEFAULT_Projekt.FensterChecker.Ort
        TB_FeC_PLZ.Text = DEFAULT_Projekt.FensterChecker.PLZ
        TB_FeC_Strasse.Text = DEFAULT_Projekt.FensterChecker.Strasse
        TB_FeC_Telefon.Text = DEFAULT_Projekt.FensterChecker.Telefon

        'Die Combobox "ReferenzTyp" wird bei jedem Start neu eingelesen
        CB_ReferenzTyp.Items.Clear()
        ' Clearing first keeps repeated calls from adding duplicate entries. If REFERENZ_Fenster
        ' is Nothing the list stays empty, and an empty array gives no passes because the loop
        ' runs 0 To -1.
        If Not IsNothing(REFERENZ_Fenster) Then
            ' Entries are added in array order right after the clear, so item index i in the combo
            ' box corresponds to REFERENZ_Fenster(i).
            For i As Integer = 0 To REFERENZ_Fenster.Length - 1
                CB_ReferenzTyp.Items.Add(REFERENZ_Fenster(i).Bezeichnung)
            Next
        End If


        ' Called only after the reference list is filled, because it ends by setting
        ' CB_ReferenzTyp.Text to a name from that list.
        Update_Anzeige_Austauschfenster()

        ' ------------------------------------------
        ' Standort:
        TB_Breitengrad.Text = DEFAULT_Projekt.Standort.Breitengrad
        TB_Laengengrad.Text = DEFAULT_Projekt.Standort.Laengengrad
        TB_Bundesland.Text = DEFAULT_Projekt.Standort.Bundesland
        ChB_Fluglaerm.Checked = DEFAULT_Projekt.Standort.Fluglaerm
        TB_Hoehe.Text = DEFAULT_Projekt.Standort.HoeheNN
        TB_Menge_Schlagregen.Text = DEFAULT_Projekt.Standort.Jahresniederschlag
        TB_Radon.Text = DEFAULT_Projekt.Standort.Radon
        TB_Schlagregen.Text = DEFAULT_Projekt.Standort.Schlagregen_Gruppe
        TB_Klima.Text = DEFAULT_Projekt.Standort.SommerKlimaregion
        TB_Testreferenzjahr.Text = DEFAULT_Projekt.Standort.strTRY
        TB_Windgeschwindigkeit.Text = DEFAULT_Projekt.Standort.Windgeschwindigkeit
        TB_Windlastzone.Text = DEFAULT_Projekt.Standort.Windzone

        ' ------------------------------------------
        ' Gebäude:
        NUD_Gebaeude_Baujahr.Value = DEFAULT_Projekt.GebaeudeInfo.Baujahr
        ' Each building enum is turned into its display text by its own Get_Str_ function, and the
        ' combo box shows whatever string that function returns.
        CB_Gebaeudehoehe.Text = Get_Str_Gebaeudehoehe(DEFAULT_Projekt.GebaeudeInfo.Gebaeudehoehe)
        CB_Gebaeudenutzung.Text = Get_Str_GebNutzung(DEFAULT_Projekt.GebaeudeInfo.GebNutzung)
        CB_Gebaeudetyp.Text = Get_Str_Gebaeudetyp(DEFAULT_Projekt.GebaeudeInfo.Gebaeudetyp)
        CB_Heizsystem.Text = Get_Str_Heizsystem(DEFAULT_Projekt.GebaeudeInfo.Heizsystem)
        CB_Geschosszahl.Text = Get_Str_Geschosszahl(DEFAULT_Projekt.GebaeudeInfo.Geschosszahl)
        ChB_Saniert.Checked = DEFAULT_Projekt.GebaeudeInfo.istSaniert
        ' The renovation year is shown even when istSaniert is False.
        NUD_Saniert.Value = DEFAULT_Projekt.GebaeudeInfo.JahrSaniert
        CB_Lueftung.Text = Get_Str_Lueftung(DEFAULT_Projekt.GebaeudeInfo.Lueftung)
        NUD_Restnutzung.Value = DEFAULT_Projekt.GebaeudeInfo.Restnutzung
        NUD_SollTemperaturen.Value = DEFAULT_Projekt.GebaeudeInfo.SollTemperaturen

        ' ------------------------------------------
        ' Fassade:
        CB_Fassade_Orientierung.Text = Get_Orientierung(DEFAULT_Projekt.Fassade.Himmelsrichtung)
        CB_Strahlungsaustausch.Text = Get_str_Strahlungsaustausch(DEFAULT_Projekt.Fassade.Strahlungsaustausch)
        CB_Windexposition.Text = Get_str_Windexposition(DEFAULT_Projekt.Fassade.Windexposition)

        ' nicht_bestimmt leaves all noise radio buttons as they were. Each other case fills only
        ' its own value control. For example, Beurteilungspegel_berechnet writes
        ' NUD_Beurteilungspegel, while NUD_Schalldaemmung keeps what it showed before. Values not
        ' listed do nothing.
        Select Case DEFAULT_Projekt.Fassade.Aussenlaermsituation
            Case enuAussenlaermsituation.nicht_bestimmt
            Case enuAussenlaermsituation.kein
                RB_keinAussenlaerm.Checked = True
            Case enuAussenlaermsituation.Schalldaemmung_erechnet
                RB_Schalldaemmung.Checked = True
                NUD_Schalldaemmung.Value = DEFAULT_Projekt.Fassade.Schalldaemmung
            Case enuAussenlaermsituation.Beurteilungspegel_berechnet
                RB_Beurteilungspegel.Checked = True
                NUD_Beurteilungspegel.Value = DEFAULT_Projekt.Fassade.Beurteilungspegel
            Case enuAussenlaermsituation.Grobabschaetzung_Laerm_aus_StrausSchienenverkehr
                RB_Abschaetzung.Checked = True
                ' Street situation and traffic volume texts are written only when Strassenverkehr
                ' is True. When it is False, only the checkbox is cleared and both combo texts
                ' stay as they were. Rail traffic below works the same way.
                If DEFAULT_Projekt.Fassade.Strassenverkehr = True Then
                    ChB_Strassenverkehr.Checked = True
                    CB_Strassensituation.Text = Get_Str_Strassenverkehrssituation(DEFAULT_Projekt.Fassade.Strassenverkehrssituation)
                    CB_StrassenVerkehrtsaufkommen.Text = Get_Str_StrassenVerkehrtsaufkommen(DEFAULT_Projekt.Fassade.StrassenVerkehrtsaufkommen)
                Else
                    ChB_Strassenverkehr.Checked = False
                End If
                If DEFAULT_Projekt.Fassade.Schienenverkehr = True Then
                    ChB_Schienenverkehr.Checked = True
                    CB_Schienenverkehr.Text = Get_Str_Schienenverkehrssituation(DEFAULT_Projekt.Fassade.Schienenverkehrssituation)
                Else
                    ChB_Schienenverkehr.Checked = False
                End If
        End Select


        ' ------------------------------------------
        ' Fenster:
        ChB_Schallschutzfenster.Checked = DEFAULT_Projekt.Fenster.Fensterinfo.Schallschutzfenster
        ChB_Fenster_Baujahr.Checked = DEFAULT_Projekt.Fenster.Fensterinfo.BaujahrAbweichend
        ' The year text is always written, even when the control is hidden right after.
        CB_Baujahr.Text = Get_Str_Baujahr(DEFAULT_Projekt.Fenster.Fensterinfo.Baujahr)
        ' CB_Baujahr is only hidden here. No branch sets Visible back to True, so once it is
        ' hidden, a later call with BaujahrAbweichend = True does not show it again.
        If DEFAULT_Projekt.Fenster.Fensterinfo.BaujahrAbweichend = False Then
            CB_Baujahr.Visible = False
        End If
        ChB_Fenster_Orientierung.Checked = DEFAULT_Projekt.Fenster.Fensterinfo.OrientierungAbweichend
        ' The orientation text is written whatever OrientierungAbweichend holds.
        CB_Fenster_Orientierung.Text = Get_Orientierung(DEFAULT_Projekt.Fenster.Fensterinfo.Himmelsrichtung)
        CB_Neigung.Text = Get_Str_Neigung(DEFAULT_Projekt.Fenster.Fensterinfo.Neigung)
        CB_Brandschutz.Text = Get_Str_Brandschutz(DEFAULT_Projekt.Fenster.Fensterinfo.Brandschutz)
        CB_Sicherheit.Text = Get_Str_Sicherheit(DEFAULT_Projekt.Fenster.Fensterinfo.Sicherheit)
        ChB_links.Checked = DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Links
        ChB_rechts.Checked = DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Rechts
        ChB_oben.Checked = DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Oben
        ChB_vorne.Checked = DEFAULT_Projekt.Fenster.Fensterinfo.Verschattung_Vorne

        ' Rahmenanteil:
        NUD_Fenstertyp.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.Fenstertyp
        ' Mirrors the frame block of Update_Anzeige_A_Fenstertyp, but reads Fenster.Rahmenanteil,
        ' the existing window, instead of Austauschfenster.F_Rahmenanteil.
        NUD_a.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.a
        NUD_b1.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.b1
        NUD_b2.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.b2
        NUD_h1.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.h1
        NUD_h2.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.h2
        ChB_RV_oben.Checked = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_oben
        ChB_RV_unten.Checked = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_unten
        ChB_RV_unter_h2.Checked = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_unter_h2
        ChB_RV_h1.Checked = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_Seite_h1
        ChB_RV_h2.Checked = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_Seite_h2

        NUD_RV_oben.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_oben
        NUD_RV_Seite_h1.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_Seite_h1
        NUD_RV_Seite_h2.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_Seite_h2
        NUD_RV_unten.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unten
        NUD_RV_unter_h2.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unter_h2

        ' Rahmeninfo:
        CB_Rahmenart.Text = Get_Str_Rahmenart(DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenart)
        CB_Rahmenmaterial.Text = Get_Str_Rahmenmaterial(DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial)
        ' Only the sub-type combo box for the selected material is written, and the same
        ' RahmenmaterialArt value is decoded by a different Get_Str_ function for each material.
        ' With Rahmenmaterial = Kunststoff, for example, only CB_Kunststoff changes, while
        ' CB_Holz, CB_HolzAlu and CB_AluStahl keep their earlier text. A material outside these
        ' four writes no sub-type.
        If DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial = Holz Then
            CB_Holz.Text = Get_Str_RahmenHolz(DEFAULT_Projekt.Fenster.Rahmeninfo.RahmenmaterialArt)
        ElseIf DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial = HolzAlu Then
            CB_HolzAlu.Text = Get_Str_RahmenHolzAlu(DEFAULT_Projekt.Fenster.Rahmeninfo.RahmenmaterialArt)
        ElseIf DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial = Kunststoff Then
            CB_Kunststoff.Text = Get_Str_RahmenKunststoff(DEFAULT_Projekt.Fenster.Rahmeninfo.RahmenmaterialArt)
        ElseIf DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenmaterial = AluStahlEdel Then
            CB_AluStahl.Text = Get_Str_RahmenAluStahl(DEFAULT_Projekt.Fenster.Rahmeninfo.RahmenmaterialArt)
        End If
        NUD_Blendrahmen.Value = DEFAULT_Projekt.Fenster.Rahmeninfo.Blendrahmen
        NUD_Fluegelrahmen.Value = DEFAULT_Projekt.Fenster.Rahmeninfo.Fluegelrahmen
        CB_Funktionsfuge.Text = Get_Str_Funktionsfugen(DEFAULT_Projekt.Fenster.Rahmeninfo.Funktionsfugen)
        CB_Rahmenluefter.Text = Get_Str_Rahmenluefter(DEFAULT_Projekt.Fenster.Rahmeninfo.Rahmenluefter)

        ' Verglasungsinfo:
        ChB_Verglasung_BaujahrgleichFenster.Checked = DEFAULT_Projekt.Fenster.Verglasungsinfo1.gleichFenster
        CB_Verglasung_BaujahrgleichFenster.Text = Get_Str_Baujahr(DEFAULT_Projekt.Fenster.Verglasungsinfo1.Baujahr)
        CB_Verglasung_Randverbund.Text = Get_Str_RandverbundAbstand(DEFAULT_Projekt.Fenster.Verglasungsinfo1.RandverbundAbstand)
        CB_Verglasung_Scheibenzwischenraeume.Text = Get_Str_Scheibenzwischenraeume(DEFAULT_Projekt.Fenster.Verglasungsinfo1.Scheibenzwischenraeume)
        ' SprossenArt.keine clears the checkbox and sets both bar texts to Nothing. Any other type
        ' checks the box and fills both texts through the helper functions.
        If DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenArt = SprossenArt.keine Then
            ChB_Verglasung_Sprossen.Checked = False
            CB_Verglasung_Sprossen.Text = Nothing
            CB_Verglasung_SprossenKreuz.Text = Nothing
        Else
            ChB_Verglasung_Sprossen.Checked = True
            CB_Verglasung_Sprossen.Text = Get_Str_SprossenArt(DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenArt)
            CB_Verglasung_SprossenKreuz.Text = Get_Str_SprossenKreuz(DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenKreuz)
        End If

        CB_Verglasungsaufbau.Text = Get_Str_Verglasungsaufbau(DEFAULT_Projekt.Fenster.Verglasungsinfo1.Verglasungsaufbau)
        CB_Verglasung_Beschichtung.Text = Get_Str_Beschichtung(DEFAULT_Projekt.Fenster.Verglasungsinfo1.Beschichtung)
        ChB_Verglasung_MesswertEingabe.Checked = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Messwert
        ' The measured Ug value is shown even when the Messwert checkbox is off.
        NUD_Verglasung_Ug.Value = DEFAULT_Projekt.Fenster.Verglasungsinfo1.UgWert_Messwert
        ChB_Verglasung_Beschlag.Checked = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Beschlag
        ChB_Verglasung_Gasfuellung.Checked = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Gasfuellung
        ChB_Verglasung_Schaeden.Checked = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Zustand_Schaeden

        ' Einbauinfo:
        CB_Einbausituation.Text = Get_Str_Einbausituation(DEFAULT_Projekt.Fenster.Einbauinfo.Einbausituation)
        ChB_erschwerterAusbau.Checked = DEFAULT_Projekt.Fenster.Einbauinfo.erschwerterAusbau
        ' Each boolean is mapped onto a radio pair: True checks the Ja option and False checks the
        ' Nein option, so exactly one button per pair is set to True.
        If DEFAULT_Projekt.Fenster.Einbauinfo.FugeInnen = True Then
            RB_Luftdicht_Ja.Checked = True
        Else
            RB_Luftdicht_Nein.Checked = True
        End If
        If DEFAULT_Projekt.Fenster.Einbauinfo.FugeAussen = True Then
            RB_Schlagregen_Ja.Checked = True
        Else
            RB_Schlagregen_Nein.Checked = True
        End If

        ' Rollladen:
        CB_Rollladenkasten.Text = Get_Str_Rollladenkasten(DEFAULT_Projekt.Fenster.Rollladen.Rollladenkasten)
        ' Box height and U-value are shown whatever box type Rollladenkasten holds.
        NUD_Hoehe_RK.Value = DEFAULT_Projekt.Fenster.Rollladen.Hohe_AufsatzRK
        CB_Aufsatz_UWert.Text = Get_Str_RK_Aufsatz_UWert(DEFAULT_Projekt.Fenster.Rollladen.UWert_AufsatzRK)
        CB_Vorbau_Behang.Text = Get_Str_RK_Vorbau_Behang(DEFAULT_Projekt.Fenster.Rollladen.Vorbau_Behang)
        CB_Bedienung.Text = Get_Str_Bedienung(DEFAULT_Projekt.Fenster.Rollladen.Bedienung)

    End Sub

End Class

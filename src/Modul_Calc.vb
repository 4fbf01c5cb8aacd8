''' <summary>
''' Computes thermal values for the windows of the shared Projekt, either for the existing window
''' or, with bReferenz True, for its replacement. Area and edge-length functions derive their
''' results from the frame geometry and feed Get_Uw, which combines them with Uf, Ug and Psi. Get_Uw
''' in turn feeds the project sums in Get_Ges_Uw and the heating balance, on which Get_qe and
''' Get_CO2 build. Where an input combination is judged implausible, a German message is appended to
''' the shared txtFehler string and a value is still returned. Get_Ug_Berechnet writes its table
''' value into the window's UgWert_Berechnet, and Get_Neigung_Aufschlag reads that field afterwards,
''' so the two must run in that order.
''' </summary>
Module Modul_Calc

    ''' <summary>
    ''' Collects warnings for inputs the calculations judge unlikely. Each warning is appended with
    ''' a leading line break, and the calculation still returns a value, so a message never stops a
    ''' calculation. Nothing in this module resets the string, so messages accumulate across
    ''' repeated calls until a caller clears it.
    ''' </summary>
    Public txtFehler As String    ' Liste vom Programm als unwahrscheinlich gewertete Eingaben

    ''' <summary>
    ''' Rounds a value to two decimals by way of thousandths. The value is scaled by 1000 into an
    ''' Integer, and its last digit decides whether that digit is dropped or the number is raised to
    ''' the next multiple of ten. For 1.236 the Integer is 1236 and the digit 6 is at least 5, so
    ''' (1236 + 10 − 6) / 1000 gives 1.24. For 1.232 the digit 2 is removed, giving 1.23.
    ''' </summary>
    Function Round2Dez(ByVal Zahl As Single) As Single
        Dim ganz As Integer
        ganz = Zahl * 1000
        ' Right on the Integer yields its last digit as a string; the comparison with 5 and CInt
        ' turn it back into a number.
        If Right(ganz, 1) >= 5 Then
            Return (ganz + 10 - CInt(Right(ganz, 1))) / 1000
        Else
            Return (ganz - CInt(Right(ganz, 1))) / 1000
        End If
    End Function

    ''' <summary>
    ''' Builds a report of windows whose year class does not fit the building. It compares the
    ''' building year, a plain year number, with the upper bound of each window's year class, and it
    ''' compares each glazing class with its window class. Each finding is one line starting with
    ''' the window's lfdNr, and the result is empty when nothing is found. Unlike the calculation
    ''' functions, it returns its messages instead of appending them to txtFehler. It expects
    ''' Projekt.Fassade and every Fenster array to exist.
    ''' </summary>
    Function Baujahr_Check() As String

        Dim txtMsg As String = ""
        Dim i, j As Integer
        Dim intJahr As Integer

        For i = 0 To Projekt.Fassade.Length - 1
            For j = 0 To Projekt.Fassade(i).Fenster.Length - 1
                intJahr = Projekt.GebaeudeInfo.Baujahr
                ' A window class is flagged when the building year reaches its upper bound. For
                ' example, a j1978bis1989 window on a building from 1995 gives 1995 ≥ 1989 and a
                ' message, while the same window on a building from 1985 passes. The nach2005
                ' class has no bound and is never flagged.
                Select Case Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr
                    Case vor1978
                        If intJahr >= 1978 Then txtMsg &= Projekt.Fassade(i).Fenster(j).Fensterinfo.lfdNr & ": Das Fenster ist älter als das Gebäude!" & vbNewLine

                    Case j1978bis1989
                        If intJahr >= 1989 Then txtMsg &= Projekt.Fassade(i).Fenster(j).Fensterinfo.lfdNr & ": Das Fenster ist älter als das Gebäude!" & vbNewLine

                    Case j1989bis1998
                        If intJahr >= 1998 Then txtMsg &= Projekt.Fassade(i).Fenster(j).Fensterinfo.lfdNr & ": Das Fenster ist älter als das Gebäude!" & vbNewLine

                    Case j1998bis2005
                        If intJahr >= 2005 Then txtMsg &= Projekt.Fassade(i).Fenster(j).Fensterinfo.lfdNr & ": Das Fenster ist älter als das Gebäude!" & vbNewLine

                    Case nach2005

                End Select

                ' A glazing class counts as older when its code is smaller than the window's, so
                ' this check relies on the year-class codes rising with time. A glazing code of 0
                ' counts as not entered and is skipped.
                If (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr < Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr) And (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr <> 0) Then
                    txtMsg &= Projekt.Fassade(i).Fenster(j).Fensterinfo.lfdNr & ": Die Verglasung ist älter als das Fenster!" & vbNewLine
                End If
            Next
        Next

        Return txtMsg

    End Function

    ''' <summary>
    ''' Returns the area-weighted mean Uw of all windows, counting each window Anzahl times. Uw
    ''' times area and the area itself are summed separately and divided at the end. For windows of
    ''' 2 m² at 1.3 and 1 m² at 2.8, the sums are 5.4 and 3, giving 1.8. The result is cut to two
    ''' decimals by CInt(100 · x) / 100, which rounds half to even. With zero total area, or when
    ''' Projekt.Fassade is Nothing, the function returns 0.
    ''' </summary>
    Function Get_Ges_Uw(ByVal bReferenz As Boolean) As Single

        Dim Flaeche, Ufl As Single
        Dim i, j, k As Integer
        Dim sngFlaeche As Single

        If Not IsNothing(Projekt.Fassade) Then
            For i = 0 To Projekt.Fassade.Length - 1
                For j = 0 To Projekt.Fassade(i).Fenster.Length - 1
                    ' A window with Anzahl 0 or less adds nothing, because the loop body does not
                    ' run.
                    For k = 1 To Projekt.Fassade(i).Fenster(j).Fensterinfo.Anzahl
                        ' Both helpers run again for every copy. On existing windows, Get_Uw can
                        ' append its txtFehler warnings once per copy, so a window with Anzahl 3
                        ' may repeat a message three times.
                        sngFlaeche = Get_Flaeche_Element(i, j, bReferenz)

                        Flaeche = Flaeche + sngFlaeche
                        Ufl = Ufl + Get_Uw(i, j, bReferenz) * sngFlaeche
                    Next
                Next
            Next

            If Flaeche > 0 Then
                Get_Ges_Uw = CInt(100 * Ufl / Flaeche) / 100
            Else
                Get_Ges_Uw = 0
            End If
        Else
        End If


    End Function

    ''' <summary>
    ''' Sums the element areas of all windows, each counted Anzahl times, in the geometry chosen by
    ''' bReferenz. The total is rounded to two decimals the same way as in Get_Ges_Uw, and the
    ''' function returns 0 when Projekt.Fassade is Nothing.
    ''' </summary>
    Function Get_Ges_Aw(ByVal bReferenz As Boolean) As Single

        Dim Ges_Flaeche As Single
        Dim i, j, k As Integer

        If Not IsNothing(Projekt.Fassade) Then
            For i = 0 To Projekt.Fassade.Length - 1
                For j = 0 To Projekt.Fassade(i).Fenster.Length - 1
                    For k = 1 To Projekt.Fassade(i).Fenster(j).Fensterinfo.Anzahl
                        Ges_Flaeche = Ges_Flaeche + Get_Flaeche_Element(i, j, bReferenz)
                    Next
                Next
            Next
            Get_Ges_Aw = CInt(Ges_Flaeche * 100) / 100
        Else
        End If


    End Function

    ''' <summary>
    ''' Gives the panel share as a percentage of the element area; for example, a 0.3 m² panel in a
    ''' 1.5 m² element gives 20. An element area of 0 or less yields 0 instead of dividing, and in
    ''' Get_Uw a share of 0 also switches the panel term off.
    ''' </summary>
    Function Get_Anteil_Paneel(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single
        Dim Fl_Element As Single
        Dim Anteil As Single = 0
        Fl_Element = Get_Flaeche_Element(iFassade, iFenster, bReferenz)
        If Fl_Element > 0 Then Anteil = Get_Flaeche_Paneel(iFassade, iFenster, bReferenz) * 100 / Fl_Element
        Return Anteil
    End Function

    ''' <summary>
    ''' Treats whatever is neither frame nor panel as glass, in percent. The result has no lower
    ''' bound, so frame and panel shares that together exceed 100 make it negative.
    ''' </summary>
    Function Get_Anteil_Glas(ByVal sngRahmenanteil As Single, ByVal sngPaneelanteil As Single) As Single
        Dim sngGlasAnteil As Single = 100 - sngRahmenanteil - sngPaneelanteil

        Return sngGlasAnteil

    End Function

    ''' <summary>
    ''' Returns the panel U-value: a fixed 1.56 for the existing window, and for the reference
    ''' window the reciprocal of P_Durchlasswiderstand (0.5 gives 2). Get_Uw multiplies it by the
    ''' panel share and zeroes it when that share is 0, so the value only matters for elements that
    ''' have a panel.
    ''' </summary>
    Function Get_Up(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single
        If Not bReferenz Then
            Return 1.56 ' setzt voraus, dass das physische Paneel hinterlüftet ist.
        Else
            Return 1 / Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.Referenzfenster.P_Durchlasswiderstand
        End If


    End Function

    ''' <summary>
    ''' Weights the glass, panel and frame U-values by their percentage shares and adds the spacer
    ''' edge loss, which is edge length times Psi divided by element area. Example: 70 % glass at Ug
    ''' 1.1, 30 % frame at Uf 1.3, no panel, a 4 m edge with Psi 0.06 and a 1.5 m² element give 0.77
    ''' + 0.39 + 0.16 = 1.32. Every helper receives the same bReferenz, so geometry and component
    ''' values come from the same window variant. The element area must be positive for the edge
    ''' term.
    ''' </summary>
    Function Get_Uw(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single

        Dim Fl_Uw, Paneel_Uw, Glas_Uw, Anteil_Glas, Anteil_Rahmen, Anteil_Paneel As Single
        Dim Flaeche, Psi, Rv_Laenge As Single
        Flaeche = Get_Flaeche_Element(iFassade, iFenster, bReferenz)
        Psi = Get_Psi_Abstandhalter(iFassade, iFenster, bReferenz)
        Rv_Laenge = Get_Randverbund_Glas(iFassade, iFenster, bReferenz)
        Fl_Uw = Get_Uf(iFassade, iFenster, bReferenz)
        Anteil_Rahmen = Get_Anteil_Rahmen(iFassade, iFenster, bReferenz)
        Paneel_Uw = Get_Up(iFassade, iFenster, bReferenz)
        Anteil_Paneel = Get_Anteil_Paneel(iFassade, iFenster, bReferenz)
        ' Zeroing Up here means a reference resistance of 0, whose Single reciprocal is infinite,
        ' cannot turn 0 × Up into NaN.
        If Anteil_Paneel = 0 Then Paneel_Uw = 0
        Glas_Uw = Get_Ug(iFassade, iFenster, bReferenz)
        ' Because the glass share is derived from the other two, the three shares always add up to
        ' 100.
        Anteil_Glas = Get_Anteil_Glas(Anteil_Rahmen, Anteil_Paneel)

        Return Anteil_Glas / 100 * Glas_Uw + Anteil_Paneel / 100 * Paneel_Uw + Anteil_Rahmen / 100 * Fl_Uw + Rv_Laenge * Psi / Flaeche

    End Function

    ''' <summary>
    ''' Adds the glazing-bar surcharge to the base glass value. For measured existing glazing the
    ''' surcharge is 0, so a measured Ug is used exactly as entered.
    ''' </summary>
    Function Get_Ug(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single
        Dim DeltaUg_Sprossen As Single = Get_deltaUg_Sprossen(iFassade, iFenster, bReferenz)
        Dim Ug_Glas As Single = Get_Ug_Glas(iFassade, iFenster, bReferenz)

        Return Ug_Glas + DeltaUg_Sprossen

    End Function

    ''' <summary>
    ''' Chooses the base Ug from one of three sources: the reference window's V_Ug, a measured value
    ''' for measured existing glazing, or the table value from Get_Ug_Berechnet. Only the table path
    ''' adds damage and tilt surcharges. bReferenz is declared Integer here; a Boolean True passed
    ''' by Get_Ug converts to a nonzero value, so the If still takes the reference branch.
    ''' </summary>
    Function Get_Ug_Glas(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Integer) As Single
        Dim i, j As Integer
        i = iFassade
        j = iFenster
        If bReferenz Then
            Return Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.V_Ug
        Else
            If Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Messwert Then
                Return Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Messwert
            Else
                Return Get_Ug_Berechnet(iFassade, iFenster)
            End If
        End If

    End Function

    ''' <summary>
    ''' Estimates a hardwood frame Uf from the mean of the Blendrahmen and Fluegelrahmen widths in
    ''' millimetres. The mean is mapped to x = 1 + (width − 30) / 10, so 30 mm gives 1 and 170 mm
    ''' gives 15, and x is fed into a sixth-degree polynomial. A mean width of 70 mm gives x = 5 and
    ''' about 2.07. Get_Uf warns when the mean lies outside 30 to 170 mm but calls this function
    ''' anyway.
    ''' </summary>
    Function Get_Uf_Rahmen_Hartholz(ByVal iFassade As Integer, ByVal iFenster As Integer) As Single
        Dim Dicke As Single

        Dim i, j As Integer
        i = iFassade : j = iFenster

        Dicke = (Projekt.Fassade(i).Fenster(j).Rahmeninfo.Blendrahmen + Projekt.Fassade(i).Fenster(j).Rahmeninfo.Fluegelrahmen) / 2
        Dicke = 1 + (Dicke - 30) / 10
        Return 0.0000007 * Dicke ^ 6 - 0.00003 * Dicke ^ 5 + 0.0006 * Dicke ^ 4 - 0.0063 * Dicke ^ 3 + 0.0362 * Dicke ^ 2 - 0.2517 * Dicke + 2.9203

    End Function

    ''' <summary>
    ''' Uses the same width mapping as the hardwood version with its own coefficients. At 70 mm (x =
    ''' 5) the result is about 1.78, below hardwood's 2.07 at the same width. Get_Uf also uses this
    ''' function for Holz-Alu subtype 2.
    ''' </summary>
    Function Get_Uf_Rahmen_Weichholz(ByVal iFassade As Integer, ByVal iFenster As Integer) As Single
        Dim Dicke As Single
        Dim i, j As Integer

        i = iFassade : j = iFenster

        Dicke = (Projekt.Fassade(i).Fenster(j).Rahmeninfo.Blendrahmen + Projekt.Fassade(i).Fenster(j).Rahmeninfo.Fluegelrahmen) / 2
        Dicke = 1 + (Dicke - 30) / 10
        Return 0.0000002 * Dicke ^ 6 - 0.00001 * Dicke ^ 5 + 0.0003 * Dicke ^ 4 - 0.0042 * Dicke ^ 3 + 0.0331 * Dicke ^ 2 - 0.2465 * Dicke + 2.5458

    End Function

    ''' <summary>
    ''' Returns the frame Uf. For the reference window this is R_Uf. For the existing window the
    ''' value is chosen by Rahmenmaterial, then RahmenmaterialArt and, for some materials, the
    ''' window's year class. Wood and insulated wood-aluminium use the width polynomials; plastic
    ''' and metal use fixed values. Combinations with no branch leave the result at its default of
    ''' 0, and implausible ones add a message while still returning the table value.
    ''' </summary>
    Function Get_Uf(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single

        Dim Dicke As Single
        Dim i, j As Integer
        Dim bytJahr As Byte
        i = iFassade : j = iFenster

        If bReferenz Then

            Get_Uf = Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.R_Uf
        Else
            ' The mean frame width in mm is needed here only for the range warnings; the
            ' polynomial functions compute it again themselves.
            Dicke = (Projekt.Fassade(i).Fenster(j).Rahmeninfo.Blendrahmen + Projekt.Fassade(i).Fenster(j).Rahmeninfo.Fluegelrahmen) / 2

            Select Case Projekt.Fassade(i).Fenster(j).Rahmeninfo.Rahmenmaterial
                Case Holz
                    ' Holz
                    If Dicke < 30 Or Dicke > 170 Then txtFehler &= vbNewLine & "Die gemittelte Breite von Blend- und Flügelrahmen sollte nach DIN EN ISO 10077 zwischen 30 mm und 170 mm liegen."
                    Select Case Projekt.Fassade(i).Fenster(j).Rahmeninfo.RahmenmaterialArt
                        Case 2 ' Weichholz
                            Get_Uf = Get_Uf_Rahmen_Weichholz(iFassade, iFenster)
                        Case 1 ' Hartholz
                            Get_Uf = Get_Uf_Rahmen_Hartholz(iFassade, iFenster)
                        Case 3

                    End Select


                Case Kunststoff ' Kunststoff
                    Select Case Projekt.Fassade(i).Fenster(j).Rahmeninfo.RahmenmaterialArt
                        Case 2 ' Zwei-Kammer
                            ' Two-chamber plastic is 2.2 in every year class; classes after
                            ' j1989bis1998 only add the warning.
                            Select Case Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr
                                Case vor1978, j1978bis1989, j1989bis1998
                                    Get_Uf = 2.2
                                Case Else
                                    txtFehler &= vbNewLine & "PVC-Hohlprofil (2 Hohlkammern) nach 1998 unwahrscheinlich."
                                    Get_Uf = 2.2
                            End Select

                        Case 3 ' Mehrkammer
                            ' Multi-chamber plastic falls with the year class: 2 up to
                            ' j1978bis1989, 1.8 for j1989bis1998, and 1.4 for every later or
                            ' unrecognised class through Case Else.
                            Select Case Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr
                                Case vor1978, j1978bis1989
                                    Get_Uf = 2
                                Case j1989bis1998
                                    Get_Uf = 1.8
                                Case Else
                                    Get_Uf = 1.4
                            End Select

                        Case 1 'Schaumkern
                            Get_Uf = 1.3
                    End Select


                Case AluStahlEdel
                    ' Alu
                    Select Case Projekt.Fassade(i).Fenster(j).Rahmeninfo.RahmenmaterialArt
                        Case 2 ' Blende und Flügel gedämmt
                            ' Subtype 2 steps down over the year classes from 3.8 to 3, 2.2 and
                            ' 1.9. Subtype 1 takes 7 regardless of year, the highest value in this
                            ' function.
                            Select Case Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr
                                Case vor1978, j1978bis1989
                                    Get_Uf = 3.8
                                Case j1989bis1998
                                    Get_Uf = 3
                                Case j1998bis2005
                                    Get_Uf = 2.2
                                Case nach2005
                                    Get_Uf = 1.9

                            End Select

                        Case 1
                            Get_Uf = 7

                    End Select

                Case HolzAlu
                    'Holz-Alu
                    Select Case Projekt.Fassade(i).Fenster(j).Rahmeninfo.RahmenmaterialArt
                        Case 1
                            Get_Uf = 1.7
                        Case 2 ' WD-Holz
                            If Dicke < 30 Or Dicke > 170 Then txtFehler &= vbNewLine & "Die gemittelte Breite von Blend- und Flügelrahmen sollte nach DIN EN ISO 10077 zwischen 30 mm und 170 mm liegen."
                            Get_Uf = Get_Uf_Rahmen_Weichholz(iFassade, iFenster)
                        Case 3 ' WD-Aluminium gedämmt
                            ' The year class is copied into a Byte and compared with the literal
                            ' 5. Only that code avoids the warning, and 1.2 is returned either
                            ' way.
                            bytJahr = Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr
                            If bytJahr = 5 Then
                                Get_Uf = 1.2
                            Else
                                txtFehler &= vbNewLine & "Aluminium-Blende gedämmt vor 2005 unwahrscheinlich."
                                Get_Uf = 1.2
                            End If

                    End Select
            End Select


        End If

    End Function

    ''' <summary>
    ''' Looks up the table Ug of the existing glazing from build-up, coating, gap code and year
    ''' class, and stores it in Verglasungsinfo1.UgWert_Berechnet. It then returns that value plus
    ''' the damage and tilt surcharges. The year class is the window's when gleichFenster is set,
    ''' otherwise the glazing's own. In most branches the year only decides whether a warning is
    ''' appended, not the value. For coated double glazing in nach2005 at G45 without damage, 1.1 is
    ''' stored and 0.48 added, giving 1.58.
    ''' </summary>
    Function Get_Ug_Berechnet(ByVal iFassade As Integer, ByVal iFenster As Integer) As Single
        Dim deltaUb As Single
        Dim i, j As Integer

        i = iFassade
        j = iFenster

        Select Case Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Verglasungsaufbau
            ' Single glazing is always 5.8; only classes other than vor1978 add the warning.
            Case einfach
                ' Einfache unbeschichtete Verglasung
                If (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr = vor1978) Or _
                   (Not Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr = vor1978) Then
                    Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 5.8
                Else
                    txtFehler &= vbNewLine & "Einfacher Verglasungsaufbau nach 1978 unwahrscheinlich."
                    Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 5.8
                End If

            Case zweifach
                ' Zweifache Verglasung
                If Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Beschichtung = ohne Then
                    ' For uncoated double glazing both year branches assign the same values by gap
                    ' code (3.4, 3.2 or 2.8). The vor1978 branch differs only by appending its
                    ' warning after the lookup.
                    If (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr = vor1978) Or _
                       (Not Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr = vor1978) Then
                        ' zweifach unbeschichtetes Isolierglas, Baujahr vor 1978
                        Select Case Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Scheibenzwischenraeume
                            Case 1
                                ' 6 mm Scheibenzwischenraum
                                Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 3.4
                            Case 2, 3
                                ' 8 bis 10 mm Scheibenzwischenraum
                                Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 3.2
                            Case Else
                                ' größer 10 mm Scheibenzwischenraum
                                Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 2.8
                        End Select
                        txtFehler &= vbNewLine & "Isolierglas vor 1978 unwahrscheinlich."
                    Else
                        ' zweifach unbeschichtetes Isolierglas, Baujahr nach 1978
                        Select Case Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Scheibenzwischenraeume
                            Case 1
                                ' 6 mm Scheibenzwischenraum
                                Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 3.4
                            Case 2, 3
                                ' 8 bis 10 mm Scheibenzwischenraum
                                Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 3.2
                            Case Else
                                ' größer 10 mm Scheibenzwischenraum
                                Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 2.8
                        End Select

                    End If
                Else
                    '  Zwei-Scheiben WD-Glas

                    If (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And (Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr = vor1978 Or Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr = j1978bis1989)) Or _
                       (Not Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr = vor1978 Or Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr = j1978bis1989)) Then

                        txtFehler &= vbNewLine & "Zwei-Scheiben WD-Glas vor 1989 unwahrscheinlich."

                        ' Coated double glazing falls with the year class: 1.4 up to j1989bis1998,
                        ' 1.2 for j1998bis2005 and 1.1 for nach2005. Classes before j1989bis1998
                        ' also warn.
                        Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 1.4
                    ElseIf (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr = j1989bis1998) Or _
                           (Not Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr = j1989bis1998) Then
                        Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 1.4
                    ElseIf (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr = j1998bis2005) Or _
                           (Not Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr = j1998bis2005) Then
                        Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 1.2
                    ElseIf (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr = nach2005) Or _
                           (Not Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr = nach2005) Then
                        Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 1.1
                    End If

                End If

            Case dreifach
                'Dreifache Verglasung
                If Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Beschichtung = ohne Or Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Beschichtung = Sonnenschutz Then
                    Select Case Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Scheibenzwischenraeume
                        Case 1, 2, 3
                            ' 6 bis 10 mm Scheibenzwischenraum
                            If (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr = j1978bis1989) Or _
                               (Not Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr = j1978bis1989) Then
                                Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 2.2
                            Else
                                txtFehler &= vbNewLine & "Dreifacher Verglasungsaufbau außerhalb von 1978 bis 1989 unwahrscheinlich."
                                Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 2.2

                            End If
                        Case Else
                            ' größer 10 mm Scheibenzwischenraum
                            If (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr = j1978bis1989) Or _
                               (Not Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr = j1978bis1989) Then
                                Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 2.1
                            Else
                                txtFehler &= vbNewLine & "Dreifacher Verglasungsaufbau außerhalb von 1978 bis 1989 unwahrscheinlich."
                                Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 2.1


                            End If
                    End Select
                Else
                    ' Drei-Scheiben WD-Glas
                    If (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And (Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr = j1998bis2005 Or Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr = nach2005)) Or _
                       (Not Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr = j1998bis2005 Or Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr = nach2005)) Then
                        ' Other coated triple glazing gives 0.7 in every class; only j1998bis2005
                        ' and nach2005 avoid the warning.
                        Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 0.7
                    Else
                        txtFehler &= vbNewLine & "Drei-Scheiben WD-Glas vor 1989 unwahrscheinlich."
                        Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 0.7
                    End If
                End If

            ' Compound glazing V2mal1 is 2.8 without any year check.
            Case V2mal1
                ' Verbundverglasung
                Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 2.8

            ' V2plus1 is 2.0 in every class; j1998bis2005 and nach2005 add the warning.
            Case V2plus1
                ' 2 + 1
                If (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And (Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr = j1998bis2005 Or Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr = nach2005)) Or _
                   (Not Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.gleichFenster And (Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr = j1998bis2005 Or Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr = nach2005)) Then

                    txtFehler &= vbNewLine & "2 + 1 Verglasungsaufbau nach 1998 unwahrscheinlich."
                    Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 2.0
                Else
                    Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet = 2.0
                End If
        End Select
        ' The damage surcharge is requested explicitly for the existing window, which is the only
        ' case that reaches this function.
        deltaUb = Get_deltaUg_Beschaedigungen(iFassade, iFenster, False)


        ' Get_Neigung_Aufschlag reads UgWert_Berechnet, so it must run after the table value has
        ' been stored above. If no branch assigned a value, the one stored by an earlier call is
        ' used. The damage surcharge does not enter that check, so a damaged window keeps the tilt
        ' band of its undamaged table value.
        Return Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet + deltaUb + Get_Neigung_Aufschlag(iFassade, iFenster)

    End Function

    ''' <summary>
    ''' Adds a surcharge for tilted glazing, based on the stored table Ug and the window's Neigung.
    ''' Values below 1 or above 4 get nothing. From 1 up to under 2 the larger table applies (0.37
    ''' to 0.56); from 2 up to 4 inclusive the smaller one applies (0.17 to 0.27). A stored 2.8 at
    ''' G30 gives 0.25, G90senkrecht always gives 0, and an unlisted Neigung code returns 0.
    ''' </summary>
    Function Get_Neigung_Aufschlag(ByVal iFassade As Integer, ByVal iFenster As Integer) As Single
        Dim i, j As Integer
        i = iFassade : j = iFenster

        If Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet < 1 Or Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet > 4 Then
            ' keine Korrektur bei Sonderverglasungen
            Return 0
        ElseIf Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet < 2 Then
            Select Case Projekt.Fassade(i).Fenster(j).Fensterinfo.Neigung
                Case G90senkrecht
                    Return 0
                Case G60
                    Return 0.37
                Case G45
                    Return 0.48
                Case G30
                    Return 0.54
                Case G0horizontal
                    Return 0.56
            End Select
        ElseIf Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.UgWert_Berechnet <= 4 Then

            Select Case Projekt.Fassade(i).Fenster(j).Fensterinfo.Neigung
                Case G90senkrecht
                    Get_Neigung_Aufschlag = 0
                Case G60
                    Get_Neigung_Aufschlag = 0.17
                Case G45
                    Get_Neigung_Aufschlag = 0.21
                Case G30
                    Get_Neigung_Aufschlag = 0.25
                Case G0horizontal
                    Get_Neigung_Aufschlag = 0.27
            End Select
        End If

    End Function

    ''' <summary>
    ''' Returns the spacer Psi. For the reference window this is V_Psi. For the existing window it
    ''' is 0 for einfach or V2mal1, otherwise a value from one of three tables chosen by frame
    ''' material. Wood, plastic and wood-aluminium share one table; metal frames use one table for
    ''' RahmenmaterialArt 2 and another for 1. The tables are keyed by the glazing's own year class,
    ''' whatever gleichFenster says, and unmatched spacer types or subtypes give 0.
    ''' </summary>
    Function Get_Psi_Abstandhalter(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single
        Dim i, j As Integer
        i = iFassade : j = iFenster

        If bReferenz Then
            Get_Psi_Abstandhalter = Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.V_Psi

        Else

            Select Case Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Verglasungsaufbau
                ' The early exit matters: without it, the spacer Select below could overwrite the
                ' 0 for single or compound glazing that still has a spacer type entered.
                Case einfach, V2mal1
                    ' Einfachverglasung
                    Get_Psi_Abstandhalter = 0
                    Exit Function
            End Select

            Select Case Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.RandverbundAbstand
                Case RV_Abstand_AluStahl, RV_Abstand_KunstEdel
                    ' Abstandhalter Alu, Edelstahl oder Kunststoff
                    Select Case Projekt.Fassade(i).Fenster(j).Rahmeninfo.Rahmenmaterial
                        Case Holz, Kunststoff, HolzAlu
                            ' Holz, Kunststoff, Holz/Alu
                            Get_Psi_Abstandhalter = Get_H_K_RVAluEdel_RVKunststoff(Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr, Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.RandverbundAbstand)
                        Case AluStahlEdel
                            ' Metall
                            If Projekt.Fassade(i).Fenster(j).Rahmeninfo.RahmenmaterialArt = 2 Then
                                Get_Psi_Abstandhalter = Get_Metm_RVAluEdel_RVKunststoff(Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr, Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.RandverbundAbstand)
                            ElseIf Projekt.Fassade(i).Fenster(j).Rahmeninfo.RahmenmaterialArt = 1 Then
                                Get_Psi_Abstandhalter = Get_Meto_RVAluEdel_RVKunststoff(Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Baujahr, Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.RandverbundAbstand)
                            Else

                            End If
                    End Select


            End Select

        End If

    End Function

    ''' <summary>
    ''' Psi table for wood, plastic and wood-aluminium frames. RV_Abstand_AluStahl gives 0.06 in
    ''' j1978bis1989 and 0.08 otherwise; RV_Abstand_KunstEdel gives 0.05 and 0.06. The vor1978 class
    ''' returns the later value and warns, and an unlisted spacer or year code returns 0.
    ''' </summary>
    Function Get_H_K_RVAluEdel_RVKunststoff(ByVal Jahr As Byte, ByVal RV_Abstand As Byte) As Single
        ' für Holz / Kunststoff
        '  Randverbund Alu / Edelstahl / Edgetech und Randverbund Kunststoff
        Select Case RV_Abstand
            Case RV_Abstand_AluStahl
                ' Aluminium 6 mm
                Select Case Jahr
                    Case vor1978
                        txtFehler &= vbNewLine & "Abstandhalter vor 1978 unwahrscheinlich."
                        Return 0.08
                    Case j1978bis1989
                        Return 0.06
                    Case j1989bis1998, j1998bis2005, nach2005
                        Return 0.08
                End Select
            Case RV_Abstand_KunstEdel
                ' Edgetech oder vergleichbar
                Select Case Jahr
                    Case vor1978
                        txtFehler &= vbNewLine & "Abstandhalter vor 1978 unwahrscheinlich."
                        Return 0.06
                    Case j1978bis1989
                        Return 0.05
                    Case j1989bis1998, j1998bis2005, nach2005
                        Return 0.06
                End Select
        End Select

    End Function

    ''' <summary>
    ''' Same layout as Get_H_K_RVAluEdel_RVKunststoff with higher values, used for metal frames of
    ''' RahmenmaterialArt 2. RV_Abstand_AluStahl gives 0.08 in j1978bis1989 and 0.11 otherwise;
    ''' RV_Abstand_KunstEdel gives 0.06 and 0.08.
    ''' </summary>
    Function Get_Metm_RVAluEdel_RVKunststoff(ByVal Jahr As Byte, ByVal RV_Abstand As Byte) As Single
        '  Randverbund Alu / Edelstahl / Edgetech und Randverbund Kunststoff
        Select Case RV_Abstand
            Case RV_Abstand_AluStahl
                ' Aluminium 6 mm
                Select Case Jahr
                    Case vor1978
                        txtFehler &= vbNewLine & "Abstandhalter vor 1978 unwahrscheinlich."
                        Return 0.11
                    Case j1978bis1989
                        Return 0.08
                    Case j1989bis1998, j1998bis2005, nach2005
                        Return 0.11
                End Select
            Case RV_Abstand_KunstEdel
                ' Edgetech oder vergleichbar
                Select Case Jahr
                    Case vor1978
                        txtFehler &= vbNewLine & "Abstandhalter vor 1978 unwahrscheinlich."
                        Return 0.08
                    Case j1978bis1989
                        Return 0.06
                    Case j1989bis1998, j1998bis2005, nach2005
                        Return 0.08
                End Select
        End Select

    End Function

    ''' <summary>
    ''' Same layout with the lowest values of the three tables, used for metal frames of
    ''' RahmenmaterialArt 1. RV_Abstand_AluStahl gives 0.02 or 0.05 and RV_Abstand_KunstEdel 0.01 or
    ''' 0.04, the smaller figure again only in j1978bis1989.
    ''' </summary>
    Function Get_Meto_RVAluEdel_RVKunststoff(ByVal Jahr As Byte, ByVal RV_Abstand As Byte) As Single
        '  Randverbund Alu / Edelstahl / Edgetech und Randverbund Kunststoff
        Select Case RV_Abstand
            Case RV_Abstand_AluStahl
                ' Aluminium 6 mm
                Select Case Jahr
                    Case vor1978
                        txtFehler &= vbNewLine & "Abstandhalter vor 1978 unwahrscheinlich."
                        Return 0.05
                    Case j1978bis1989
                        Return 0.02
                    Case j1989bis1998, j1998bis2005, nach2005
                        Return 0.05
                End Select
            Case RV_Abstand_KunstEdel
                ' Edgetech oder vergleichbar
                Select Case Jahr
                    Case vor1978
                        txtFehler &= vbNewLine & "Abstandhalter vor 1978 unwahrscheinlich."
                        Return 0.04
                    Case j1978bis1989
                        Return 0.01
                    Case j1989bis1998, j1998bis2005, nach2005
                        Return 0.04
                End Select
        End Select

    End Function

    ''' <summary>
    ''' Psi lookup keyed by a glazing code and a frame code. Glazing codes 2 and 5 share one column
    ''' and code 3 has the other; frame codes 1 to 4 are as labelled. Here both columns hold the
    ''' same values, 0.11 for frame code 2 and 0.08 for the rest, and any other code returns 0.
    ''' </summary>
    Function Get_nachDINEN10077(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single
        ' Doppelverglasung Uw = 1,5 und Dreifachverglasung Uw = 1,1
        '  andere Materialangaben möglich.
        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.11
                    Case 3
                        'Holz/Alu
                        Return 0.08
                    Case 1
                        ' Hartholz
                        Return 0.08
                    Case 4
                        ' Lasurlack
                        Return 0.08
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.11
                    Case 3
                        'Holz/Alu
                        Return 0.08
                    Case 1
                        ' Hartholz
                        Return 0.08
                    Case 4
                        ' Lasurlack
                        Return 0.08
                End Select
        End Select

    End Function

    ''' <summary>
    ''' Product table with the same two keys as Get_nachDINEN10077, ranging from 0.031 to 0.039.
    ''' Through the product tables that follow, the plastic-frame value in the 2/5 column never
    ''' falls from one table to the next, rising from 0.039 here to 0.071 in
    ''' Get_WEPClassic_Edelstahl.
    ''' </summary>
    Function Get_Swissspacer_EdelstahlKunststoff(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single
        'Uw = 1.5 und 1.1
        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.039
                    Case 3
                        'Holz/Alu
                        Return 0.034
                    Case 1
                        ' Hartholz
                        Return 0.032
                    Case 4
                        ' Lasurlack
                        Return 0.035
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.034
                    Case 3
                        'Holz/Alu
                        Return 0.032
                    Case 1
                        ' Hartholz
                        Return 0.031
                    Case 4
                        ' Lasurlack
                        Return 0.033
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Same keys, with values between 0.032 and 0.041. For every frame code, the column-3 value is
    ''' lower than the 2/5 value.
    ''' </summary>
    Function Get_Edgetech_Silikonschaum(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single
        'Uw = 1.5 und 1.1
        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.041
                    Case 3
                        'Holz/Alu
                        Return 0.035
                    Case 1
                        ' Hartholz
                        Return 0.034
                    Case 4
                        ' Lasurlack
                        Return 0.037
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.036
                    Case 3
                        'Holz/Alu
                        Return 0.033
                    Case 1
                        ' Hartholz
                        Return 0.032
                    Case 4
                        ' Lasurlack
                        Return 0.035
                End Select
        End Select
    End Function


    ''' <summary>
    ''' Same keys, with 0.038 to 0.047 in the 2/5 column; frame codes 3 and 1 share 0.037 in column
    ''' 3.
    ''' </summary>
    Function Get_TPS_Polyisobutylen(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single
        ' TPS Polyisobutylen

        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.047
                    Case 3
                        'Holz/Alu
                        Return 0.039
                    Case 1
                        ' Hartholz
                        Return 0.038
                    Case 4
                        ' Lasurlack
                        Return 0.042
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.042
                    Case 3
                        'Holz/Alu
                        Return 0.037
                    Case 1
                        ' Hartholz
                        Return 0.037
                    Case 4
                        ' Lasurlack
                        Return 0.04
                End Select
        End Select

    End Function

    ''' <summary>
    ''' Same keys. Frame codes 3 and 1 are equal at 0.041 in the 2/5 column, while column 3 gives
    ''' them 0.038 and 0.039.
    ''' </summary>
    Function Get_Thermix_EdelstahlKunststoff(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single

        ' Annahme kleiner Stufenfalz.
        ' Die Werte sind abhängig von der Falzart !!!

        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.051
                    Case 3
                        'Holz/Alu
                        Return 0.041
                    Case 1
                        ' Hartholz
                        Return 0.041
                    Case 4
                        ' Lasurlack
                        Return 0.044
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.045
                    Case 3
                        'Holz/Alu
                        Return 0.038
                    Case 1
                        ' Hartholz
                        Return 0.039
                    Case 4
                        ' Lasurlack
                        Return 0.042
                End Select
        End Select


    End Function

    ''' <summary>
    ''' Same keys. Here the column-3 plastic value, 0.063, is above the 2/5 value of 0.051, and
    ''' hardwood is 0.052 in both columns.
    ''' </summary>
    Function Get_Chromatech_EdelstahlPolycarbonat(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single

        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.051
                    Case 3
                        'Holz/Alu
                        Return 0.041
                    Case 1
                        ' Hartholz
                        Return 0.052
                    Case 4
                        ' Lasurlack
                        Return 0.058
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.063
                    Case 3
                        ' Holz/Alu
                        Return 0.048
                    Case 1
                        ' Hartholz
                        Return 0.052
                    Case 4
                        ' Lasurlack
                        Return 0.057
                End Select
        End Select

    End Function

    ''' <summary>
    ''' Same keys, with 0.044 to 0.056 in the 2/5 column (frame codes 3 and 1 equal at 0.044) and
    ''' 0.041 to 0.051 in column 3.
    ''' </summary>
    Function Get_TGI_EdelstahlKunststoff(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single

        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.056
                    Case 3
                        'Holz/Alu
                        Return 0.044
                    Case 1
                        ' Hartholz
                        Return 0.044
                    Case 4
                        ' Lasurlack
                        Return 0.049
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.051
                    Case 3
                        'Holz/Alu
                        Return 0.041
                    Case 1
                        ' Hartholz
                        Return 0.043
                    Case 4
                        ' Lasurlack
                        Return 0.047
                End Select
        End Select

    End Function


    ''' <summary>
    ''' Same keys. The plastic frame gives 0.06 for glazing codes 2 and 5 and 0.056 for code 3;
    ''' wood-aluminium has the lowest values of the table, 0.045 and 0.042.
    ''' </summary>
    Function Get_Swisspacer_AluminiumKunststoff(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single

        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.06
                    Case 3
                        'Holz/Alu
                        Return 0.045
                    Case 1
                        ' Hartholz
                        Return 0.047
                    Case 4
                        ' Lasurlack
                        Return 0.052
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.056
                    Case 3
                        'Holz/Alu
                        Return 0.042
                    Case 1
                        ' Hartholz
                        Return 0.046
                    Case 4
                        ' Lasurlack
                        Return 0.051
                End Select
        End Select

    End Function

    ''' <summary>
    ''' Same keys. Hardwood at 0.051 and Lasurlack at 0.056 are identical in both columns; only the
    ''' plastic and wood-aluminium values drop for code 3.
    ''' </summary>
    Function Get_GTS_Edelstahl(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single

        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.065
                    Case 3
                        'Holz/Alu
                        Return 0.049
                    Case 1
                        ' Hartholz
                        Return 0.051
                    Case 4
                        ' Lasurlack
                        Return 0.056
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.061
                    Case 3
                        'Holz/Alu
                        Return 0.046
                    Case 1
                        ' Hartholz
                        Return 0.051
                    Case 4
                        ' Lasurlack
                        Return 0.056
                End Select
        End Select

    End Function

    ''' <summary>
    ''' Same keys, with the 2/5 column running from 0.05 to 0.066; hardwood keeps 0.051 in both
    ''' columns.
    ''' </summary>
    Function Get_Nirotec015_Edelstahl(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single

        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.066
                    Case 3
                        'Holz/Alu
                        Return 0.05
                    Case 1
                        ' Hartholz
                        Return 0.051
                    Case 4
                        ' Lasurlack
                        Return 0.057
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.063
                    Case 3
                        'Holz/Alu
                        Return 0.047
                    Case 1
                        ' Hartholz
                        Return 0.051
                    Case 4
                        ' Lasurlack
                        Return 0.056
                End Select
        End Select

    End Function


    ''' <summary>
    ''' Same keys. In the 2/5 column, hardwood (0.041) and Lasurlack (0.045) lie below
    ''' wood-aluminium (0.051); column 3 ranges from 0.038 to 0.045.
    ''' </summary>
    Function Get_ChromatechPlus_Edelstahl(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single

        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.067
                    Case 3
                        'Holz/Alu
                        Return 0.051
                    Case 1
                        ' Hartholz
                        Return 0.041
                    Case 4
                        ' Lasurlack
                        Return 0.045
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.045
                    Case 3
                        'Holz/Alu
                        Return 0.038
                    Case 1
                        ' Hartholz
                        Return 0.04
                    Case 4
                        ' Lasurlack
                        Return 0.043
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Same keys. The values match Get_Nirotec017_Edelstahl except for hardwood in column 3, which
    ''' is 0.052 here against 0.053 there.
    ''' </summary>
    Function Get_WEPPremium_Edelstahl(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single

        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.068
                    Case 3
                        'Holz/Alu
                        Return 0.051
                    Case 1
                        ' Hartholz
                        Return 0.053
                    Case 4
                        ' Lasurlack
                        Return 0.058
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.063
                    Case 3
                        'Holz/Alu
                        Return 0.048
                    Case 1
                        ' Hartholz
                        Return 0.052
                    Case 4
                        ' Lasurlack
                        Return 0.058
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Same keys; hardwood and Lasurlack keep 0.053 and 0.058 in both columns.
    ''' </summary>
    Function Get_Nirotec017_Edelstahl(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single


        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.068
                    Case 3
                        'Holz/Alu
                        Return 0.051
                    Case 1
                        ' Hartholz
                        Return 0.053
                    Case 4
                        ' Lasurlack
                        Return 0.058
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.063
                    Case 3
                        'Holz/Alu
                        Return 0.048
                    Case 1
                        ' Hartholz
                        Return 0.053
                    Case 4
                        ' Lasurlack
                        Return 0.058
                End Select
        End Select

    End Function

    ''' <summary>
    ''' Same keys, with 0.051 to 0.069 in the 2/5 column; hardwood and Lasurlack are the same in
    ''' both columns.
    ''' </summary>
    Function Get_Chromatech_Edelstahl(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single

        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.069
                    Case 3
                        'Holz/Alu
                        Return 0.051
                    Case 1
                        ' Hartholz
                        Return 0.053
                    Case 4
                        ' Lasurlack
                        Return 0.059
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.065
                    Case 3
                        'Holz/Alu
                        Return 0.048
                    Case 1
                        ' Hartholz
                        Return 0.053
                    Case 4
                        ' Lasurlack
                        Return 0.059
                End Select
        End Select
    End Function

    ''' <summary>
    ''' Same keys, with the highest plastic value of the product tables, 0.071. Its column-3
    ''' hardwood and Lasurlack values, 0.055 and 0.061, lie above the 2/5 ones.
    ''' </summary>
    Function Get_WEPClassic_Edelstahl(ByVal Verglasung As Byte, ByVal Rahmenmat As Byte) As Single


        Select Case Verglasung

            Case 2, 5
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.071
                    Case 3
                        'Holz/Alu
                        Return 0.052
                    Case 1
                        ' Hartholz
                        Return 0.054
                    Case 4
                        ' Lasurlack
                        Return 0.06
                End Select

            Case 3
                Select Case Rahmenmat
                    Case 2
                        ' Kunststoff
                        Return 0.067
                    Case 3
                        'Holz/Alu
                        Return 0.049
                    Case 1
                        ' Hartholz
                        Return 0.055
                    Case 4
                        ' Lasurlack
                        Return 0.061
                End Select
        End Select

    End Function

    ''' <summary>
    ''' Returns the glazing-bar surcharge on Ug from SprossenArt and SprossenKreuz. For the
    ''' reference window the bars come from R_Sprossen and Messwert stays False, so the table always
    ''' applies. For existing windows, measured glazing returns 0 because the measurement already
    ''' covers the bars. SprossenArt 2 or 4 with a SprossenKreuz other than 1 or 2, or any unlisted
    ''' SprossenArt, gives 0.
    ''' </summary>
    Function Get_deltaUg_Sprossen(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single
        Dim Messwert As Boolean = False
        Dim tSprossen As Sprossen_Data
        Dim i, j As Integer


        i = iFassade : j = iFenster
        If bReferenz Then
            tSprossen = Projekt.Fassade(i).Fenster(j).Austauschfenster.R_Sprossen
        Else
            Messwert = Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Messwert
            tSprossen = Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Sprossen
        End If
        If Not Messwert Then
            Select Case tSprossen.SprossenArt
                Case 1
                    Return 0.3
                Case 2, 4
                    If tSprossen.SprossenKreuz = 1 Then
                        Return 0.1
                    ElseIf tSprossen.SprossenKreuz = 2 Then
                        Return 0.2
                    End If
                Case 0, 3
                    Return 0
            End Select
        Else
            Return 0
        End If

        ' 0.3  für Zwischenscheibensprossen
        ' 0.1 für langes Kreuz
        ' 0.2 für kurzes Kreuz

    End Function

    ''' <summary>
    ''' Adds 1 when Zustand_Schaeden is set and 0.5 when Zustand_Beschlag is set. Schaeden is
    ''' checked first, so both flags together give 1, not 1.5.
    ''' </summary>
    Function Get_deltaUg_Beschaedigungen(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single
        'Null, wenn Referenzfenster
        If bReferenz Then
            Return 0
        Else
            Dim i, j As Integer
            i = iFassade : j = iFenster

            If Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Messwert Then
                Return 0
            Else
                If Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Zustand_Schaeden Then
                    Return 1
                ElseIf Projekt.Fassade(i).Fenster(j).Verglasungsinfo1.Zustand_Beschlag Then
                    Return 0.5
                Else
                    Return 0
                End If
            End If
        End If


    End Function

    ''' <summary>
    ''' Returns the g value used for the solar gains of the existing window. Sun-protection coating
    ''' is checked first and gives 0.35 for any build-up. Otherwise the value is fixed per build-up
    ''' and coating: 0.8 single, 0.75 uncoated double and V2mal1, 0.5 coated double, 0.65 uncoated
    ''' triple and V2plus1, and 0.4 other coated triple. Year classes never change the value, only
    ''' whether a warning is added. Except in the single-glazing branch, the window's year class is
    ''' used even when the glazing has its own, and an unlisted build-up returns 0.
    ''' </summary>
    Function Get_GEffektiv(ByVal iFassade As Integer, ByVal iFenster As Integer) As Single
        Dim intJahr As Byte
        intJahr = Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Baujahr

        'Einfachverglasung; Tabelle 8
        'Doppelverglasung Tabelle 9
        'Dreifachverglasung Tabelle 10
        'Verbundverglasung Tabelle 11
        '2 + 1 Verglasung Tabelle 12

        If Projekt.Fassade(iFassade).Fenster(iFenster).Verglasungsinfo1.Beschichtung = Sonnenschutz Then
            ' Sonnenschutzverglasung
            Select Case intJahr
                Case vor1978, j1978bis1989
                    txtFehler &= vbNewLine & "Scheibe mit Sonnenschutzverglasung vor 1989 unwahrscheinlich."
                    Return 0.35
                Case Else
                    Return 0.35
            End Select

        Else

            Select Case Projekt.Fassade(iFassade).Fenster(iFenster).Verglasungsinfo1.Verglasungsaufbau

                Case einfach
                    ' Einfachverglasung
                    If (Projekt.Fassade(iFassade).Fenster(iFenster).Verglasungsinfo1.gleichFenster And Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Baujahr = vor1978) Or _
                       (Not Projekt.Fassade(iFassade).Fenster(iFenster).Verglasungsinfo1.gleichFenster And Projekt.Fassade(iFassade).Fenster(iFenster).Verglasungsinfo1.Baujahr = vor1978) Then
                        Return 0.8
                    Else
                        txtFehler &= vbNewLine & "Einfacher Verglasungsaufbau nach 1978 unwahrscheinlich."
                        Return 0.8
                    End If
                Case zweifach
                    ' Zweifachverglasung
                    If Projekt.Fassade(iFassade).Fenster(iFenster).Verglasungsinfo1.Beschichtung = ohne Then

                        ' Every year branch returns 0.75. Case Else, which covers vor1978 and any
                        ' other code, only adds a warning when the gap code is not 1.
                        Select Case intJahr
                            Case nach2005
                                Return 0.75
                            Case j1978bis1989, j1989bis1998, j1998bis2005
                                Return 0.75
                            Case Else

                                If Projekt.Fassade(iFassade).Fenster(iFenster).Verglasungsinfo1.Scheibenzwischenraeume = 1 Then
                                    ' zweifach unbeschichtetes Isolierglas, Baujahr vor 1978
                                    ' 6 mm Scheibenzwischenraum
                                    Return 0.75
                                Else
                                    txtFehler &= vbNewLine & "Zweifacher Verglasungsaufbau mit Scheibenzwischenraum größer 6 mm und Baujahr vor 1978 unwahrscheinlich."
                                    Return 0.75
                                End If

                        End Select

                    Else
                        ' Zwei-Scheiben WD-Glas
                        If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Baujahr = vor1978 Or Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Baujahr = j1978bis1989 Then
                            txtFehler &= vbNewLine & "Zwei-Scheiben WD-Glas vor 1989 unwahrscheinlich."
                            Return 0.5
                        Else
                            Return 0.5
                        End If
                    End If

                Case dreifach
                    ' Dreifachverglasung
                    If Projekt.Fassade(iFassade).Fenster(iFenster).Verglasungsinfo1.Beschichtung = ohne Then
                        If intJahr = j1978bis1989 Then
                            Return 0.65
                        Else
                            txtFehler &= vbNewLine & "Dreifacher Verglasungsaufbau außerhalb von 1978 bis 1989 unwahrscheinlich."
                            Return 0.65
                        End If


                    Else
                        'Drei-Scheiben WD-Glas
                        If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Baujahr = j1998bis2005 Or Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Baujahr = nach2005 Then
                            Return 0.4
                        Else
                            txtFehler &= vbNewLine & "Drei-Scheiben WD-Glas vor 1998 unwahrscheinlich."
                            Return 0.4
                        End If

                    End If
                Case V2mal1
                    ' Verbundverglasung
                    Return 0.75
                Case V2plus1
                    ' 2 + 1  Scheiben 
                    If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Baujahr = j1998bis2005 Or Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Baujahr = nach2005 Then
                        txtFehler &= vbNewLine & "2 + 1 Verglasungsaufbau nach 1998 unwahrscheinlich."
                        Return 0.65
                    Else
                        Return 0.65
                    End If
            End Select
        End If
    End Function

    ''' <summary>
    ''' Builds a shading factor by starting at 1 and multiplying in one factor per set shading flag,
    ''' with factors that depend on the window's compass sector. A south window shaded above and in
    ''' front gets 0.55 × 0.4 = 0.22; an east window shaded on both sides gets 0.75 × 0.75 = 0.5625.
    ''' For north windows side shading leaves the factor unchanged, and a sector outside the four
    ''' cases leaves 1.
    ''' </summary>
    Function Get_F(ByVal iFassade As Integer, ByVal iFenster As Integer) As Single

        Dim Himmelsrichtung As Byte
        Get_F = 1
        ' Get_F wird immer im Bestand berechnet

        Himmelsrichtung = Get_Sektor_NOSW(Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Himmelsrichtung)
        Select Case Himmelsrichtung
            Case Sued
                If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Verschattung_Oben Then Get_F *= 0.55
                If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Verschattung_Links Then Get_F *= 0.75
                If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Verschattung_Rechts Then Get_F *= 0.75
                If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Verschattung_Vorne Then Get_F *= 0.4
            Case Ost, West
                If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Verschattung_Oben Then Get_F *= 0.6
                If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Verschattung_Links Then Get_F *= 0.75
                If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Verschattung_Rechts Then Get_F *= 0.75
                If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Verschattung_Vorne Then Get_F *= 0.55
            Case Nord
                If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Verschattung_Oben Then Get_F *= 0.65
                If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Verschattung_Links Then Get_F *= 1
                If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Verschattung_Rechts Then Get_F *= 1
                If Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Verschattung_Vorne Then Get_F *= 0.9

        End Select

    End Function

    ''' <summary>
    ''' Maps the building to a period code from 1 to 3. The year compared is the building year, or
    ''' the renovation year when istSaniert is set and that year is later. Both limits, 1978 and
    ''' 1993, are inclusive. A building from 1970 renovated in 1995 gives 3, and one from 1978
    ''' without renovation gives 1. Degree days, solar irradiation and the utilisation factor all
    ''' use this code.
    ''' </summary>
    Function Get_JahresHeizTyp() As Byte
        ' Wenn nach dem Baujahr saniert wurde, zählt das Sanierungsjahr
        Dim intJahr As Integer
        intJahr = Projekt.GebaeudeInfo.Baujahr
        If Projekt.GebaeudeInfo.istSaniert Then
            If Projekt.GebaeudeInfo.JahrSaniert > intJahr Then
                intJahr = Projekt.GebaeudeInfo.JahrSaniert

            End If

        End If
        If intJahr <= 1978 Then
            ' Vor Beginn der Wärmeschutzverordnung
            Return 1
        ElseIf intJahr <= 1993 Then
            ' Von 1978 bis 1993
            Return 2
        Else
            ' Nach 1993
            Return 3
        End If

    End Function

    ''' <summary>
    ''' Looks up heating degree days in a table. The row is the code Get_Const_Testreferenzjahr
    ''' returns for strTRY (1 to 15), and the column is the Get_JahresHeizTyp period. Within every
    ''' row the figure falls from period 1 to 3; row 1 gives 3503, 3176 and 2923. A row or period
    ''' outside the table leaves 0, which removes the transmission losses from the balance.
    ''' </summary>
    Function Get_Heizgradtagszahl() As Integer
        ' An dieser Stelle wird das Testreferenzjahr nur vom Standort 
        ' und nicht vom Fenster abhängig gemacht.
        Dim Wetterdatenbank As Byte
        Dim Heizgradtagszahl As Integer
        Dim HeizTyp As Byte

        Wetterdatenbank = Get_Const_Testreferenzjahr(Projekt.Standort.strTRY)
        HeizTyp = Get_JahresHeizTyp()

        Select Case Wetterdatenbank
            Case 1
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 3503
                    Case 2
                        Heizgradtagszahl = 3176
                    Case 3
                        Heizgradtagszahl = 2923
                End Select
            Case 2
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 3622
                    Case 2
                        Heizgradtagszahl = 3314
                    Case 3
                        Heizgradtagszahl = 3063
                End Select
            Case 3
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 3737
                    Case 2
                        Heizgradtagszahl = 3430
                    Case 3
                        Heizgradtagszahl = 3202
                End Select
            Case 4
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 3711
                    Case 2
                        Heizgradtagszahl = 3434
                    Case 3
                        Heizgradtagszahl = 3210
                End Select
            Case 5
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 3380
                    Case 2
                        Heizgradtagszahl = 3065
                    Case 3
                        Heizgradtagszahl = 2796
                End Select
            Case 6
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 3996
                    Case 2
                        Heizgradtagszahl = 3712
                    Case 3
                        Heizgradtagszahl = 3415
                End Select
            Case 7
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 3614
                    Case 2
                        Heizgradtagszahl = 3317
                    Case 3
                        Heizgradtagszahl = 3076
                End Select
            Case 8
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 4368
                    Case 2
                        Heizgradtagszahl = 4078
                    Case 3
                        Heizgradtagszahl = 3796
                End Select
            Case 9
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 3992
                    Case 2
                        Heizgradtagszahl = 3714
                    Case 3
                        Heizgradtagszahl = 3449
                End Select
            Case 10
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 3975
                    Case 2
                        Heizgradtagszahl = 3718
                    Case 3
                        Heizgradtagszahl = 3456
                End Select
            Case 11
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 4541
                    Case 2
                        Heizgradtagszahl = 4294
                    Case 3
                        Heizgradtagszahl = 4021
                End Select
            Case 12
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 3181
                    Case 2
                        Heizgradtagszahl = 2924
                    Case 3
                        Heizgradtagszahl = 2711
                End Select
            Case 13
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 3965
                    Case 2
                        Heizgradtagszahl = 3705
                    Case 3
                        Heizgradtagszahl = 3458
                End Select
            Case 14
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 4457
                    Case 2
                        Heizgradtagszahl = 4207
                    Case 3
                        Heizgradtagszahl = 3942
                End Select
            Case 15
                Select Case HeizTyp
                    Case 1
                        Heizgradtagszahl = 4394
                    Case 2
                        Heizgradtagszahl = 4136
                    Case 3
                        Heizgradtagszahl = 3878
                End Select
        End Select
        Return Heizgradtagszahl


    End Function

    ''' <summary>
    ''' Returns the factor G for the building type: 0.2 for code 1, 0.16 for 2, 0.13 for 3 and 0.18
    ''' for anything else. The ventilation term in Get_Heizwaermebilanz divides by G, so a smaller G
    ''' gives a larger ventilation loss.
    ''' </summary>
    Function Get_Haustyp() As Single
        Select Case Projekt.GebaeudeInfo.Gebaeudetyp
            Case 1
                ' EFH
                Return 0.2
            Case 3
                ' REH
                Return 0.13
            Case 2
                ' MFH
                Return 0.16
            Case Else
                Return 0.18
        End Select


    End Function

    ''' <summary>
    ''' Returns the area in m² of a roller-shutter box of type RLKAufsatz: height times the
    ''' element's full width (b1 + b2 + side additions, in mm) divided by 1 000 000. A 250 mm box
    ''' over 1250 mm gives 0.3125 m². Any other box type gives 0. The existing box type gates both
    ''' variants, so a reference window only gets a box area when the existing window has this box
    ''' type.
    ''' </summary>
    Function Get_Flaeche_Rollladenkasten(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single

        Dim RA_Breite, Hoehe, Breite, RA_Hoehe As Single
        Dim i, j As Integer
        i = iFassade : j = iFenster

        If Projekt.Fassade(i).Fenster(j).Rollladen.Rollladenkasten = RLKAufsatz Then
            '4	Aufsatzrollladenkasten
            Hoehe = Projekt.Fassade(i).Fenster(j).Rollladen.Hohe_AufsatzRK

            RA_Breite = Projekt.Fassade(i).Fenster(j).Rahmenanteil.b1 + Projekt.Fassade(i).Fenster(j).Rahmenanteil.b2 + Projekt.Fassade(i).Fenster(j).Rahmenanteil.RV_Seite_h1 + Projekt.Fassade(i).Fenster(j).Rahmenanteil.RV_Seite_h2
            RA_Hoehe = 0
            Breite = 0

            ' For the reference window, the height is the existing box height when RL_VonBestand
            ' is set, 0 for RL_entfaellt, and RL_Hoehe for RL_neuAufsatz; any other RL_Typ keeps
            ' 0. The width comes from the replacement geometry unless F_Geometrie is F_VonBestand.
            If bReferenz Then
                If Projekt.Fassade(i).Fenster(j).Austauschfenster.RL_VonBestand Then
                    RA_Hoehe = Hoehe
                Else
                    If Projekt.Fassade(i).Fenster(j).Austauschfenster.RL_Typ = RL_entfaellt Then
                        RA_Hoehe = 0
                    ElseIf Projekt.Fassade(i).Fenster(j).Austauschfenster.RL_Typ = RL_neuAufsatz Then
                        RA_Hoehe = Projekt.Fassade(i).Fenster(j).Austauschfenster.RL_Hoehe
                    End If
                End If

                If Projekt.Fassade(i).Fenster(j).Austauschfenster.F_Geometrie = F_VonBestand Then
                    Breite = RA_Breite
                Else
                    Breite = Projekt.Fassade(i).Fenster(j).Austauschfenster.F_Rahmenanteil.b1 + Projekt.Fassade(i).Fenster(j).Austauschfenster.F_Rahmenanteil.b2 + Projekt.Fassade(i).Fenster(j).Austauschfenster.F_Rahmenanteil.RV_Seite_h1 + Projekt.Fassade(i).Fenster(j).Austauschfenster.F_Rahmenanteil.RV_Seite_h2
                End If

                Return RA_Hoehe * Breite / 1000000

            Else
                Return Hoehe * (Projekt.Fassade(i).Fenster(j).Rahmenanteil.b1 + Projekt.Fassade(i).Fenster(j).Rahmenanteil.b2 + Projekt.Fassade(i).Fenster(j).Rahmenanteil.RV_Seite_h1 + Projekt.Fassade(i).Fenster(j).Rahmenanteil.RV_Seite_h2) / 1000000
            End If


        Else
            Return 0

        End If

    End Function

    ''' <summary>
    ''' Converts the primary energy qe into CO2 emission, using one factor per heating system code
    ''' as noted at each case. Get_qe runs before the Select, so the full balance is computed even
    ''' for code 9, which warns and returns −1 as a marker. A code outside 1 to 9 returns 0.
    ''' </summary>
    Function Get_CO2(ByVal bReferenz As Boolean) As Single
        Dim qe As Single

        ' der qe-Wert ist für die CO2-Berechnung notwendig
        qe = Get_qe(bReferenz)

        Select Case Projekt.GebaeudeInfo.Heizsystem
            Case 1, 2
                ' Öl
                ' Einheit: qe * 0,244
                Return qe * 0.244
            Case 3
                ' Gas
                ' Einheit: qe * 0,302
                Return qe * 0.302
            Case 4
                ' Fernwärme
                ' Einheit: qe * 0,04
                Return qe * 0.04
            Case 5
                ' Kohle, Holz
                ' Einheit: qe * 0,44
                Return qe * 0.44
            Case 6
                ' Stromheizung
                ' Einheit: qe * 0,633
                Return qe * 0.633
            Case 7
                ' Nachtspeicherheizung
                ' Einheit: qe * 0,633
                Return qe * 0.633
            Case 8
                ' Einheit: qe * 0,3
                Return qe * 0.3
            Case 9
                ' Einzelfeuerstätten
                txtFehler &= vbNewLine & "Einzelfeuerstätten: CO2-Emission nicht eindeutig bestimmbar"
                Return -1
        End Select

    End Function

    ''' <summary>
    ''' Multiplies the heat balance by the system factor from Get_eg; a balance of 1000 with eg 1.1
    ''' gives 1100.
    ''' </summary>
    Function Get_qe(ByVal bReferenz As Boolean) As Single

        Return Get_Heizwaermebilanz(bReferenz) * Get_eg()

    End Function

    ''' <summary>
    ''' Has no declared return type, so it returns an Object holding a Double, which Get_qe's
    ''' multiplication converts at run time. Unlike Get_CO2, unknown heating codes still get a value
    ''' here, 1.2 through Case Else.
    ''' </summary>
    Function Get_eg()
        ' Heizwärmeanteil: Einheit: eg
        Select Case Projekt.GebaeudeInfo.Heizsystem
            Case 1, 2
                ' Ölzentralheizung, Ölhzr. Konstant
                ' Heizwärmeanteil Einheit eg = 1,1
                Return 1.1
            Case 3
                ' Gas Brennwert und Gas-NT
                ' Heizwärmeanteil: Einheit eg = 1,1
                Return 1.1
            Case 4
                ' Fernwärme
                ' Heizwärmeanteil: eg = 1,2
                Return 1.2
            Case 5
                ' Kohle, Holz
                ' Heizwärmeanteil: eg = 1,3
                Return 1.3
            Case 6
                ' Stromheizung
                ' Heizwärmeanteil: eg = 1
                Return 1
            Case 7
                ' Nachtspeicherheizung
                ' Heizwärmeanteil: eg = 0,4
                Return 0.4
            Case 8
                ' Heizwärmeanteil: eg = 1
                Return 1.0
            Case 9
                ' Einzelfeuerstätten
                ' Heizwärmeanteil: eg = 1,5
                Return 1.5
            Case Else
                'Unbekannt
                ' eg = 1,2
                Return 1.2
        End Select

    End Function

    ''' <summary>
    ''' Sums the yearly heating balance over all windows, each counted Anzahl times. Each window
    ''' contributes transmission through glazing and roller-shutter box plus an optional ventilation
    ''' loss, scaled by the degree days, minus optional solar gains. The total is then multiplied by
    ''' the usage factor. Both options are read from radio buttons on Form_Haupt, so the form must
    ''' exist when this runs. Solar irradiation and shading always come from the existing window,
    ''' and Projekt.Fassade must not be Nothing.
    ''' </summary>
    Function Get_Heizwaermebilanz(ByVal bReferenz As Boolean) As Single
        Dim Fl_Element As Single
        Dim G As Single
        Dim W_Verlust As Single
        Dim Heizwaermebilanz As Single

        Heizwaermebilanz = 0

        G = Get_Haustyp()

        ' Degree days change by 6 % per degree of set temperature away from 20: a setting of 22
        ' multiplies them by 1.12, and 18 by 0.88.
        W_Verlust = Get_Heizgradtagszahl() * (1 + (Projekt.GebaeudeInfo.SollTemperaturen - 20) * 0.06)

        Dim f_Solarstrahlung As Integer
        Dim f_Ausnutzungsgrad As Single
        Dim Anteil_Rahm As Single
        Dim UWxFlaeche, Uw, F As Single
        Dim Ur, UrxFlaeche, g_effektiv, Lueftung_S As Single
        Dim i, j As Integer

        f_Ausnutzungsgrad = 0
        ' With solar gains switched off, f_Ausnutzungsgrad stays 0 and cancels the whole gain
        ' term.
        If Form_Haupt.RB_mitSolargewinne.Checked Then
            ' Solargewinne werden nur mit Ausnutzungsgrad berücksichtigt
            f_Ausnutzungsgrad = Get_Ausnutzungsgrad()
        End If

        For i = 0 To Projekt.Fassade.Length - 1
            For j = 0 To Projekt.Fassade(i).Fenster.Length - 1
                Fl_Element = Get_Flaeche_Element(i, j, bReferenz)
                Uw = Get_Uw(i, j, bReferenz)
                UWxFlaeche = Uw * Fl_Element
                ' Existing windows take the U-value of their UWert_AufsatzRK code. Reference windows
                ' take RL_Durchgangskoeff, even when the box height comes from the existing window.
                Ur = Get_UWert_AufsatzRK(Projekt.Fassade(i).Fenster(j).Rollladen.UWert_AufsatzRK)
                If bReferenz Then
                    Ur = Projekt.Fassade(i).Fenster(j).Austauschfenster.RL_Durchgangskoeff
                End If
                UrxFlaeche = Ur * Get_Flaeche_Rollladenkasten(i, j, bReferenz)
                Lueftung_S = 0
                If Form_Haupt.RB_mitLueftungswaermeverluste.Checked Then
                    ' This default uses the factor 0.1 and is the value every reference window
                    ' keeps. For a 1.5 m² element and G 0.2 it is 1.5 × 0.1 × 0.34 × 2.5 / 0.2 =
                    ' 0.6375.
                    Lueftung_S = Fl_Element * 0.1 * 0.34 * 2.5 / G
                    If Not bReferenz Then
                        ' Im Bestand
                        Select Case Projekt.Fassade(i).Fenster(j).Rahmeninfo.Funktionsfugen
                            Case Falzdichtungen_mehrAls1
                                Lueftung_S = Fl_Element * 0.1 * 0.34 * 2.5 / G
                            Case Falzdichtungen_genau1
                                Lueftung_S = Fl_Element * 0.2 * 0.34 * 2.5 / G
                            Case Falzdichtung_ohneOderBeschaedigt, Falzdichtungen_verzogenerFluegelrahmen
                                Lueftung_S = Fl_Element * 0.5 * 0.34 * 2.5 / G
                        End Select
                    End If
                End If
                Anteil_Rahm = Get_Anteil_Rahmen(i, j, bReferenz)

                f_Solarstrahlung = Get_Solarstrahlung(i, j)
                F = Get_F(i, j)

                ' V_g for reference windows and Get_GEffektiv for existing ones.
                g_effektiv = Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.V_g
                ' Get_GEffektiv runs only for existing windows, so its warnings are never appended
                ' on reference runs.
                If Not bReferenz Then
                    ' Bestand
                    g_effektiv = Get_GEffektiv(i, j)
                End If


                ' Worked example for one unit: 1 m² at Uw 1.3, no box, no ventilation and 3176
                ' degree days at 20 give 1.3 × 3176 × 0.024 = 99.09. With utilisation 0.9, 30 %
                ' frame, irradiation 300, g 0.5 and F 1, the gain is 0.9 × 0.7 × 300 × 0.9 × 0.5 =
                ' 85.05. That leaves 14.04 before Anzahl and the usage factor are applied.
                Heizwaermebilanz = Heizwaermebilanz + Projekt.Fassade(i).Fenster(j).Fensterinfo.Anzahl * ((UWxFlaeche + UrxFlaeche + Lueftung_S) * W_Verlust * 0.024 - f_Ausnutzungsgrad * Fl_Element * (1 - Anteil_Rahm / 100) * f_Solarstrahlung * 0.9 * g_effektiv * F)


            Next j
        Next i

        ' An unlisted GebNutzung code makes Get_Nutzungstyp_Faktor return 0, which turns the whole
        ' balance into 0.
        Heizwaermebilanz = Heizwaermebilanz * Get_Nutzungstyp_Faktor()

        Return Heizwaermebilanz

    End Function

    ''' <summary>
    ''' Scales the balance by building use: 1 for codes 1, 7 and 8, 0.93 for 2 and 3, 0.87 for 4,
    ''' and 0.8 for 5 and 6.
    ''' </summary>
    Function Get_Nutzungstyp_Faktor() As Single
        Select Case Projekt.GebaeudeInfo.GebNutzung
            Case 1
                ' Einfamilienhaus freistehend 
                Return 1
            Case 2
                ' Reiheneckhaus
                Return 0.93
            Case 3
                ' EFH nicht freistehend
                Return 0.93
            Case 4
                ' Doppelhaushälfte
                Return 0.87
            Case 5
                '  Mehrfamilienhaus
                Return 0.8
            Case 6
                '  Mehrfamilienhaus
                Return 0.8
            Case 7
                '  Bürogebäude
                Return 1
            Case 8
                '  Hochschule
                Return 1
        End Select

    End Function

    ''' <summary>
    ''' Returns the utilisation of solar gains for period codes 1 to 3: 0.85, 0.9 or 0.95.
    ''' Get_JahresHeizTyp only returns these three codes, so one of the cases always matches.
    ''' </summary>
    Function Get_Ausnutzungsgrad() As Single

        Select Case Get_JahresHeizTyp()
            Case 1
                Get_Ausnutzungsgrad = 0.85
            Case 2
                Get_Ausnutzungsgrad = 0.9
            Case 3
                ' Nach 1993
                Get_Ausnutzungsgrad = 0.95
        End Select

    End Function

    ''' <summary>
    ''' Returns the solar irradiation from the window's tilt, its compass sector and the period code
    ''' of Get_JahresHeizTyp, which is held in Solarstrahlung_Kh_a. G90senkrecht, G60 and G45 use
    ''' separate south, north and east/west rows; any other tilt uses one value for all directions.
    ''' Each row falls from period 1 to 3, so a south window in period 2 gets 410 and a horizontal
    ''' one 455. East, west and any unmatched sector share the Case Else row.
    ''' </summary>
    Function Get_Solarstrahlung(ByVal iFassade As Integer, ByVal iFenster As Integer) As Integer

        ' Freiheitsgrade: Jahr, Himmelsrichtung, Neigung

        Dim i, j As Integer
        Dim Himmelsrichtung As Byte
        i = iFassade : j = iFenster
        Dim Solarstrahlung_Kh_a, Strahlung As Integer

        Solarstrahlung_Kh_a = Get_JahresHeizTyp()
        Strahlung = 0
        Himmelsrichtung = Get_Sektor_NOSW(Projekt.Fassade(i).Fenster(j).Fensterinfo.Himmelsrichtung)

        Select Case Projekt.Fassade(i).Fenster(j).Fensterinfo.Neigung
            Case G90senkrecht, G60, G45
                Select Case Himmelsrichtung
                    Case Sued
                        If Solarstrahlung_Kh_a = 1 Then
                            Strahlung = 584
                        ElseIf Solarstrahlung_Kh_a = 2 Then
                            Strahlung = 410
                        ElseIf Solarstrahlung_Kh_a = 3 Then
                            Strahlung = 270
                        End If

                    Case Nord
                        If Solarstrahlung_Kh_a = 1 Then
                            Strahlung = 400
                        ElseIf Solarstrahlung_Kh_a = 2 Then
                            Strahlung = 215
                        ElseIf Solarstrahlung_Kh_a = 3 Then
                            Strahlung = 100
                        End If

                    Case Else
                        ' Osten oder Westen
                        If Solarstrahlung_Kh_a = 1 Then
                            Strahlung = 480
                        ElseIf Solarstrahlung_Kh_a = 2 Then
                            Strahlung = 300
                        ElseIf Solarstrahlung_Kh_a = 3 Then
                            Strahlung = 155
                        End If

                End Select

            Case Else
                If Solarstrahlung_Kh_a = 1 Then
                    Strahlung = 745
                ElseIf Solarstrahlung_Kh_a = 2 Then
                    Strahlung = 455
                ElseIf Solarstrahlung_Kh_a = 3 Then
                    Strahlung = 225
                End If

        End Select

        Return Strahlung
    End Function

    ''' <summary>
    ''' Splits an angle in degrees into 90° sectors centred on 0, 90, 180 and 270, giving the
    ''' orientation codes Nord, Ost, Sued and West. A negative angle maps like that angle plus 360,
    ''' so −90 and 270 both give West. Boundaries belong to the higher sector, so 45 gives Ost and
    ''' 135 gives Sued.
    ''' </summary>
    Function Get_Sektor_NOSW(ByVal rotation As Single) As Byte

        ' Angles of 315 and above have no upper limit here, so 400 also gives Nord; angles below
        ' −360 match no sector.
        If (rotation >= -45 And rotation < 45) Or rotation >= 315 Or (rotation >= -360 And rotation < -315) Then
            Return Nord
        ElseIf (rotation >= -135 And rotation < -45) Or (rotation >= 225 And rotation < 315) Then
            Return West
        ElseIf (rotation >= -315 And rotation < -225) Or (rotation >= 45 And rotation < 135) Then
            Return Ost
        ElseIf (rotation >= -225 And rotation < -135) Or (rotation >= 135 And rotation < 225) Then
            Return Sued
        Else
            Return ""
        End If


    End Function

    ''' <summary>
    ''' Returns the outer perimeter of the element in metres: twice the sum of height and width,
    ''' each including the RV additions. Types 8 and 12 add b2, types 13 to 15 use the taller of the
    ''' two parts, and an unlisted type gives 0. For type 1 with h1 1200, b1 1000 and 50 mm on every
    ''' side, the result is 2 × (1300 + 1100) / 1000 = 4.8 m.
    ''' </summary>
    Function Get_Laenge_BaukoerperAnschlussFuge(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single

        Dim tRahmenanteil As Rahmenanteil_DATA
        Dim Laenge As Single


        tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Rahmenanteil
        ' The replacement geometry is used only when F_Geometrie equals F_neuerFenstertyp, whereas
        ' the area and glass-edge functions switch whenever it is not F_VonBestand. The two rules
        ' agree as long as F_Geometrie holds one of these two values. And does not short-circuit,
        ' so F_Geometrie is read even for existing windows.
        If (bReferenz And Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.F_Geometrie = F_neuerFenstertyp) Then
            tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.F_Rahmenanteil
        End If

        Select Case tRahmenanteil.Fenstertyp
            Case 1 To 7, 9, 10, 11
                Laenge = 2 * (tRahmenanteil.h1 + tRahmenanteil.RV_oben + tRahmenanteil.RV_unten + tRahmenanteil.b1 + tRahmenanteil.RV_Seite_h1 + tRahmenanteil.RV_Seite_h2)
            Case 8, 12
                Laenge = 2 * (tRahmenanteil.h1 + tRahmenanteil.RV_oben + tRahmenanteil.RV_unten + tRahmenanteil.b1 + tRahmenanteil.b2 + tRahmenanteil.RV_Seite_h1 + tRahmenanteil.RV_Seite_h2)
            Case 13
                Laenge = 2 * (Math.Max(tRahmenanteil.h1 + tRahmenanteil.RV_unten, tRahmenanteil.h2 + tRahmenanteil.RV_unter_h2) + tRahmenanteil.RV_oben + tRahmenanteil.b1 + tRahmenanteil.b2 + tRahmenanteil.RV_Seite_h1 + tRahmenanteil.RV_Seite_h2)
            Case 14, 15
                Laenge = 2 * (Math.Max(tRahmenanteil.h1, tRahmenanteil.h2) + tRahmenanteil.RV_oben + tRahmenanteil.RV_unten + tRahmenanteil.b1 + tRahmenanteil.b2 + tRahmenanteil.RV_Seite_h1 + tRahmenanteil.RV_Seite_h2)
        End Select

        '   Ausgabe in Meter
        Laenge = Laenge / 1000

        Return Laenge

    End Function

    ''' <summary>
    ''' Returns the seal length in metres from the frame type, its dimensions and the offset a.
    ''' Types 2 and 9 have no seal, and an unlisted type falls back to 5020 mm (5.02 m). For type 1
    ''' with h1 1200, b1 1000 and a 20: 2 × 2200 − 80 = 4320 mm, or 4.32 m. Type 3 splits h1 into
    ''' parts of 0.67 and 0.66, while type 4 uses only the 0.67 part.
    ''' </summary>
    Function Get_Laenge_Dichtung(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single

        Dim Laenge As Single
        Dim tRahmenanteil As Rahmenanteil_DATA


        tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Rahmenanteil
        If (bReferenz And Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.F_Geometrie = F_neuerFenstertyp) Then
            tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.F_Rahmenanteil
        End If

        Select Case tRahmenanteil.Fenstertyp
            Case 1, 5, 10 'Berechnung ohne Holzablaufleiste (bzw. Metallablaufleiste)
                Laenge = 2 * (tRahmenanteil.h1 + tRahmenanteil.b1) - 4 * tRahmenanteil.a
            Case 6, 11 'Berechnung mit Holzablaufleiste (bzw. Metallablaufleiste)            
                Laenge = (tRahmenanteil.h1 - tRahmenanteil.a) * 3 + (tRahmenanteil.b1) * 2 - 3 * (tRahmenanteil.a)
            Case 2, 9
                Laenge = 0

            Case 8, 12 'Berechnung ohne Holzablaufleiste (bzw. Metallablaufleiste)            
                Laenge = 2 * (tRahmenanteil.h1 + tRahmenanteil.b2) - 4 * tRahmenanteil.a
            Case 7 'Berechnung mit Holzablaufleiste (bzw. Metallablaufleiste)            
                Laenge = (tRahmenanteil.h1 - tRahmenanteil.a) * 4 + (tRahmenanteil.b1 - 2 * tRahmenanteil.a) * 2
            Case 3
                'Kreuzsprossen vollverglast mit Füllung in der Breite darunter
                Laenge = 4 * (0.67 * tRahmenanteil.h1 - tRahmenanteil.a) + (0.66 * tRahmenanteil.h1 - tRahmenanteil.a) + 4 * (tRahmenanteil.b1 - tRahmenanteil.a)
            Case 4
                'Kreuzsprossen, teilverglast
                Laenge = 4 * (0.67 * tRahmenanteil.h1 - tRahmenanteil.a) + 2 * (tRahmenanteil.b1 - tRahmenanteil.a)
            Case 13, 14, 15
                Laenge = 2 * (tRahmenanteil.h1 + tRahmenanteil.b1 - 2 * tRahmenanteil.a) + 2 * (tRahmenanteil.h2 + tRahmenanteil.b2 - 2 * tRahmenanteil.a)
            Case Else
                Laenge = 5020
        End Select

        '   Ausgabe in Meter
        Laenge = Laenge / 1000

        Return Laenge

    End Function

    ''' <summary>
    ''' Returns the glass edge length in metres, which Get_Uw multiplies by Psi. The replacement
    ''' geometry is used when bReferenz is set and F_Geometrie is not F_VonBestand. For type 1 with
    ''' h1 1200, b1 1000 and a 20: 2 × (1200 + 1000 − 80) = 4240 mm, or 4.24 m. An unlisted type
    ''' falls back to 4620 mm.
    ''' </summary>
    Function Get_Randverbund_Glas(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single

        Dim Laenge As Single
        Dim tRahmenanteil As Rahmenanteil_DATA

        If Not bReferenz Then
            tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Rahmenanteil
        Else
            If Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.F_Geometrie = F_VonBestand Then
                tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Rahmenanteil
            Else
                tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.F_Rahmenanteil
            End If
        End If


        Select Case tRahmenanteil.Fenstertyp
            Case 1, 2, 5, 9, 10
                Laenge = 2 * (tRahmenanteil.h1 + tRahmenanteil.b1 - 4 * tRahmenanteil.a)
            Case 3, 4
                Laenge = 4 * (0.67 * tRahmenanteil.h1 - 2 * tRahmenanteil.a) + 2 * (0.33 * tRahmenanteil.h1 - tRahmenanteil.a) + 2 * (tRahmenanteil.b1 - 2 * tRahmenanteil.a) + 2 * (tRahmenanteil.b1 - 3 * tRahmenanteil.a)
            Case 6, 11
                Laenge = (tRahmenanteil.h1 - 2 * tRahmenanteil.a) * 4 + (tRahmenanteil.b1 - 3 * tRahmenanteil.a) * 2
            Case 7
                Laenge = (tRahmenanteil.h1 - 2 * tRahmenanteil.a) * 4 + (tRahmenanteil.b1 - 4 * tRahmenanteil.a) * 2
            Case 8, 12
                Laenge = (tRahmenanteil.h1 - 2 * tRahmenanteil.a) * 4 + (tRahmenanteil.b1 + tRahmenanteil.b2 - 3 * tRahmenanteil.a) * 2
            Case 13, 15
                Laenge = (tRahmenanteil.h1 - 2 * tRahmenanteil.a) * 2 + (tRahmenanteil.h2 - 2 * tRahmenanteil.a) * 2 + (tRahmenanteil.b1 - 2 * tRahmenanteil.a) * 2 + (tRahmenanteil.b2 - 2 * tRahmenanteil.a) * 2
            Case 14
                Laenge = (tRahmenanteil.h2 - 3 * tRahmenanteil.a) * 2 + (tRahmenanteil.h2 - 2 * tRahmenanteil.a) + (tRahmenanteil.b1 - 2 * tRahmenanteil.a) * 4 + (tRahmenanteil.b2 - 2 * tRahmenanteil.a) * 2
            Case Else
                Laenge = 4620
        End Select

        '   Ausgabe in Meter
        Laenge = Laenge / 1000

        Return Laenge

    End Function

    ''' <summary>
    ''' Returns the panel edge length, for type 15 only: twice (b2 − 2a), in metres. b2 600 and a 20
    ''' give 1.12 m, and every other type gives 0. iFenster is a Byte here, so window indices above
    ''' 255 cannot be passed.
    ''' </summary>
    Function Get_Randverbund_Paneel(ByVal iFassade As Integer, ByVal iFenster As Byte, ByVal bReferenz As Boolean) As Single

        Dim tRahmenanteil As Rahmenanteil_DATA
        Dim Fenstertyp As Byte

        tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Rahmenanteil
        If (bReferenz And Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.F_Geometrie = F_neuerFenstertyp) Then
            tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.F_Rahmenanteil
        End If

        Fenstertyp = tRahmenanteil.Fenstertyp

        If Fenstertyp = 15 Then
            Return (tRahmenanteil.b2 - 2 * tRahmenanteil.a) * 2 / 1000
        Else
            Return 0
        End If

    End Function

    ''' <summary>
    ''' Returns the frame share of the element area in percent. The frame area is first rounded by
    ''' CInt to whole hundredths of a square metre. A frame of 0.456 m² in a 1.43 m² element
    ''' therefore becomes 46 / 1.43 ≈ 32.17 % instead of 31.89 %. An element area of 0 or less gives
    ''' 0.
    ''' </summary>
    Function Get_Anteil_Rahmen(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single

        Dim Fl_Element, Fl_Rahmen As Single

        Fl_Element = Get_Flaeche_Element(iFassade, iFenster, bReferenz)
        If Fl_Element > 0 Then
            Fl_Rahmen = Get_Flaeche_Rahmen(iFassade, iFenster, bReferenz)
            Return CInt(Fl_Rahmen * 100) / Fl_Element
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Returns the glass area in m² by frame type, with all dimensions converted from millimetres.
    ''' Most types deduct the offset a twice from each pane dimension; type 14 adds the strip
    ''' between h1 and h2 as a third field. For type 1 with h1 1200, b1 1000 and a 20: 1.16 × 0.96 =
    ''' 1.1136 m². An unlisted type returns a fixed 1.27 m². Get_Flaeche_Rahmen subtracts this area
    ''' from the element area, so both functions must cover the same types.
    ''' </summary>
    Function Get_Flaeche_Glas(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single

        Dim tRahmenanteil As Rahmenanteil_DATA
        If bReferenz Then
            If Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.F_Geometrie = F_VonBestand Then
                tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Rahmenanteil
            Else
                tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.F_Rahmenanteil
            End If
        Else
            tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Rahmenanteil
        End If

        Dim h1 = tRahmenanteil.h1 / 1000
        Dim h2 = tRahmenanteil.h2 / 1000
        Dim b1 = tRahmenanteil.b1 / 1000
        Dim b2 = tRahmenanteil.b2 / 1000
        Dim RV_unten = tRahmenanteil.RV_unten / 1000
        Dim RV_oben = tRahmenanteil.RV_oben / 1000
        Dim RV_Seite_h1 = tRahmenanteil.RV_Seite_h1 / 1000
        Dim RV_Seite_h2 = tRahmenanteil.RV_Seite_h2 / 1000
        Dim RV_Delta_a = tRahmenanteil.a / 1000

        'Geometrie
        Select Case tRahmenanteil.Fenstertyp
            Case 1, 2, 5, 9, 10
                Return (h1 - 2 * RV_Delta_a) * (b1 - 2 * RV_Delta_a)
            Case 3, 4
                Return (h1 - 2 * RV_Delta_a) * (b1 - 2 * RV_Delta_a) - (b1 - 2 * RV_Delta_a) * RV_Delta_a - 0.67 * (h1 + RV_Delta_a / 2) * RV_Delta_a
            Case 6
                Return (h1 - 2 * RV_Delta_a) * (b1 + b2 - 3 * RV_Delta_a)
            Case 7, 11
                Return (h1 - 2 * RV_Delta_a) * (b1 + b2 - 4 * RV_Delta_a)
            Case 8, 12
                Return (h1 - RV_Delta_a) * (b1 - RV_Delta_a) + (h1 - 2 * RV_Delta_a) * (b2 - 2 * RV_Delta_a)
            Case 13, 15
                Return (h1 - 2 * RV_Delta_a) * (b1 - 2 * RV_Delta_a) + (h2 - 2 * RV_Delta_a) * (b2 - 2 * RV_Delta_a)
            Case 14
                Return (h1 - 2 * RV_Delta_a) * (b1 - 2 * RV_Delta_a) + (h2 - 2 * RV_Delta_a) * (b2 - 2 * RV_Delta_a) + (h2 - h1 - RV_Delta_a) * (b1 - RV_Delta_a)
            Case Else
                Return 1.27
        End Select
    End Function

    ''' <summary>
    ''' Returns the panel area in m², for type 15 only: (h2 − h1 − a) times (b1 − a). With h1 900,
    ''' h2 1400, b1 800 and a 20, this is 0.48 × 0.78 = 0.3744 m².
    ''' </summary>
    Function Get_Flaeche_Paneel(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single

        Dim Rahmenanteil As Rahmenanteil_DATA
        Dim h1, h2, b1, RV_Delta_a As Single
        Dim Fenstertyp As Byte

        If bReferenz Then
            If Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.F_Geometrie = F_VonBestand Then
                Rahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Rahmenanteil
            Else
                Rahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.F_Rahmenanteil
            End If
        Else
            Rahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Rahmenanteil
        End If

        RV_Delta_a = Rahmenanteil.a / 1000
        h1 = Rahmenanteil.h1 / 1000
        h2 = Rahmenanteil.h2 / 1000
        b1 = Rahmenanteil.b1 / 1000
        Fenstertyp = Rahmenanteil.Fenstertyp

        If Fenstertyp = 15 Then
            Return (h2 - h1 - RV_Delta_a) * (b1 - RV_Delta_a)
        Else
            Return 0
        End If

    End Function

    ''' <summary>
    ''' Takes the frame area as whatever remains of the element after glass and panel. For the type
    ''' 1 example of the neighbouring functions, that is 1.43 − 1.1136 − 0 = 0.3164 m².
    ''' </summary>
    Function Get_Flaeche_Rahmen(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single

        Dim Fl_Element, Fl_Glas, Fl_Paneel As Single
        Fl_Element = Get_Flaeche_Element(iFassade, iFenster, bReferenz)
        Fl_Glas = Get_Flaeche_Glas(iFassade, iFenster, bReferenz)
        Fl_Paneel = Get_Flaeche_Paneel(iFassade, iFenster, bReferenz)
        Return Fl_Element - Fl_Glas - Fl_Paneel

    End Function

    ''' <summary>
    ''' Returns the element area in m², including the RV additions on all sides. The replacement
    ''' geometry is used when bReferenz is set and F_Geometrie is not F_VonBestand. For type 1 with
    ''' h1 1200, b1 1000 and 50 mm on every side: 1.3 × 1.1 = 1.43 m². Type 13 adds two parts of
    ''' different heights, each with its own side addition, while types 14 and 15 use h2 over the
    ''' full width. An unlisted type returns the default 0, which makes Get_Anteil_Rahmen and
    ''' Get_Anteil_Paneel return 0.
    ''' </summary>
    Function Get_Flaeche_Element(ByVal iFassade As Integer, ByVal iFenster As Integer, ByVal bReferenz As Boolean) As Single

        Dim tRahmenanteil As Rahmenanteil_DATA
        If bReferenz Then
            If Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.F_Geometrie = F_VonBestand Then
                tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Rahmenanteil
            Else
                tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.F_Rahmenanteil
            End If
        Else
            tRahmenanteil = Projekt.Fassade(iFassade).Fenster(iFenster).Rahmenanteil
        End If

        Dim h1 = tRahmenanteil.h1 / 1000
        Dim h2 = tRahmenanteil.h2 / 1000
        Dim b1 = tRahmenanteil.b1 / 1000
        Dim b2 = tRahmenanteil.b2 / 1000
        Dim RV_unten = tRahmenanteil.RV_unten / 1000
        Dim RV_unter_h2 = tRahmenanteil.RV_unter_h2 / 1000
        Dim RV_oben = tRahmenanteil.RV_oben / 1000
        Dim RV_Seite_h1 = tRahmenanteil.RV_Seite_h1 / 1000
        Dim RV_Seite_h2 = tRahmenanteil.RV_Seite_h2 / 1000

        Select Case tRahmenanteil.Fenstertyp
            Case 1 To 5, 9, 10
                Return (h1 + RV_unten + RV_oben) * (b1 + RV_Seite_h1 + RV_Seite_h2)
            Case 6 To 8, 11, 12
                Return (h1 + RV_unten + RV_oben) * (b1 + b2 + RV_Seite_h1 + RV_Seite_h2)
            Case 13
                Return (h1 + RV_oben + RV_unten) * (b1 + RV_Seite_h1) + (h2 + RV_oben + RV_unter_h2) * (b2 + RV_Seite_h2)
            Case 14, 15
                Return (h2 + RV_oben + RV_unten) * (b1 + b2 + RV_Seite_h1 + RV_Seite_h2)
        End Select

    End Function

End Module

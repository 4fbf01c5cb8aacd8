''' <summary>
''' Groups small helpers around the shared Projekt and the main form: it classifies a construction
''' year, converts between German compass labels and degree angles, and counts a facade's windows.
''' It also picks a dimension sketch for a button number, clamps NumericUpDown input, clears the
''' open project and tests whether the current time falls in the summer-time window. Apart from
''' LoescheDatenProjekt, which changes global state, the functions only read their inputs or
''' Projekt.
''' </summary>
Module Modul_Hilfsfunktionen

    ''' <summary>
    ''' Tests the upper bounds in ascending order, so the first bound the year lies under wins; 1985
    ''' fails the first test and returns the 1979–1988 class.
    ''' </summary>
    Public Function Get_Baualtersklasse(ByVal iBaujahr As Integer) As Byte

        If iBaujahr < 1978 Then
            Return Modul_Konstanten.eBaujahr.Baujahr_bis_1978
        ElseIf iBaujahr < 1989 Then
            Return Modul_Konstanten.eBaujahr.Baujahr_1979_bis_1988
        ElseIf iBaujahr < 1998 Then
            Return Modul_Konstanten.eBaujahr.Baujahr_1989_bis_1997
        ElseIf iBaujahr <= 2005 Then
            Return Modul_Konstanten.eBaujahr.Baujahr_1998_bis_2005
        ElseIf iBaujahr > 2005 Then
            Return Modul_Konstanten.eBaujahr.Baujahr_ab_2006
        Else
            Return Modul_Konstanten.eBaujahr.Baujahr_undefiniert
        End If

    End Function

    ''' <summary>
    ''' Sums Fensterinfo.Anzahl over every window entry of facade iFassade, so one entry can stand
    ''' for several windows; a facade whose Fenster array is Nothing yields 0.
    ''' </summary>
    Public Function Calc_AnzahlFenster_inFassade(ByVal iFassade As Integer) As Integer

        Dim iFensterAnzahl As Integer = 0, _
            i As Integer
        With Projekt.Fassade(iFassade)
            If Not IsNothing(.Fenster) Then
                For i = 0 To .Fenster.Length - 1
                    iFensterAnzahl += .Fenster(i).Fensterinfo.Anzahl
                Next
            End If
        End With
        Return iFensterAnzahl

    End Function

    ''' <summary>
    ''' Button numbers outside the listed sets leave the current image in place.
    ''' </summary>
    Public Sub Update_PBBemassung(ByVal btClick As Integer, ByVal PB_Bemassung As PictureBox)

        Select Case btClick
            Case 1, 2, 3, 4, 5, 9, 10
                PB_Bemassung.Image = My.Resources.einfachfen
            Case 6, 7, 11
                PB_Bemassung.Image = My.Resources.doppelfen_einfach
            Case 8, 12
                PB_Bemassung.Image = My.Resources.doppelfen
            Case 13, 14, 15
                PB_Bemassung.Image = My.Resources.bockfen
            Case Else
        End Select

    End Sub

    ''' <summary>
    ''' Clamps the value into Minimum–Maximum and never sets e.Cancel, so validation is never
    ''' blocked.
    ''' </summary>
    Public Sub Event_NUD_val(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)

        With CType(sender, NumericUpDown)
            If .Value > .Maximum Then .Value = .Maximum
            If .Value < .Minimum Then .Value = .Minimum
        End With

    End Sub

    ''' <summary>
    ''' Clears the status flag, removes the first control in the display panel, drops Projekt and
    ''' then rebuilds the tree view, so the rebuild runs with Projekt already Nothing.
    ''' </summary>
    Public Sub LoescheDatenProjekt()

        bStatus_Projekt = False

        If Form_Haupt.Panel_Anzeige.Controls.Count > 0 Then _
            Form_Haupt.Panel_Anzeige.Controls.Remove(Form_Haupt.Panel_Anzeige.Controls(0))

        Projekt = Nothing
        Form_Haupt.Create_TreeView()

    End Sub

    ''' <summary>
    ''' Finds the last Sunday of March and of October at 02:00 by stepping back a day from the 31st,
    ''' then tests Now strictly between them; an instant exactly on a boundary passes neither test
    ''' and yields the Boolean default, False.
    ''' </summary>
    Public Function Is_Sommerzeit() As Boolean

        Dim Sommerzeitanfang As DateTime = New DateTime(Now.Year, Month:=3, Day:=31, Hour:=2, Minute:=0, Second:=0)
        While Sommerzeitanfang.DayOfWeek <> DayOfWeek.Sunday
            Sommerzeitanfang = Sommerzeitanfang.Subtract(New TimeSpan(Days:=1, Hours:=0, Minutes:=0, Seconds:=0))
        End While

        Dim Sommerzeitende As DateTime = New DateTime(Now.Year, Month:=10, Day:=31, Hour:=2, Minute:=0, Second:=0)
        While Sommerzeitende.DayOfWeek <> DayOfWeek.Sunday
            Sommerzeitende = Sommerzeitende.Subtract(New TimeSpan(Days:=1, Hours:=0, Minutes:=0, Seconds:=0))
        End While

        If Now > Sommerzeitanfang And Now < Sommerzeitende Then
            Return True
        ElseIf Now < Sommerzeitanfang Or Now > Sommerzeitende Then
            Return False
        End If

    End Function

    ''' <summary>
    ''' Degrees run clockwise from north; an unknown or empty label falls through and returns 0, the
    ''' same as Nord.
    ''' </summary>
    Public Function Get_HimmelsrichtungsWinkel(ByVal Orientierung As String) As Single

        Select Case Orientierung
            Case "Nord"
                Return 0
            Case "Nord-Ost"
                Return 45
            Case "Ost"
                Return 90
            Case "Süd-Ost"
                Return 135
            Case "Süd"
                Return 180
            Case "Süd-West"
                Return 225
            Case "West"
                Return 270
            Case "Nord-West"
                Return 315
        End Select

    End Function

    ''' <summary>
    ''' Buckets the angle into 45-degree sectors for both signs; And binds tighter than Or, so each
    ''' test is two alternative ranges. 100 gives Ost, -90 gives West.
    ''' </summary>
    Public Function Get_Orientierung(ByVal rotation As Single) As String

        If rotation >= -22.5! And rotation < 22.5! Or rotation >= 337.5! Then
            Return "Nord"
        ElseIf rotation >= -67.5! And rotation < -22.5! Or rotation >= 292.5! And rotation < 337.5! Then
            Return "Nord-West"
        ElseIf rotation >= -112.5! And rotation < -67.5! Or rotation >= 247.5! And rotation < 292.5! Then
            Return "West"
        ElseIf rotation >= -157.5! And rotation < -112.5! Or rotation >= 202.5! And rotation < 247.5! Then
            Return "Süd-West"
        ElseIf rotation >= -337.5! And rotation < -292.5! Or rotation >= 22.5! And rotation < 67.5! Then
            Return "Nord-Ost"
        ElseIf rotation >= -292.5! And rotation < -247.5! Or rotation >= 67.5! And rotation < 112.5! Then
            Return "Ost"
        ElseIf rotation >= -247.5! And rotation < -202.5! Or rotation >= 112.5! And rotation < 157.5! Then
            Return "Süd-Ost"
        ElseIf rotation >= -202.5! And rotation < -157.5! Or rotation >= 157.5! And rotation < 202.5! Then
            Return "Süd"
        End If
        ' Reached for angles below -337.5, such as -350, which no range covers.
        Return ""

    End Function

End Module

''' <summary>
''' Reads location attributes from pre-coloured map tiles stored next to the executable. Each Get
''' function opens one tile file named from a map prefix plus the row and column indices, samples
''' the pixel at the given x/y offset and returns the label whose reference colour exactly matches
''' it, or an empty string otherwise. The colour fields are grouped per map, so the same RGB value
''' can carry different meanings in different tile sets. Get_Windlast turns a region label produced
''' by GetTRY into a numeric value.
''' </summary>
Module Modul_Karteninterpretation

    ''' <summary>
    ''' The labels match GetTRY's return values character for character, so its result can be passed
    ''' in directly; an unmatched label, including GetTRY's empty string, falls through and returns
    ''' 0.
    ''' </summary>
    Public Function Get_Windlast(ByVal strTRY As String) As Single

        Select Case strTRY
            Case "1 - Bremerhaven"
                Return 4.8
            Case "2 - Rostock"
                Return 4.5
            Case "3 - Hamburg"
                Return 3.8
            Case "4 - Potsdam"
                Return 4.0
            Case "5 - Essen"
                Return 3.9
            Case "6 - Bad Marienberg"
                Return 3.1
            Case "7 - Kassel"
                Return 2.3
            Case "8 - Braunlage"
                Return 2.9
            Case "9 - Chemnitz"
                Return 4.2
            Case "10 - Hof"
                Return 3.1
            Case "11 - Fichtelberg"
                Return 8.7
            Case "12 - Mannheim"
                Return 2.5
            Case "13 - Passau"
                Return 2.2
            Case "14 - Stötten"
                Return 4.5
            Case "15 - Garmisch-Partenkirchen"
                Return 0.9
            Case Else
        End Select

    End Function

    ''' <summary>
    ''' Reference colours for the fifteen regions of the 03_ tiles; GetTRY needs an exact match on
    ''' every component.
    ''' </summary>
    Private colR1 As Color = Color.FromArgb(255, 128, 128, 128) 'grau 
    Private colR2 As Color = Color.FromArgb(255, 65, 65, 65) 'dunkelgrau          
    Private colR3 As Color = Color.FromArgb(255, 255, 255, 0) 'gelb              
    Private colR4 As Color = Color.FromArgb(255, 47, 136, 211) 'hellblau           
    Private colR5 As Color = Color.FromArgb(255, 0, 255, 255) 'türkis            
    Private colR6 As Color = Color.FromArgb(255, 128, 0, 128) 'dunkelviolett     
    Private colR7 As Color = Color.FromArgb(255, 255, 0, 0) 'rot               
    Private colR8 As Color = Color.FromArgb(255, 255, 0, 255) 'magenta           
    Private colR9 As Color = Color.FromArgb(255, 118, 128, 59) 'grau-grün          
    Private colR10 As Color = Color.FromArgb(255, 0, 128, 0) 'dunkelgrün         
    Private colR11 As Color = Color.FromArgb(255, 255, 0, 128) 'knallerot
    Private colR12 As Color = Color.FromArgb(255, 0, 255, 0) 'grün Pegel
    Private colR13 As Color = Color.FromArgb(255, 255, 128, 64) 'orange
    Private colR14 As Color = Color.FromArgb(255, 128, 0, 0) 'dunkelrot
    Private colR15 As Color = Color.FromArgb(255, 200, 238, 83) 'hellgrün

    ''' <summary>
    ''' Palette compared only against the 06_ tiles in GetRadon.
    ''' </summary>
    Private col100 As Color = Color.FromArgb(255, 255, 0, 0)
    Private col40 As Color = Color.FromArgb(255, 255, 128, 0)
    Private col20 As Color = Color.FromArgb(255, 0, 255, 0)
    Private col0 As Color = Color.FromArgb(255, 0, 128, 255)

    ''' <summary>
    ''' Palette for the 05_ tiles, shared by GetCBSchlagregen and GetTBSchlagregen.
    ''' </summary>
    Private colI As Color = Color.FromArgb(255, 0, 0, 255)
    Private colII As Color = Color.FromArgb(255, 255, 0, 0)
    Private colIII As Color = Color.FromArgb(255, 255, 255, 0)

    ''' <summary>
    ''' Palette for the 04_ tiles; col1, col2 and col4 repeat colours from other palettes, which
    ''' cannot clash because each palette is compared only against its own tile set.
    ''' </summary>
    Private col1 As Color = Color.FromArgb(255, 255, 127, 39)
    Private col2 As Color = Color.FromArgb(255, 63, 72, 204)
    Private col3 As Color = Color.FromArgb(255, 255, 201, 14)
    Private col4 As Color = Color.FromArgb(255, 237, 28, 36)

    ''' <summary>
    ''' Palette compared only against the 02_ tiles in GetKlima.
    ''' </summary>
    Private colA As Color = Color.FromArgb(255, 255, 242, 0)
    Private colB As Color = Color.FromArgb(255, 237, 28, 36)
    Private colC As Color = Color.FromArgb(255, 63, 72, 204)

    ''' <summary>
    ''' Palette for the 01_ tiles; all sixteen colours here are distinct, so at most one Case in
    ''' GetBundesland can match.
    ''' </summary>
    Private colSchleswigHolstein As Color = Color.FromArgb(255, 63, 72, 204)
    Private colHamburg As Color = Color.FromArgb(255, 153, 217, 234)
    Private colBerlin As Color = Color.FromArgb(255, 255, 174, 201)
    Private colBremen As Color = Color.FromArgb(255, 239, 228, 176)

    Private colMecklenburgVorpommern As Color = Color.FromArgb(255, 200, 191, 231)
    Private colBrandenburg As Color = Color.FromArgb(255, 185, 122, 87)
    Private colNiedersachsen As Color = Color.FromArgb(255, 237, 28, 36)
    Private colSachsenAnhalt As Color = Color.FromArgb(255, 255, 242, 0)
    Private colSachsen As Color = Color.FromArgb(255, 195, 195, 195)
    Private colThueringen As Color = Color.FromArgb(255, 34, 177, 76)
    Private colHessen As Color = Color.FromArgb(255, 181, 230, 29)
    Private colNordRheinWestfalen As Color = Color.FromArgb(255, 127, 127, 127)
    Private colRheinlandPfalz As Color = Color.FromArgb(255, 255, 127, 39)
    Private colSaarland As Color = Color.FromArgb(255, 136, 0, 21)
    Private colBadenWuerttemberg As Color = Color.FromArgb(255, 112, 146, 190)
    Private colBayern As Color = Color.FromArgb(255, 163, 73, 164)

    ''' <summary>
    ''' Parameters arrive in row, y, column, x order: iRow and iCol choose the tile, dX and dY the
    ''' pixel inside it.
    ''' </summary>
    Public Function GetTRY(ByVal iRow As Integer, ByVal dY As Integer, _
            ByVal iCol As Integer, ByVal dX As Integer) As String

        ' The indices are joined without a separator, so row 2, column 3 opens 03_23.UW, while row
        ' 1, column 12 and row 11, column 2 both open 03_112.UW. The Bitmap constructor throws if
        ' the file is missing or not a readable image.
        Dim Testreferenzjahr As Drawing.Bitmap = New Drawing.Bitmap(System.IO.Path.Combine(exeDir, "03_" & iRow & iCol & ".UW"))
        ' GetPixel throws ArgumentOutOfRangeException when dX or dY lies outside the tile.
        Dim col As Drawing.Color = Testreferenzjahr.GetPixel(dX, dY)
        ' Disposing before the comparison is fine because Color is a value type already copied
        ' into col, and disposal releases the file.
        Testreferenzjahr.Dispose()

        ' Matching uses exact colour equality, so a blended pixel on a border matches no case and
        ' yields an empty string.
        Select Case col

            Case colR1
                Return "1 - Bremerhaven"

            Case colR2
                Return "2 - Rostock"

            Case colR3
                Return "3 - Hamburg"

            Case colR4
                Return "4 - Potsdam"

            Case colR5
                Return "5 - Essen"

            Case colR6
                Return "6 - Bad Marienberg"

            Case colR7
                Return "7 - Kassel"

            Case colR8
                Return "8 - Braunlage"

            Case colR9
                Return "9 - Chemnitz"

            Case colR10
                Return "10 - Hof"

            Case colR11
                Return "11 - Fichtelberg"

            Case colR12
                Return "12 - Mannheim"

            Case colR13
                Return "13 - Passau"

            Case colR14
                Return "14 - Stötten"

            Case colR15
                Return "15 - Garmisch-Partenkirchen"

            Case Else
                Return ""
        End Select

    End Function

    ''' <summary>
    ''' Follows the same load, sample and dispose steps as GetTRY on the 06_ tiles and returns a
    ''' range label as text.
    ''' </summary>
    Public Function GetRadon(ByVal iRow As Integer, ByVal dY As Integer, _
            ByVal iCol As Integer, ByVal dX As Integer) As String

        Dim Radon As Drawing.Bitmap = New Drawing.Bitmap(System.IO.Path.Combine(exeDir, "06_" & iRow & iCol & ".UW"))
        Dim col As Drawing.Color = Radon.GetPixel(dX, dY)
        Radon.Dispose()

        Select Case col
            Case col100
                Return "> 100"

            Case col40
                Return "40 - 100"

            Case col20
                Return "20 - 40"

            Case col0
                Return "< 20"

            Case Else
                Return ""
        End Select

    End Function

    ''' <summary>
    ''' Samples the 05_ tiles and returns the range text for the matched class.
    ''' </summary>
    Public Function GetCBSchlagregen(ByVal iRow As Integer, ByVal dY As Integer, _
            ByVal iCol As Integer, ByVal dX As Integer) As String

        Dim Schlagregen As Drawing.Bitmap = New Drawing.Bitmap(System.IO.Path.Combine(exeDir, "05_" & iRow & iCol & ".UW"))
        Dim col As Drawing.Color = Schlagregen.GetPixel(dX, dY)
        Schlagregen.Dispose()
        Select Case col
            Case colI
                Return "< 600"

            Case colII
                Return "600 bis 800"

            Case colIII
                Return "> 800"

            Case Else
                Return ""
        End Select

    End Function

    Public Function GetTBSchlagregen(ByVal iRow As Integer, ByVal dY As Integer, _
            ByVal iCol As Integer, ByVal dX As Integer) As String

        Dim Schlagregen As Drawing.Bitmap = New Drawing.Bitmap(System.IO.Path.Combine(exeDir, "05_" & iRow & iCol & ".UW"))
        Dim col As Drawing.Color = Schlagregen.GetPixel(dX, dY)
        Schlagregen.Dispose()
        Select Case col
            Case colI
                Return "I"
            Case colII
                Return "II"

            Case colIII
                Return "III"
            Case Else
                Return ""
        End Select

    End Function

    ''' <summary>
    ''' Samples the 04_ tiles and returns the zone number as a string, or an empty string when no
    ''' palette colour matches.
    ''' </summary>
    Public Function GetWindlastzone(ByVal iRow As Integer, ByVal dY As Integer, _
            ByVal iCol As Integer, ByVal dX As Integer) As String

        Dim Windlastzonen As Drawing.Bitmap = New Drawing.Bitmap(System.IO.Path.Combine(exeDir, "04_" & iRow & iCol & ".UW"))
        Dim col As Drawing.Color = Windlastzonen.GetPixel(dX, dY)
        Windlastzonen.Dispose()

        Select Case col
            Case col1
                Return "1"
            Case col2
                Return "2"
            Case col3
                Return "3"
            Case col4
                Return "4"

            Case Else
                Return ""
        End Select

    End Function

    ''' <summary>
    ''' Samples the 02_ tiles and returns the zone letter together with its description.
    ''' </summary>
    Public Function GetKlima(ByVal iRow As Integer, ByVal dY As Integer, _
            ByVal iCol As Integer, ByVal dX As Integer) As String

        Dim Klimazonen As Drawing.Bitmap = New Drawing.Bitmap(System.IO.Path.Combine(exeDir, "02_" & iRow & iCol & ".UW"))
        Dim col As Drawing.Color = Klimazonen.GetPixel(dX, dY)
        Klimazonen.Dispose()

        Select Case col
            Case colA
                Return "A - sommerkühl"

            Case colB
                Return "B - gemäßigt"

            Case colC
                Return "C - sommerheiß"

            Case Else
                Return ""
        End Select

    End Function

    ''' <summary>
    ''' Samples the 01_ tiles and returns the state name for the matched colour.
    ''' </summary>
    Public Function GetBundesland(ByVal iRow As Integer, ByVal dY As Integer, _
            ByVal iCol As Integer, ByVal dX As Integer) As String

        Dim Bundeslandkarte As Drawing.Bitmap = New Drawing.Bitmap(System.IO.Path.Combine(exeDir, "01_" & iRow & iCol & ".UW"))
        Dim col As Drawing.Color = Bundeslandkarte.GetPixel(dX, dY)
        Bundeslandkarte.Dispose()

        Select Case col
            Case colSchleswigHolstein
                Return "Schleswig-Holstein"

            Case colHamburg
                Return "Hamburg"

            Case colMecklenburgVorpommern
                Return "Mecklenburg-Vorpommern"

            Case colBrandenburg
                Return "Brandenburg"

            Case colNiedersachsen
                Return "Niedersachsen"

            Case colSachsenAnhalt
                Return "Sachsen-Anhalt"

            Case colSachsen
                Return "Sachsen"

            Case colThueringen
                Return "Thueringen"

            Case colHessen
                Return "Hessen"

            Case colNordRheinWestfalen
                Return "Nordrhein-Westfalen"

            Case colRheinlandPfalz
                Return "Rheinland-Pfalz"

            Case colSaarland
                Return "Saarland"

            Case colBadenWuerttemberg
                Return "Baden-Württemberg"

            Case colBayern
                Return "Bayern"

            Case colBremen
                Return "Bremen"

            Case colBerlin
                Return "Berlin"

            Case Else 'Meer
                Return ""

        End Select

    End Function

End Module

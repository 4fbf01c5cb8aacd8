''' <summary>
''' Reads reference-window rows from the "Referenzfenster" worksheet of an Excel workbook through
''' COM automation and appends each valid row to the shared array Modul_Variablen.REFERENZ_Fenster.
''' A row's frame material must be one of six fixed names. Its numeric values are clamped to the
''' Minimum and Maximum of the matching members of Dialog_ReferenzFenster, so those limits decide
''' what a row may hold. Notes about clamped or rejected values are gathered into one string that
''' the function returns, while a missing worksheet is reported by message box.
''' </summary>
Module Module_XLS


    ''' <summary>
    ''' Returns an empty string when every row is read without a note. Accepted rows are added after
    ''' any existing entries, so calling this twice with the same file stores each window twice.
    ''' </summary>
    Public Function Referenzfenster_XLS_einlesen(ByVal xlsPfad As String) As String
        '--+---------------------------+
        '--| REFERENZFENSTER EINLESEN  |
        '--+---------------------------+
        Dim result As String = ""


        ' The worksheets are scanned first because indexing Worksheets with a name that does not
        ' exist would raise an error at the later lookup.
        Dim XLSBlatt_exists As Boolean = False


        '--> Excel OPEN
        Dim app_XLS As Excel.Application = CreateObject("Excel.Application")
        ' The workbook is opened read-only, and it is closed without saving at the end, so the
        ' source file is not changed.
        Dim wb_XLS As Excel.Workbook = app_XLS.Workbooks.Open( _
                       Filename:=xlsPfad, UpdateLinks:=True, ReadOnly:=True)


        '--> Überprüfen, ob Blatt "Referenzfenster" in Excel-Datei geöffnet wurde
        For Each ws_XLS As Excel.Worksheet In wb_XLS.Worksheets
            ' The name must match "Referenzfenster" exactly. The loop does not stop at the first
            ' match but simply sets the flag.
            If ws_XLS.Name = "Referenzfenster" Then
                XLSBlatt_exists = True
            End If
        Next


        '-----> REFERENZFENSTER einlesen aus Excel-Datei (Worksheet)
        If XLSBlatt_exists = True Then
            Dim ws_Rfenster As Excel.Worksheet = wb_XLS.Worksheets("Referenzfenster")

            ' Searching "*" by rows with xlPrevious wraps from the start to the end of the sheet,
            ' so the first hit is a value-holding cell in the last used row. Missing.Value leaves
            ' the other optional arguments at their defaults. An empty sheet yields Nothing.
            Dim lastCell As Excel.Range = ws_Rfenster.Cells.Find("*", System.Reflection.Missing.Value, _
                                        Excel.XlFindLookIn.xlValues, System.Reflection.Missing.Value, _
                                        Excel.XlSearchOrder.xlByRows, Excel.XlSearchDirection.xlPrevious, _
                                        System.Reflection.Missing.Value, System.Reflection.Missing.Value)
            ' Row 1 is treated as a header. When the sheet has no values, maxRow stays 1 and the
            ' loop from 2 to 1 runs zero times.
            Dim maxRow As Integer = 1
            If IsNothing(lastCell) = False Then maxRow = lastCell.Row

            For i As Integer = 2 To maxRow

                ' A fresh object per row means that fields whose cells are empty keep the type's
                ' default values rather than values from the previous row.
                Dim REFERENZ_Fenster_temp As REFERENZ_Fenster_DATA = New REFERENZ_Fenster_DATA
                ' Any single failing field rejects the whole row, but the checks continue so that
                ' every problem in the row is reported.
                Dim bZeileFehlerhaft As Boolean = False

                ' The name is only a prefix for the messages below. For a row without a name in
                ' column A, the notes begin with the colon.
                If IsNothing(ws_Rfenster.Cells(i, 1).value) = False Then REFERENZ_Fenster_temp.Bezeichnung = ws_Rfenster.Cells(i, 1).value
                If IsNothing(ws_Rfenster.Cells(i, 2).value) = False Then
                    ' Only these six exact names are accepted and converted by
                    ' Get_Const_R_Rahmenwerkstoff. Any other text rejects the row.
                    Select Case ws_Rfenster.Cells(i, 2).value
                        Case "Weichholz", "Hartholz", "Kunststoff", "Aluminium", "Holz-Aluminium", "Verbundrahmen"
                            REFERENZ_Fenster_temp.R_Werkstoff = Get_Const_R_Rahmenwerkstoff(ws_Rfenster.Cells(i, 2).value)
                        Case Else
                            bZeileFehlerhaft = True
                            result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der Rahmenwerkstoff konnte keiner Vorgabe zugeordnet werden." & vbCrLf
                    End Select
                Else
                    ' Unlike the numeric columns, an empty material cell is an error and rejects
                    ' the row.
                    bZeileFehlerhaft = True
                    result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der Rahmenwerkstoff konnte keiner Vorgabe zugeordnet werden." & vbCrLf
                End If
                ' Columns C to G all follow one pattern. An empty cell is skipped without error,
                ' and text that is not numeric rejects the row. A value outside the limits is
                ' clamped with a note, but the row is still accepted. For example, if the Maximum
                ' were 5 and the cell held 7.2, R_Uf would become 5.
                If IsNothing(ws_Rfenster.Cells(i, 3).value) = False Then
                    If IsNumeric(ws_Rfenster.Cells(i, 3).value) = True Then
                        ' The cell value is late-bound, so these comparisons convert it against
                        ' the limit's type at run time.
                        If ws_Rfenster.Cells(i, 3).value > Dialog_ReferenzFenster.NUD_R_Uf.Maximum Then
                            REFERENZ_Fenster_temp.R_Uf = Dialog_ReferenzFenster.NUD_R_Uf.Maximum
                            result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der U-Wert des Rahmenprofils wurde auf den maximalen Wert von " & Dialog_ReferenzFenster.NUD_R_Uf.Maximum & " gesetzt." & vbNewLine
                        ElseIf ws_Rfenster.Cells(i, 3).value < Dialog_ReferenzFenster.NUD_R_Uf.Minimum Then
                            REFERENZ_Fenster_temp.R_Uf = Dialog_ReferenzFenster.NUD_R_Uf.Minimum
                            result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der U-Wert des Rahmenprofils wurde auf den minimalen Wert von " & Dialog_ReferenzFenster.NUD_R_Uf.Minimum & " gesetzt." & vbNewLine
                        Else
                            REFERENZ_Fenster_temp.R_Uf = ws_Rfenster.Cells(i, 3).value
                        End If
                    Else
                        bZeileFehlerhaft = True
                        result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der U-Wert des Rahmenprofils konnte nicht eingelesen werden." & vbCrLf
                    End If
                End If
                ' Column D holds the glazing U-value and uses the same empty, non-numeric and
                ' clamping rules as column C.
                If IsNothing(ws_Rfenster.Cells(i, 4).value) = False Then
                    If IsNumeric(ws_Rfenster.Cells(i, 4).value) = True Then
                        If ws_Rfenster.Cells(i, 4).value > Dialog_ReferenzFenster.NUD_V_Ug.Maximum Then
                            REFERENZ_Fenster_temp.V_Ug = Dialog_ReferenzFenster.NUD_V_Ug.Maximum
                            result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der U-Wert der Verglasung wurde auf den maximalen Wert von " & Dialog_ReferenzFenster.NUD_V_Ug.Maximum & " gesetzt." & vbNewLine
                        ElseIf ws_Rfenster.Cells(i, 4).value < Dialog_ReferenzFenster.NUD_V_Ug.Minimum Then
                            REFERENZ_Fenster_temp.V_Ug = Dialog_ReferenzFenster.NUD_V_Ug.Minimum
                            result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der U-Wert der Verglasung wurde auf den minimalen Wert von " & Dialog_ReferenzFenster.NUD_V_Ug.Minimum & " gesetzt." & vbNewLine
                        Else
                            ' Here the in-range value is passed as text and converted on
                            ' assignment, unlike column C, where it is assigned directly.
                            REFERENZ_Fenster_temp.V_Ug = ws_Rfenster.Cells(i, 4).value.ToString()
                        End If
                    Else
                        bZeileFehlerhaft = True
                        result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der U-Wert der Verglasung konnte nicht eingelesen werden." & vbCrLf
                    End If
                End If
                ' Column E holds the glazing's total energy transmittance, with the same rules and
                ' limits taken from NUD_V_g.
                If IsNothing(ws_Rfenster.Cells(i, 5).value) = False Then
                    If IsNumeric(ws_Rfenster.Cells(i, 5).value) = True Then
                        If ws_Rfenster.Cells(i, 5).value > Dialog_ReferenzFenster.NUD_V_g.Maximum Then
                            REFERENZ_Fenster_temp.V_g = Dialog_ReferenzFenster.NUD_V_g.Maximum
                            result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der Gesamtenergiedurchlassgrad der Verglasung wurde auf den maximalen Wert von " & Dialog_ReferenzFenster.NUD_V_g.Maximum & " gesetzt." & vbNewLine
                        ElseIf ws_Rfenster.Cells(i, 5).value < Dialog_ReferenzFenster.NUD_V_g.Minimum Then
                            REFERENZ_Fenster_temp.V_g = Dialog_ReferenzFenster.NUD_V_g.Minimum
                            result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der Gesamtenergiedurchlassgrad der Verglasung wurde auf den minimalen Wert von " & Dialog_ReferenzFenster.NUD_V_g.Minimum & " gesetzt." & vbNewLine
                        Else
                            REFERENZ_Fenster_temp.V_g = ws_Rfenster.Cells(i, 5).value.ToString()
                        End If
                    Else
                        bZeileFehlerhaft = True
                        result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der Gesamtenergiedurchlassgrad der Verglasung konnte nicht eingelesen werden." & vbCrLf
                    End If
                End If
                ' Column F holds the spacer's linear coefficient, with limits taken from
                ' NUD_V_Psi.
                If IsNothing(ws_Rfenster.Cells(i, 6).value) = False Then
                    If IsNumeric(ws_Rfenster.Cells(i, 6).value) = True Then
                        If ws_Rfenster.Cells(i, 6).value > Dialog_ReferenzFenster.NUD_V_Psi.Maximum Then
                            REFERENZ_Fenster_temp.V_Psi = Dialog_ReferenzFenster.NUD_V_Psi.Maximum
                            result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der lineare Wärmedurchlasskoeffizient des Abstandhalters wurde auf den maximalen Wert von " & Dialog_ReferenzFenster.NUD_V_Psi.Maximum & " gesetzt." & vbNewLine
                        ElseIf ws_Rfenster.Cells(i, 6).value < Dialog_ReferenzFenster.NUD_V_Psi.Minimum Then
                            REFERENZ_Fenster_temp.V_Psi = Dialog_ReferenzFenster.NUD_V_Psi.Minimum
                            result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der lineare Wärmedurchlasskoeffizient des Abstandhalters wurde auf den minimalen Wert von " & Dialog_ReferenzFenster.NUD_V_Psi.Minimum & " gesetzt." & vbNewLine
                        Else
                            REFERENZ_Fenster_temp.V_Psi = ws_Rfenster.Cells(i, 6).value.ToString()
                        End If
                    Else
                        bZeileFehlerhaft = True
                        result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der lineare Wärmedurchlasskoeffizient des Abstandhalters konnte nicht eingelesen werden." & vbCrLf
                    End If
                End If
                ' Column G holds the thermal resistance of the opaque infill, with limits taken
                ' from NUD_P_Durchlasswiderstand.
                If IsNothing(ws_Rfenster.Cells(i, 7).value) = False Then
                    If IsNumeric(ws_Rfenster.Cells(i, 7).value) = True Then
                        If ws_Rfenster.Cells(i, 7).value > Dialog_ReferenzFenster.NUD_P_Durchlasswiderstand.Maximum Then
                            REFERENZ_Fenster_temp.P_Durchlasswiderstand = Dialog_ReferenzFenster.NUD_P_Durchlasswiderstand.Maximum
                            result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der Wärmedurchlasswiderstand der opaken Füllung wurde auf den maximalen Wert von " & Dialog_ReferenzFenster.NUD_P_Durchlasswiderstand.Maximum & " gesetzt." & vbNewLine
                        ElseIf ws_Rfenster.Cells(i, 7).value < Dialog_ReferenzFenster.NUD_P_Durchlasswiderstand.Minimum Then
                            REFERENZ_Fenster_temp.P_Durchlasswiderstand = Dialog_ReferenzFenster.NUD_P_Durchlasswiderstand.Minimum
                            result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der Wärmedurchlasswiderstand der opaken Füllung wurde auf den minimalen Wert von " & Dialog_ReferenzFenster.NUD_P_Durchlasswiderstand.Minimum & " gesetzt." & vbNewLine
                        Else
                            REFERENZ_Fenster_temp.P_Durchlasswiderstand = ws_Rfenster.Cells(i, 7).value.ToString()
                        End If
                    Else
                        bZeileFehlerhaft = True
                        result &= REFERENZ_Fenster_temp.Bezeichnung & ": Der Wärmedurchlasswiderstand der opaken Füllung konnte nicht eingelesen werden." & vbCrLf
                    End If
                End If

                ' For a rejected row, any clamping notes already added stay in the result,
                ' followed by this summary line.
                If bZeileFehlerhaft = True Then
                    result &= "*** Das Referenzfenster " & REFERENZ_Fenster_temp.Bezeichnung & " wurde nicht eingelesen! ***" & vbNewLine
                Else
                    ' The next free index is the current length, or 0 when the shared array has
                    ' not been created yet.
                    Dim n As Integer = 0
                    If IsNothing(Modul_Variablen.REFERENZ_Fenster) = False Then n = Modul_Variablen.REFERENZ_Fenster.Length
                    ' The array grows by one element per accepted row. For example, with 3
                    ' entries, n is 3, and ReDim Preserve to upper bound 3 gives 4 elements, with
                    ' the new window stored at index 3.
                    ReDim Preserve Modul_Variablen.REFERENZ_Fenster(n)
                    Modul_Variablen.REFERENZ_Fenster(n) = REFERENZ_Fenster_temp
                End If
            Next

        Else
            ' In this case no rows are read and the function returns an empty string. The workbook
            ' is still closed below.
            MsgBox(Prompt:="Das Arbeitsblatt 'Referenzfenster' konnte in der Excel-Arbeitsmappe nicht gefunden werden.", buttons:=MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, Title:="Fehlermeldung")
        End If


        '--> Excel CLOSE
        app_XLS.ActiveWorkbook.Close(SaveChanges:=False)


        ' Assigning to the function name sets the return value: the collected notes, one per line.
        Referenzfenster_XLS_einlesen = result
    End Function


End Module

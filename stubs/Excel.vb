' Stand-in for Excel's COM automation (Microsoft.Office.Interop.Excel), for the reference-window
' import in Module_XLS.vb only. There is no Excel and no COM here: under Mono, CreateObject
' ("Excel.Application") creates the class below through its ProgId. The workbook is read once
' through ExcelDataReader (.xls, .xlsx, .xltx); only the members Module_XLS calls exist.
Imports ExcelDataReader

Namespace Global.Microsoft.Office.Interop.Excel

    Public Enum XlFindLookIn
        xlValues
    End Enum

    Public Enum XlSearchOrder
        xlByRows
    End Enum

    Public Enum XlSearchDirection
        xlPrevious
    End Enum

    <System.Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Property Workbooks As Workbooks
        Public Property ActiveWorkbook As Workbook

        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly app As Application

        Friend Sub New(app As Application)
            Me.app = app
        End Sub

        ' Reads every sheet into memory and closes the file; UpdateLinks and ReadOnly do not apply.
        Public Function Open(Filename As String, UpdateLinks As Object, [ReadOnly] As Object) As Workbook
            Dim wb As New Workbook
            Using stream As New IO.FileStream(Filename, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                Using reader As IExcelDataReader = ExcelReaderFactory.CreateReader(stream)
                    Do
                        Dim ws As New Worksheet With {.Name = reader.Name}
                        Dim rows As New List(Of Object())
                        While reader.Read()
                            Dim row(reader.FieldCount - 1) As Object
                            For j As Integer = 0 To reader.FieldCount - 1
                                row(j) = reader.GetValue(j)
                            Next
                            rows.Add(row)
                        End While
                        ws.Cells = New Range(rows, 0, 0)
                        wb.Worksheets.Add(ws)
                    Loop While reader.NextResult()
                End Using
            End Using
            app.ActiveWorkbook = wb
            Return wb
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property Worksheets As New Sheets

        ' The file was closed after reading; there is nothing to save.
        Public Sub Close(SaveChanges As Object)
        End Sub
    End Class

    Public Class Sheets
        Inherits System.Collections.ObjectModel.KeyedCollection(Of String, Worksheet)

        Protected Overrides Function GetKeyForItem(item As Worksheet) As String
            Return item.Name
        End Function
    End Class

    Public Class Worksheet
        Public Property Name As String
        Public Property Cells As Range
    End Class

    ' A cell (1-based Row, Column) of a sheet's rows; Cells is the range at row 0.
    Public Class Range
        Private ReadOnly rows As List(Of Object())
        Private ReadOnly col As Integer
        Public ReadOnly Property Row As Integer

        Friend Sub New(rows As List(Of Object()), row As Integer, col As Integer)
            Me.rows = rows
            Me.Row = row
            Me.col = col
        End Sub

        Default Public ReadOnly Property Item(RowIndex As Integer, ColumnIndex As Integer) As Range
            Get
                Return New Range(rows, RowIndex, ColumnIndex)
            End Get
        End Property

        ' Nothing for an empty cell, as in Excel.
        Public ReadOnly Property Value As Object
            Get
                If Row < 1 OrElse Row > rows.Count OrElse col < 1 OrElse col > rows(Row - 1).Length Then Return Nothing
                Return rows(Row - 1)(col - 1)
            End Get
        End Property

        ' Only the search Module_XLS makes (any value, by rows, backwards): the last row that holds
        ' a value, or Nothing when the sheet is empty.
        Public Function Find(What As Object, After As Object, LookIn As Object, LookAt As Object,
                             SearchOrder As Object, SearchDirection As Object, MatchCase As Object, MatchByte As Object) As Range
            For i As Integer = rows.Count To 1 Step -1
                If Array.Exists(rows(i - 1), Function(v) v IsNot Nothing) Then Return New Range(rows, i, 1)
            Next
            Return Nothing
        End Function
    End Class

End Namespace

' Stand-in for the Excel interop assembly, which needs Excel itself and COM; neither is here and no
' registry serves it. It holds only what Form1.vb calls, and reads the picked file for real by
' handing on to ExcelDataReader: .xlsx and .xls, and .csv through its CSV reader. A cell's value
' comes back as Excel gives it: numbers as Double, text as String, an empty cell as Nothing.

Public Class Application
    Public Property Visible As Boolean
    Public ReadOnly Property Workbooks As New Workbooks

    ''' <summary>Excel would close here; the stand-in holds no process and no open file.</summary>
    Public Sub Quit()
    End Sub
End Class

Public Class Workbooks
    ''' <summary>Reads every sheet of the file; a file that isn't there throws, as in Excel.</summary>
    Public Function Open(filename As String) As Workbook
        Dim isCsv = Path.GetExtension(filename).Equals(".csv", StringComparison.OrdinalIgnoreCase)
        Dim sheets As New List(Of Worksheet)
        Using stream = File.OpenRead(filename)
            Using reader = If(isCsv, ExcelReaderFactory.CreateCsvReader(stream), ExcelReaderFactory.CreateReader(stream))
                Do
                    Dim rows As New List(Of Object())
                    While reader.Read()
                        Dim cells(reader.FieldCount - 1) As Object
                        For i = 0 To reader.FieldCount - 1
                            cells(i) = reader.GetValue(i)
                            ' Excel turns a CSV field into a number where it reads as one.
                            Dim number As Double
                            If isCsv AndAlso Double.TryParse(CStr(cells(i)), NumberStyles.Float, CultureInfo.InvariantCulture, number) Then
                                cells(i) = number
                            ElseIf isCsv AndAlso CStr(cells(i)) = "" Then
                                cells(i) = Nothing
                            End If
                        Next
                        rows.Add(cells)
                    End While
                    sheets.Add(New Worksheet(rows))
                Loop While reader.NextResult()
            End Using
        End Using
        Return New Workbook(sheets)
    End Function
End Class

Public Class Workbook
    Private ReadOnly worksheets As List(Of Worksheet)

    Friend Sub New(worksheets As List(Of Worksheet))
        Me.worksheets = worksheets
    End Sub

    ''' <summary>The sheet at a 1-based index.</summary>
    Public ReadOnly Property Sheets(index As Integer) As Worksheet
        Get
            Return worksheets(index - 1)
        End Get
    End Property
End Class

Public Class Worksheet
    Private ReadOnly rows As List(Of Object())

    Friend Sub New(rows As List(Of Object()))
        Me.rows = rows
    End Sub

    ''' <summary>A whole column, 1-based; its top cell is in row 1.</summary>
    Public ReadOnly Property Columns(column As Integer) As Range
        Get
            Return New Range(Me, 1, column)
        End Get
    End Property

    ''' <summary>One cell, by 1-based row and column letters such as "A" or "AB".</summary>
    Public ReadOnly Property Cells(row As Integer, column As String) As Range
        Get
            Dim index = 0
            For Each letter In column.ToUpperInvariant()
                index = index * 26 + AscW(letter) - AscW("A"c) + 1
            Next
            Return New Range(Me, row, index)
        End Get
    End Property

    Friend Function CellValue(row As Integer, column As Integer) As Object
        If row > rows.Count OrElse column > rows(row - 1).Length Then Return Nothing
        Return rows(row - 1)(column - 1)
    End Function
End Class

Public Class Range
    Private ReadOnly sheet As Worksheet
    Private ReadOnly column As Integer

    Friend Sub New(sheet As Worksheet, row As Integer, column As Integer)
        Me.sheet = sheet
        Me.Row = row
        Me.column = column
    End Sub

    Public ReadOnly Property Row As Integer

    Public ReadOnly Property Value As Object
        Get
            Return sheet.CellValue(Row, column)
        End Get
    End Property

    ''' <summary>A cell by 1-based row and column, counted from this range's top left cell.</summary>
    Public ReadOnly Property Cells(row As Integer, column As Integer) As Range
        Get
            Return New Range(sheet, Me.Row + row - 1, Me.column + column - 1)
        End Get
    End Property
End Class

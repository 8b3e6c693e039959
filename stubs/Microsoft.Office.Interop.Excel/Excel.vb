' A stand-in for Excel's automation server, which this machine has not (no Excel, no COM): only the
' members that Form1 calls, in the form it calls them. Workbooks.Open reads the workbook for real with
' ExcelDataReader; the sheets, ranges and cells walk over what it read.
Imports System.IO
Imports ExcelDataReader

Public Class ApplicationClass
    Public ReadOnly Workbooks As New Workbooks(Me)
    Public ActiveCell As Range
    Friend ActiveSheet As Worksheet

    ' As in Excel, the open workbook's sheet of that name, in any case; where there is none, it throws.
    Public ReadOnly Property Sheets(ByVal name As String) As Object
        Get
            For Each sheet In Workbooks.Sheets
                If String.Equals(sheet.Name, name, StringComparison.OrdinalIgnoreCase) Then Return sheet
            Next
            Throw New ArgumentException("The workbook has no sheet named " & name & ".")
        End Get
    End Property

    ' A cell of the active sheet in A1 notation: the column's letters, then the row's number.
    Public Function Range(ByVal cell As String) As Range
        Dim letters = cell.TrimEnd("0123456789".ToCharArray())
        Dim column = 0
        For Each letter In letters.ToUpperInvariant()
            column = column * 26 + Asc(letter) - Asc("A"c) + 1
        Next
        Return New Range(ActiveSheet, CInt(cell.Substring(letters.Length)) - 1, column - 1)
    End Function

    Public Sub Quit()
        Workbooks.Close()
    End Sub
End Class

Public Class Workbooks
    Private ReadOnly Application As ApplicationClass
    Friend ReadOnly Sheets As New List(Of Worksheet)

    Friend Sub New(ByVal application As ApplicationClass)
        Me.Application = application
    End Sub

    ' Reads each sheet of the workbook, row by row, into its cells' values, and closes the file.
    Public Sub Open(ByVal path As String)
        Sheets.Clear()
        Using stream = File.Open(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite), reader = ExcelReaderFactory.CreateReader(stream)
            Do
                Dim sheet As New Worksheet(Application, reader.Name)
                Do While reader.Read()
                    Dim cells(reader.FieldCount - 1) As Object
                    For column = 0 To reader.FieldCount - 1
                        cells(column) = reader.GetValue(column)
                    Next
                    sheet.Cells.Add(cells)
                Loop
                Sheets.Add(sheet)
            Loop While reader.NextResult()
        End Using
    End Sub

    Public Sub Close()
        Sheets.Clear()
    End Sub
End Class

Public Class Worksheet
    Friend ReadOnly Application As ApplicationClass
    Friend ReadOnly Name As String
    Friend ReadOnly Cells As New List(Of Object())

    Friend Sub New(ByVal application As ApplicationClass, ByVal name As String)
        Me.Application = application
        Me.Name = name
    End Sub

    Public Sub Activate()
        Application.ActiveSheet = Me
    End Sub
End Class

Public Class Range
    Private ReadOnly Sheet As Worksheet
    Private ReadOnly Row As Integer
    Private ReadOnly Column As Integer

    Friend Sub New(ByVal sheet As Worksheet, ByVal row As Integer, ByVal column As Integer)
        Me.Sheet = sheet
        Me.Row = row
        Me.Column = column
    End Sub

    Public Sub Activate()
        Sheet.Application.ActiveCell = Me
    End Sub

    ' A number, text, date or Nothing where the cell is empty or lies past the sheet's data.
    Public ReadOnly Property Value() As Object
        Get
            If Row < Sheet.Cells.Count AndAlso Column < Sheet.Cells(Row).Length Then Return Sheet.Cells(Row)(Column)
            Return Nothing
        End Get
    End Property

    ' The value as it shows, "" where the cell is empty.
    Public ReadOnly Property Text() As String
        Get
            Return Convert.ToString(Value)
        End Get
    End Property

    Public Function Offset(ByVal rows As Integer, ByVal columns As Integer) As Range
        Return New Range(Sheet, Row + rows, Column + columns)
    End Function
End Class

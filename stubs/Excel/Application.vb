' Stand-in for Excel driven through COM ("Excel.Application"), which can't run here: an
' application whose workbooks are real .xls/.xlsx files, read with ExcelDataReader. Only the
' members the program calls: DisplayAlerts, Workbooks (1-based, enumerable, Open), FullName, Name,
' Worksheets (by name or 1-based index), Cells(row, column).Value, Range(address).Value, Close, Quit.
Imports System.Collections
Imports System.Collections.Generic
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Excel

    <ProgId("Excel.Application"), ComVisible(True)>
    Public Class Application
        Public Property DisplayAlerts As Boolean = True
        Public ReadOnly Property Workbooks As New Workbooks

        Public Sub Quit()
            ' This only forgets the open workbooks, whereas Excel ends its application process.
            Workbooks.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Implements IEnumerable
        Private ReadOnly books As New List(Of Workbook)

        ''' <summary>Opens a workbook file (read only: this Excel saves nothing).</summary>
        Public Function Open(ByVal fileName As String) As Workbook
            Dim book As New Workbook(Path.GetFullPath(fileName), Me)
            books.Add(book)
            Return book
        End Function

        Default Public ReadOnly Property Item(ByVal index As Object) As Workbook
            Get
                ' A name that no open workbook has gives Nothing in this stub, where Excel raises
                ' a subscript out of range error.
                If TypeOf index Is String Then Return books.Find(Function(b) String.Equals(b.Name, index, StringComparison.OrdinalIgnoreCase))
                Return books(CInt(index) - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return books.Count
            End Get
        End Property

        Friend Sub Remove(ByVal book As Workbook)
            books.Remove(book)
        End Sub

        Friend Sub Clear()
            books.Clear()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return books.ToArray().GetEnumerator()
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property FullName As String
        Public ReadOnly Property Worksheets As New Sheets
        Private ReadOnly owner As Workbooks
        Private readat As Date

        Friend Sub New(ByVal file As String, ByVal books As Workbooks)
            FullName = file
            owner = books
            Refresh()
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return Path.GetFileName(FullName)
            End Get
        End Property

        ''' <summary>Reads the file again when it has changed since it was read, as a running Excel
        ''' shows what was last entered.</summary>
        Friend Sub Refresh()
            If File.GetLastWriteTime(FullName) = readat Then Return
            readat = File.GetLastWriteTime(FullName)
            Using stream As New FileStream(FullName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite), reader As ExcelDataReader.IExcelDataReader = ExcelDataReader.ExcelReaderFactory.CreateReader(stream)
                Dim n As Integer = 0
                Do
                    n += 1
                    Dim rows As New List(Of Object())
                    While reader.Read()
                        Dim row(reader.FieldCount - 1) As Object
                        For c = 0 To reader.FieldCount - 1
                            row(c) = reader.GetValue(c)
                        Next
                        rows.Add(row)
                    End While
                    Worksheets.Fill(n, reader.Name, rows, Me)
                Loop While reader.NextResult()
            End Using
        End Sub

        ''' <summary>
        ''' saveChanges is ignored and nothing is written; in Excel, True saves the workbook before
        ''' closing it.
        ''' </summary>
        Public Sub Close(Optional ByVal saveChanges As Object = Nothing)
            owner.Remove(Me)
        End Sub
    End Class

    Public Class Sheets
        Implements IEnumerable
        Private ReadOnly list As New List(Of Worksheet)

        Friend Sub Fill(ByVal number As Integer, ByVal name As String, ByVal rows As List(Of Object()), ByVal book As Workbook)
            If number > list.Count Then list.Add(New Worksheet(book))
            list(number - 1).Name = name
            list(number - 1).Rows = rows
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Object) As Worksheet
            Get
                If TypeOf index Is String Then
                    Dim sheet As Worksheet = list.Find(Function(s) String.Equals(s.Name, index, StringComparison.OrdinalIgnoreCase))
                    If sheet Is Nothing Then Throw New COMException("Subscript out of range")
                    Return sheet
                End If
                Return list(CInt(index) - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return list.ToArray().GetEnumerator()
        End Function
    End Class

    Public Class Worksheet
        Public Property Name As String
        Friend Rows As List(Of Object())
        Private ReadOnly book As Workbook

        Friend Sub New(ByVal owner As Workbook)
            book = owner
        End Sub

        ''' <summary>The cell at a 1-based row and column.</summary>
        Public Function Cells(ByVal row As Integer, ByVal column As Integer) As Range
            book.Refresh()
            Dim value As Object = Nothing
            ' A row or column below 1 also gives an empty value in this stub, where Excel throws.
            If row >= 1 AndAlso row <= Rows.Count AndAlso column >= 1 AndAlso column <= Rows(row - 1).Length Then value = Rows(row - 1)(column - 1)
            Return New Range With {.Value = value}
        End Function

        ''' <summary>A cell by its address, e.g. "A1" or "$B$12".</summary>
        Public Function Range(ByVal address As String) As Range
            ' Only single-cell addresses match; a span such as A1:B2 throws in this stub, though
            ' Excel accepts it.
            Dim m As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(address, "^\$?([A-Za-z]+)\$?(\d+)$")
            If Not m.Success Then Throw New COMException("Bad cell reference " & address)
            Dim column As Integer = 0
            For Each ch As Char In m.Groups(1).Value.ToUpperInvariant()
                column = column * 26 + (AscW(ch) - AscW("A"c) + 1)
            Next
            Return Cells(CInt(m.Groups(2).Value), column)
        End Function
    End Class

    ''' <summary>
    ''' Setting Value changes only this object, not the sheet or the file, whereas in Excel it
    ''' writes the cell.
    ''' </summary>
    Public Class Range
        ''' <summary>The cell's value: Nothing when empty, else its text, number, date or truth value.</summary>
        Public Property Value As Object
    End Class

End Namespace

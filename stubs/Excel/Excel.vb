' Stand-in for Microsoft.Office.Interop.Excel, Excel's COM interop assembly: Excel is a host program
' reached through COM, and neither it nor its interop assembly can be had here. It holds only the
' members Form1 calls, and reads the workbook file itself through ExcelDataReader.
Imports System.Collections.Generic
Imports System.IO
Imports ExcelDataReader

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlDirection
        xlDown = -4121
    End Enum

    Public Class Application
        Public Property Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks()

        ''' <summary>Nothing stays open: Open reads the whole file and closes it.</summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        ''' <summary>Reads the whole workbook file; a missing file or one that is no workbook throws.</summary>
        Public Function Open(ByVal Filename As String) As Workbook
            Dim book As New Workbook()
            Using stream As FileStream = File.Open(Filename, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Using reader As IExcelDataReader = ExcelReaderFactory.CreateReader(stream)
                    Do
                        Dim rows As New List(Of Object())
                        While reader.Read()
                            Dim values(reader.FieldCount - 1) As Object
                            reader.GetValues(values)
                            rows.Add(values)
                        End While
                        book.Sheets.Add(New Worksheet(rows))
                    Loop While reader.NextResult()
                End Using
            End Using
            Return book
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property Sheets As New Sheets()

        ''' <summary>Nothing stays open: Open has read the whole file and closed it.</summary>
        Public Sub Close(ByVal SaveChanges As Object)
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly items As New List(Of Worksheet)

        ''' <summary>Sheets are counted from 1, as in Excel.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                Return items(CInt(Index) - 1)
            End Get
        End Property

        Friend Sub Add(ByVal sheet As Worksheet)
            items.Add(sheet)
        End Sub
    End Class

    Public Class Worksheet
        Friend Const RowCount As Integer = 1048576
        Private ReadOnly rows As List(Of Object())

        Friend Sub New(ByVal rows As List(Of Object()))
            Me.rows = rows
        End Sub

        ''' <summary>The whole sheet; its default property gives one cell.</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1)
            End Get
        End Property

        Public ReadOnly Property Columns(ByVal ColumnIndex As Object) As Range
            Get
                Return New Range(Me, 1, Range.ColumnNumber(ColumnIndex))
            End Get
        End Property

        ''' <summary>A cell's value as Excel gives it: Nothing when empty, a number as Double.</summary>
        Friend Function ValueAt(ByVal row As Integer, ByVal column As Integer) As Object
            If row > rows.Count OrElse column > rows(row - 1).Length Then Return Nothing
            Dim value As Object = rows(row - 1)(column - 1)
            If TypeOf value Is DBNull Then Return Nothing
            Return value
        End Function
    End Class

    ''' <summary>A range, kept as its top-left cell, the cell that Value, Row and End read.</summary>
    Public Class Range
        Private ReadOnly sheet As Worksheet

        Friend Sub New(ByVal sheet As Worksheet, ByVal row As Integer, ByVal column As Integer)
            Me.sheet = sheet
            Me.Row = row
            Me.Column = column
        End Sub

        Public ReadOnly Property Row As Integer
        Friend ReadOnly Property Column As Integer

        Public ReadOnly Property Value As Object
            Get
                Return sheet.ValueAt(Row, Column)
            End Get
        End Property

        ''' <summary>The cell at RowIndex and ColumnIndex (a number or a column letter), counted from this range.</summary>
        Default Public ReadOnly Property Item(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Range
            Get
                Return New Range(sheet, Row + CInt(RowIndex) - 1, Column + ColumnNumber(ColumnIndex) - 1)
            End Get
        End Property

        ''' <summary>
        ''' Moves as Ctrl+Down does: from a filled cell with a filled cell below, to the last filled
        ''' cell before the first blank; otherwise to the next filled cell below, or the last row.
        ''' </summary>
        Public ReadOnly Property [End](ByVal Direction As XlDirection) As Range
            Get
                Dim r As Integer = Row
                If IsFilled(r) AndAlso IsFilled(r + 1) Then
                    While r < Worksheet.RowCount AndAlso IsFilled(r + 1)
                        r += 1
                    End While
                Else
                    r += 1
                    While r < Worksheet.RowCount AndAlso Not IsFilled(r)
                        r += 1
                    End While
                End If
                Return New Range(sheet, r, Column)
            End Get
        End Property

        Private Function IsFilled(ByVal atRow As Integer) As Boolean
            Dim value As Object = sheet.ValueAt(atRow, Column)
            Return value IsNot Nothing AndAlso Not (TypeOf value Is String AndAlso CStr(value) = "")
        End Function

        Friend Shared Function ColumnNumber(ByVal index As Object) As Integer
            If TypeOf index Is String Then
                Dim number As Integer = 0
                For Each letter As Char In CStr(index).ToUpperInvariant()
                    number = number * 26 + (AscW(letter) - AscW("A"c) + 1)
                Next
                Return number
            End If
            Return CInt(index)
        End Function
    End Class

End Namespace

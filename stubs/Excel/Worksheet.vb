' Stand-in for Excel for this project (MelvoTor), not the real Microsoft.Office.Interop.Excel library.
' A sheet keeps only the cells that were touched, plus the format the whole sheet was given.

Public Class Worksheet
    Public Const MaxRows As Integer = 1048576
    Public Const MaxColumns As Integer = 16384

    Private ReadOnly cellsByKey As New SortedDictionary(Of Long, CellData)
    Friend ReadOnly Name As String
    ' The format set through Cells (the whole sheet); new cells start from it.
    Friend ReadOnly DefaultCell As New CellData(0, 0)

    Friend Sub New(name As String)
        Me.Name = name
    End Sub

    ' Cells is the whole sheet; Cells(row, column) is one cell.
    Public ReadOnly Property Cells(Optional RowIndex As Object = Nothing, Optional ColumnIndex As Object = Nothing) As Range
        Get
            If RowIndex Is Nothing Then Return New Range(Me, 1, 1, MaxRows, MaxColumns)
            Return New Range(Me, CInt(RowIndex), CInt(ColumnIndex), CInt(RowIndex), CInt(ColumnIndex))
        End Get
    End Property

    ' Range("A1"), Range("A1", "H1") or Range(Cells(1, 1), Cells(366, 8)): the box spanning both corners.
    Public ReadOnly Property Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
        Get
            Dim first = ToRange(Cell1)
            Dim last = If(Cell2 Is Nothing, first, ToRange(Cell2))
            Return New Range(Me, Math.Min(first.FirstRow, last.FirstRow), Math.Min(first.FirstColumn, last.FirstColumn),
                             Math.Max(first.LastRow, last.LastRow), Math.Max(first.LastColumn, last.LastColumn))
        End Get
    End Property

    ' A Range passes through; a string such as "B7" is read as column letters then row digits.
    Private Function ToRange(cell As Object) As Range
        If TypeOf cell Is Range Then Return DirectCast(cell, Range)
        Dim address = CStr(cell).Trim().ToUpperInvariant()
        Dim column = 0, i = 0
        Do While i < address.Length AndAlso Char.IsLetter(address(i))
            column = column * 26 + AscW(address(i)) - AscW("A"c) + 1
            i += 1
        Loop
        Dim row = CInt(address.Substring(i))
        Return New Range(Me, row, column, row, column)
    End Function

    Friend Function GetCell(row As Integer, column As Integer) As CellData
        Dim key = CLng(row) * (MaxColumns + 1) + column
        Dim cell As CellData = Nothing
        If Not cellsByKey.TryGetValue(key, cell) Then
            cell = DefaultCell.CopyTo(row, column)
            cellsByKey.Add(key, cell)
        End If
        Return cell
    End Function

    ' The touched cells, by row and then by column.
    Friend Function StoredCells() As IEnumerable(Of CellData)
        Return cellsByKey.Values
    End Function
End Class

' What one cell holds: its value and the formats set on it.
Friend Class CellData
    Friend ReadOnly Row As Integer
    Friend ReadOnly Column As Integer
    Friend Value As Object
    Friend HorizontalAlignment As Object
    Friend FontName As Object = "Calibri"
    Friend FontBold As Object = False
    Friend FontUnderline As Object = False
    Friend FontSize As Object = 11
    Friend FontColorIndex As Object = 1
    Friend InteriorColorIndex As Object = 0

    Friend Sub New(row As Integer, column As Integer)
        Me.Row = row
        Me.Column = column
    End Sub

    ' A new cell at (row, column) with this cell's formats and no value.
    Friend Function CopyTo(row As Integer, column As Integer) As CellData
        Return New CellData(row, column) With {.HorizontalAlignment = HorizontalAlignment, .FontName = FontName,
            .FontBold = FontBold, .FontUnderline = FontUnderline, .FontSize = FontSize,
            .FontColorIndex = FontColorIndex, .InteriorColorIndex = InteriorColorIndex}
    End Function
End Class

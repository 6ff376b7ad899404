' Stand-in for Excel for this project (MelvoTor), not the real Microsoft.Office.Interop.Excel library.
' A Range is a box of cells on a sheet; setting a value or format sets it on every cell of the box,
' and reading one gives the top-left cell's.

Public Class Range
    Private ReadOnly sheet As Worksheet
    Friend ReadOnly FirstRow, FirstColumn, LastRow, LastColumn As Integer

    Friend Sub New(sheet As Worksheet, firstRow As Integer, firstColumn As Integer, lastRow As Integer, lastColumn As Integer)
        Me.sheet = sheet
        Me.FirstRow = firstRow
        Me.FirstColumn = firstColumn
        Me.LastRow = lastRow
        Me.LastColumn = lastColumn
    End Sub

    Public Property Value As Object
        Get
            Return TopLeft().Value
        End Get
        Set(value As Object)
            ForEachCell(Sub(cell) cell.Value = value)
        End Set
    End Property

    Public Property HorizontalAlignment As Object
        Get
            Return TopLeft().HorizontalAlignment
        End Get
        Set(value As Object)
            ForEachCell(Sub(cell) cell.HorizontalAlignment = value)
        End Set
    End Property

    Public ReadOnly Property Font As Font
        Get
            Return New Font(Me)
        End Get
    End Property

    Public ReadOnly Property Interior As Interior
        Get
            Return New Interior(Me)
        End Get
    End Property

    Public ReadOnly Property EntireColumn As Range
        Get
            Return New Range(sheet, 1, FirstColumn, Worksheet.MaxRows, LastColumn)
        End Get
    End Property

    ' Column widths are not kept, so there is nothing to fit.
    Public Sub AutoFit()
    End Sub

    Friend Function TopLeft() As CellData
        Return sheet.GetCell(FirstRow, FirstColumn)
    End Function

    ' A box reaching the last row (Cells, EntireColumn) changes only the cells already touched, and the
    ' whole sheet also changes the format that new cells start from; any other box changes each of its cells.
    Friend Sub ForEachCell(action As Action(Of CellData))
        If LastRow = Worksheet.MaxRows Then
            If FirstColumn = 1 AndAlso LastColumn = Worksheet.MaxColumns Then action(sheet.DefaultCell)
            For Each cell In sheet.StoredCells()
                If cell.Column >= FirstColumn AndAlso cell.Column <= LastColumn AndAlso cell.Row >= FirstRow Then action(cell)
            Next
            Return
        End If
        For row = FirstRow To LastRow
            For column = FirstColumn To LastColumn
                action(sheet.GetCell(row, column))
            Next
        Next
    End Sub
End Class

Public Class Font
    Private ReadOnly range As Range

    Friend Sub New(range As Range)
        Me.range = range
    End Sub

    Public Property Name As Object
        Get
            Return range.TopLeft().FontName
        End Get
        Set(value As Object)
            range.ForEachCell(Sub(cell) cell.FontName = value)
        End Set
    End Property

    Public Property Bold As Object
        Get
            Return range.TopLeft().FontBold
        End Get
        Set(value As Object)
            range.ForEachCell(Sub(cell) cell.FontBold = value)
        End Set
    End Property

    Public Property Underline As Object
        Get
            Return range.TopLeft().FontUnderline
        End Get
        Set(value As Object)
            range.ForEachCell(Sub(cell) cell.FontUnderline = value)
        End Set
    End Property

    Public Property Size As Object
        Get
            Return range.TopLeft().FontSize
        End Get
        Set(value As Object)
            range.ForEachCell(Sub(cell) cell.FontSize = value)
        End Set
    End Property

    Public Property ColorIndex As Object
        Get
            Return range.TopLeft().FontColorIndex
        End Get
        Set(value As Object)
            range.ForEachCell(Sub(cell) cell.FontColorIndex = value)
        End Set
    End Property
End Class

Public Class Interior
    Private ReadOnly range As Range

    Friend Sub New(range As Range)
        Me.range = range
    End Sub

    Public Property ColorIndex As Object
        Get
            Return range.TopLeft().InteriorColorIndex
        End Get
        Set(value As Object)
            range.ForEachCell(Sub(cell) cell.InteriorColorIndex = value)
        End Set
    End Property
End Class

' Stand-in for Excel for this project (MelvoTor), not the real Microsoft.Office.Interop.Excel library.
' A workbook has one sheet; SaveAs writes its values (not its formats) to an .xlsx file.
Imports System.Globalization
Imports DocumentFormat.OpenXml
Imports DocumentFormat.OpenXml.Packaging
Imports S = DocumentFormat.OpenXml.Spreadsheet

Public Class Workbook
    Private ReadOnly sheet As New Worksheet("Sheet1")

    ' Worksheets(1) is the only sheet.
    Public ReadOnly Property Worksheets(index As Object) As Worksheet
        Get
            ' Excel's Worksheets also accepts a sheet name such as "Sheet1", but here CInt rejects
            ' a name, and any number other than 1 throws ArgumentOutOfRangeException.
            If CInt(index) <> 1 Then Throw New ArgumentOutOfRangeException(NameOf(index))
            Return sheet
        End Get
    End Property

    Public Sub SaveAs(Filename As Object)
        Using document = SpreadsheetDocument.Create(CStr(Filename), SpreadsheetDocumentType.Workbook)
            Dim bookPart = document.AddWorkbookPart()
            bookPart.Workbook = New S.Workbook()
            Dim sheetPart = bookPart.AddNewPart(Of WorksheetPart)()
            Dim data As New S.SheetData()
            sheetPart.Worksheet = New S.Worksheet(data)
            Dim row As S.Row = Nothing
            For Each cell In sheet.StoredCells()
                If cell.Value Is Nothing Then Continue For
                If row Is Nothing OrElse row.RowIndex.Value <> CUInt(cell.Row) Then
                    row = New S.Row() With {.RowIndex = CUInt(cell.Row)}
                    data.Append(row)
                End If
                row.Append(ToOpenXml(cell))
            Next
            Dim sheets = bookPart.Workbook.AppendChild(New S.Sheets())
            sheets.Append(New S.Sheet() With {.Id = bookPart.GetIdOfPart(sheetPart), .SheetId = 1UI, .Name = sheet.Name})
        End Using
    End Sub

    ' Numbers are written as numbers; anything else (strings, dates) as its text.
    Private Shared Function ToOpenXml(cell As CellData) As S.Cell
        Dim reference = ColumnName(cell.Column) & cell.Row
        Select Case Type.GetTypeCode(cell.Value.GetType())
            Case TypeCode.Byte, TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                Return New S.Cell() With {.CellReference = reference, .DataType = S.CellValues.Number,
                    .CellValue = New S.CellValue(Convert.ToString(cell.Value, CultureInfo.InvariantCulture))}
            Case Else
                Dim text As New S.Text(cell.Value.ToString()) With {.Space = SpaceProcessingModeValues.Preserve}
                Return New S.Cell() With {.CellReference = reference, .DataType = S.CellValues.InlineString,
                    .InlineString = New S.InlineString(text)}
        End Select
    End Function

    Private Shared Function ColumnName(column As Integer) As String
        Dim name = ""
        Do While column > 0
            name = ChrW(AscW("A"c) + (column - 1) Mod 26) & name
            column = (column - 1) \ 26
        Loop
        Return name
    End Function
End Class

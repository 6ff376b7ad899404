Imports System.IO.Compression
Imports System.Xml.Linq

' Reads the cells of the first sheet of an .xlsx file: cell reference to text.
Public Module Workbook

    Private ReadOnly Main As XNamespace = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"

    Public Function Cells(Path As String) As Dictionary(Of String, String)
        Dim Found As New Dictionary(Of String, String)
        Using Zip = ZipFile.OpenRead(Path)
            ' Shared strings are read first because cells of kind "s" hold an index into this
            ' list.
            Dim Shared1 As New List(Of String)
            Dim SharedEntry = Zip.GetEntry("xl/sharedStrings.xml")
            If SharedEntry IsNot Nothing Then
                Using Stream = SharedEntry.Open()
                    ' Each si entry becomes one string by joining all of its t runs, so formatted
                    ' text split across runs reads as a whole.
                    Shared1.AddRange(XDocument.Load(Stream).Descendants(Main + "si").Select(Function(si) String.Concat(si.Descendants(Main + "t").Select(Function(t) t.Value))))
                End Using
            End If
            Using Stream = Zip.GetEntry("xl/worksheets/sheet1.xml").Open()
                For Each Cell In XDocument.Load(Stream).Descendants(Main + "c")
                    ' With no t attribute, Kind is Nothing and the cell's text comes from its v
                    ' element.
                    Dim Kind = CStr(Cell.Attribute("t"))
                    Dim Text = If(Kind = "inlineStr", String.Concat(Cell.Descendants(Main + "t").Select(Function(t) t.Value)), CStr(Cell.Element(Main + "v")))
                    ' For example, a cell with t="s" and v 3 yields the fourth shared string.
                    If Kind = "s" Then Text = Shared1(CInt(Text))
                    Found(CStr(Cell.Attribute("r"))) = Text
                Next
            End Using
        End Using
        Return Found
    End Function

    Public Function Row(Found As Dictionary(Of String, String), Number As Integer) As String()
        ' Returns columns A to H of the given row, using "" for cells the sheet leaves out. For
        ' example, Number 2 looks up A2 through H2.
        Return "ABCDEFGH".Select(Function(c) If(Found.ContainsKey(c & Number), Found(c & Number), "")).ToArray()
    End Function

End Module

' Stand-in for Excel for this project (MelvoTor), not the real Microsoft.Office.Interop.Excel library.
' CreateObject("Excel.Application") finds Application by its ProgId among the program's assemblies.
Imports System.Runtime.InteropServices

<ProgId("Excel.Application")>
Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks()

    Public Sub Quit()
    End Sub
End Class

Public Class Workbooks
    Private ReadOnly books As New List(Of Workbook)

    Public Function Add() As Workbook
        Dim book As New Workbook()
        books.Add(book)
        Return book
    End Function
End Class

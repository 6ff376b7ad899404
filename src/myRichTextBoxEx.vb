Imports System.Drawing.Printing

' The RichTextBox that holds the composed typicon page, able to print its whole text.
Public Class myRichTextBoxEx
    Inherits RichTextBox

    Private PrintFrom As Integer

    Public Sub PrintRichTextContents()

        ' Printed through System.Drawing.Printing on the default printer, page after page.
        Using PrintDoc As New PrintDocument()
            PrintDoc.DocumentName = "TYPICON"
            PrintFrom = 0
            AddHandler PrintDoc.PrintPage, AddressOf PrintOnePage
            PrintDoc.Print()
        End Using

    End Sub

    Private Sub PrintOnePage(sender As Object, e As PrintPageEventArgs)

        Dim Remaining As String = Me.Text.Substring(PrintFrom)
        Dim CharsFitted, LinesFilled As Integer

        ' Measures how much of the rest of the text fits within the margins, then draws it.
        e.Graphics.MeasureString(Remaining, Me.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, CharsFitted, LinesFilled)
        e.Graphics.DrawString(Remaining.Substring(0, CharsFitted), Me.Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)

        PrintFrom += CharsFitted
        e.HasMorePages = CharsFitted > 0 And PrintFrom < Me.Text.Length

    End Sub

End Class

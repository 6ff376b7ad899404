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

        ' The margins come in hundredths of an inch; the text is laid out in points, the unit that
        ' Mono's page works in whatever its PageUnit says, and that the page is set to elsewhere.
        e.Graphics.PageUnit = GraphicsUnit.Point
        Dim Margins As New RectangleF(e.MarginBounds.X * 0.72F, e.MarginBounds.Y * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)

        ' Mono's own controls add NoWrap to the shared GenericTypographic: the page wraps with a copy
        ' that keeps the format's own flags.
        Dim Layout As New StringFormat(StringFormat.GenericTypographic) With {.FormatFlags = StringFormatFlags.FitBlackBox Or StringFormatFlags.LineLimit Or StringFormatFlags.NoClip}

        ' Measures how much of the rest of the text fits within the margins, then draws it.
        e.Graphics.MeasureString(Remaining, Me.Font, Margins.Size, Layout, CharsFitted, LinesFilled)
        e.Graphics.DrawString(Remaining.Substring(0, CharsFitted), Me.Font, Brushes.Black, Margins, Layout)

        PrintFrom += CharsFitted
        e.HasMorePages = CharsFitted > 0 And PrintFrom < Me.Text.Length

    End Sub

End Class

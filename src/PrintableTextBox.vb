Imports System.Drawing.Printing
''' <summary>
''' A text box that prints and previews its own text through an ObjectPrinter.
''' </summary>
Public Class PrintableTextBox
    Inherits TextBox
    Implements IPrintableObject

    Private printer As New ObjectPrinter
    ' Index of the first character that no page has drawn yet.
    Private nextChar As Integer

    Public Sub Print() Implements IPrintableObject.Print
        printer.print(Me)
    End Sub

    Public Sub PrintPreview() Implements IPrintableObject.PrintPreview
        printer.PrintPreview(Me)
    End Sub

    Public Sub RenderPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs) Implements IPrintableObject.RenderPage
        Dim format As New StringFormat(StringFormatFlags.LineLimit)
        Dim rest As String = Me.Text.Substring(nextChar)
        Dim charsFitted, linesFilled As Integer

        ev.Graphics.MeasureString(rest, Me.Font, ev.MarginBounds.Size, format, charsFitted, linesFilled)
        ev.Graphics.DrawString(rest, Me.Font, Brushes.Black, ev.MarginBounds, format)
        nextChar += charsFitted
        ev.HasMorePages = nextChar < Me.Text.Length
        ' After the last page the next print or preview starts from the top again.
        If Not ev.HasMorePages Then nextChar = 0
    End Sub
End Class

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
        printer.Print(Me)
    End Sub

    Public Sub PrintPreview() Implements IPrintableObject.PrintPreview
        printer.PrintPreview(Me)
    End Sub

    Public Sub RenderPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs) Implements IPrintableObject.RenderPage
        Dim rest As String = Me.Text.Substring(nextChar)
        Dim charsFitted, linesFilled As Integer

        ' Mono's printer graphics, the one that reports no visible clip, draws in points rather than
        ' in hundredths of an inch, the unit of MarginBounds; it keeps its transform from page to page.
        If ev.Graphics.VisibleClipBounds.IsEmpty Then ev.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
        ' Only whole lines that fit count, and exactly those characters are drawn, unclipped, so
        ' that no text is lost where drawing and measuring disagree.
        ev.Graphics.MeasureString(rest, Me.Font, ev.MarginBounds.Size, New StringFormat(StringFormatFlags.LineLimit), charsFitted, linesFilled)
        ev.Graphics.DrawString(rest.Substring(0, charsFitted), Me.Font, Brushes.Black, ev.MarginBounds, New StringFormat(StringFormatFlags.NoClip))
        nextChar += charsFitted
        ev.HasMorePages = nextChar < Me.Text.Length
        ' After the last page the next print or preview starts from the top again.
        If Not ev.HasMorePages Then nextChar = 0
    End Sub
End Class

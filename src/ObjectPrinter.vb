' Sends an IPrintableObject to the printer or to a preview window. Each call stores the object and
' creates a new PrintDocument, whose PrintPage events are passed to the object's RenderPage.
Imports System.Drawing.Printing

Public Class ObjectPrinter
    Private WithEvents document As PrintDocument
    Private printObject As IPrintableObject

    Public Sub Print(ByVal obj As IPrintableObject)
        printObject = obj
        ' Assigning to the WithEvents field hooks PrintPage up to this new document, and
        ' printObject must already be set because the handler reads it.
        document = New PrintDocument
        document.Print()
    End Sub

    Public Sub PrintPreview(ByVal obj As IPrintableObject)
        Dim previewDialog As New PrintPreviewDialog

        printObject = obj
        document = New PrintDocument
        previewDialog.Document = document
        previewDialog.ShowDialog()
        previewDialog.Dispose()
        document.Dispose()
    End Sub

    Private Sub PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs) Handles document.PrintPage
        printObject.RenderPage(sender, ev)
    End Sub
End Class

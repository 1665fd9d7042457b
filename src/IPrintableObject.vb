Imports System.Drawing.Printing
''' <summary>
''' Models print and print preview operations for printable text controls.
''' </summary>
Public Interface IPrintableObject

    ''' <summary>
    ''' handles printing of printable text controls.
    ''' </summary>
    Sub Print()

    ''' <summary>
    ''' handles print preview of printable text controls.
    ''' </summary>
    Sub PrintPreview()

    ''' <summary>
    ''' represents PrintPageHandler 
    ''' for print, print preview events
    ''' </summary>
    Sub RenderPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
End Interface

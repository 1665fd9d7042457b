''' <summary>
''' Tests page splitting for the printable text box in three ways. RenderPage is called directly on
''' bitmap graphics, and the pages are counted. A real print job to a PDF file is read back with
''' pdfinfo and pdftotext. A preview dialog is caught by a timer so its pages can be counted.
''' </summary>
Public Class PrintableTextBoxTests

    Private Shared Function Lines(ByVal count As Integer) As String()
        Return Enumerable.Range(1, count).Select(Function(i) "line " & i).ToArray()
    End Function

    Private Shared Function CountPages(ByVal box As PrintableTextBox) As Integer
        Using page As New Bitmap(850, 1100), g As Graphics = Graphics.FromImage(page)
            ' The 650 by 900 margin box sits inside an 850 by 1100 page, and RenderPage fits text
            ' only within the margin box.
            Dim ev As New PrintPageEventArgs(g, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), Nothing)
            Dim count As Integer = 0
            Do
                ' HasMorePages is cleared before each call, as a print loop does, so only
                ' RenderPage can ask for another page.
                ev.HasMorePages = False
                box.RenderPage(Nothing, ev)
                count += 1
            Loop While ev.HasMorePages AndAlso count < 100
            Return count
        End Using
    End Function

    <Fact>
    Public Sub RenderPageGoesOnWhileTextRemainsAndStartsAgainAfterTheLastPage()
        Dim box As New PrintableTextBox With {.Multiline = True, .Text = "one short line"}
        Assert.Equal(1, CountPages(box))

        box.Text = String.Join(vbCrLf, Lines(200))
        Dim pages As Integer = CountPages(box)
        Assert.InRange(pages, 2, 99)
        ' A second run gives the same count only if nextChar went back to 0 after the last page;
        ' otherwise the run would start at the end of the text and give one page.
        Assert.Equal(pages, CountPages(box))
    End Sub

    <Fact>
    Public Sub PrintWritesTheWholeTextOnSeveralPagesToThePdfPrinter()
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(folder)
        ' Files that are already there are recorded, so only the PDF from this print is picked up.
        Dim before As String() = Directory.GetFiles(folder, "*.pdf")
        Dim box As New PrintableTextBox With {.Multiline = True, .Text = String.Join(vbCrLf, Lines(150))}
        box.Print()

        Dim pdf As String = Nothing, info As String = ""
        ' The test polls once a second for up to 60 seconds and waits until pdfinfo reports a
        ' Pages line, because the file may appear before it is complete.
        For wait As Integer = 1 To 60
            Threading.Thread.Sleep(1000)
            pdf = Directory.GetFiles(folder, "*.pdf").Except(before).FirstOrDefault()
            If pdf IsNot Nothing Then info = Run("pdfinfo", pdf)
            If info.Contains("Pages:") Then Exit For
        Next
        Dim pages As Integer = CInt(info.Split(CChar(vbLf)).First(Function(l) l.StartsWith("Pages:")).Substring(6))
        Assert.InRange(pages, 2, 99)
        ' Splitting on line feeds and form feeds, then trimming and dropping blank lines, leaves
        ' just the text lines, so they must match Lines(150) across all page breaks.
        Dim printed As String() = Run("pdftotext", pdf & " -").Split(New Char() {CChar(vbLf), CChar(vbFormFeed)}).Select(Function(l) l.Trim()).Where(Function(l) l <> "").ToArray()
        Assert.Equal(Lines(150), printed)
    End Sub

    <Fact>
    Public Sub PrintPreviewShowsTheDocumentThatRendersTheText()
        Dim box As New PrintableTextBox With {.Multiline = True, .Text = String.Join(vbCrLf, Lines(150))}
        Dim pages As Integer = 0
        ' PrintPreview shows a modal dialog and does not return until it closes. The timer fires
        ' on the message loop of that dialog after 500 ms, prints its document again into a
        ' preview controller to count the pages, and then closes the dialog.
        Dim timer As New Timer With {.Interval = 500, .Enabled = True}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim dialog As PrintPreviewDialog = Application.OpenForms.OfType(Of PrintPreviewDialog)().First()
                                   Dim controller As New PreviewPrintController
                                   dialog.Document.PrintController = controller
                                   dialog.Document.Print()
                                   pages = controller.GetPreviewPageInfo().Length
                                   dialog.Close()
                               End Sub
        box.PrintPreview()
        Assert.InRange(pages, 2, 99)
    End Sub

    Private Shared Function Run(ByVal command As String, ByVal arguments As String) As String
        ' Redirecting standard output requires UseShellExecute to be False; all output is read
        ' before the process is disposed.
        Dim info As New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

End Class

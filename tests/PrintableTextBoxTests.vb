Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Linq

Public Class PrintableTextBoxTests

    Private Shared Function Lines(ByVal count As Integer) As String()
        Return Enumerable.Range(1, count).Select(Function(i) "line " & i).ToArray()
    End Function

    Private Shared Function CountPages(ByVal box As PrintableTextBox) As Integer
        Using page As New Bitmap(850, 1100), g As Graphics = Graphics.FromImage(page)
            Dim ev As New PrintPageEventArgs(g, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), Nothing)
            Dim count As Integer = 0
            Do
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
        Assert.Equal(pages, CountPages(box))
    End Sub

    <Fact>
    Public Sub PrintWritesTheWholeTextOnSeveralPagesToThePdfPrinter()
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(folder)
        Dim before As String() = Directory.GetFiles(folder, "*.pdf")
        Dim box As New PrintableTextBox With {.Multiline = True, .Text = String.Join(vbCrLf, Lines(150))}
        CType(box, IPrintableObject).Print()

        Dim pdf As String = Nothing
        For wait As Integer = 1 To 60
            Threading.Thread.Sleep(1000)
            pdf = Directory.GetFiles(folder, "*.pdf").Except(before).FirstOrDefault()
            If pdf IsNot Nothing Then Exit For
        Next
        Assert.NotNull(pdf)
        Threading.Thread.Sleep(1000)
        Assert.InRange(Run("pdfinfo", pdf).Split(CChar(vbLf)).Count(Function(l) l.StartsWith("Pages:") AndAlso CInt(l.Substring(6)) >= 2), 1, 1)
        Dim printed As String() = Run("pdftotext", pdf & " -").Split(New Char() {CChar(vbLf), CChar(vbFormFeed)}).Select(Function(l) l.Trim()).Where(Function(l) l <> "").ToArray()
        Assert.Equal(Lines(150), printed)
    End Sub

    Private Shared Function Run(ByVal command As String, ByVal arguments As String) As String
        Dim info As New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

End Class

''' <summary>
''' These need a default printer: the README's stand-in is CUPS with the cups-pdf queue.
''' </summary>
Public Class PrintTests
    <Fact>
    Public Sub PreviewOfALongTextShowsMorePagesThanOne()
        Using form = ShowForm()
            ' Two hundred lines joined by line feeds, enough text to run past one page.
            Editor(form).Text = String.Join(vbLf, Enumerable.Range(1, 200).Select(Function(n) "строка " & n))
            ' Both start at -1, so a value that is never read fails the checks.
            Dim secondPage As Integer = -1, againSecondPage As Integer = -1
            ClickAndAnswer(form.PrintPreviewToolStripMenuItem, Sub(dialog)
                                                                   Dim preview = CType(dialog, PrintPreviewDialog).PrintPreviewControl
                                                                   ' StartPage is held below the page count: page 2 stays only if it exists.
                                                                   preview.StartPage = 1
                                                                   secondPage = preview.StartPage
                                                                   ' Rebuilding the preview and pumping messages lets
                                                                   ' the pages be laid out again. StartPage read
                                                                   ' afterwards shows that index 1, the second page,
                                                                   ' survived that.
                                                                   preview.InvalidatePreview()
                                                                   Application.DoEvents()
                                                                   againSecondPage = preview.StartPage
                                                                   dialog.Close()
                                                               End Sub)
            Assert.Equal(1, secondPage)
            Assert.Equal(1, againSecondPage)
        End Using
    End Sub

    <Fact>
    Public Sub PrintSendsTheTextToTheDefaultPrinter()
        Dim output = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' A snapshot of the PDFs already there, so only files from this job are read.
        Dim before = If(Directory.Exists(output), Directory.GetFiles(output, "*.pdf"), {})
        ' A fresh Guid makes the text unique, so an earlier PDF cannot match it.
        Dim text = "печать " & Guid.NewGuid().ToString("N")
        Using form = ShowForm()
            Editor(form).Text = text
            ClickAndAnswer(form.ToolStripButton4, Sub(dialog) Press(dialog, "OK"))
        End Using
        ' cups-pdf writes the job as a PDF file a little later.
        Dim printed = ""
        ' Up to 60 tries 500 ms apart, about 30 seconds in all.
        For attempt = 1 To 60
            Threading.Thread.Sleep(500)
            For Each pdf In If(Directory.Exists(output), Directory.GetFiles(output, "*.pdf").Except(before), {})
                ' pdftotext with - as output writes the text to standard output, read here through
                ' the redirect; the path is quoted for spaces.
                Dim pdftotext = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                printed &= pdftotext.StandardOutput.ReadToEnd()
            Next
            If printed.Contains(text) Then Exit For
        Next
        Assert.Contains(text, printed)
    End Sub
End Class

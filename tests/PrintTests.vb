' Prints to cups-pdf's queue, which stubs/start-printer makes the default printer.
Public Class PrintTests

    Private Shared Function PdfFiles() As String()
        ' cups-pdf writes into PDF under the home folder. A missing folder yields an empty array,
        ' so Except still works.
        Dim folder = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Return If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder, "*.pdf"), New String() {})
    End Function

    ' The text of the first PDF that cups-pdf writes after the files given, or Nothing if none comes.
    Private Shared Function NextPdf(ByVal before As String(), ByVal seconds As Integer) As String
        ' The loop checks four times a second, so seconds × 4 passes wait about that many seconds.
        ' A file once found gets another second to be completed, then is read as ASCII so the
        ' PDF's plain operators such as /MediaBox can be matched.
        For waited = 1 To seconds * 4
            Threading.Thread.Sleep(250)
            Dim found = PdfFiles().Except(before).FirstOrDefault()
            If found IsNot Nothing Then
                Threading.Thread.Sleep(1000)
                Return IO.File.ReadAllText(found, Text.Encoding.ASCII)
            End If
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub PrintOkPrintsTheWindowAndCancelPrintsNothing()
        Using form = OpenWindow()
            Dim before = PdfFiles()
            Click(form.ToolStripMenuItem1)
            Assert.NotNull(NextPdf(before, 30))
            before = PdfFiles()
            ' Cancelling the print dialog must produce no PDF within five seconds.
            Click(form.ToolStripMenuItem1, Sub(dialog) Press(dialog, "Cancel"))
            Assert.Null(NextPdf(before, 5))
        End Using
    End Sub

    <Fact>
    Public Sub LandscapeFromPrintSetupReachesThePage()
        Using form = OpenWindow()
            ' Landscape chosen in Print Setup must reach the print job, so the PDF's page box must
            ' be wider than it is tall.
            Click(form.ToolStripMenuItem2, Sub(dialog)
                                               Press(dialog, "Landscape")
                                               Press(dialog, "OK")
                                           End Sub)
            Dim before = PdfFiles()
            Click(form.ToolStripMenuItem1)
            Dim box = Text.RegularExpressions.Regex.Match(NextPdf(before, 30), "/MediaBox \[0 0 (\d+) (\d+)\]")
            Assert.True(CInt(box.Groups(1).Value) > CInt(box.Groups(2).Value), box.Value)
        End Using
    End Sub
End Class

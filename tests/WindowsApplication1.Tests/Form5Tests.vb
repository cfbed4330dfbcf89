Imports Xunit
Imports WindowsApplication1

''' <summary>
''' The print sheet, shown as the start shows it, printing to the cups-pdf stand-in (stubs/printer.sh).
''' </summary>
Public Class Form5Tests

    <Fact>
    Public Sub ShowingTheSheetPrintsAPageWithTheTexts()
        Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        IO.Directory.CreateDirectory(folder)
        Dim before As Integer = IO.Directory.GetFiles(folder, "*.pdf").Length
        Module1.rText1 = "Question one"
        Module1.rText16 = "Question sixteen"
        Using sheet As New Form5
            sheet.ShowDialog()
        End Using
        ' The page is a capture of the sheet: mostly white when the boxes show their texts, mostly
        ' black when they were captured unpainted.
        Dim deadline As Date = Now.AddSeconds(60)
        Do Until Now > deadline
            Dim pages() As String = IO.Directory.GetFiles(folder, "*.pdf")
            If pages.Length > before Then
                Dim newest As String = pages.OrderBy(Function(p) IO.File.GetLastWriteTime(p)).Last()
                Dim gray() As Byte = Render(newest)
                If gray IsNot Nothing Then
                    Assert.True(gray.Average(Function(b) CInt(b)) > 128, "the page is mostly black")
                    Return
                End If
            End If
            Threading.Thread.Sleep(500)
        Loop
        Assert.Fail("no new page reached the printer")
    End Sub

    ''' <summary>The page's gray pixels, through poppler's pdftoppm; Nothing while the PDF is unfinished.</summary>
    Private Function Render(pdf As String) As Byte()
        Dim start As New Diagnostics.ProcessStartInfo("pdftoppm", "-r 10 -gray -singlefile """ & pdf & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using tool As Diagnostics.Process = Diagnostics.Process.Start(start), buffer As New IO.MemoryStream
            tool.StandardOutput.BaseStream.CopyTo(buffer)
            tool.WaitForExit()
            If tool.ExitCode <> 0 Then Return Nothing
            ' pdftoppm's PGM: three header lines (P5, width and height, maxval), then one byte a pixel.
            Dim data() As Byte = buffer.ToArray()
            Dim pixels As Integer = 0
            For line As Integer = 1 To 3
                pixels = Array.IndexOf(data, CByte(10), pixels) + 1
            Next
            Return data.Skip(pixels).ToArray()
        End Using
    End Function

End Class

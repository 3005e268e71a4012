' The jobs, through New RprIsEmri() and ReportPrint.Print as the calling program joins them, on the rows of
' stubs/schema.sql. The dialog tests press the dialogs' buttons with xdotool, as a person would.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests share one report and write to the same working directory, print folder and desktop, so
''' the assembly attribute above runs them one at a time.
''' </summary>
Public Class ReportPrintTests
    Private ReadOnly report As New RprIsEmri()
    ''' <summary>
    ''' PrintedText finds the print job's output by comparing this folder's files before and after a
    ''' print.
    ''' </summary>
    Private Shared ReadOnly PrintedFolder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")

    ''' <summary>
    ''' The old file is deleted first, so the Exists assertion proves that this run wrote it; the
    ''' name is the report's DisplayName plus the extension, in the working directory.
    ''' </summary>
    Private Function PrintTo(printType As ReportPrintType, extension As String) As String
        Dim file = report.DisplayName & extension
        IO.File.Delete(file)
        Call New ReportPrint().Print(report, printType)
        Assert.True(IO.File.Exists(file), file)
        Return file
    End Function

    Private Function ExcelRows() As List(Of String())
        Using workbook As New ClosedXML.Excel.XLWorkbook(PrintTo(ReportPrintType.Excel, ".xlsx"))
            ' Each used row is read from column 1 to its own last used cell. Empty cells inside a
            ' row come back as "", and row lengths vary, so a row of length 1 marks a group
            ' header.
            Return workbook.Worksheet(1).RowsUsed().Select(Function(row) row.Cells(1, row.LastCellUsed().Address.ColumnNumber).Select(Function(c) c.GetString()).ToArray()).ToList()
        End Using
    End Function

    <Fact>
    Public Sub ExcelHoldsARowForEachPrintedBand()
        Dim rows = ExcelRows()
        ' Dates and numbers are formatted with ToString("d") and ToString("N"), so the expected
        ' texts follow the running culture.
        Assert.Equal({"İş Emri", "IE-0004", "Tarih", ":", New Date(2026, 12, 1).ToString("d"), "Açıklama", ":", "Kapı paneli üretimi", "IE-0004"}, rows(0))
        Assert.Equal({"10 - Kesim"}, rows(1))
        Assert.Equal({"STK-001", "Sac levha", "Reçete Kodu", "REC-100", 5D.ToString("N")}, rows(2).Take(5))
    End Sub

    <Fact>
    Public Sub RowsAreWorkOrderFoursLinesGroupedByOperationInAscendingOrder()
        Dim rows = ExcelRows()
        Assert.Equal({"10 - Kesim", "20 - Montaj"}, rows.Where(Function(r) r.Length = 1).Select(Function(r) r(0)))
        Assert.Equal({"STK-001", "STK-002", "STK-003"}, rows.Where(Function(r) r(0).StartsWith("STK")).Select(Function(r) r(0)))
        ' Returns the label and the next three texts of the row whose first text is the stock
        ' code. Single fails if that code appears in more than one row.
        Dim planned = Function(stock As String) rows.Single(Function(r) r(0) = stock).SkipWhile(Function(t) t <> "Tahmini Başlangıç").Take(4)
        Assert.Equal({"Tahmini Başlangıç", New Date(2026, 12, 3).ToString("d"), "Tahmini Bitiş", New Date(2026, 12, 4).ToString("d")}, planned("STK-001"))
        ' STK-003 has no planned dates, so the two cells after the labels read as "".
        Assert.Equal({"Tahmini Başlangıç", "", "Tahmini Bitiş", ""}, planned("STK-003"))
    End Sub

    <Fact>
    Public Sub WordHoldsAParagraphForEachPrintedBand()
        Using document = DocumentFormat.OpenXml.Packaging.WordprocessingDocument.Open(PrintTo(ReportPrintType.Word, ".docx"), False)
            Dim paragraphs = document.MainDocumentPart.Document.Body.Elements(Of DocumentFormat.OpenXml.Wordprocessing.Paragraph).Select(Function(p) p.InnerText).ToList()
            ' With six paragraphs, index 4 is the second group's header and index 5 is the line
            ' printed after it.
            Assert.Equal(6, paragraphs.Count)
            Assert.Equal("20 - Montaj", paragraphs(4))
            Assert.StartsWith("STK-003" & vbTab & "Menteşe", paragraphs(5))
        End Using
    End Sub

    <Fact>
    Public Sub PdfPlacesTheTextsAndTheQrCodeOnAnA4Page()
        Using document = UglyToad.PdfPig.PdfDocument.Open(PrintTo(ReportPrintType.Pdf, ".pdf"))
            Dim page = document.GetPage(1)
            Assert.Equal(1, document.NumberOfPages)
            ' A4 is about 595.3 points wide, and CInt rounds that to 595.
            Assert.Equal(595, CInt(page.Width))
            Dim words = page.GetWords().ToList()
            Dim title = words.First(Function(w) w.Text = "İş"), group = words.First(Function(w) w.Text = "Kesim")
            ' PDF coordinates grow upward, so a larger Bottom means higher on the page.
            Assert.True(title.BoundingBox.Bottom > group.BoundingBox.Top, "the title stands above the first group")
            Assert.Contains(words, Function(w) w.Text = "Kapı")
            Assert.Single(page.GetImages())
        End Using
    End Sub

    <Fact>
    Public Sub ANothingReportIsDroppedWithoutAFile()
        ' A Nothing report must leave the working directory's file count unchanged; an exception
        ' fails the test too.
        Dim before = Directory.GetFiles(".").Length
        Call New ReportPrint().Print(Nothing, ReportPrintType.Pdf)
        Assert.Equal(before, Directory.GetFiles(".").Length)
    End Sub

    ''' <summary>Clicks the visible window named button, once it shows, within 60 seconds.</summary>
    Private Shared Function Click(button As String) As Process
        ' timeout kills xdotool after 60 seconds. --sync waits for the window, ^ and $ require the
        ' exact name, and %1 is the first window found. A killed run ends with a nonzero exit
        ' code.
        Return Process.Start("timeout", $"60 xdotool search --sync --onlyvisible --name ""^{button}$"" mousemove --window %1 5 5 click 1")
    End Function

    ''' <summary>Prints through ReportPrint and returns the text of the PDF that the cups-pdf queue leaves, or Nothing.</summary>
    Private Function PrintedText(printType As ReportPrintType, Optional press As String = Nothing, Optional seconds As Integer = 60) As String
        Directory.CreateDirectory(PrintedFolder)
        Dim before = Directory.GetFiles(PrintedFolder)
        ' The presser starts before Print, because Print blocks while the dialog is open.
        Dim presser = If(press Is Nothing, Nothing, Click(press))
        Call New ReportPrint().Print(report, printType)
        presser?.WaitForExit()
        ' The folder is polled once a second for up to seconds; the first new file wins, and the
        ' extra second lets the queue finish writing it.
        For i = 1 To seconds
            Threading.Thread.Sleep(1000)
            Dim printed = Directory.GetFiles(PrintedFolder).Except(before).FirstOrDefault()
            If printed IsNot Nothing Then
                Threading.Thread.Sleep(1000)
                Using document = UglyToad.PdfPig.PdfDocument.Open(printed)
                    Return String.Join(" ", document.GetPages().Select(Function(p) p.Text))
                End Using
            End If
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub PrintLeavesTheReportOnTheDefaultPrinter()
        Dim text = PrintedText(ReportPrintType.Print)
        Assert.Contains("IE-0004", text)
        Assert.Contains("STK-003", text)
    End Sub

    <Fact>
    Public Sub PrintDialogPrintsOnOkAndNothingOnCancel()
        Assert.Contains("STK-001", PrintedText(ReportPrintType.PrintDialog, "OK"))
        ' Only 10 seconds of polling; Null means no new PDF appeared.
        Assert.Null(PrintedText(ReportPrintType.PrintDialog, "Cancel", 10))
    End Sub

    <Fact>
    Public Sub PreviewShowsAWindowUntilItIsClosed()
        ' Print blocks until the preview closes, so the closer must already be running; exit code
        ' 0 means Close was clicked before the timeout.
        Dim closer = Click("Close")
        Call New ReportPrint().Print(report, ReportPrintType.Preview)
        closer.WaitForExit()
        Assert.Equal(0, closer.ExitCode)
    End Sub
End Class

' Stand-in for DevExpress.XtraReports.UI.XtraReport (the DevExpress reporting engine), which no registry here serves.
' It lays its bands out on pages with the rows of its DataSource and hands the pages on to served packages:
' PdfPig (PDF), ClosedXML (xlsx), DocumentFormat.OpenXml (docx) and QRCoder (the barcode's QR code), and to
' System.Drawing.Printing and Windows Forms for the printer, the print dialog and the preview.
Namespace XtraReports.UI
    ''' <summary>A control as the document prints it: its page, its band's number, its text and its place in report units.</summary>
    Friend Class Brick
        Public Page, Band As Integer, Control As XRControl, Text As String, Bounds As RectangleF
    End Class

    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public DisplayName, DataMember, Version As String
        Public DataSource As Object
        Public Font As DXFont
        Public Margins As DXMargins
        Public PageHeight, PageWidth As Integer
        Public PaperKind As Drawing.Printing.DXPaperKind
        Public ReadOnly Bands As New List(Of Band)
        Public ReadOnly ComponentStorage As New List(Of IComponent)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Function FindBand(Of T As Band)() As T
            Return Bands.OfType(Of T).FirstOrDefault()
        End Function

        ''' <summary>Lays the bands out down the pages, inside the margins, with a new page where the next band doesn't fit:
        ''' the report header once, then for each row, in the order of the group fields, a group header where the group's
        ''' value changes, the detail, and a group footer at the group's end; the report footer last.</summary>
        Friend Function CreateDocument() As List(Of Brick)
            Dim table = DirectCast(DataSource, DataAccess.Sql.SqlDataSource).Fill().Tables(DataMember)
            Dim group = FindBand(Of GroupHeaderBand)()
            Dim fields = If(group?.GroupFields.Select(Function(f) f.FieldName).ToArray(), {})
            table.DefaultView.Sort = String.Join(",", fields)
            Dim rows = table.DefaultView.Cast(Of DataRowView).Select(Function(v) v.Row).ToList()
            Dim key = Function(i As Integer) String.Join(vbTab, fields.Select(Function(f) rows(i)(f)))
            Dim bricks As New List(Of Brick), page = 0, bandNumber = 0, y = Margins.Top
            Dim print = Sub(band As Band, row As DataRow)
                            If band Is Nothing Then Return
                            If y + band.HeightF > PageHeight - Margins.Bottom AndAlso y > Margins.Top Then page += 1 : y = Margins.Top
                            bricks.AddRange(band.Controls.Select(Function(c) New Brick With {.Page = page, .Band = bandNumber, .Control = c, .Text = c.GetText(row),
                                .Bounds = New RectangleF(Margins.Left + c.LocationFloat.X, y + c.LocationFloat.Y, c.SizeF.Width, c.SizeF.Height)}).ToList())
                            y += band.HeightF : bandNumber += 1
                        End Sub
            print(FindBand(Of ReportHeaderBand)(), rows.FirstOrDefault())
            For i = 0 To rows.Count - 1
                If group IsNot Nothing AndAlso (i = 0 OrElse key(i) <> key(i - 1)) Then print(group, rows(i))
                print(FindBand(Of DetailBand)(), rows(i))
                If group IsNot Nothing AndAlso (i = rows.Count - 1 OrElse key(i) <> key(i + 1)) Then print(FindBand(Of GroupFooterBand)(), rows(i))
            Next
            print(FindBand(Of ReportFooterBand)(), rows.LastOrDefault())
            Return bricks
        End Function

        ''' <summary>Draws one page: each control's text lines from its top left (after its left padding), a line
        ''' across its middle, or the barcode's text as a QR code, square in its box.</summary>
        Private Sub Draw(bricks As List(Of Brick), page As Integer, drawText As Action(Of String, DXFont, PointF),
                         drawLine As Action(Of PointF, PointF, Single), drawImage As Action(Of Image, RectangleF))
            For Each brick In bricks.Where(Function(b) b.Page = page)
                Dim r = brick.Bounds
                If TypeOf brick.Control Is XRLine Then
                    drawLine(New PointF(r.Left, r.Top + r.Height / 2), New PointF(r.Right, r.Top + r.Height / 2), DirectCast(brick.Control, XRLine).LineWidth)
                ElseIf TypeOf brick.Control Is XRBarCode Then
                    Dim side = Math.Min(r.Width, r.Height)
                    drawImage(QRCoder.QRCodeHelper.GetQRCode(brick.Text, 10, Color.Black, Color.White, QRCoder.QRCodeGenerator.ECCLevel.M),
                              New RectangleF(r.X + (r.Width - side) / 2, r.Y + (r.Height - side) / 2, side, side))
                Else
                    Dim font = If(brick.Control.Font, Me.Font)
                    Dim lines = brick.Text.Split({vbCrLf, vbLf}, StringSplitOptions.None)
                    For i = 0 To lines.Length - 1
                        If lines(i) <> "" Then drawText(lines(i), font, New PointF(r.Left + If(brick.Control.Padding?.Left, 0), r.Top + i * font.Size * 1.2F / 0.72F))
                    Next
                End If
            Next
        End Sub

        Public Sub ExportToPdf(path As String)
            Dim builder As New PdfDocumentBuilder()
            Dim fonts = {"DejaVuSans", "DejaVuSans-Bold"}.Select(Function(name) builder.AddTrueTypeFont(File.ReadAllBytes($"/usr/share/fonts/truetype/dejavu/{name}.ttf"))).ToArray()
            Dim at = Function(p As PointF) New PdfPoint(p.X * 0.72, (PageHeight - p.Y) * 0.72)
            Dim bricks = CreateDocument()
            For page = 0 To bricks.Max(Function(b) b.Page)
                Dim pdfPage = builder.AddPage(PageWidth * 0.72, PageHeight * 0.72)
                Draw(bricks, page,
                     Sub(text, font, p) pdfPage.AddText(text, font.Size, at(p + New SizeF(0, font.Size / 0.72F)), fonts(font.Style)),
                     Sub(from, [to], width) pdfPage.DrawLine(at(from), at([to]), width * 0.72),
                     Sub(image, r)
                         Using png As New MemoryStream()
                             image.Save(png, Imaging.ImageFormat.Png)
                             pdfPage.AddPng(png.ToArray(), New PdfRectangle(at(New PointF(r.Left, r.Bottom)), at(New PointF(r.Right, r.Top))))
                         End Using
                     End Sub)
            Next
            File.WriteAllBytes(path, builder.Build())
        End Sub

        ''' <summary>The texts of each printed band in reading order: top to bottom, then left to right.</summary>
        Private Function BandTexts() As IEnumerable(Of String())
            Return CreateDocument().Where(Function(b) b.Text IsNot Nothing).GroupBy(Function(b) b.Band).
                Select(Function(band) band.OrderBy(Function(b) Math.Round(b.Bounds.Top)).ThenBy(Function(b) b.Bounds.Left).Select(Function(b) b.Text).ToArray())
        End Function

        Public Sub ExportToXlsx(path As String)
            Using workbook As New ClosedXML.Excel.XLWorkbook()
                Dim sheet = workbook.AddWorksheet(DisplayName), row = 0
                For Each texts In BandTexts()
                    row += 1
                    For column = 0 To texts.Length - 1
                        sheet.Cell(row, column + 1).Value = texts(column)
                    Next
                Next
                workbook.SaveAs(path)
            End Using
        End Sub

        Public Sub ExportToDocx(path As String)
            Using document = DocumentFormat.OpenXml.Packaging.WordprocessingDocument.Create(path, DocumentFormat.OpenXml.WordprocessingDocumentType.Document)
                document.AddMainDocumentPart().Document = New W.Document(New W.Body(BandTexts().Select(Function(texts) New W.Paragraph(New W.Run(New W.Text(String.Join(vbTab, texts)))))))
            End Using
        End Sub

        ''' <summary>A PrintDocument named after the report that draws its pages as the PDF export places them.</summary>
        Private Function CreatePrintDocument() As PrintDocument
            Dim bricks = CreateDocument(), page = 0
            Dim document As New PrintDocument With {.DocumentName = DisplayName}
            AddHandler document.BeginPrint, Sub() page = 0
            AddHandler document.PrintPage,
                Sub(sender, e)
                    ' Points scaled to report units, fonts sized in them: Mono's printer Graphics places text in points whatever its PageUnit.
                    e.Graphics.PageUnit = GraphicsUnit.Point
                    e.Graphics.ScaleTransform(0.72F, 0.72F)
                    Draw(bricks, page,
                         Sub(text, font, p) e.Graphics.DrawString(text, New System.Drawing.Font(font.Name, font.Size / 0.72F, CType(font.Style, FontStyle), GraphicsUnit.World), Brushes.Black, p),
                         Sub(from, [to], width) e.Graphics.DrawLine(New Pen(Color.Black, width), from, [to]),
                         Sub(image, r) e.Graphics.DrawImage(image, r))
                    page += 1
                    e.HasMorePages = page <= bricks.Max(Function(b) b.Page)
                End Sub
            Return document
        End Function

        ''' <summary>Prints on the printer named, or on the default printer where the name is empty.</summary>
        Public Sub Print(printerName As String)
            Dim document = CreatePrintDocument()
            If printerName <> "" Then document.PrinterSettings.PrinterName = printerName
            document.Print()
        End Sub

        Public Sub PrintDialog()
            Dim document = CreatePrintDocument()
            Using dialog As New System.Windows.Forms.PrintDialog With {.Document = document}
                If dialog.ShowDialog() = DialogResult.OK Then document.Print()
            End Using
        End Sub

        Public Sub ShowPreview()
            Using dialog As New PrintPreviewDialog With {.Document = CreatePrintDocument()}
                dialog.ShowDialog()
            End Using
        End Sub
    End Class
End Namespace

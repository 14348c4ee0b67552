' Stand-in for DevExpress report output (page drawing, PDF export, print preview window), written from HR's callers.

Namespace DevExpress.XtraReports.UI
    ''' <summary>Draws built pages with System.Drawing.</summary>
    Friend Class PageRenderer
        ''' <summary>
        ''' Unlike DevExpress, which keeps text and shapes as vectors, this stub turns each page
        ''' into a bitmap with s = dpi / 100 pixels per hundredth of an inch, so at 150 dpi an 850 ×
        ''' 1100 page becomes 1275 × 1650 pixels.
        ''' </summary>
        Public Shared Function Render(r As XtraReport, p As ReportPage, dpi As Single) As Bitmap
            Dim s = dpi / 100
            Dim bmp As New Bitmap(CInt(Math.Ceiling(r.PageSizeU.Width * s)), CInt(Math.Ceiling(r.PageSizeU.Height * s)), PixelFormat.Format24bppRgb)
            bmp.SetResolution(dpi, dpi)
            Using g = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                Draw(g, p, s)
            End Using
            Return bmp
        End Function

        ''' <summary>Draws a page on a pixel-unit surface; s is pixels per 1/100 inch.</summary>
        Public Shared Sub Draw(g As Graphics, p As ReportPage, s As Single)
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            For Each i In p.Items
                Dim b As New RectangleF(i.Bounds.X * s, i.Bounds.Y * s, i.Bounds.Width * s, i.Bounds.Height * s)
                If i.BackColor.A > 0 Then
                    Using br As New SolidBrush(i.BackColor) : g.FillRectangle(br, b) : End Using
                End If
                If i.Image IsNot Nothing Then DrawImage(g, i, b, s)
                If Not String.IsNullOrEmpty(i.Text) Then
                    Dim inner As New RectangleF(b.X + i.Pad.X * s, b.Y + i.Pad.Y * s, b.Width - (i.Pad.X + i.Pad.Width) * s, b.Height - (i.Pad.Y + i.Pad.Height) * s)
                    Using f = ReportLayout.ScaledFont(i.Font, s), br As New SolidBrush(i.ForeColor), sf As New StringFormat()
                        Dim a = CInt(i.Alignment)
                        sf.Alignment = CType(a Mod 3, StringAlignment)
                        sf.LineAlignment = CType(a \ 3, StringAlignment)
                        g.DrawString(i.Text, f, br, inner, sf)
                    End Using
                End If
                If i.Borders <> BorderSide.None Then
                    Using pen As New Pen(i.BorderColor, Math.Max(1.0F, i.BorderWidth * s * 100 / 96))
                        If (i.Borders And BorderSide.Left) <> 0 Then g.DrawLine(pen, b.Left, b.Top, b.Left, b.Bottom)
                        If (i.Borders And BorderSide.Top) <> 0 Then g.DrawLine(pen, b.Left, b.Top, b.Right, b.Top)
                        If (i.Borders And BorderSide.Right) <> 0 Then g.DrawLine(pen, b.Right, b.Top, b.Right, b.Bottom)
                        If (i.Borders And BorderSide.Bottom) <> 0 Then g.DrawLine(pen, b.Left, b.Bottom, b.Right, b.Bottom)
                    End Using
                End If
            Next
        End Sub

        Private Shared Sub DrawImage(g As Graphics, i As PageItem, b As RectangleF, s As Single)
            Dim img = i.Image
            Dim natural As New SizeF(img.Width / img.HorizontalResolution * 100 * s, img.Height / img.VerticalResolution * 100 * s)
            Dim dest As RectangleF
            Select Case i.Sizing
                Case ImageSizeMode.StretchImage
                    dest = b
                Case ImageSizeMode.ZoomImage
                    Dim k = Math.Min(b.Width / img.Width, b.Height / img.Height)
                    dest = New RectangleF(b.X + (b.Width - img.Width * k) / 2, b.Y + (b.Height - img.Height * k) / 2, img.Width * k, img.Height * k)
                Case ImageSizeMode.CenterImage
                    dest = New RectangleF(b.X + (b.Width - natural.Width) / 2, b.Y + (b.Height - natural.Height) / 2, natural.Width, natural.Height)
                Case Else
                    dest = New RectangleF(b.Location, natural)
            End Select
            g.SetClip(b)
            g.DrawImage(img, dest)
            g.ResetClip()
        End Sub
    End Class

    ''' <summary>Writes a PDF: each page is a JPEG image with the page's texts as an invisible, extractable text layer.</summary>
    Friend Class PdfWriter
        ''' <summary>
        ''' Unlike DevExpress's ExportToPdf, which draws text with embedded fonts, this writer shows
        ''' only the page bitmap, and its text layer names DejaVuSans without embedding it.
        ''' </summary>
        Public Shared Sub Write(r As XtraReport, path As String)
            Dim inv = CultureInfo.InvariantCulture
            Dim objs As New List(Of Byte())
            Dim w = r.PageSizeU.Width * 0.72F, h = r.PageSizeU.Height * 0.72F
            Dim n = r.Pages.Count
            objs.Add(Latin("<< /Type /Catalog /Pages 2 0 R >>"))
            objs.Add(Latin("<< /Type /Pages /Count " & n & " /Kids [" & String.Join(" ", Enumerable.Range(0, n).Select(Function(k) (7 + 3 * k) & " 0 R")) & "] >>"))
            objs.Add(Latin("<< /Type /Font /Subtype /Type0 /BaseFont /DejaVuSans /Encoding /Identity-H /DescendantFonts [4 0 R] /ToUnicode 5 0 R >>"))
            objs.Add(Latin("<< /Type /Font /Subtype /CIDFontType2 /BaseFont /DejaVuSans /CIDSystemInfo << /Registry (Adobe) /Ordering (Identity) /Supplement 0 >> /FontDescriptor 6 0 R /DW 500 /CIDToGIDMap /Identity >>"))
            Dim cmap As New StringBuilder("/CIDInit /ProcSet findresource begin 12 dict begin begincmap /CIDSystemInfo << /Registry (Adobe) /Ordering (UCS) /Supplement 0 >> def /CMapName /Adobe-Identity-UCS def /CMapType 2 def" & vbLf & "1 begincodespacerange <0000> <FFFF> endcodespacerange" & vbLf)
            For blk = 0 To 255 Step 100
                Dim cnt = Math.Min(100, 256 - blk)
                cmap.Append(cnt & " beginbfrange" & vbLf)
                For hi = blk To blk + cnt - 1
                    cmap.AppendFormat("<{0:X2}00> <{0:X2}FF> <{0:X2}00>" & vbLf, hi)
                Next
                cmap.Append("endbfrange" & vbLf)
            Next
            cmap.Append("endcmap CMapName currentdict /CMap defineresource pop end end")
            objs.Add(Stream("", Latin(cmap.ToString())))
            objs.Add(Latin("<< /Type /FontDescriptor /FontName /DejaVuSans /Flags 32 /FontBBox [0 -250 1000 950] /ItalicAngle 0 /Ascent 950 /Descent -250 /CapHeight 700 /StemV 80 >>"))
            Dim jpeg = ImageCodecInfo.GetImageEncoders().First(Function(c) c.MimeType = "image/jpeg")
            For k = 0 To n - 1
                Dim img As Byte(), pw, ph As Integer
                Using bmp = PageRenderer.Render(r, r.Pages(k), 150), ms As New MemoryStream, ep As New EncoderParameters(1)
                    ep.Param(0) = New EncoderParameter(Imaging.Encoder.Quality, 85L)
                    bmp.Save(ms, jpeg, ep)
                    img = ms.ToArray() : pw = bmp.Width : ph = bmp.Height
                End Using
                Dim c As New StringBuilder(String.Format(inv, "q {0:0.##} 0 0 {1:0.##} 0 0 cm /Im0 Do Q" & vbLf & "BT 3 Tr" & vbLf, w, h))
                For Each i In r.Pages(k).Items.Where(Function(x) Not String.IsNullOrEmpty(x.Text))
                    Dim fs = Math.Max(1.0F, i.Font.SizeInPoints)
                    Dim lines = i.Text.Replace(vbCrLf, vbLf).Split(ChrW(10))
                    For j = 0 To lines.Length - 1
                        If lines(j) = "" Then Continue For
                        Dim boxW = Math.Max(1.0F, (i.Bounds.Width - i.Pad.X - i.Pad.Width) * 0.72F)
                        ' The invisible text only approximates where the drawn text sits, unlike a
                        ' DevExpress PDF, whose text is the drawn text itself. Each character is
                        ' taken as half the font size wide, and Tz (capped at 100) squeezes the
                        ' line into its box. For example, 40 characters at 10 pt need 200 pt, so a
                        ' 100-pt box gives Tz 50.
                        Dim tz = Math.Max(1.0F, Math.Min(100.0F, boxW / (lines(j).Length * fs * 0.5F) * 100))
                        Dim x = (i.Bounds.X + i.Pad.X) * 0.72F, ty = h - (i.Bounds.Y + i.Pad.Y) * 0.72F - fs * (j + 1)
                        c.AppendFormat(inv, "/F1 {0:0.##} Tf {1:0.##} Tz 1 0 0 1 {2:0.##} {3:0.##} Tm <", fs, tz, x, ty)
                        For Each ch In Visual(lines(j)) : c.Append(AscW(ch).ToString("X4")) : Next
                        c.Append("> Tj" & vbLf)
                    Next
                Next
                c.Append("ET")
                objs.Add(Latin(String.Format(inv, "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0:0.##} {1:0.##}] /Resources << /XObject << /Im0 {2} 0 R >> /Font << /F1 3 0 R >> >> /Contents {3} 0 R >>", w, h, 9 + 3 * k, 8 + 3 * k)))
                objs.Add(Stream("", Latin(c.ToString())))
                objs.Add(Stream("/Type /XObject /Subtype /Image /Width " & pw & " /Height " & ph & " /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode", img))
            Next
            Using fsOut As New FileStream(path, FileMode.Create), ms As New MemoryStream
                Dim put = Sub(b As Byte()) ms.Write(b, 0, b.Length)
                put(Latin("%PDF-1.4" & vbLf & "%" & ChrW(226) & ChrW(227) & ChrW(207) & ChrW(211) & vbLf))
                Dim offsets As New List(Of Long)
                For k = 0 To objs.Count - 1
                    offsets.Add(ms.Position)
                    put(Latin((k + 1) & " 0 obj" & vbLf))
                    put(objs(k))
                    put(Latin(vbLf & "endobj" & vbLf))
                Next
                Dim xref = ms.Position
                Dim t As New StringBuilder("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o In offsets : t.Append(o.ToString("0000000000") & " 00000 n " & vbLf) : Next
                t.Append("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
                put(Latin(t.ToString()))
                ms.WriteTo(fsOut)
            End Using
        End Sub

        ''' <summary>PDF text is kept in drawing (left-to-right) order: a line with Arabic is reversed, its Latin/number runs kept.</summary>
        Private Shared Function Visual(s As String) As String
            If Not RegularExpressions.Regex.IsMatch(s, "[\u0590-\u08FF\uFB1D-\uFEFF]") Then Return s
            Dim rev = StrReverse(s)
            Return RegularExpressions.Regex.Replace(rev, "[A-Za-z0-9\u0660-\u0669](?:[A-Za-z0-9\u0660-\u0669 .,:/-]*[A-Za-z0-9\u0660-\u0669])?", Function(m) StrReverse(m.Value))
        End Function

        Private Shared Function Latin(s As String) As Byte()
            Return Encoding.GetEncoding(28591).GetBytes(s)
        End Function

        Private Shared Function Stream(dict As String, data As Byte()) As Byte()
            Dim head = Latin("<< " & dict & " /Length " & data.Length & " >>" & vbLf & "stream" & vbLf)
            Return head.Concat(data).Concat(Latin(vbLf & "endstream")).ToArray()
        End Function
    End Class

    ''' <summary>The plain preview window ShowPreview opens: the built pages one under another, with Print and PDF buttons.</summary>
    Public Class ReportPreviewForm
        Inherits Form
        Public ReadOnly Property Report As XtraReport

        ''' <summary>
        ''' DevExpress's preview window also offers zoom, page navigation, search and many export
        ''' formats. This one only scrolls the pages at a fixed 0.96 pixels per hundredth of an
        ''' inch, which is 96 dpi.
        ''' </summary>
        Public Sub New(report As XtraReport)
            Me.Report = report
            Text = "Print Preview - " & report.GetType().Name
            Size = New Size(1000, 750)
            StartPosition = FormStartPosition.CenterScreen
            Dim bar As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 34}
            Dim btnPrint As New Button With {.Text = "Print", .AutoSize = True}
            Dim btnPdf As New Button With {.Text = "Export PDF", .AutoSize = True}
            bar.Controls.AddRange(New Control() {btnPrint, btnPdf, New Label With {.Text = "Pages: " & report.Pages.Count, .AutoSize = True, .Padding = New Padding(0, 8, 0, 0)}})
            Dim pnl As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.Gray}
            Const s As Single = 0.96F
            Dim top = 10
            For Each pg In report.Pages
                Dim p = pg
                Dim sheet As New Panel With {.BackColor = Color.White, .Location = New Point(10, top),
                    .Size = New Size(CInt(report.PageSizeU.Width * s), CInt(report.PageSizeU.Height * s))}
                AddHandler sheet.Paint, Sub(o, e) PageRenderer.Draw(e.Graphics, p, s)
                pnl.Controls.Add(sheet)
                top += sheet.Height + 10
            Next
            Controls.Add(pnl)
            Controls.Add(bar)
            AddHandler btnPrint.Click, Sub() PrintPages()
            AddHandler btnPdf.Click, Sub()
                                         Using d As New SaveFileDialog With {.Filter = "PDF|*.pdf"}
                                             If d.ShowDialog(Me) = DialogResult.OK Then report.ExportToPdf(d.FileName)
                                         End Using
                                     End Sub
        End Sub

        ''' <summary>Sends the pages to PrinterName (or the default printer), raising PrintingSystem.StartPrint first.</summary>
        Private Sub PrintPages()
            ' Unlike DevExpress, which prints vector output, this stub sends each page as a
            ' 200-dpi bitmap scaled into its PageSizeU rectangle from the page's top-left corner.
            Dim idx = 0
            Try
                Using doc As New PrintDocument
                    If Not String.IsNullOrEmpty(Report.PrinterName) Then doc.PrinterSettings.PrinterName = Report.PrinterName
                    Dim sz = Report.PageSizeU
                    doc.DefaultPageSettings.Landscape = sz.Width > sz.Height
                    doc.DefaultPageSettings.PaperSize = New PaperSize("Report", CInt(Math.Min(sz.Width, sz.Height)), CInt(Math.Max(sz.Width, sz.Height)))
                    Report.PrintingSystem.OnStartPrint(New PrintDocumentEventArgs(doc))
                    AddHandler doc.PrintPage, Sub(o, e)
                                                  Using bmp = PageRenderer.Render(Report, Report.Pages(idx), 200)
                                                      e.Graphics.DrawImage(bmp, New RectangleF(0, 0, sz.Width, sz.Height))
                                                  End Using
                                                  idx += 1
                                                  e.HasMorePages = idx < Report.Pages.Count
                                              End Sub
                    doc.Print()
                End Using
            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, Text)
            End Try
        End Sub
    End Class
End Namespace

' Stand-in for DevExpress XtraReport, written from HR's report classes and the forms that fill and show them.

Namespace DevExpress.XtraReports.UI
    Public Class XtraReport
        Inherits XtraReportBase
        Implements ISupportInitialize

        Public ReadOnly Property ComponentStorage As New ComponentList
        Public Property Landscape As Boolean
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property ReportUnit As ReportUnit
        Public Property ScriptLanguage As ScriptLanguage
        Public Property SnapGridSize As Single
        Public Property Version As String
        Public ReadOnly Property StyleSheet As New XRControlStyleSheet
        Public Property PrinterName As String
        Public ReadOnly Property PrintingSystem As New PrintingSystem
        Public ReadOnly Property ExportOptions As New ExportOptions

        ''' <summary>Pages built by the last CreateDocument (also what the preview, print and PDF draw).</summary>
        Friend ReadOnly Property Pages As New List(Of ReportPage)
        ''' <summary>Page size in layout units (1/100 inch).</summary>
        Friend Property PageSizeU As SizeF

        ''' <summary>
        ''' The text of the last built document: one list per page, one line per printed band
        ''' (the texts of its controls in the band's control order, joined by " | ").
        ''' </summary>
        Public ReadOnly Property RenderedPages As List(Of List(Of String))
            Get
                Return Pages.Select(Function(p) p.Bands.Select(Function(b) String.Join(" | ", b.Where(Function(i) Not String.IsNullOrEmpty(i.Text)).Select(Function(i) i.Text))).Where(Function(l) l <> "").ToList()).ToList()
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Lays the report out into pages from its bands and the rows of DataSource/DataMember.</summary>
        Public Sub CreateDocument()
            Call New ReportLayout(Me).Build()
        End Sub

        Public Sub ShowPreview()
            CreateDocument()
            Call New ReportPreviewForm(Me).Show()
        End Sub

        Public Sub ShowPreviewDialog()
            CreateDocument()
            Using f As New ReportPreviewForm(Me)
                f.ShowDialog()
            End Using
        End Sub

        Public Sub ExportToPdf(path As String)
            ExportToPdf(path, ExportOptions.Pdf)
        End Sub

        ''' <summary>Writes the pages as a PDF: one JPEG image per page plus an invisible text layer.</summary>
        Public Sub ExportToPdf(path As String, options As PdfExportOptions)
            CreateDocument()
            If IO.Path.DirectorySeparatorChar = "/"c Then path = path.Replace("\", "/")
            Dim dir = IO.Path.GetDirectoryName(IO.Path.GetFullPath(path))
            IO.Directory.CreateDirectory(dir)
            PdfWriter.Write(Me, path)
        End Sub
    End Class

    Public Class ComponentList
        Inherits ObjectModel.Collection(Of IComponent)
        Public Sub AddRange(items As IComponent())
            For Each i In items : Add(i) : Next
        End Sub
    End Class

    Friend Class PageItem
        Public Bounds As RectangleF
        Public Text As String
        Public Image As Image
        Public Sizing As ImageSizeMode
        Public Font As Font
        Public ForeColor, BackColor, BorderColor As Color
        Public Borders As BorderSide
        Public BorderWidth As Single
        Public Alignment As TextAlignment
        Public Pad As RectangleF ' Left, Top, Right(Width), Bottom(Height) insets
        Public PageInfo As XRPageInfo
    End Class

    Friend Class ReportPage
        ''' <summary>Printed bands in order, each with the items it put on the page.</summary>
        Public ReadOnly Bands As New List(Of List(Of PageItem))
        Public ReadOnly Iterator Property Items As IEnumerable(Of PageItem)
            Get
                For Each b In Bands
                    For Each i In b : Yield i : Next
                Next
            End Get
        End Property
    End Class

    ''' <summary>Builds a report's pages. Layout units are 1/100 inch.</summary>
    Friend Class ReportLayout
        Private ReadOnly r As XtraReport
        Private ReadOnly measure As Graphics = Graphics.FromImage(New Bitmap(1, 1))
        Private page As ReportPage
        Private y, freshY, bottomLimit, marginLeft, pageW, pageH As Single
        Private allRows As New List(Of DataRow)
        Private groupRows As New List(Of DataRow)
        Private ReadOnly pageRows As New List(Of DataRow)
        Private groupPos, reportPos As Integer
        Private lastRow As DataRow

        Public Sub New(report As XtraReport)
            r = report
        End Sub

        Private Shared Function U(v As Single, dpi As Single) As Single
            Return v * 100 / If(dpi > 0, dpi, 100)
        End Function

        Private Function BandOf(Of T As Band)(owner As XtraReportBase) As T
            Return owner.Bands.OfType(Of T)().FirstOrDefault()
        End Function

        Public Sub Build()
            r.Pages.Clear()
            If Not r.OnBeforePrint() Then Return
            pageW = U(r.PageWidth, r.Dpi) : pageH = U(r.PageHeight, r.Dpi)
            r.PageSizeU = New SizeF(pageW, pageH)
            marginLeft = U(r.Margins.Left, r.Dpi)

            Dim detail = BandOf(Of DetailBand)(r)
            Dim groupHeaders = r.Bands.OfType(Of GroupHeaderBand)().OrderByDescending(Function(g) g.Level).ToList()
            Dim groupFooters = r.Bands.OfType(Of GroupFooterBand)().OrderBy(Function(g) g.Level).ToList()
            Dim groupFields = groupHeaders.SelectMany(Function(g) g.GroupFields).ToList()
            Dim rows = GetRows(r.DataSource, r.DataMember)
            If rows IsNot Nothing Then
                allRows = SortRows(rows, groupFields.Concat(If(detail Is Nothing, New List(Of GroupField), detail.SortFields)).ToList())
            End If
            Dim first = allRows.FirstOrDefault()

            StartPage(first, False)
            PlaceBand(BandOf(Of ReportHeaderBand)(r), first, False)
            PlaceBand(BandOf(Of PageHeaderBand)(r), first, False)
            freshY = y

            If rows Is Nothing Then
                ' No data source: the detail prints once with the designer/code texts.
                For Each g In groupHeaders : PlaceBand(g, Nothing, False) : Next
                PlaceDetail(detail, Nothing)
                For Each g In groupFooters : PlaceBand(g, Nothing, False) : Next
            Else
                Dim i = 0
                While i < allRows.Count
                    Dim key = GroupKey(allRows(i), groupFields)
                    groupRows = New List(Of DataRow)
                    While i < allRows.Count AndAlso GroupKey(allRows(i), groupFields) = key
                        groupRows.Add(allRows(i)) : i += 1
                    End While
                    For Each g In groupHeaders : PlaceBand(g, groupRows(0), False) : Next
                    For k = 0 To groupRows.Count - 1
                        groupPos = k
                        reportPos = allRows.IndexOf(groupRows(k))
                        PlaceDetail(detail, groupRows(k))
                    Next
                    For Each g In groupFooters : PlaceBand(g, lastRow, False) : Next
                End While
            End If
            PlaceBand(BandOf(Of ReportFooterBand)(r), lastRow, False)
            FinishPage()
            FillPageInfo()
            measure.Dispose()
        End Sub

        Private Sub PlaceDetail(detail As DetailBand, row As DataRow)
            PlaceBand(detail, row, True)
            lastRow = row
            If row IsNot Nothing Then pageRows.Add(row)
            For Each dr In r.Bands.OfType(Of DetailReportBand)()
                If Not dr.Visible Then Continue For
                Dim subRows As List(Of DataRow)
                If String.IsNullOrEmpty(dr.DataMember) Then
                    subRows = New List(Of DataRow) From {row}
                Else
                    subRows = If(GetRows(If(dr.DataSource, r.DataSource), dr.DataMember), New List(Of DataRow))
                End If
                PlaceBand(BandOf(Of ReportHeaderBand)(dr), subRows.FirstOrDefault(), False)
                For Each sr In subRows : PlaceBand(BandOf(Of DetailBand)(dr), sr, True) : Next
                PlaceBand(BandOf(Of ReportFooterBand)(dr), subRows.LastOrDefault(), False)
            Next
        End Sub

        Private Shared Function GetRows(src As Object, member As String) As List(Of DataRow)
            Dim tbl As DataTable = Nothing
            If TypeOf src Is DataSet Then
                Dim ds = DirectCast(src, DataSet)
                If Not String.IsNullOrEmpty(member) Then
                    tbl = ds.Tables(member.Split("."c)(0))
                ElseIf ds.Tables.Count > 0 Then
                    tbl = ds.Tables(0)
                End If
                If tbl Is Nothing Then Return New List(Of DataRow)
            ElseIf TypeOf src Is DataTable Then
                tbl = DirectCast(src, DataTable)
            ElseIf TypeOf src Is DataView Then
                Return DirectCast(src, DataView).Cast(Of DataRowView)().Select(Function(v) v.Row).ToList()
            ElseIf src IsNot Nothing Then
                Return New List(Of DataRow)
            Else
                Return Nothing
            End If
            Return tbl.Rows.Cast(Of DataRow)().Where(Function(rw) rw.RowState <> DataRowState.Deleted).ToList()
        End Function

        Private Shared Function Field(row As DataRow, name As String) As Object
            If row Is Nothing OrElse Not row.Table.Columns.Contains(name) Then Return Nothing
            Return row(name)
        End Function

        Private Shared Function SortRows(rows As List(Of DataRow), fields As List(Of GroupField)) As List(Of DataRow)
            If rows.Count = 0 Then Return rows
            Dim q As IOrderedEnumerable(Of DataRow) = Nothing
            For Each f In fields
                Dim name = f.FieldName
                If f.SortOrder = XRColumnSortOrder.None OrElse Not rows(0).Table.Columns.Contains(name) Then Continue For
                Dim key As Func(Of DataRow, Object) = Function(rw) rw(name)
                Dim desc = f.SortOrder = XRColumnSortOrder.Descending
                If q Is Nothing Then
                    q = If(desc, rows.OrderByDescending(key, ValueComparer.Instance), rows.OrderBy(key, ValueComparer.Instance))
                Else
                    q = If(desc, q.ThenByDescending(key, ValueComparer.Instance), q.ThenBy(key, ValueComparer.Instance))
                End If
            Next
            Return If(q Is Nothing, rows, q.ToList())
        End Function

        Private Class ValueComparer
            Implements IComparer(Of Object)
            Public Shared ReadOnly Instance As New ValueComparer
            Public Function Compare(a As Object, b As Object) As Integer Implements IComparer(Of Object).Compare
                Dim an = a Is Nothing OrElse IsDBNull(a), bn = b Is Nothing OrElse IsDBNull(b)
                If an OrElse bn Then Return If(an, 0, 1) - If(bn, 0, 1)
                If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return DirectCast(a, IComparable).CompareTo(b)
                Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCulture)
            End Function
        End Class

        Private Shared Function GroupKey(row As DataRow, fields As List(Of GroupField)) As String
            Return String.Join(ChrW(1), fields.Select(Function(f) Convert.ToString(Field(row, f.FieldName))))
        End Function

        Private Sub StartPage(row As DataRow, withHeader As Boolean)
            page = New ReportPage
            r.Pages.Add(page)
            pageRows.Clear()
            Dim footer = BandOf(Of PageFooterBand)(r)
            Dim footerH = If(footer IsNot Nothing AndAlso footer.Visible, U(footer.HeightF, footer.Dpi), 0)
            bottomLimit = pageH - U(r.Margins.Bottom, r.Dpi) - footerH
            PlaceAt(BandOf(Of TopMarginBand)(r), row, False, 0)
            y = U(r.Margins.Top, r.Dpi)
            If withHeader Then PlaceBand(BandOf(Of PageHeaderBand)(r), row, False)
            freshY = y
        End Sub

        Private Sub FinishPage()
            Dim footer = BandOf(Of PageFooterBand)(r)
            Dim bottom = pageH - U(r.Margins.Bottom, r.Dpi)
            If footer IsNot Nothing Then PlaceAt(footer, lastRow, False, bottom - U(footer.HeightF, footer.Dpi))
            PlaceAt(BandOf(Of BottomMarginBand)(r), lastRow, False, bottom)
        End Sub

        ''' <summary>Puts a band at the current position, starting a new page first when it does not fit.</summary>
        Private Sub PlaceBand(band As Band, row As DataRow, isDetail As Boolean)
            If band Is Nothing OrElse Not band.Visible OrElse Not band.OnBeforePrint() Then Return
            Dim items As New List(Of PageItem)
            Dim h = BuildBand(band, row, isDetail, items)
            If y + h > bottomLimit AndAlso y > freshY Then
                FinishPage()
                StartPage(row, True)
                items.Clear()
                h = BuildBand(band, row, isDetail, items)
            End If
            AddItems(items, y)
            y += h
            For Each sb In band.SubBands : PlaceBand(sb, row, isDetail) : Next
        End Sub

        Private Sub PlaceAt(band As Band, row As DataRow, isDetail As Boolean, top As Single)
            If band Is Nothing OrElse Not band.Visible OrElse Not band.OnBeforePrint() Then Return
            Dim items As New List(Of PageItem)
            BuildBand(band, row, isDetail, items)
            AddItems(items, top)
        End Sub

        Private Sub AddItems(items As List(Of PageItem), top As Single)
            For Each i In items : i.Bounds.Offset(marginLeft, top) : Next
            page.Bands.Add(items)
        End Sub

        ''' <summary>Makes the band's items relative to its top-left corner; returns the band's height.</summary>
        Private Function BuildBand(band As Band, row As DataRow, isDetail As Boolean, items As List(Of PageItem)) As Single
            Dim h = U(band.HeightF, band.Dpi)
            For Each c In band.Controls
                h = Math.Max(h, BuildControl(c, row, isDetail, 0, 0, items))
            Next
            If band.BackColor.A > 0 Then
                items.Insert(0, New PageItem With {.Bounds = New RectangleF(0, 0, pageW - marginLeft - U(r.Margins.Right, r.Dpi), h), .BackColor = band.BackColor})
            End If
            Return h
        End Function

        ''' <summary>Adds a control's items; returns the bottom it reaches.</summary>
        Private Function BuildControl(c As XRControl, row As DataRow, isDetail As Boolean, ox As Single, oy As Single, items As List(Of PageItem)) As Single
            If Not c.Visible OrElse Not c.OnBeforePrint() Then Return 0
            Dim rect As New RectangleF(ox + U(c.LocationFloat.X, c.Dpi), oy + U(c.LocationFloat.Y, c.Dpi), U(c.SizeF.Width, c.Dpi), U(c.SizeF.Height, c.Dpi))
            Dim item = NewItem(c, rect)
            items.Add(item)
            If TypeOf c Is XRTable Then
                Dim t = DirectCast(c, XRTable)
                Dim rowCount = Math.Max(1, t.Rows.Count)
                Dim ry = rect.Y
                For Each tr In t.Rows
                    If Not tr.Visible OrElse Not tr.OnBeforePrint() Then Continue For
                    Dim rh = If(tr.HeightF > 0, U(tr.HeightF, tr.Dpi), rect.Height / rowCount)
                    Dim cells = tr.Cells.Where(Function(x) x.Visible AndAlso x.OnBeforePrint()).ToList()
                    Dim cw = rect.Width / Math.Max(1, cells.Count)
                    Dim cellItems = cells.Select(Function(x, k) CellItem(x, New RectangleF(rect.X + k * cw, ry, cw, rh), row, isDetail)).ToList()
                    If cellItems.Count > 0 Then rh = cellItems.Max(Function(x) x.Bounds.Height)
                    For Each ci In cellItems
                        ci.Bounds.Height = rh
                        items.Add(ci)
                    Next
                    ry += rh
                Next
                item.Bounds.Height = Math.Max(rect.Height, ry - rect.Y)
            ElseIf TypeOf c Is XRPictureBox Then
                item.Image = DirectCast(c, XRPictureBox).Image
                item.Sizing = DirectCast(c, XRPictureBox).Sizing
            Else
                SetText(item, c, row, isDetail)
            End If
            For Each child In c.Controls
                BuildControl(child, row, isDetail, rect.X, rect.Y, items)
            Next
            Return item.Bounds.Bottom
        End Function

        Private Function CellItem(cell As XRTableCell, rect As RectangleF, row As DataRow, isDetail As Boolean) As PageItem
            Dim item = NewItem(cell, rect)
            SetText(item, cell, row, isDetail)
            Return item
        End Function

        Private Function NewItem(c As XRControl, rect As RectangleF) As PageItem
            Dim p = c.Padding
            Dim pd = If(p.Dpi > 0, p.Dpi, c.Dpi)
            Return New PageItem With {.Bounds = rect, .Font = c.Font, .ForeColor = c.ForeColor, .BackColor = c.BackColor,
                .BorderColor = c.BorderColor, .Borders = c.Borders, .BorderWidth = c.BorderWidth, .Alignment = c.TextAlignment,
                .Pad = New RectangleF(U(p.Left, pd), U(p.Top, pd), U(p.Right, pd), U(p.Bottom, pd))}
        End Function

        Private Sub SetText(item As PageItem, c As XRControl, row As DataRow, isDetail As Boolean)
            If TypeOf c Is XRPageInfo Then
                item.PageInfo = DirectCast(c, XRPageInfo)
                Return
            End If
            Dim b = c.DataBindings("Text")
            Dim lbl = TryCast(c, XRLabel)
            Dim text As String
            If lbl IsNot Nothing AndAlso lbl.Summary IsNot Nothing Then
                text = SummaryText(lbl, b, row, isDetail)
            ElseIf b IsNot Nothing Then
                text = FormatValue(Field(row, b.FieldName), If(b.FormatString, c.TextFormatString))
            Else
                text = c.Text
            End If
            If Not c.Multiline Then text = If(text, "").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbCr, " ")
            item.Text = text
            ' CanGrow: a text taller than its box makes the box (and so the band) taller.
            If c.CanGrow AndAlso text <> "" Then
                Using f = ScaledFont(item.Font, 1)
                    Dim w = item.Bounds.Width - item.Pad.X - item.Pad.Width
                    Dim need = measure.MeasureString(text, f, CInt(Math.Max(1, w))).Height + item.Pad.Y + item.Pad.Height
                    If need > item.Bounds.Height + 1 Then item.Bounds.Height = need
                End Using
            End If
        End Sub

        Private Shared Function FormatValue(v As Object, fmt As String) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If String.IsNullOrEmpty(fmt) Then Return Convert.ToString(v)
            Return String.Format(fmt, v)
        End Function

        Private Function SummaryText(lbl As XRLabel, b As XRBinding, row As DataRow, isDetail As Boolean) As String
            Dim s = lbl.Summary
            Dim scope As List(Of DataRow)
            Select Case s.Running
                Case SummaryRunning.Report
                    scope = If(isDetail, allRows.Take(reportPos + 1).ToList(), allRows)
                Case SummaryRunning.Page
                    scope = New List(Of DataRow)(pageRows)
                    If isDetail AndAlso row IsNot Nothing Then scope.Add(row)
                Case SummaryRunning.Group
                    scope = If(isDetail, groupRows.Take(groupPos + 1).ToList(), groupRows)
                Case Else
                    scope = New List(Of DataRow) From {row}
            End Select
            Dim fmt = If(lbl.TextFormatString, b?.FormatString)
            If s.Func = SummaryFunc.RecordNumber Then Return FormatValue(Math.Max(1, scope.Count), fmt)
            Dim values = scope.Select(Function(rw) If(b Is Nothing, Nothing, Field(rw, b.FieldName))).ToList()
            Dim present = values.Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v)).ToList()
            If s.Func = SummaryFunc.Count Then Return FormatValue(If(s.IgnoreNullValues, present.Count, values.Count), fmt)
            If present.Count = 0 Then Return ""
            Dim nums = present.Select(Function(v) ToDecimal(v)).ToList()
            Select Case s.Func
                Case SummaryFunc.Avg : Return FormatValue(nums.Average(), fmt)
                Case SummaryFunc.Min : Return FormatValue(nums.Min(), fmt)
                Case SummaryFunc.Max : Return FormatValue(nums.Max(), fmt)
                Case Else : Return FormatValue(nums.Sum(), fmt)
            End Select
        End Function

        Private Shared Function ToDecimal(v As Object) As Decimal
            Dim d As Decimal
            If TypeOf v Is String Then
                Decimal.TryParse(DirectCast(v, String), d)
                Return d
            End If
            Return Convert.ToDecimal(v)
        End Function

        Private Sub FillPageInfo()
            For n = 0 To r.Pages.Count - 1
                For Each i In r.Pages(n).Items.Where(Function(x) x.PageInfo IsNot Nothing)
                    Dim c = i.PageInfo
                    Dim fmt = c.TextFormatString
                    Select Case c.PageInfo
                        Case PageInfo.Number : i.Text = String.Format(If(fmt, "{0}"), n + 1)
                        Case PageInfo.NumberOfTotal : i.Text = String.Format(If(fmt, "{0} / {1}"), n + 1, r.Pages.Count)
                        Case PageInfo.DateTime : i.Text = String.Format(If(fmt, "{0}"), DateTime.Now)
                        Case Else : i.Text = c.Text
                    End Select
                Next
            Next
        End Sub

        ''' <summary>The font at a given number of pixels per layout unit, in pixel units.</summary>
        Friend Shared Function ScaledFont(f As Font, scale As Single) As Font
            Return New Font(f.FontFamily, Math.Max(1.0F, f.SizeInPoints * 100 / 72 * scale), f.Style, GraphicsUnit.Pixel)
        End Function
    End Class
End Namespace

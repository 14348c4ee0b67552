<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PrintReqestJaz
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose method to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose (ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SelectQuery3 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintReqestJaz))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SanctionsRepet = New DevExpress.XtraReports.UI.XRLabel()
        Me.SanctionsCutDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.RequestID = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.RequestDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SanctionsAmount = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.RequestEmploArName = New DevExpress.XtraReports.UI.XRLabel()
        Me.RequestEmploGID = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SanctionsDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SanctionsType = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SanctionsName = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SanctionsAction = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.GroupAdress = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupArName = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.GroupEnName = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.StepProgressBarItem1 = New DevExpress.XtraEditors.StepProgressBarItem()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.XrLabel2, Me.SanctionsRepet, Me.SanctionsCutDate, Me.XrLabel21, Me.RequestID, Me.XrLabel16, Me.XrLabel11, Me.RequestDate, Me.XrLabel8, Me.SanctionsAmount, Me.XrLabel4, Me.RequestEmploArName, Me.RequestEmploGID, Me.XrLabel12, Me.SanctionsDate, Me.XrLabel18, Me.SanctionsType, Me.XrLabel1, Me.SanctionsName, Me.XrLabel3, Me.SanctionsAction, Me.XrLabel6})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 947.2786!
        Me.Detail.KeepTogether = True
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.LockedInUserDesigner = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.BorderWidth = 0.5!
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(7.000743!, 868.341!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel5.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(1892.999!, 78.93756!)
        Me.XrLabel5.StylePriority.UseBackColor = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseBorderWidth = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.StylePriority.UsePadding = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "طُبع هذا النموذج من برنامج الموارد البشرية بحالات الإعتمادات التي تمت آليا ، ظهور " &
    "حالة الإعتماد مع صاحب الصلاحية بمثابة توقيع ، ما عداد الموظف نفسه صاحب الطلب"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.BorderWidth = 0.5!
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 525.7377!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel2.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel2.StylePriority.UseBackColor = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseBorderWidth = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.StylePriority.UsePadding = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "التكرار خلال السنة :"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SanctionsRepet
        '
        Me.SanctionsRepet.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SanctionsRepet.BorderWidth = 0.5!
        Me.SanctionsRepet.Dpi = 254.0!
        Me.SanctionsRepet.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SanctionsRepet.KeepTogether = True
        Me.SanctionsRepet.LocationFloat = New DevExpress.Utils.PointFloat(1318.172!, 525.7377!)
        Me.SanctionsRepet.Multiline = True
        Me.SanctionsRepet.Name = "SanctionsRepet"
        Me.SanctionsRepet.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.SanctionsRepet.SizeF = New System.Drawing.SizeF(236.6748!, 63.06253!)
        Me.SanctionsRepet.StylePriority.UseBorders = False
        Me.SanctionsRepet.StylePriority.UseBorderWidth = False
        Me.SanctionsRepet.StylePriority.UseFont = False
        Me.SanctionsRepet.StylePriority.UsePadding = False
        Me.SanctionsRepet.StylePriority.UseTextAlignment = False
        Me.SanctionsRepet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SanctionsCutDate
        '
        Me.SanctionsCutDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SanctionsCutDate.BorderWidth = 0.5!
        Me.SanctionsCutDate.Dpi = 254.0!
        Me.SanctionsCutDate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SanctionsCutDate.KeepTogether = True
        Me.SanctionsCutDate.LocationFloat = New DevExpress.Utils.PointFloat(1318.172!, 744.6252!)
        Me.SanctionsCutDate.Multiline = True
        Me.SanctionsCutDate.Name = "SanctionsCutDate"
        Me.SanctionsCutDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.SanctionsCutDate.SizeF = New System.Drawing.SizeF(236.6748!, 63.06253!)
        Me.SanctionsCutDate.StylePriority.UseBorders = False
        Me.SanctionsCutDate.StylePriority.UseBorderWidth = False
        Me.SanctionsCutDate.StylePriority.UseFont = False
        Me.SanctionsCutDate.StylePriority.UsePadding = False
        Me.SanctionsCutDate.StylePriority.UseTextAlignment = False
        Me.SanctionsCutDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.SanctionsCutDate.TextFormatString = "{0:MM/yyyy}"
        '
        'XrLabel21
        '
        Me.XrLabel21.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel21.BorderWidth = 0.5!
        Me.XrLabel21.Dpi = 254.0!
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 744.6254!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel21.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel21.StylePriority.UseBackColor = False
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseBorderWidth = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseForeColor = False
        Me.XrLabel21.StylePriority.UsePadding = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "شهر الخصم :"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RequestID
        '
        Me.RequestID.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.RequestID.BorderWidth = 0.5!
        Me.RequestID.Dpi = 254.0!
        Me.RequestID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RequestID.KeepTogether = True
        Me.RequestID.LocationFloat = New DevExpress.Utils.PointFloat(1318.172!, 15.0!)
        Me.RequestID.Multiline = True
        Me.RequestID.Name = "RequestID"
        Me.RequestID.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.RequestID.SizeF = New System.Drawing.SizeF(236.6748!, 63.06253!)
        Me.RequestID.StylePriority.UseBorders = False
        Me.RequestID.StylePriority.UseBorderWidth = False
        Me.RequestID.StylePriority.UseFont = False
        Me.RequestID.StylePriority.UsePadding = False
        Me.RequestID.StylePriority.UseTextAlignment = False
        Me.RequestID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel16
        '
        Me.XrLabel16.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel16.BorderWidth = 0.5!
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 15.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel16.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel16.StylePriority.UseBackColor = False
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseBorderWidth = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseForeColor = False
        Me.XrLabel16.StylePriority.UsePadding = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "رقم الطلب :"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel11
        '
        Me.XrLabel11.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel11.BorderWidth = 0.5!
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 87.96253!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel11.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel11.StylePriority.UseBackColor = False
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseBorderWidth = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseForeColor = False
        Me.XrLabel11.StylePriority.UsePadding = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "تاريخ التحرير :"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RequestDate
        '
        Me.RequestDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.RequestDate.BorderWidth = 0.5!
        Me.RequestDate.Dpi = 254.0!
        Me.RequestDate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RequestDate.KeepTogether = True
        Me.RequestDate.LocationFloat = New DevExpress.Utils.PointFloat(1318.172!, 87.96254!)
        Me.RequestDate.Multiline = True
        Me.RequestDate.Name = "RequestDate"
        Me.RequestDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.RequestDate.SizeF = New System.Drawing.SizeF(236.6748!, 63.06253!)
        Me.RequestDate.StylePriority.UseBorders = False
        Me.RequestDate.StylePriority.UseBorderWidth = False
        Me.RequestDate.StylePriority.UseFont = False
        Me.RequestDate.StylePriority.UsePadding = False
        Me.RequestDate.StylePriority.UseTextAlignment = False
        Me.RequestDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        Me.XrLabel8.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.BorderWidth = 0.5!
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 671.6628!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel8.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel8.StylePriority.UseBackColor = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseBorderWidth = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseForeColor = False
        Me.XrLabel8.StylePriority.UsePadding = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "قيمة الجزاء :"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SanctionsAmount
        '
        Me.SanctionsAmount.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SanctionsAmount.BorderWidth = 0.5!
        Me.SanctionsAmount.Dpi = 254.0!
        Me.SanctionsAmount.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SanctionsAmount.KeepTogether = True
        Me.SanctionsAmount.LocationFloat = New DevExpress.Utils.PointFloat(1318.172!, 671.6627!)
        Me.SanctionsAmount.Multiline = True
        Me.SanctionsAmount.Name = "SanctionsAmount"
        Me.SanctionsAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.SanctionsAmount.SizeF = New System.Drawing.SizeF(236.6748!, 63.06253!)
        Me.SanctionsAmount.StylePriority.UseBorders = False
        Me.SanctionsAmount.StylePriority.UseBorderWidth = False
        Me.SanctionsAmount.StylePriority.UseFont = False
        Me.SanctionsAmount.StylePriority.UsePadding = False
        Me.SanctionsAmount.StylePriority.UseTextAlignment = False
        Me.SanctionsAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.BorderWidth = 0.5!
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(1568.075!, 233.8876!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel4.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel4.StylePriority.UseBackColor = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseBorderWidth = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseForeColor = False
        Me.XrLabel4.StylePriority.UsePadding = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "الإسم :"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RequestEmploArName
        '
        Me.RequestEmploArName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.RequestEmploArName.BorderWidth = 0.5!
        Me.RequestEmploArName.Dpi = 254.0!
        Me.RequestEmploArName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RequestEmploArName.KeepTogether = True
        Me.RequestEmploArName.LocationFloat = New DevExpress.Utils.PointFloat(836.6296!, 233.8876!)
        Me.RequestEmploArName.Multiline = True
        Me.RequestEmploArName.Name = "RequestEmploArName"
        Me.RequestEmploArName.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.RequestEmploArName.SizeF = New System.Drawing.SizeF(718.2164!, 63.06253!)
        Me.RequestEmploArName.StylePriority.UseBorders = False
        Me.RequestEmploArName.StylePriority.UseBorderWidth = False
        Me.RequestEmploArName.StylePriority.UseFont = False
        Me.RequestEmploArName.StylePriority.UsePadding = False
        Me.RequestEmploArName.StylePriority.UseTextAlignment = False
        Me.RequestEmploArName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RequestEmploGID
        '
        Me.RequestEmploGID.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.RequestEmploGID.BorderWidth = 0.5!
        Me.RequestEmploGID.Dpi = 254.0!
        Me.RequestEmploGID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RequestEmploGID.KeepTogether = True
        Me.RequestEmploGID.LocationFloat = New DevExpress.Utils.PointFloat(1318.171!, 160.9251!)
        Me.RequestEmploGID.Multiline = True
        Me.RequestEmploGID.Name = "RequestEmploGID"
        Me.RequestEmploGID.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.RequestEmploGID.SizeF = New System.Drawing.SizeF(236.6748!, 63.06253!)
        Me.RequestEmploGID.StylePriority.UseBorders = False
        Me.RequestEmploGID.StylePriority.UseBorderWidth = False
        Me.RequestEmploGID.StylePriority.UseFont = False
        Me.RequestEmploGID.StylePriority.UsePadding = False
        Me.RequestEmploGID.StylePriority.UseTextAlignment = False
        Me.RequestEmploGID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel12
        '
        Me.XrLabel12.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel12.BorderWidth = 0.5!
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(1568.075!, 160.9251!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel12.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel12.StylePriority.UseBackColor = False
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseBorderWidth = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseForeColor = False
        Me.XrLabel12.StylePriority.UsePadding = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "رقم الموظف :"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SanctionsDate
        '
        Me.SanctionsDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SanctionsDate.BorderWidth = 0.5!
        Me.SanctionsDate.Dpi = 254.0!
        Me.SanctionsDate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SanctionsDate.KeepTogether = True
        Me.SanctionsDate.LocationFloat = New DevExpress.Utils.PointFloat(1318.172!, 306.8501!)
        Me.SanctionsDate.Multiline = True
        Me.SanctionsDate.Name = "SanctionsDate"
        Me.SanctionsDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.SanctionsDate.SizeF = New System.Drawing.SizeF(236.6748!, 63.06253!)
        Me.SanctionsDate.StylePriority.UseBorders = False
        Me.SanctionsDate.StylePriority.UseBorderWidth = False
        Me.SanctionsDate.StylePriority.UseFont = False
        Me.SanctionsDate.StylePriority.UsePadding = False
        Me.SanctionsDate.StylePriority.UseTextAlignment = False
        Me.SanctionsDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel18
        '
        Me.XrLabel18.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel18.BorderWidth = 0.5!
        Me.XrLabel18.Dpi = 254.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 306.8501!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel18.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel18.StylePriority.UseBackColor = False
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseBorderWidth = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseForeColor = False
        Me.XrLabel18.StylePriority.UsePadding = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "تاريخ المخالفة :"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SanctionsType
        '
        Me.SanctionsType.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SanctionsType.BorderWidth = 0.5!
        Me.SanctionsType.Dpi = 254.0!
        Me.SanctionsType.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SanctionsType.KeepTogether = True
        Me.SanctionsType.LocationFloat = New DevExpress.Utils.PointFloat(836.6296!, 379.8127!)
        Me.SanctionsType.Multiline = True
        Me.SanctionsType.Name = "SanctionsType"
        Me.SanctionsType.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.SanctionsType.SizeF = New System.Drawing.SizeF(718.2169!, 63.0625!)
        Me.SanctionsType.StylePriority.UseBorders = False
        Me.SanctionsType.StylePriority.UseBorderWidth = False
        Me.SanctionsType.StylePriority.UseFont = False
        Me.SanctionsType.StylePriority.UsePadding = False
        Me.SanctionsType.StylePriority.UseTextAlignment = False
        Me.SanctionsType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.BorderWidth = 0.5!
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 379.8127!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel1.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseBorderWidth = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "نوع المخالفة :"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SanctionsName
        '
        Me.SanctionsName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SanctionsName.BorderWidth = 0.5!
        Me.SanctionsName.Dpi = 254.0!
        Me.SanctionsName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SanctionsName.KeepTogether = True
        Me.SanctionsName.LocationFloat = New DevExpress.Utils.PointFloat(230.7341!, 452.7751!)
        Me.SanctionsName.Multiline = True
        Me.SanctionsName.Name = "SanctionsName"
        Me.SanctionsName.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.SanctionsName.SizeF = New System.Drawing.SizeF(1324.112!, 63.0625!)
        Me.SanctionsName.StylePriority.UseBorders = False
        Me.SanctionsName.StylePriority.UseBorderWidth = False
        Me.SanctionsName.StylePriority.UseFont = False
        Me.SanctionsName.StylePriority.UsePadding = False
        Me.SanctionsName.StylePriority.UseTextAlignment = False
        Me.SanctionsName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.BorderWidth = 0.5!
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 452.7752!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel3.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseBorderWidth = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.StylePriority.UsePadding = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "الحدث :"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SanctionsAction
        '
        Me.SanctionsAction.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SanctionsAction.BorderWidth = 0.5!
        Me.SanctionsAction.Dpi = 254.0!
        Me.SanctionsAction.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SanctionsAction.KeepTogether = True
        Me.SanctionsAction.LocationFloat = New DevExpress.Utils.PointFloat(431.8177!, 598.7002!)
        Me.SanctionsAction.Multiline = True
        Me.SanctionsAction.Name = "SanctionsAction"
        Me.SanctionsAction.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.SanctionsAction.SizeF = New System.Drawing.SizeF(1123.029!, 63.0625!)
        Me.SanctionsAction.StylePriority.UseBorders = False
        Me.SanctionsAction.StylePriority.UseBorderWidth = False
        Me.SanctionsAction.StylePriority.UseFont = False
        Me.SanctionsAction.StylePriority.UsePadding = False
        Me.SanctionsAction.StylePriority.UseTextAlignment = False
        Me.SanctionsAction.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel6
        '
        Me.XrLabel6.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.BorderWidth = 0.5!
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 598.7003!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel6.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel6.StylePriority.UseBackColor = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseBorderWidth = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseForeColor = False
        Me.XrLabel6.StylePriority.UsePadding = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "الإجراء الرسمي :"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.GroupAdress, Me.GroupArName, Me.GroupLogo, Me.GroupEnName, Me.xrLabel17})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 394.2309!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'GroupAdress
        '
        Me.GroupAdress.Dpi = 254.0!
        Me.GroupAdress.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupAdress.LocationFloat = New DevExpress.Utils.PointFloat(1230.408!, 175.0482!)
        Me.GroupAdress.Name = "GroupAdress"
        Me.GroupAdress.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.GroupAdress.SizeF = New System.Drawing.SizeF(669.5909!, 74.29497!)
        Me.GroupAdress.StylePriority.UseFont = False
        Me.GroupAdress.StylePriority.UseTextAlignment = False
        Me.GroupAdress.Text = "aa"
        Me.GroupAdress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GroupArName
        '
        Me.GroupArName.Dpi = 254.0!
        Me.GroupArName.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupArName.LocationFloat = New DevExpress.Utils.PointFloat(1230.408!, 26.45834!)
        Me.GroupArName.Name = "GroupArName"
        Me.GroupArName.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.GroupArName.SizeF = New System.Drawing.SizeF(669.5913!, 74.29496!)
        Me.GroupArName.StylePriority.UseFont = False
        Me.GroupArName.StylePriority.UseTextAlignment = False
        Me.GroupArName.Text = "مجموعة "
        Me.GroupArName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GroupLogo
        '
        Me.GroupLogo.Dpi = 254.0!
        Me.GroupLogo.LocationFloat = New DevExpress.Utils.PointFloat(804.3776!, 26.45833!)
        Me.GroupLogo.Name = "GroupLogo"
        Me.GroupLogo.SizeF = New System.Drawing.SizeF(341.3125!, 278.4473!)
        Me.GroupLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'GroupEnName
        '
        Me.GroupEnName.Dpi = 254.0!
        Me.GroupEnName.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupEnName.LocationFloat = New DevExpress.Utils.PointFloat(1230.408!, 100.7533!)
        Me.GroupEnName.Name = "GroupEnName"
        Me.GroupEnName.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.GroupEnName.SizeF = New System.Drawing.SizeF(669.5909!, 74.29497!)
        Me.GroupEnName.StylePriority.UseFont = False
        Me.GroupEnName.StylePriority.UseTextAlignment = False
        Me.GroupEnName.Text = "aa"
        Me.GroupEnName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrLabel17
        '
        Me.xrLabel17.Dpi = 254.0!
        Me.xrLabel17.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(804.3776!, 322.5818!)
        Me.xrLabel17.Name = "xrLabel17"
        Me.xrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel17.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.No
        Me.xrLabel17.SizeF = New System.Drawing.SizeF(341.3125!, 61.06586!)
        Me.xrLabel17.StylePriority.UseFont = False
        Me.xrLabel17.StylePriority.UsePadding = False
        Me.xrLabel17.StylePriority.UseTextAlignment = False
        Me.xrLabel17.Text = "بيان مخالفة"
        Me.xrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "AQEELPC\SQLEXPRESS_stor1Connection"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Column1.Expression = ColumnExpression1
        ColumnExpression1.ColumnName = "oto"
        ColumnExpression1.Table = Table1
        Table1.Name = "sf_sale"
        Column2.Expression = ColumnExpression2
        ColumnExpression2.ColumnName = "fs_code"
        ColumnExpression2.Table = Table1
        Column3.Expression = ColumnExpression3
        ColumnExpression3.ColumnName = "sf_k_code"
        ColumnExpression3.Table = Table1
        Column4.Expression = ColumnExpression4
        ColumnExpression4.ColumnName = "sf_k_name"
        ColumnExpression4.Table = Table1
        Column5.Expression = ColumnExpression5
        ColumnExpression5.ColumnName = "sf_k_unit_name"
        ColumnExpression5.Table = Table1
        Column6.Expression = ColumnExpression6
        ColumnExpression6.ColumnName = "sf_raseed"
        ColumnExpression6.Table = Table1
        Column7.Expression = ColumnExpression7
        ColumnExpression7.ColumnName = "sf_count"
        ColumnExpression7.Table = Table1
        Column8.Expression = ColumnExpression8
        ColumnExpression8.ColumnName = "sf_sale"
        ColumnExpression8.Table = Table1
        Column9.Expression = ColumnExpression9
        ColumnExpression9.ColumnName = "sf_khasm_p"
        ColumnExpression9.Table = Table1
        Column10.Expression = ColumnExpression10
        ColumnExpression10.ColumnName = "sf_khasm_c"
        ColumnExpression10.Table = Table1
        Column11.Expression = ColumnExpression11
        ColumnExpression11.ColumnName = "sf_total"
        ColumnExpression11.Table = Table1
        Column12.Expression = ColumnExpression12
        ColumnExpression12.ColumnName = "sf_cost"
        ColumnExpression12.Table = Table1
        Column13.Expression = ColumnExpression13
        ColumnExpression13.ColumnName = "sf_reph"
        ColumnExpression13.Table = Table1
        Column14.Expression = ColumnExpression14
        ColumnExpression14.ColumnName = "serials"
        ColumnExpression14.Table = Table1
        Column15.Expression = ColumnExpression15
        ColumnExpression15.ColumnName = "shohna"
        ColumnExpression15.Table = Table1
        Column16.Expression = ColumnExpression16
        ColumnExpression16.ColumnName = "tot"
        ColumnExpression16.Table = Table1
        Column17.Expression = ColumnExpression17
        ColumnExpression17.ColumnName = "wasf"
        ColumnExpression17.Table = Table1
        Column18.Expression = ColumnExpression18
        ColumnExpression18.ColumnName = "dateTimeIn"
        ColumnExpression18.Table = Table1
        SelectQuery3.Columns.Add(Column1)
        SelectQuery3.Columns.Add(Column2)
        SelectQuery3.Columns.Add(Column3)
        SelectQuery3.Columns.Add(Column4)
        SelectQuery3.Columns.Add(Column5)
        SelectQuery3.Columns.Add(Column6)
        SelectQuery3.Columns.Add(Column7)
        SelectQuery3.Columns.Add(Column8)
        SelectQuery3.Columns.Add(Column9)
        SelectQuery3.Columns.Add(Column10)
        SelectQuery3.Columns.Add(Column11)
        SelectQuery3.Columns.Add(Column12)
        SelectQuery3.Columns.Add(Column13)
        SelectQuery3.Columns.Add(Column14)
        SelectQuery3.Columns.Add(Column15)
        SelectQuery3.Columns.Add(Column16)
        SelectQuery3.Columns.Add(Column17)
        SelectQuery3.Columns.Add(Column18)
        SelectQuery3.Name = "sf_sale"
        SelectQuery3.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery3})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'PageHeader
        '
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 124.3541!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(7.000703!, 65.93412!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(318.77!, 58.42003!)
        Me.XrPageInfo1.TextFormatString = "{0:dd/MM/yyyy}"
        '
        'ReportFooter
        '
        Me.ReportFooter.Dpi = 254.0!
        Me.ReportFooter.HeightF = 170.3814!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'StepProgressBarItem1
        '
        Me.StepProgressBarItem1.Name = "StepProgressBarItem1"
        Me.StepProgressBarItem1.State = DevExpress.XtraEditors.StepProgressBarItemState.None
        '
        'PrintReqestJaz
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.PageFooter, Me.ReportFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Dpi = 254.0!
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Me.PageHeight = 2970
        Me.PageWidth = 2100
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4Rotated
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 25.0!
        Me.Version = "21.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Public WithEvents xrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Public WithEvents GroupArName As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupLogo As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents GroupEnName As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupAdress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Public WithEvents SanctionsCutDate As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents RequestID As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents RequestDate As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents SanctionsAmount As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents RequestEmploArName As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents RequestEmploGID As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents SanctionsDate As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents SanctionsType As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents SanctionsName As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents SanctionsAction As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents SanctionsRepet As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents StepProgressBarItem1 As DevExpress.XtraEditors.StepProgressBarItem
    Public WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
End Class

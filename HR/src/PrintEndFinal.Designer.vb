<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintEndFinal
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SelectQuery3 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column37 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression37 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column38 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression38 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintEndFinal))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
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
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GeneralServiceDuration = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.EndTargetDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.EndTtype = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ContractTypeEnd = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.EmploGID = New DevExpress.XtraReports.UI.XRLabel()
        Me.ArName = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FinalEndMemo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.EndEditDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.EndID = New DevExpress.XtraReports.UI.XRLabel()
        Me.GenerakHiringDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.m = New DevExpress.XtraReports.UI.XRLabel()
        Me.AmountM = New DevExpress.XtraReports.UI.XRLabel()
        Me.AmountD = New DevExpress.XtraReports.UI.XRLabel()
        Me.Type = New DevExpress.XtraReports.UI.XRLabel()
        Me.Description = New DevExpress.XtraReports.UI.XRLabel()
        Me.AmountMT = New DevExpress.XtraReports.UI.XRLabel()
        Me.AmountDT = New DevExpress.XtraReports.UI.XRLabel()
        Me.FinalEndNet = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PayrollCostCenterName = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.m, Me.AmountM, Me.AmountD, Me.Type, Me.Description})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 71.00001!
        Me.Detail.KeepTogether = True
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.LockedInUserDesigner = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.xrLabel17.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(804.3776!, 322.5818!)
        Me.xrLabel17.Name = "xrLabel17"
        Me.xrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel17.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.No
        Me.xrLabel17.SizeF = New System.Drawing.SizeF(341.3125!, 61.06586!)
        Me.xrLabel17.StylePriority.UseFont = False
        Me.xrLabel17.StylePriority.UsePadding = False
        Me.xrLabel17.StylePriority.UseTextAlignment = False
        Me.xrLabel17.Text = "بيان تصفية نهاية خدمة"
        Me.xrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "WORKPC\SQLEXPRESS_stor1Connection"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression37.ColumnName = "oto"
        Table3.Name = "sf_sale"
        ColumnExpression37.Table = Table3
        Column37.Expression = ColumnExpression37
        ColumnExpression38.ColumnName = "fs_code"
        ColumnExpression38.Table = Table3
        Column38.Expression = ColumnExpression38
        ColumnExpression1.ColumnName = "sf_k_code"
        ColumnExpression1.Table = Table3
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "sf_k_name"
        ColumnExpression2.Table = Table3
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "sf_k_unit_name"
        ColumnExpression3.Table = Table3
        Column3.Expression = ColumnExpression3
        ColumnExpression4.ColumnName = "sf_raseed"
        ColumnExpression4.Table = Table3
        Column4.Expression = ColumnExpression4
        ColumnExpression5.ColumnName = "sf_count"
        ColumnExpression5.Table = Table3
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "sf_sale"
        ColumnExpression6.Table = Table3
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "sf_khasm_p"
        ColumnExpression7.Table = Table3
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "sf_khasm_c"
        ColumnExpression8.Table = Table3
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "sf_total"
        ColumnExpression9.Table = Table3
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "sf_cost"
        ColumnExpression10.Table = Table3
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "sf_reph"
        ColumnExpression11.Table = Table3
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "serials"
        ColumnExpression12.Table = Table3
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "shohna"
        ColumnExpression13.Table = Table3
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "tot"
        ColumnExpression14.Table = Table3
        Column14.Expression = ColumnExpression14
        ColumnExpression15.ColumnName = "wasf"
        ColumnExpression15.Table = Table3
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "dateTimeIn"
        ColumnExpression16.Table = Table3
        Column16.Expression = ColumnExpression16
        SelectQuery3.Columns.Add(Column37)
        SelectQuery3.Columns.Add(Column38)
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
        SelectQuery3.Name = "sf_sale"
        SelectQuery3.Tables.Add(Table3)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery3})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel20, Me.PayrollCostCenterName, Me.xrLabel13, Me.xrLabel10, Me.XrLabel14, Me.XrLabel15, Me.XrLabel19, Me.XrLabel6, Me.GeneralServiceDuration, Me.XrLabel3, Me.EndTargetDate, Me.XrLabel1, Me.EndTtype, Me.XrLabel18, Me.ContractTypeEnd, Me.XrLabel12, Me.EmploGID, Me.ArName, Me.XrLabel4, Me.FinalEndMemo, Me.XrLabel8, Me.EndEditDate, Me.XrLabel11, Me.XrLabel16, Me.EndID, Me.GenerakHiringDate, Me.XrLabel2})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 816.0552!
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
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.FinalEndNet, Me.AmountMT, Me.AmountDT, Me.XrLabel9, Me.XrLabel7, Me.XrLabel5})
        Me.ReportFooter.Dpi = 254.0!
        Me.ReportFooter.HeightF = 302.5119!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'StepProgressBarItem1
        '
        Me.StepProgressBarItem1.Name = "StepProgressBarItem1"
        Me.StepProgressBarItem1.State = DevExpress.XtraEditors.StepProgressBarItemState.Inactive
        '
        'XrLabel6
        '
        Me.XrLabel6.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.BorderWidth = 0.5!
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 567.5629!)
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
        Me.XrLabel6.Text = "مدة الخدمة :"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GeneralServiceDuration
        '
        Me.GeneralServiceDuration.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GeneralServiceDuration.BorderWidth = 0.5!
        Me.GeneralServiceDuration.Dpi = 254.0!
        Me.GeneralServiceDuration.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralServiceDuration.KeepTogether = True
        Me.GeneralServiceDuration.LocationFloat = New DevExpress.Utils.PointFloat(198.9834!, 567.5628!)
        Me.GeneralServiceDuration.Multiline = True
        Me.GeneralServiceDuration.Name = "GeneralServiceDuration"
        Me.GeneralServiceDuration.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GeneralServiceDuration.SizeF = New System.Drawing.SizeF(1355.863!, 63.0625!)
        Me.GeneralServiceDuration.StylePriority.UseBorders = False
        Me.GeneralServiceDuration.StylePriority.UseBorderWidth = False
        Me.GeneralServiceDuration.StylePriority.UseFont = False
        Me.GeneralServiceDuration.StylePriority.UsePadding = False
        Me.GeneralServiceDuration.StylePriority.UseTextAlignment = False
        Me.GeneralServiceDuration.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.BorderWidth = 0.5!
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 441.4378!)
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
        Me.XrLabel3.Text = "التاريخ المستهدف :"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'EndTargetDate
        '
        Me.EndTargetDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.EndTargetDate.BorderWidth = 0.5!
        Me.EndTargetDate.Dpi = 254.0!
        Me.EndTargetDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndTargetDate.KeepTogether = True
        Me.EndTargetDate.LocationFloat = New DevExpress.Utils.PointFloat(1318.172!, 441.4377!)
        Me.EndTargetDate.Multiline = True
        Me.EndTargetDate.Name = "EndTargetDate"
        Me.EndTargetDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.EndTargetDate.SizeF = New System.Drawing.SizeF(236.674!, 63.0625!)
        Me.EndTargetDate.StylePriority.UseBorders = False
        Me.EndTargetDate.StylePriority.UseBorderWidth = False
        Me.EndTargetDate.StylePriority.UseFont = False
        Me.EndTargetDate.StylePriority.UsePadding = False
        Me.EndTargetDate.StylePriority.UseTextAlignment = False
        Me.EndTargetDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.BorderWidth = 0.5!
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 378.3752!)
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
        Me.XrLabel1.Text = "نوع الإنهاء :"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'EndTtype
        '
        Me.EndTtype.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.EndTtype.BorderWidth = 0.5!
        Me.EndTtype.Dpi = 254.0!
        Me.EndTtype.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndTtype.KeepTogether = True
        Me.EndTtype.LocationFloat = New DevExpress.Utils.PointFloat(198.9834!, 378.3752!)
        Me.EndTtype.Multiline = True
        Me.EndTtype.Name = "EndTtype"
        Me.EndTtype.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.EndTtype.SizeF = New System.Drawing.SizeF(1355.863!, 63.06253!)
        Me.EndTtype.StylePriority.UseBorders = False
        Me.EndTtype.StylePriority.UseBorderWidth = False
        Me.EndTtype.StylePriority.UseFont = False
        Me.EndTtype.StylePriority.UsePadding = False
        Me.EndTtype.StylePriority.UseTextAlignment = False
        Me.EndTtype.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel18
        '
        Me.XrLabel18.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel18.BorderWidth = 0.5!
        Me.XrLabel18.Dpi = 254.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 315.3127!)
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
        Me.XrLabel18.Text = "عقد محدد/غير محدد :"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ContractTypeEnd
        '
        Me.ContractTypeEnd.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ContractTypeEnd.BorderWidth = 0.5!
        Me.ContractTypeEnd.Dpi = 254.0!
        Me.ContractTypeEnd.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContractTypeEnd.KeepTogether = True
        Me.ContractTypeEnd.LocationFloat = New DevExpress.Utils.PointFloat(1318.172!, 315.3127!)
        Me.ContractTypeEnd.Multiline = True
        Me.ContractTypeEnd.Name = "ContractTypeEnd"
        Me.ContractTypeEnd.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ContractTypeEnd.SizeF = New System.Drawing.SizeF(236.6748!, 63.06253!)
        Me.ContractTypeEnd.StylePriority.UseBorders = False
        Me.ContractTypeEnd.StylePriority.UseBorderWidth = False
        Me.ContractTypeEnd.StylePriority.UseFont = False
        Me.ContractTypeEnd.StylePriority.UsePadding = False
        Me.ContractTypeEnd.StylePriority.UseTextAlignment = False
        Me.ContractTypeEnd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel12
        '
        Me.XrLabel12.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel12.BorderWidth = 0.5!
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(1568.075!, 126.1251!)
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
        'EmploGID
        '
        Me.EmploGID.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.EmploGID.BorderWidth = 0.5!
        Me.EmploGID.Dpi = 254.0!
        Me.EmploGID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmploGID.KeepTogether = True
        Me.EmploGID.LocationFloat = New DevExpress.Utils.PointFloat(1318.171!, 126.1251!)
        Me.EmploGID.Multiline = True
        Me.EmploGID.Name = "EmploGID"
        Me.EmploGID.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.EmploGID.SizeF = New System.Drawing.SizeF(236.6748!, 63.06253!)
        Me.EmploGID.StylePriority.UseBorders = False
        Me.EmploGID.StylePriority.UseBorderWidth = False
        Me.EmploGID.StylePriority.UseFont = False
        Me.EmploGID.StylePriority.UsePadding = False
        Me.EmploGID.StylePriority.UseTextAlignment = False
        Me.EmploGID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ArName
        '
        Me.ArName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ArName.BorderWidth = 0.5!
        Me.ArName.Dpi = 254.0!
        Me.ArName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArName.KeepTogether = True
        Me.ArName.LocationFloat = New DevExpress.Utils.PointFloat(836.6292!, 189.1876!)
        Me.ArName.Multiline = True
        Me.ArName.Name = "ArName"
        Me.ArName.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ArName.SizeF = New System.Drawing.SizeF(718.2164!, 63.06253!)
        Me.ArName.StylePriority.UseBorders = False
        Me.ArName.StylePriority.UseBorderWidth = False
        Me.ArName.StylePriority.UseFont = False
        Me.ArName.StylePriority.UsePadding = False
        Me.ArName.StylePriority.UseTextAlignment = False
        Me.ArName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.BorderWidth = 0.5!
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(1568.075!, 189.1876!)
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
        'FinalEndMemo
        '
        Me.FinalEndMemo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FinalEndMemo.BorderWidth = 0.5!
        Me.FinalEndMemo.Dpi = 254.0!
        Me.FinalEndMemo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalEndMemo.KeepTogether = True
        Me.FinalEndMemo.LocationFloat = New DevExpress.Utils.PointFloat(198.9834!, 630.6254!)
        Me.FinalEndMemo.Multiline = True
        Me.FinalEndMemo.Name = "FinalEndMemo"
        Me.FinalEndMemo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.FinalEndMemo.SizeF = New System.Drawing.SizeF(1355.863!, 63.06256!)
        Me.FinalEndMemo.StylePriority.UseBorders = False
        Me.FinalEndMemo.StylePriority.UseBorderWidth = False
        Me.FinalEndMemo.StylePriority.UseFont = False
        Me.FinalEndMemo.StylePriority.UsePadding = False
        Me.FinalEndMemo.StylePriority.UseTextAlignment = False
        Me.FinalEndMemo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        Me.XrLabel8.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.BorderWidth = 0.5!
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 630.6254!)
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
        Me.XrLabel8.Text = "ملاحظات:"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'EndEditDate
        '
        Me.EndEditDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.EndEditDate.BorderWidth = 0.5!
        Me.EndEditDate.Dpi = 254.0!
        Me.EndEditDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEditDate.KeepTogether = True
        Me.EndEditDate.LocationFloat = New DevExpress.Utils.PointFloat(1318.172!, 63.06254!)
        Me.EndEditDate.Multiline = True
        Me.EndEditDate.Name = "EndEditDate"
        Me.EndEditDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.EndEditDate.SizeF = New System.Drawing.SizeF(236.6748!, 63.06253!)
        Me.EndEditDate.StylePriority.UseBorders = False
        Me.EndEditDate.StylePriority.UseBorderWidth = False
        Me.EndEditDate.StylePriority.UseFont = False
        Me.EndEditDate.StylePriority.UsePadding = False
        Me.EndEditDate.StylePriority.UseTextAlignment = False
        Me.EndEditDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel11
        '
        Me.XrLabel11.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel11.BorderWidth = 0.5!
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 63.06253!)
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
        'XrLabel16
        '
        Me.XrLabel16.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel16.BorderWidth = 0.5!
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 0!)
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
        Me.XrLabel16.Text = "رقم التصفية :"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'EndID
        '
        Me.EndID.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.EndID.BorderWidth = 0.5!
        Me.EndID.Dpi = 254.0!
        Me.EndID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndID.KeepTogether = True
        Me.EndID.LocationFloat = New DevExpress.Utils.PointFloat(1318.172!, 0!)
        Me.EndID.Multiline = True
        Me.EndID.Name = "EndID"
        Me.EndID.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.EndID.SizeF = New System.Drawing.SizeF(236.6748!, 63.06253!)
        Me.EndID.StylePriority.UseBorders = False
        Me.EndID.StylePriority.UseBorderWidth = False
        Me.EndID.StylePriority.UseFont = False
        Me.EndID.StylePriority.UsePadding = False
        Me.EndID.StylePriority.UseTextAlignment = False
        Me.EndID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GenerakHiringDate
        '
        Me.GenerakHiringDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GenerakHiringDate.BorderWidth = 0.5!
        Me.GenerakHiringDate.Dpi = 254.0!
        Me.GenerakHiringDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenerakHiringDate.KeepTogether = True
        Me.GenerakHiringDate.LocationFloat = New DevExpress.Utils.PointFloat(1318.172!, 504.5003!)
        Me.GenerakHiringDate.Multiline = True
        Me.GenerakHiringDate.Name = "GenerakHiringDate"
        Me.GenerakHiringDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GenerakHiringDate.SizeF = New System.Drawing.SizeF(236.6748!, 63.06253!)
        Me.GenerakHiringDate.StylePriority.UseBorders = False
        Me.GenerakHiringDate.StylePriority.UseBorderWidth = False
        Me.GenerakHiringDate.StylePriority.UseFont = False
        Me.GenerakHiringDate.StylePriority.UsePadding = False
        Me.GenerakHiringDate.StylePriority.UseTextAlignment = False
        Me.GenerakHiringDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.BorderWidth = 0.5!
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 504.5003!)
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
        Me.XrLabel2.Text = "تاريخ التعيين :"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel5
        '
        Me.XrLabel5.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.BorderWidth = 0.5!
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(1543.076!, 214.4494!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel5.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel5.StylePriority.UseBackColor = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseBorderWidth = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.StylePriority.UsePadding = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "توقيع الموظف"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.BorderWidth = 0.5!
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(787.5548!, 214.4494!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel7.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel7.StylePriority.UseBackColor = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseBorderWidth = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseForeColor = False
        Me.XrLabel7.StylePriority.UsePadding = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "الحسابات"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel9
        '
        Me.XrLabel9.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel9.BorderWidth = 0.5!
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(117.1007!, 214.4494!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel9.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel9.StylePriority.UseBackColor = False
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseBorderWidth = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseForeColor = False
        Me.XrLabel9.StylePriority.UsePadding = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "يعتمد الإدارة"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel13
        '
        Me.xrLabel13.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLabel13.BorderWidth = 0.5!
        Me.xrLabel13.Dpi = 254.0!
        Me.xrLabel13.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(1826.249!, 739.1144!)
        Me.xrLabel13.Name = "xrLabel13"
        Me.xrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel13.SizeF = New System.Drawing.SizeF(73.75098!, 76.94086!)
        Me.xrLabel13.StylePriority.UseBackColor = False
        Me.xrLabel13.StylePriority.UseBorders = False
        Me.xrLabel13.StylePriority.UseBorderWidth = False
        Me.xrLabel13.StylePriority.UseFont = False
        Me.xrLabel13.StylePriority.UseForeColor = False
        Me.xrLabel13.StylePriority.UsePadding = False
        Me.xrLabel13.StylePriority.UseTextAlignment = False
        Me.xrLabel13.Text = "م"
        Me.xrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel10
        '
        Me.xrLabel10.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLabel10.BorderWidth = 0.5!
        Me.xrLabel10.Dpi = 254.0!
        Me.xrLabel10.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(1617.866!, 739.1144!)
        Me.xrLabel10.Name = "xrLabel10"
        Me.xrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel10.SizeF = New System.Drawing.SizeF(208.3817!, 76.94086!)
        Me.xrLabel10.StylePriority.UseBackColor = False
        Me.xrLabel10.StylePriority.UseBorders = False
        Me.xrLabel10.StylePriority.UseBorderWidth = False
        Me.xrLabel10.StylePriority.UseFont = False
        Me.xrLabel10.StylePriority.UseForeColor = False
        Me.xrLabel10.StylePriority.UsePadding = False
        Me.xrLabel10.StylePriority.UseTextAlignment = False
        Me.xrLabel10.Text = "مدين / عليه"
        Me.xrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel14
        '
        Me.XrLabel14.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel14.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel14.BorderWidth = 0.5!
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(1409.484!, 739.1144!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(208.3817!, 76.94067!)
        Me.XrLabel14.StylePriority.UseBackColor = False
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseBorderWidth = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseForeColor = False
        Me.XrLabel14.StylePriority.UsePadding = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "دائن / له"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel15.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel15.BorderWidth = 0.5!
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(884.2553!, 739.1145!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(525.2287!, 76.94067!)
        Me.XrLabel15.StylePriority.UseBackColor = False
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseBorderWidth = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseForeColor = False
        Me.XrLabel15.StylePriority.UsePadding = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "النوع"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel19
        '
        Me.XrLabel19.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel19.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel19.BorderWidth = 0.5!
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(0!, 739.1144!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(884.2553!, 76.94067!)
        Me.XrLabel19.StylePriority.UseBackColor = False
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseBorderWidth = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseForeColor = False
        Me.XrLabel19.StylePriority.UsePadding = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "ملاحظات"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'm
        '
        Me.m.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.m.BorderWidth = 0.5!
        Me.m.Dpi = 254.0!
        Me.m.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.m.KeepTogether = True
        Me.m.LocationFloat = New DevExpress.Utils.PointFloat(1826.249!, 0!)
        Me.m.Name = "m"
        Me.m.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.m.SizeF = New System.Drawing.SizeF(73.75098!, 71.0!)
        Me.m.StylePriority.UseBorders = False
        Me.m.StylePriority.UseBorderWidth = False
        Me.m.StylePriority.UseFont = False
        Me.m.StylePriority.UsePadding = False
        Me.m.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.m.Summary = XrSummary1
        Me.m.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'AmountM
        '
        Me.AmountM.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.AmountM.BorderWidth = 0.5!
        Me.AmountM.Dpi = 254.0!
        Me.AmountM.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.AmountM.KeepTogether = True
        Me.AmountM.LocationFloat = New DevExpress.Utils.PointFloat(1617.866!, 0!)
        Me.AmountM.Name = "AmountM"
        Me.AmountM.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.AmountM.SizeF = New System.Drawing.SizeF(208.3817!, 71.00001!)
        Me.AmountM.StylePriority.UseBorders = False
        Me.AmountM.StylePriority.UseBorderWidth = False
        Me.AmountM.StylePriority.UseFont = False
        Me.AmountM.StylePriority.UsePadding = False
        Me.AmountM.StylePriority.UseTextAlignment = False
        Me.AmountM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'AmountD
        '
        Me.AmountD.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.AmountD.BorderWidth = 0.5!
        Me.AmountD.Dpi = 254.0!
        Me.AmountD.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.AmountD.KeepTogether = True
        Me.AmountD.LocationFloat = New DevExpress.Utils.PointFloat(1409.484!, 0!)
        Me.AmountD.Multiline = True
        Me.AmountD.Name = "AmountD"
        Me.AmountD.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.AmountD.SizeF = New System.Drawing.SizeF(208.3817!, 71.0!)
        Me.AmountD.StylePriority.UseBorders = False
        Me.AmountD.StylePriority.UseBorderWidth = False
        Me.AmountD.StylePriority.UseFont = False
        Me.AmountD.StylePriority.UsePadding = False
        Me.AmountD.StylePriority.UseTextAlignment = False
        Me.AmountD.Text = "رضا"
        Me.AmountD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Type
        '
        Me.Type.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Type.BorderWidth = 0.5!
        Me.Type.Dpi = 254.0!
        Me.Type.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Type.KeepTogether = True
        Me.Type.LocationFloat = New DevExpress.Utils.PointFloat(884.2553!, 0!)
        Me.Type.Multiline = True
        Me.Type.Name = "Type"
        Me.Type.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Type.SizeF = New System.Drawing.SizeF(525.2287!, 71.0!)
        Me.Type.StylePriority.UseBorders = False
        Me.Type.StylePriority.UseBorderWidth = False
        Me.Type.StylePriority.UseFont = False
        Me.Type.StylePriority.UsePadding = False
        Me.Type.StylePriority.UseTextAlignment = False
        Me.Type.Text = "t"
        Me.Type.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Description
        '
        Me.Description.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Description.BorderWidth = 0.5!
        Me.Description.Dpi = 254.0!
        Me.Description.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Description.KeepTogether = True
        Me.Description.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.Description.Multiline = True
        Me.Description.Name = "Description"
        Me.Description.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Description.SizeF = New System.Drawing.SizeF(884.2553!, 71.0!)
        Me.Description.StylePriority.UseBorders = False
        Me.Description.StylePriority.UseBorderWidth = False
        Me.Description.StylePriority.UseFont = False
        Me.Description.StylePriority.UsePadding = False
        Me.Description.StylePriority.UseTextAlignment = False
        Me.Description.Text = "t"
        Me.Description.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'AmountMT
        '
        Me.AmountMT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.AmountMT.BorderWidth = 0.5!
        Me.AmountMT.Dpi = 254.0!
        Me.AmountMT.Font = New System.Drawing.Font("Arial Narrow", 9.0!)
        Me.AmountMT.KeepTogether = True
        Me.AmountMT.LocationFloat = New DevExpress.Utils.PointFloat(1617.866!, 0!)
        Me.AmountMT.Name = "AmountMT"
        Me.AmountMT.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.AmountMT.SizeF = New System.Drawing.SizeF(208.3817!, 71.00001!)
        Me.AmountMT.StylePriority.UseBorders = False
        Me.AmountMT.StylePriority.UseBorderWidth = False
        Me.AmountMT.StylePriority.UseFont = False
        Me.AmountMT.StylePriority.UsePadding = False
        Me.AmountMT.StylePriority.UseTextAlignment = False
        XrSummary3.IgnoreNullValues = True
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.AmountMT.Summary = XrSummary3
        Me.AmountMT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'AmountDT
        '
        Me.AmountDT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.AmountDT.BorderWidth = 0.5!
        Me.AmountDT.Dpi = 254.0!
        Me.AmountDT.Font = New System.Drawing.Font("Arial Narrow", 9.0!)
        Me.AmountDT.KeepTogether = True
        Me.AmountDT.LocationFloat = New DevExpress.Utils.PointFloat(1409.484!, 0!)
        Me.AmountDT.Multiline = True
        Me.AmountDT.Name = "AmountDT"
        Me.AmountDT.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.AmountDT.SizeF = New System.Drawing.SizeF(208.3817!, 71.0!)
        Me.AmountDT.StylePriority.UseBorders = False
        Me.AmountDT.StylePriority.UseBorderWidth = False
        Me.AmountDT.StylePriority.UseFont = False
        Me.AmountDT.StylePriority.UsePadding = False
        Me.AmountDT.StylePriority.UseTextAlignment = False
        XrSummary4.IgnoreNullValues = True
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.AmountDT.Summary = XrSummary4
        Me.AmountDT.Text = "رضا"
        Me.AmountDT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'FinalEndNet
        '
        Me.FinalEndNet.BackColor = System.Drawing.Color.Gainsboro
        Me.FinalEndNet.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.FinalEndNet.BorderWidth = 0.5!
        Me.FinalEndNet.Dpi = 254.0!
        Me.FinalEndNet.Font = New System.Drawing.Font("Arial Narrow", 9.0!)
        Me.FinalEndNet.KeepTogether = True
        Me.FinalEndNet.LocationFloat = New DevExpress.Utils.PointFloat(1409.484!, 71.00003!)
        Me.FinalEndNet.Name = "FinalEndNet"
        Me.FinalEndNet.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.FinalEndNet.SizeF = New System.Drawing.SizeF(416.7634!, 71.0!)
        Me.FinalEndNet.StylePriority.UseBackColor = False
        Me.FinalEndNet.StylePriority.UseBorders = False
        Me.FinalEndNet.StylePriority.UseBorderWidth = False
        Me.FinalEndNet.StylePriority.UseFont = False
        Me.FinalEndNet.StylePriority.UsePadding = False
        Me.FinalEndNet.StylePriority.UseTextAlignment = False
        Me.FinalEndNet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel20
        '
        Me.XrLabel20.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel20.BorderWidth = 0.5!
        Me.XrLabel20.Dpi = 254.0!
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(1568.076!, 252.2501!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel20.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(331.9243!, 63.06253!)
        Me.XrLabel20.StylePriority.UseBackColor = False
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseBorderWidth = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseForeColor = False
        Me.XrLabel20.StylePriority.UsePadding = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "موقع / مركز تكلفة :"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PayrollCostCenterName
        '
        Me.PayrollCostCenterName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PayrollCostCenterName.BorderWidth = 0.5!
        Me.PayrollCostCenterName.Dpi = 254.0!
        Me.PayrollCostCenterName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayrollCostCenterName.KeepTogether = True
        Me.PayrollCostCenterName.LocationFloat = New DevExpress.Utils.PointFloat(836.6303!, 252.2501!)
        Me.PayrollCostCenterName.Multiline = True
        Me.PayrollCostCenterName.Name = "PayrollCostCenterName"
        Me.PayrollCostCenterName.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PayrollCostCenterName.SizeF = New System.Drawing.SizeF(718.2164!, 63.06253!)
        Me.PayrollCostCenterName.StylePriority.UseBorders = False
        Me.PayrollCostCenterName.StylePriority.UseBorderWidth = False
        Me.PayrollCostCenterName.StylePriority.UseFont = False
        Me.PayrollCostCenterName.StylePriority.UsePadding = False
        Me.PayrollCostCenterName.StylePriority.UseTextAlignment = False
        Me.PayrollCostCenterName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PrintEndFinal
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
    Friend WithEvents StepProgressBarItem1 As DevExpress.XtraEditors.StepProgressBarItem
    Public WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GeneralServiceDuration As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents EndTargetDate As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents EndTtype As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ContractTypeEnd As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents EmploGID As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ArName As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents FinalEndMemo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents EndEditDate As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents EndID As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GenerakHiringDate As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents xrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents m As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents AmountM As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents AmountD As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Type As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Description As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents FinalEndNet As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents AmountMT As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents AmountDT As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents PayrollCostCenterName As DevExpress.XtraReports.UI.XRLabel
End Class

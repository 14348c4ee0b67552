<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PayRool01Bank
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
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PayRool01Bank))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.PayrollTotalCut = New DevExpress.XtraReports.UI.XRLabel()
        Me.SalaryOther = New DevExpress.XtraReports.UI.XRLabel()
        Me.SalaryHousing = New DevExpress.XtraReports.UI.XRLabel()
        Me.SalaryBasic = New DevExpress.XtraReports.UI.XRLabel()
        Me.EmploID = New DevExpress.XtraReports.UI.XRLabel()
        Me.BankAccountNumber = New DevExpress.XtraReports.UI.XRLabel()
        Me.PayrollNet = New DevExpress.XtraReports.UI.XRLabel()
        Me.EmploName = New DevExpress.XtraReports.UI.XRLabel()
        Me.GID12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.m = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.YM = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.kindK = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupAdress = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupArName = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.GroupEnName = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.user = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PayrollCostCenterName = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.PayrollCostCenterName, Me.PayrollTotalCut, Me.SalaryOther, Me.SalaryHousing, Me.SalaryBasic, Me.EmploID, Me.BankAccountNumber, Me.PayrollNet, Me.EmploName, Me.GID12, Me.m})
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
        'PayrollTotalCut
        '
        Me.PayrollTotalCut.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PayrollTotalCut.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.PayrollTotalCut.BorderWidth = 0.5!
        Me.PayrollTotalCut.Dpi = 254.0!
        Me.PayrollTotalCut.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.PayrollTotalCut.KeepTogether = True
        Me.PayrollTotalCut.LocationFloat = New DevExpress.Utils.PointFloat(2237.944!, 0.0!)
        Me.PayrollTotalCut.Multiline = True
        Me.PayrollTotalCut.Name = "PayrollTotalCut"
        Me.PayrollTotalCut.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PayrollTotalCut.SizeF = New System.Drawing.SizeF(206.8405!, 70.99998!)
        Me.PayrollTotalCut.StylePriority.UseBackColor = False
        Me.PayrollTotalCut.StylePriority.UseBorders = False
        Me.PayrollTotalCut.StylePriority.UseBorderWidth = False
        Me.PayrollTotalCut.StylePriority.UseFont = False
        Me.PayrollTotalCut.StylePriority.UsePadding = False
        Me.PayrollTotalCut.StylePriority.UseTextAlignment = False
        Me.PayrollTotalCut.Text = "0"
        Me.PayrollTotalCut.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'SalaryOther
        '
        Me.SalaryOther.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SalaryOther.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.SalaryOther.BorderWidth = 0.5!
        Me.SalaryOther.Dpi = 254.0!
        Me.SalaryOther.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.SalaryOther.KeepTogether = True
        Me.SalaryOther.LocationFloat = New DevExpress.Utils.PointFloat(2031.104!, 0.0!)
        Me.SalaryOther.Multiline = True
        Me.SalaryOther.Name = "SalaryOther"
        Me.SalaryOther.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.SalaryOther.SizeF = New System.Drawing.SizeF(206.8405!, 70.99998!)
        Me.SalaryOther.StylePriority.UseBackColor = False
        Me.SalaryOther.StylePriority.UseBorders = False
        Me.SalaryOther.StylePriority.UseBorderWidth = False
        Me.SalaryOther.StylePriority.UseFont = False
        Me.SalaryOther.StylePriority.UsePadding = False
        Me.SalaryOther.StylePriority.UseTextAlignment = False
        Me.SalaryOther.Text = "0"
        Me.SalaryOther.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'SalaryHousing
        '
        Me.SalaryHousing.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SalaryHousing.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.SalaryHousing.BorderWidth = 0.5!
        Me.SalaryHousing.Dpi = 254.0!
        Me.SalaryHousing.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.SalaryHousing.KeepTogether = True
        Me.SalaryHousing.LocationFloat = New DevExpress.Utils.PointFloat(1824.263!, 0.0!)
        Me.SalaryHousing.Multiline = True
        Me.SalaryHousing.Name = "SalaryHousing"
        Me.SalaryHousing.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.SalaryHousing.SizeF = New System.Drawing.SizeF(206.8405!, 70.99998!)
        Me.SalaryHousing.StylePriority.UseBackColor = False
        Me.SalaryHousing.StylePriority.UseBorders = False
        Me.SalaryHousing.StylePriority.UseBorderWidth = False
        Me.SalaryHousing.StylePriority.UseFont = False
        Me.SalaryHousing.StylePriority.UsePadding = False
        Me.SalaryHousing.StylePriority.UseTextAlignment = False
        Me.SalaryHousing.Text = "0"
        Me.SalaryHousing.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'SalaryBasic
        '
        Me.SalaryBasic.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SalaryBasic.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.SalaryBasic.BorderWidth = 0.5!
        Me.SalaryBasic.Dpi = 254.0!
        Me.SalaryBasic.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.SalaryBasic.KeepTogether = True
        Me.SalaryBasic.LocationFloat = New DevExpress.Utils.PointFloat(1617.423!, 0.0!)
        Me.SalaryBasic.Multiline = True
        Me.SalaryBasic.Name = "SalaryBasic"
        Me.SalaryBasic.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.SalaryBasic.SizeF = New System.Drawing.SizeF(206.8405!, 70.99998!)
        Me.SalaryBasic.StylePriority.UseBackColor = False
        Me.SalaryBasic.StylePriority.UseBorders = False
        Me.SalaryBasic.StylePriority.UseBorderWidth = False
        Me.SalaryBasic.StylePriority.UseFont = False
        Me.SalaryBasic.StylePriority.UsePadding = False
        Me.SalaryBasic.StylePriority.UseTextAlignment = False
        Me.SalaryBasic.Text = "0"
        Me.SalaryBasic.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'EmploID
        '
        Me.EmploID.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.EmploID.BorderWidth = 0.5!
        Me.EmploID.Dpi = 254.0!
        Me.EmploID.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.EmploID.KeepTogether = True
        Me.EmploID.LocationFloat = New DevExpress.Utils.PointFloat(1057.49!, 0.0!)
        Me.EmploID.Multiline = True
        Me.EmploID.Name = "EmploID"
        Me.EmploID.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.EmploID.SizeF = New System.Drawing.SizeF(353.0916!, 71.0!)
        Me.EmploID.StylePriority.UseBorders = False
        Me.EmploID.StylePriority.UseBorderWidth = False
        Me.EmploID.StylePriority.UseFont = False
        Me.EmploID.StylePriority.UsePadding = False
        Me.EmploID.StylePriority.UseTextAlignment = False
        Me.EmploID.Text = "سالم"
        Me.EmploID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'BankAccountNumber
        '
        Me.BankAccountNumber.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.BankAccountNumber.BorderWidth = 0.5!
        Me.BankAccountNumber.Dpi = 254.0!
        Me.BankAccountNumber.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.BankAccountNumber.KeepTogether = True
        Me.BankAccountNumber.LocationFloat = New DevExpress.Utils.PointFloat(315.1873!, 0.0!)
        Me.BankAccountNumber.Multiline = True
        Me.BankAccountNumber.Name = "BankAccountNumber"
        Me.BankAccountNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BankAccountNumber.SizeF = New System.Drawing.SizeF(312.4826!, 71.0!)
        Me.BankAccountNumber.StylePriority.UseBorders = False
        Me.BankAccountNumber.StylePriority.UseBorderWidth = False
        Me.BankAccountNumber.StylePriority.UseFont = False
        Me.BankAccountNumber.StylePriority.UsePadding = False
        Me.BankAccountNumber.StylePriority.UseTextAlignment = False
        Me.BankAccountNumber.Text = "سالم"
        Me.BankAccountNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PayrollNet
        '
        Me.PayrollNet.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PayrollNet.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.PayrollNet.BorderWidth = 0.5!
        Me.PayrollNet.Dpi = 254.0!
        Me.PayrollNet.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.PayrollNet.KeepTogether = True
        Me.PayrollNet.LocationFloat = New DevExpress.Utils.PointFloat(1410.582!, 0.0!)
        Me.PayrollNet.Multiline = True
        Me.PayrollNet.Name = "PayrollNet"
        Me.PayrollNet.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PayrollNet.SizeF = New System.Drawing.SizeF(206.8405!, 70.99998!)
        Me.PayrollNet.StylePriority.UseBackColor = False
        Me.PayrollNet.StylePriority.UseBorders = False
        Me.PayrollNet.StylePriority.UseBorderWidth = False
        Me.PayrollNet.StylePriority.UseFont = False
        Me.PayrollNet.StylePriority.UsePadding = False
        Me.PayrollNet.StylePriority.UseTextAlignment = False
        Me.PayrollNet.Text = "0"
        Me.PayrollNet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'EmploName
        '
        Me.EmploName.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.EmploName.BorderWidth = 0.5!
        Me.EmploName.Dpi = 254.0!
        Me.EmploName.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.EmploName.KeepTogether = True
        Me.EmploName.LocationFloat = New DevExpress.Utils.PointFloat(627.6699!, 0.0!)
        Me.EmploName.Multiline = True
        Me.EmploName.Name = "EmploName"
        Me.EmploName.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.EmploName.SizeF = New System.Drawing.SizeF(429.8206!, 71.0!)
        Me.EmploName.StylePriority.UseBorders = False
        Me.EmploName.StylePriority.UseBorderWidth = False
        Me.EmploName.StylePriority.UseFont = False
        Me.EmploName.StylePriority.UsePadding = False
        Me.EmploName.StylePriority.UseTextAlignment = False
        Me.EmploName.Text = "سالم"
        Me.EmploName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GID12
        '
        Me.GID12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.GID12.BorderWidth = 0.5!
        Me.GID12.Dpi = 254.0!
        Me.GID12.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.GID12.KeepTogether = True
        Me.GID12.LocationFloat = New DevExpress.Utils.PointFloat(57.87603!, 0.0!)
        Me.GID12.Name = "GID12"
        Me.GID12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GID12.SizeF = New System.Drawing.SizeF(257.3113!, 71.00001!)
        Me.GID12.StylePriority.UseBorders = False
        Me.GID12.StylePriority.UseBorderWidth = False
        Me.GID12.StylePriority.UseFont = False
        Me.GID12.StylePriority.UsePadding = False
        Me.GID12.StylePriority.UseTextAlignment = False
        Me.GID12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'm
        '
        Me.m.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.m.BorderWidth = 0.5!
        Me.m.Dpi = 254.0!
        Me.m.Font = New System.Drawing.Font("Arial Narrow", 8.0!)
        Me.m.KeepTogether = True
        Me.m.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.m.Name = "m"
        Me.m.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.m.SizeF = New System.Drawing.SizeF(57.87598!, 71.0!)
        Me.m.StylePriority.UseBorders = False
        Me.m.StylePriority.UseBorderWidth = False
        Me.m.StylePriority.UseFont = False
        Me.m.StylePriority.UsePadding = False
        Me.m.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.m.Summary = XrSummary1
        Me.m.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel54
        '
        Me.XrLabel54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel54.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel54.BorderWidth = 0.5!
        Me.XrLabel54.Dpi = 254.0!
        Me.XrLabel54.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel54.LocationFloat = New DevExpress.Utils.PointFloat(2608.604!, 283.9507!)
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel54.SizeF = New System.Drawing.SizeF(145.8516!, 76.94067!)
        Me.XrLabel54.StylePriority.UseBackColor = False
        Me.XrLabel54.StylePriority.UseBorders = False
        Me.XrLabel54.StylePriority.UseBorderWidth = False
        Me.XrLabel54.StylePriority.UseFont = False
        Me.XrLabel54.StylePriority.UseForeColor = False
        Me.XrLabel54.StylePriority.UsePadding = False
        Me.XrLabel54.StylePriority.UseTextAlignment = False
        Me.XrLabel54.Text = "شهر/ سنة"
        Me.XrLabel54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'YM
        '
        Me.YM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YM.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.YM.BorderWidth = 0.5!
        Me.YM.Dpi = 254.0!
        Me.YM.Font = New System.Drawing.Font("Arial Narrow", 8.0!)
        Me.YM.KeepTogether = True
        Me.YM.LocationFloat = New DevExpress.Utils.PointFloat(2375.44!, 283.9507!)
        Me.YM.Multiline = True
        Me.YM.Name = "YM"
        Me.YM.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.YM.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.YM.SizeF = New System.Drawing.SizeF(233.1641!, 76.94067!)
        Me.YM.StylePriority.UseBackColor = False
        Me.YM.StylePriority.UseBorders = False
        Me.YM.StylePriority.UseBorderWidth = False
        Me.YM.StylePriority.UseFont = False
        Me.YM.StylePriority.UsePadding = False
        Me.YM.StylePriority.UseTextAlignment = False
        Me.YM.Text = "1-يونيو/2022"
        Me.YM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.YM, Me.XrLabel54, Me.kindK, Me.GroupAdress, Me.GroupArName, Me.GroupLogo, Me.GroupEnName, Me.xrLabel17})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 371.9809!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'kindK
        '
        Me.kindK.Dpi = 254.0!
        Me.kindK.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.kindK.LocationFloat = New DevExpress.Utils.PointFloat(1252.528!, 283.9507!)
        Me.kindK.Name = "kindK"
        Me.kindK.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.kindK.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.No
        Me.kindK.SizeF = New System.Drawing.SizeF(341.3125!, 61.06586!)
        Me.kindK.StylePriority.UseFont = False
        Me.kindK.StylePriority.UsePadding = False
        Me.kindK.StylePriority.UseTextAlignment = False
        Me.kindK.Text = "مؤقت/معتمد"
        Me.kindK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupAdress
        '
        Me.GroupAdress.Dpi = 254.0!
        Me.GroupAdress.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupAdress.LocationFloat = New DevExpress.Utils.PointFloat(1843.763!, 148.5899!)
        Me.GroupAdress.Name = "GroupAdress"
        Me.GroupAdress.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.GroupAdress.SizeF = New System.Drawing.SizeF(926.2367!, 74.29497!)
        Me.GroupAdress.StylePriority.UseFont = False
        Me.GroupAdress.StylePriority.UseTextAlignment = False
        Me.GroupAdress.Text = "aa"
        Me.GroupAdress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GroupArName
        '
        Me.GroupArName.Dpi = 254.0!
        Me.GroupArName.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupArName.LocationFloat = New DevExpress.Utils.PointFloat(1843.763!, 0.0!)
        Me.GroupArName.Name = "GroupArName"
        Me.GroupArName.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.GroupArName.SizeF = New System.Drawing.SizeF(926.2369!, 74.29496!)
        Me.GroupArName.StylePriority.UseFont = False
        Me.GroupArName.StylePriority.UseTextAlignment = False
        Me.GroupArName.Text = "مجموعة "
        Me.GroupArName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GroupLogo
        '
        Me.GroupLogo.Dpi = 254.0!
        Me.GroupLogo.LocationFloat = New DevExpress.Utils.PointFloat(1252.528!, 0.0!)
        Me.GroupLogo.Name = "GroupLogo"
        Me.GroupLogo.SizeF = New System.Drawing.SizeF(341.3125!, 222.8848!)
        Me.GroupLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'GroupEnName
        '
        Me.GroupEnName.Dpi = 254.0!
        Me.GroupEnName.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupEnName.LocationFloat = New DevExpress.Utils.PointFloat(1843.763!, 74.29497!)
        Me.GroupEnName.Name = "GroupEnName"
        Me.GroupEnName.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.GroupEnName.SizeF = New System.Drawing.SizeF(926.2367!, 74.29497!)
        Me.GroupEnName.StylePriority.UseFont = False
        Me.GroupEnName.StylePriority.UseTextAlignment = False
        Me.GroupEnName.Text = "aa"
        Me.GroupEnName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrLabel17
        '
        Me.xrLabel17.Dpi = 254.0!
        Me.xrLabel17.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(1252.528!, 222.8849!)
        Me.xrLabel17.Multiline = True
        Me.xrLabel17.Name = "xrLabel17"
        Me.xrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel17.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.No
        Me.xrLabel17.SizeF = New System.Drawing.SizeF(341.3125!, 61.06586!)
        Me.xrLabel17.StylePriority.UseFont = False
        Me.xrLabel17.StylePriority.UsePadding = False
        Me.xrLabel17.StylePriority.UseTextAlignment = False
        Me.xrLabel17.Text = "كشف رواتب بنك" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.xrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel13
        '
        Me.xrLabel13.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLabel13.BorderWidth = 0.5!
        Me.xrLabel13.Dpi = 254.0!
        Me.xrLabel13.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.xrLabel13.Name = "xrLabel13"
        Me.xrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel13.SizeF = New System.Drawing.SizeF(57.87598!, 76.94086!)
        Me.xrLabel13.StylePriority.UseBackColor = False
        Me.xrLabel13.StylePriority.UseBorders = False
        Me.xrLabel13.StylePriority.UseBorderWidth = False
        Me.xrLabel13.StylePriority.UseFont = False
        Me.xrLabel13.StylePriority.UseForeColor = False
        Me.xrLabel13.StylePriority.UsePadding = False
        Me.xrLabel13.StylePriority.UseTextAlignment = False
        Me.xrLabel13.Text = "NO.م"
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
        Me.xrLabel10.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(57.87599!, 0.0!)
        Me.xrLabel10.Multiline = True
        Me.xrLabel10.Name = "xrLabel10"
        Me.xrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel10.SizeF = New System.Drawing.SizeF(257.3114!, 76.94086!)
        Me.xrLabel10.StylePriority.UseBackColor = False
        Me.xrLabel10.StylePriority.UseBorders = False
        Me.xrLabel10.StylePriority.UseBorderWidth = False
        Me.xrLabel10.StylePriority.UseFont = False
        Me.xrLabel10.StylePriority.UseForeColor = False
        Me.xrLabel10.StylePriority.UsePadding = False
        Me.xrLabel10.StylePriority.UseTextAlignment = False
        Me.xrLabel10.Text = "Employee ID (12N)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "الرقم الوظيفي"
        Me.xrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'user
        '
        Me.user.CanGrow = False
        Me.user.Dpi = 254.0!
        Me.user.Font = New System.Drawing.Font("Traditional Arabic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.user.LocationFloat = New DevExpress.Utils.PointFloat(1538.447!, 65.93412!)
        Me.user.Name = "user"
        Me.user.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.user.SizeF = New System.Drawing.SizeF(325.9158!, 53.1283!)
        Me.user.StylePriority.UseFont = False
        Me.user.StylePriority.UsePadding = False
        Me.user.StylePriority.UseTextAlignment = False
        Me.user.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel32
        '
        Me.XrLabel32.Dpi = 254.0!
        Me.XrLabel32.Font = New System.Drawing.Font("Traditional Arabic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(1865.125!, 66.37805!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel32.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(111.1248!, 52.68434!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UsePadding = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "أعده :"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "AQEELPC\SQLEXPRESS_stor1Connection"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "oto"
        Table1.Name = "sf_sale"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "fs_code"
        ColumnExpression2.Table = Table1
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "sf_k_code"
        ColumnExpression3.Table = Table1
        Column3.Expression = ColumnExpression3
        ColumnExpression4.ColumnName = "sf_k_name"
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        ColumnExpression5.ColumnName = "sf_k_unit_name"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "sf_raseed"
        ColumnExpression6.Table = Table1
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "sf_count"
        ColumnExpression7.Table = Table1
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "sf_sale"
        ColumnExpression8.Table = Table1
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "sf_khasm_p"
        ColumnExpression9.Table = Table1
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "sf_khasm_c"
        ColumnExpression10.Table = Table1
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "sf_total"
        ColumnExpression11.Table = Table1
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "sf_cost"
        ColumnExpression12.Table = Table1
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "sf_reph"
        ColumnExpression13.Table = Table1
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "serials"
        ColumnExpression14.Table = Table1
        Column14.Expression = ColumnExpression14
        ColumnExpression15.ColumnName = "shohna"
        ColumnExpression15.Table = Table1
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "tot"
        ColumnExpression16.Table = Table1
        Column16.Expression = ColumnExpression16
        ColumnExpression17.ColumnName = "wasf"
        ColumnExpression17.Table = Table1
        Column17.Expression = ColumnExpression17
        ColumnExpression18.ColumnName = "dateTimeIn"
        ColumnExpression18.Table = Table1
        Column18.Expression = ColumnExpression18
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column2)
        SelectQuery1.Columns.Add(Column3)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.Columns.Add(Column5)
        SelectQuery1.Columns.Add(Column6)
        SelectQuery1.Columns.Add(Column7)
        SelectQuery1.Columns.Add(Column8)
        SelectQuery1.Columns.Add(Column9)
        SelectQuery1.Columns.Add(Column10)
        SelectQuery1.Columns.Add(Column11)
        SelectQuery1.Columns.Add(Column12)
        SelectQuery1.Columns.Add(Column13)
        SelectQuery1.Columns.Add(Column14)
        SelectQuery1.Columns.Add(Column15)
        SelectQuery1.Columns.Add(Column16)
        SelectQuery1.Columns.Add(Column17)
        SelectQuery1.Columns.Add(Column18)
        SelectQuery1.Name = "sf_sale"
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrLabel22, Me.XrLabel19, Me.XrLabel18, Me.XrLabel14, Me.XrLabel12, Me.XrLabel9, Me.XrLabel4, Me.XrLabel3, Me.xrLabel10, Me.xrLabel13})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 76.94089!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel22
        '
        Me.XrLabel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel22.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel22.BorderWidth = 0.5!
        Me.XrLabel22.Dpi = 254.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(2237.944!, 0.000213623!)
        Me.XrLabel22.Multiline = True
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(206.8405!, 76.94067!)
        Me.XrLabel22.StylePriority.UseBackColor = False
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseBorderWidth = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseForeColor = False
        Me.XrLabel22.StylePriority.UsePadding = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "Deductions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "الخصومات"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel19
        '
        Me.XrLabel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel19.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel19.BorderWidth = 0.5!
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(2031.104!, 0.000213623!)
        Me.XrLabel19.Multiline = True
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(206.8405!, 76.94067!)
        Me.XrLabel19.StylePriority.UseBackColor = False
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseBorderWidth = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseForeColor = False
        Me.XrLabel19.StylePriority.UsePadding = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Other Allowance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "بدلات أخرى"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel18
        '
        Me.XrLabel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel18.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel18.BorderWidth = 0.5!
        Me.XrLabel18.Dpi = 254.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(1824.263!, 0.0!)
        Me.XrLabel18.Multiline = True
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(206.8405!, 76.94067!)
        Me.XrLabel18.StylePriority.UseBackColor = False
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseBorderWidth = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseForeColor = False
        Me.XrLabel18.StylePriority.UsePadding = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Hoousing allowance"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel14
        '
        Me.XrLabel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel14.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel14.BorderWidth = 0.5!
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(1617.423!, 0.0001983643!)
        Me.XrLabel14.Multiline = True
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(206.8405!, 76.94067!)
        Me.XrLabel14.StylePriority.UseBackColor = False
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseBorderWidth = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseForeColor = False
        Me.XrLabel14.StylePriority.UsePadding = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "Basic Salary" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "الراتب الأساسي"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel12
        '
        Me.XrLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.XrLabel12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel12.BorderWidth = 0.5!
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(1410.582!, 0.0001983643!)
        Me.XrLabel12.Multiline = True
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(206.8405!, 76.94067!)
        Me.XrLabel12.StylePriority.UseBackColor = False
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseBorderWidth = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseForeColor = False
        Me.XrLabel12.StylePriority.UsePadding = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Amount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "المبلغ"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel9
        '
        Me.XrLabel9.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel9.BorderWidth = 0.5!
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(1057.49!, 0.0!)
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(353.0916!, 76.94067!)
        Me.XrLabel9.StylePriority.UseBackColor = False
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseBorderWidth = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseForeColor = False
        Me.XrLabel9.StylePriority.UsePadding = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "National ID Number (10N)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "رقم هوية الموظف"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel4.BorderWidth = 0.5!
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(315.1873!, 0.0!)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(312.4826!, 76.94086!)
        Me.XrLabel4.StylePriority.UseBackColor = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseBorderWidth = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseForeColor = False
        Me.XrLabel4.StylePriority.UsePadding = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Payroll Card No.  (19N)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "رقم بطاقة اتقان"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.BorderWidth = 0.5!
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(627.6699!, 0.0!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(429.8206!, 76.94067!)
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseBorderWidth = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.StylePriority.UsePadding = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Employee Name (50A)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "اسم الموظف"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel32, Me.user, Me.XrPageInfo1, Me.XrPageInfo2})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 124.3542!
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
        'XrPageInfo2
        '
        Me.XrPageInfo2.Dpi = 254.0!
        Me.XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(1974.98!, 65.93416!)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo2.SizeF = New System.Drawing.SizeF(795.02!, 58.42001!)
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrPageInfo2.TextFormatString = "Page {0} of {1}"
        '
        'ReportFooter
        '
        Me.ReportFooter.Dpi = 254.0!
        Me.ReportFooter.HeightF = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.BorderWidth = 0.5!
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(2444.785!, 0.0!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(325.2148!, 76.94086!)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseBorderWidth = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "موقع العمل  / مركز تكلفة"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PayrollCostCenterName
        '
        Me.PayrollCostCenterName.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.PayrollCostCenterName.BorderWidth = 0.5!
        Me.PayrollCostCenterName.Dpi = 254.0!
        Me.PayrollCostCenterName.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.PayrollCostCenterName.KeepTogether = True
        Me.PayrollCostCenterName.LocationFloat = New DevExpress.Utils.PointFloat(2444.785!, 0.0!)
        Me.PayrollCostCenterName.Name = "PayrollCostCenterName"
        Me.PayrollCostCenterName.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PayrollCostCenterName.SizeF = New System.Drawing.SizeF(325.2148!, 71.00001!)
        Me.PayrollCostCenterName.StylePriority.UseBorders = False
        Me.PayrollCostCenterName.StylePriority.UseBorderWidth = False
        Me.PayrollCostCenterName.StylePriority.UseFont = False
        Me.PayrollCostCenterName.StylePriority.UsePadding = False
        Me.PayrollCostCenterName.StylePriority.UseTextAlignment = False
        Me.PayrollCostCenterName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PayRool01Bank
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupFooter1, Me.PageHeader, Me.PageFooter, Me.ReportFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Dpi = 254.0!
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Me.PageHeight = 2100
        Me.PageWidth = 2970
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 25.0!
        Me.Version = "21.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Private WithEvents m As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Private WithEvents xrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents GID12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Public WithEvents user As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Public WithEvents EmploName As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupArName As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupLogo As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents GroupEnName As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents GroupAdress As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents PayrollNet As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents YM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Public WithEvents kindK As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents BankAccountNumber As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents EmploID As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents PayrollTotalCut As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents SalaryOther As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents SalaryHousing As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents SalaryBasic As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents PayrollCostCenterName As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
End Class

Imports DevExpress.XtraReports.UI

Partial Class Card_p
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

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.SignName = New DevExpress.XtraReports.UI.XRLabel()
        Me.GID = New DevExpress.XtraReports.UI.XRLabel()
        Me.ID = New DevExpress.XtraReports.UI.XRLabel()
        Me.EmploJob = New DevExpress.XtraReports.UI.XRLabel()
        Me.EmploName = New DevExpress.XtraReports.UI.XRLabel()
        Me.EmploPhoto = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.SignPic = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.LogoPic = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Title = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.FieldCaption = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.PageInfo = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.DataField = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Memo = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Memo, Me.SignName, Me.GID, Me.ID, Me.EmploJob, Me.EmploName, Me.EmploPhoto, Me.SignPic, Me.LogoPic})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.Detail.HeightF = 723.3334!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.StyleName = "DataField"
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.StylePriority.UsePadding = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'SignName
        '
        Me.SignName.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.SignName.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.SignName.BackColor = System.Drawing.Color.Transparent
        Me.SignName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SignName.CanGrow = False
        Me.SignName.Dpi = 254.0!
        Me.SignName.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SignName.LocationFloat = New DevExpress.Utils.PointFloat(181.5041!, 566.146!)
        Me.SignName.Multiline = True
        Me.SignName.Name = "SignName"
        Me.SignName.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.SignName.SizeF = New System.Drawing.SizeF(368.4958!, 39.41669!)
        Me.SignName.StyleName = "Title"
        Me.SignName.StylePriority.UseBackColor = False
        Me.SignName.StylePriority.UseBorders = False
        Me.SignName.StylePriority.UseFont = False
        Me.SignName.StylePriority.UsePadding = False
        Me.SignName.StylePriority.UseTextAlignment = False
        Me.SignName.Text = "22"
        Me.SignName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GID
        '
        Me.GID.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.GID.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.GID.BackColor = System.Drawing.Color.Transparent
        Me.GID.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GID.CanGrow = False
        Me.GID.Dpi = 254.0!
        Me.GID.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GID.LocationFloat = New DevExpress.Utils.PointFloat(42.39999!, 526.7293!)
        Me.GID.Multiline = True
        Me.GID.Name = "GID"
        Me.GID.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GID.SizeF = New System.Drawing.SizeF(506.2709!, 39.41667!)
        Me.GID.StyleName = "Title"
        Me.GID.StylePriority.UseBackColor = False
        Me.GID.StylePriority.UseBorders = False
        Me.GID.StylePriority.UseFont = False
        Me.GID.StylePriority.UsePadding = False
        Me.GID.StylePriority.UseTextAlignment = False
        Me.GID.Text = "22"
        Me.GID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ID
        '
        Me.ID.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.ID.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.ID.BackColor = System.Drawing.Color.Transparent
        Me.ID.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ID.CanGrow = False
        Me.ID.Dpi = 254.0!
        Me.ID.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ID.LocationFloat = New DevExpress.Utils.PointFloat(42.39999!, 487.3126!)
        Me.ID.Multiline = True
        Me.ID.Name = "ID"
        Me.ID.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ID.SizeF = New System.Drawing.SizeF(506.2709!, 39.41667!)
        Me.ID.StyleName = "Title"
        Me.ID.StylePriority.UseBackColor = False
        Me.ID.StylePriority.UseBorders = False
        Me.ID.StylePriority.UseFont = False
        Me.ID.StylePriority.UsePadding = False
        Me.ID.StylePriority.UseTextAlignment = False
        Me.ID.Text = "22"
        Me.ID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'EmploJob
        '
        Me.EmploJob.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.EmploJob.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.EmploJob.BackColor = System.Drawing.Color.Transparent
        Me.EmploJob.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.EmploJob.CanGrow = False
        Me.EmploJob.Dpi = 254.0!
        Me.EmploJob.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.EmploJob.LocationFloat = New DevExpress.Utils.PointFloat(42.39999!, 447.8959!)
        Me.EmploJob.Multiline = True
        Me.EmploJob.Name = "EmploJob"
        Me.EmploJob.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.EmploJob.SizeF = New System.Drawing.SizeF(506.2709!, 39.41667!)
        Me.EmploJob.StyleName = "Title"
        Me.EmploJob.StylePriority.UseBackColor = False
        Me.EmploJob.StylePriority.UseBorders = False
        Me.EmploJob.StylePriority.UseFont = False
        Me.EmploJob.StylePriority.UsePadding = False
        Me.EmploJob.StylePriority.UseTextAlignment = False
        Me.EmploJob.Text = "22"
        Me.EmploJob.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'EmploName
        '
        Me.EmploName.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.EmploName.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.EmploName.BackColor = System.Drawing.Color.Transparent
        Me.EmploName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.EmploName.CanGrow = False
        Me.EmploName.Dpi = 254.0!
        Me.EmploName.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.EmploName.LocationFloat = New DevExpress.Utils.PointFloat(42.39999!, 408.4793!)
        Me.EmploName.Multiline = True
        Me.EmploName.Name = "EmploName"
        Me.EmploName.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.EmploName.SizeF = New System.Drawing.SizeF(506.2709!, 39.41667!)
        Me.EmploName.StyleName = "Title"
        Me.EmploName.StylePriority.UseBackColor = False
        Me.EmploName.StylePriority.UseBorders = False
        Me.EmploName.StylePriority.UseFont = False
        Me.EmploName.StylePriority.UsePadding = False
        Me.EmploName.StylePriority.UseTextAlignment = False
        Me.EmploName.Text = "22"
        Me.EmploName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'EmploPhoto
        '
        Me.EmploPhoto.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.EmploPhoto.Dpi = 254.0!
        Me.EmploPhoto.LocationFloat = New DevExpress.Utils.PointFloat(181.5041!, 170.1426!)
        Me.EmploPhoto.Name = "EmploPhoto"
        Me.EmploPhoto.SizeF = New System.Drawing.SizeF(195.7917!, 238.3367!)
        Me.EmploPhoto.StylePriority.UseBorders = False
        '
        'SignPic
        '
        Me.SignPic.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SignPic.Dpi = 254.0!
        Me.SignPic.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 595.8758!)
        Me.SignPic.Name = "SignPic"
        Me.SignPic.SizeF = New System.Drawing.SizeF(142.875!, 111.3367!)
        Me.SignPic.StylePriority.UseBorders = False
        '
        'LogoPic
        '
        Me.LogoPic.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.LogoPic.Dpi = 254.0!
        Me.LogoPic.LocationFloat = New DevExpress.Utils.PointFloat(16.99999!, 6.913297!)
        Me.LogoPic.Name = "LogoPic"
        Me.LogoPic.SizeF = New System.Drawing.SizeF(494.7708!, 111.3367!)
        Me.LogoPic.StylePriority.UseBorders = False
        '
        'Title
        '
        Me.Title.BackColor = System.Drawing.Color.White
        Me.Title.BorderColor = System.Drawing.Color.White
        Me.Title.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Title.BorderWidth = 0.0!
        Me.Title.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Title.ForeColor = System.Drawing.Color.Black
        Me.Title.Name = "Title"
        '
        'FieldCaption
        '
        Me.FieldCaption.BackColor = System.Drawing.Color.White
        Me.FieldCaption.BorderColor = System.Drawing.SystemColors.ControlText
        Me.FieldCaption.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FieldCaption.BorderWidth = 1.0!
        Me.FieldCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.FieldCaption.ForeColor = System.Drawing.Color.Maroon
        Me.FieldCaption.Name = "FieldCaption"
        '
        'PageInfo
        '
        Me.PageInfo.BackColor = System.Drawing.Color.White
        Me.PageInfo.BorderColor = System.Drawing.SystemColors.ControlText
        Me.PageInfo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PageInfo.BorderWidth = 1.0!
        Me.PageInfo.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.PageInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PageInfo.Name = "PageInfo"
        '
        'DataField
        '
        Me.DataField.BackColor = System.Drawing.Color.White
        Me.DataField.BorderColor = System.Drawing.SystemColors.ControlText
        Me.DataField.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.DataField.BorderWidth = 1.0!
        Me.DataField.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.DataField.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DataField.Name = "DataField"
        Me.DataField.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 0.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 0.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'Memo
        '
        Me.Memo.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.Memo.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.Memo.BackColor = System.Drawing.Color.Red
        Me.Memo.BorderColor = System.Drawing.Color.White
        Me.Memo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Memo.CanGrow = False
        Me.Memo.Dpi = 254.0!
        Me.Memo.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Memo.LocationFloat = New DevExpress.Utils.PointFloat(16.99999!, 118.25!)
        Me.Memo.Multiline = True
        Me.Memo.Name = "Memo"
        Me.Memo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Memo.SizeF = New System.Drawing.SizeF(506.2709!, 39.41667!)
        Me.Memo.StyleName = "Title"
        Me.Memo.StylePriority.UseBackColor = False
        Me.Memo.StylePriority.UseBorderColor = False
        Me.Memo.StylePriority.UseBorders = False
        Me.Memo.StylePriority.UseFont = False
        Me.Memo.StylePriority.UsePadding = False
        Me.Memo.StylePriority.UseTextAlignment = False
        Me.Memo.Text = "22"
        Me.Memo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Card_p
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PageHeight = 300
        Me.PageWidth = 550
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 31.75!
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.Title, Me.FieldCaption, Me.PageInfo, Me.DataField})
        Me.Version = "21.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Title As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents FieldCaption As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents PageInfo As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents DataField As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents LogoPic As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents SignPic As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents EmploPhoto As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents GID As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ID As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents EmploJob As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents EmploName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SignName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Memo As DevExpress.XtraReports.UI.XRLabel
End Class

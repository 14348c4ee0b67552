Partial Class CardDisgn
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CardDisgn))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.NavPane1 = New DevExpress.XtraBars.Navigation.NavigationPane()
        Me.NavigationPage5 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.vi = New System.Windows.Forms.CheckBox()
        Me.GIDColor = New DevExpress.XtraEditors.ColorEdit()
        Me.GIDView = New System.Windows.Forms.CheckBox()
        Me.GIDWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.GIDBold = New DevExpress.XtraEditors.CheckButton()
        Me.GIDHight = New DevExpress.XtraEditors.SpinEdit()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GIDTop = New DevExpress.XtraEditors.SpinEdit()
        Me.GIDSize = New DevExpress.XtraEditors.SpinEdit()
        Me.GIDFont = New System.Windows.Forms.ComboBox()
        Me.IDColor = New DevExpress.XtraEditors.ColorEdit()
        Me.IDView = New System.Windows.Forms.CheckBox()
        Me.IDWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.IDBold = New DevExpress.XtraEditors.CheckButton()
        Me.IDHight = New DevExpress.XtraEditors.SpinEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.IDTop = New DevExpress.XtraEditors.SpinEdit()
        Me.IDSize = New DevExpress.XtraEditors.SpinEdit()
        Me.IDFont = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PlusToTop = New DevExpress.XtraEditors.SpinEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.SignNameColor = New DevExpress.XtraEditors.ColorEdit()
        Me.EmploJobColor = New DevExpress.XtraEditors.ColorEdit()
        Me.EmploNameColor = New DevExpress.XtraEditors.ColorEdit()
        Me.MemoColor = New DevExpress.XtraEditors.ColorEdit()
        Me.Card_pan = New System.Windows.Forms.Panel()
        Me.SignPicV = New System.Windows.Forms.PictureBox()
        Me.GIDV = New System.Windows.Forms.Label()
        Me.IDV = New System.Windows.Forms.Label()
        Me.EmploPhotoV = New System.Windows.Forms.PictureBox()
        Me.LogoPicV = New System.Windows.Forms.PictureBox()
        Me.SignNameV = New System.Windows.Forms.Label()
        Me.EmploJobV = New System.Windows.Forms.Label()
        Me.EmploNameV = New System.Windows.Forms.Label()
        Me.MemoV = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.SignText = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SignPic = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.LogoText = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.CardWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.CardRightMerg = New DevExpress.XtraEditors.SpinEdit()
        Me.LogoPic = New System.Windows.Forms.PictureBox()
        Me.CardHight = New DevExpress.XtraEditors.SpinEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CardLeftMerg = New DevExpress.XtraEditors.SpinEdit()
        Me.CardTopMerg = New DevExpress.XtraEditors.SpinEdit()
        Me.CardSignText = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SignView = New System.Windows.Forms.CheckBox()
        Me.SignNameView = New System.Windows.Forms.CheckBox()
        Me.EmploJobView = New System.Windows.Forms.CheckBox()
        Me.EmploNameView = New System.Windows.Forms.CheckBox()
        Me.EmploPhotoView = New System.Windows.Forms.CheckBox()
        Me.MemoView = New System.Windows.Forms.CheckBox()
        Me.LogoView = New System.Windows.Forms.CheckBox()
        Me.SignWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.SignHight = New DevExpress.XtraEditors.SpinEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.SignTop = New DevExpress.XtraEditors.SpinEdit()
        Me.SignZoom = New System.Windows.Forms.ComboBox()
        Me.EmploPhotoWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.EmploPhotoHight = New DevExpress.XtraEditors.SpinEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.EmploPhotoTop = New DevExpress.XtraEditors.SpinEdit()
        Me.EmploPhotoZoom = New System.Windows.Forms.ComboBox()
        Me.SignNameWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.EmploJobWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.EmploNameWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.MemoWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.SignNameBold = New DevExpress.XtraEditors.CheckButton()
        Me.EmploJobBold = New DevExpress.XtraEditors.CheckButton()
        Me.EmploNameBold = New DevExpress.XtraEditors.CheckButton()
        Me.MemoBold = New DevExpress.XtraEditors.CheckButton()
        Me.SignNameHight = New DevExpress.XtraEditors.SpinEdit()
        Me.EmploJobHight = New DevExpress.XtraEditors.SpinEdit()
        Me.EmploNameHight = New DevExpress.XtraEditors.SpinEdit()
        Me.MemoHight = New DevExpress.XtraEditors.SpinEdit()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.LogoWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.LogoHight = New DevExpress.XtraEditors.SpinEdit()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.LogoTop = New DevExpress.XtraEditors.SpinEdit()
        Me.LogoZoom = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.SignNameTop = New DevExpress.XtraEditors.SpinEdit()
        Me.SignNameSize = New DevExpress.XtraEditors.SpinEdit()
        Me.SignNameFont = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EmploJobTop = New DevExpress.XtraEditors.SpinEdit()
        Me.EmploJobSize = New DevExpress.XtraEditors.SpinEdit()
        Me.EmploJobFont = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.EmploNameTop = New DevExpress.XtraEditors.SpinEdit()
        Me.EmploNameSize = New DevExpress.XtraEditors.SpinEdit()
        Me.EmploNameFont = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.CardPrinter = New System.Windows.Forms.ComboBox()
        Me.MemoTop = New DevExpress.XtraEditors.SpinEdit()
        Me.MemoSize = New DevExpress.XtraEditors.SpinEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MemoFont = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.NavPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavPane1.SuspendLayout()
        Me.NavigationPage5.SuspendLayout()
        CType(Me.GIDColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GIDWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GIDHight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GIDTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GIDSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDHight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlusToTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignNameColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploJobColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploNameColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Card_pan.SuspendLayout()
        CType(Me.SignPicV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploPhotoV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPicV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardRightMerg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardHight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardLeftMerg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardTopMerg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignHight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploPhotoWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploPhotoHight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploPhotoTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignNameWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploJobWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploNameWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignNameHight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploJobHight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploNameHight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoHight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoHight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignNameTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignNameSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploJobTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploJobSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploNameTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploNameSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1076, 41)
        Me.Panel1.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(783, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(290, 36)
        Me.Label1.TabIndex = 88
        Me.Label1.Text = "تصميم كارد التعريف"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Extras-1-(38).png")
        Me.ImageList1.Images.SetKeyName(1, "add2.png")
        Me.ImageList1.Images.SetKeyName(2, "check2.png")
        Me.ImageList1.Images.SetKeyName(3, "disk.png")
        Me.ImageList1.Images.SetKeyName(4, "edit_add.png")
        Me.ImageList1.Images.SetKeyName(5, "Extras-1-(52).png")
        Me.ImageList1.Images.SetKeyName(6, "Currency Exchange.png")
        Me.ImageList1.Images.SetKeyName(7, "edit_remove.png")
        Me.ImageList1.Images.SetKeyName(8, "Sell Property.png")
        Me.ImageList1.Images.SetKeyName(9, "Currency Exchange.png")
        Me.ImageList1.Images.SetKeyName(10, "delete2.png")
        Me.ImageList1.Images.SetKeyName(11, "edit_remove.png")
        Me.ImageList1.Images.SetKeyName(12, "money.png")
        Me.ImageList1.Images.SetKeyName(13, "My Money XP.png")
        Me.ImageList1.Images.SetKeyName(14, "note_edit (2).png")
        Me.ImageList1.Images.SetKeyName(15, "pencil_delete.png")
        Me.ImageList1.Images.SetKeyName(16, "richtext_editor.png")
        Me.ImageList1.Images.SetKeyName(17, "Sell Property.png")
        Me.ImageList1.Images.SetKeyName(18, "printer.png")
        Me.ImageList1.Images.SetKeyName(19, "folder_explore.png")
        Me.ImageList1.Images.SetKeyName(20, "breakpoint_selection_delete.png")
        Me.ImageList1.Images.SetKeyName(21, "Shutdown-4823.png")
        Me.ImageList1.Images.SetKeyName(22, "gear.png")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'NavPane1
        '
        Me.NavPane1.AllowHtmlDraw = True
        Me.NavPane1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavPane1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.NavPane1.Appearance.Options.UseBackColor = True
        Me.NavPane1.Appearance.Options.UseFont = True
        Me.NavPane1.AppearanceButton.Pressed.BackColor = System.Drawing.Color.Green
        Me.NavPane1.AppearanceButton.Pressed.Options.UseBackColor = True
        Me.NavPane1.Controls.Add(Me.NavigationPage5)
        Me.NavPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavPane1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.NavPane1.Location = New System.Drawing.Point(0, 41)
        Me.NavPane1.Name = "NavPane1"
        Me.NavPane1.PageProperties.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.NavPane1.PageProperties.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.NavPane1.PageProperties.AppearanceCaption.Options.UseFont = True
        Me.NavPane1.PageProperties.AppearanceCaption.Options.UseForeColor = True
        Me.NavPane1.PageProperties.ShowCollapseButton = False
        Me.NavPane1.PageProperties.ShowExpandButton = False
        Me.NavPane1.PageProperties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NavigationPage5})
        Me.NavPane1.RegularSize = New System.Drawing.Size(1076, 690)
        Me.NavPane1.SelectedPage = Me.NavigationPage5
        Me.NavPane1.Size = New System.Drawing.Size(1076, 690)
        Me.NavPane1.TabIndex = 259
        Me.NavPane1.TransitionType = CType(8, DevExpress.Utils.Animation.Transitions)
        '
        'NavigationPage5
        '
        Me.NavigationPage5.Caption = "."
        Me.NavigationPage5.Controls.Add(Me.vi)
        Me.NavigationPage5.Controls.Add(Me.GIDColor)
        Me.NavigationPage5.Controls.Add(Me.GIDView)
        Me.NavigationPage5.Controls.Add(Me.GIDWidth)
        Me.NavigationPage5.Controls.Add(Me.GIDBold)
        Me.NavigationPage5.Controls.Add(Me.GIDHight)
        Me.NavigationPage5.Controls.Add(Me.Label26)
        Me.NavigationPage5.Controls.Add(Me.GIDTop)
        Me.NavigationPage5.Controls.Add(Me.GIDSize)
        Me.NavigationPage5.Controls.Add(Me.GIDFont)
        Me.NavigationPage5.Controls.Add(Me.IDColor)
        Me.NavigationPage5.Controls.Add(Me.IDView)
        Me.NavigationPage5.Controls.Add(Me.IDWidth)
        Me.NavigationPage5.Controls.Add(Me.IDBold)
        Me.NavigationPage5.Controls.Add(Me.IDHight)
        Me.NavigationPage5.Controls.Add(Me.Label25)
        Me.NavigationPage5.Controls.Add(Me.IDTop)
        Me.NavigationPage5.Controls.Add(Me.IDSize)
        Me.NavigationPage5.Controls.Add(Me.IDFont)
        Me.NavigationPage5.Controls.Add(Me.Label14)
        Me.NavigationPage5.Controls.Add(Me.PlusToTop)
        Me.NavigationPage5.Controls.Add(Me.Label16)
        Me.NavigationPage5.Controls.Add(Me.SignNameColor)
        Me.NavigationPage5.Controls.Add(Me.EmploJobColor)
        Me.NavigationPage5.Controls.Add(Me.EmploNameColor)
        Me.NavigationPage5.Controls.Add(Me.MemoColor)
        Me.NavigationPage5.Controls.Add(Me.Card_pan)
        Me.NavigationPage5.Controls.Add(Me.Label22)
        Me.NavigationPage5.Controls.Add(Me.SignText)
        Me.NavigationPage5.Controls.Add(Me.Button2)
        Me.NavigationPage5.Controls.Add(Me.Button3)
        Me.NavigationPage5.Controls.Add(Me.SignPic)
        Me.NavigationPage5.Controls.Add(Me.Label21)
        Me.NavigationPage5.Controls.Add(Me.LogoText)
        Me.NavigationPage5.Controls.Add(Me.Label20)
        Me.NavigationPage5.Controls.Add(Me.Button25)
        Me.NavigationPage5.Controls.Add(Me.Button24)
        Me.NavigationPage5.Controls.Add(Me.CardWidth)
        Me.NavigationPage5.Controls.Add(Me.CardRightMerg)
        Me.NavigationPage5.Controls.Add(Me.LogoPic)
        Me.NavigationPage5.Controls.Add(Me.CardHight)
        Me.NavigationPage5.Controls.Add(Me.Label15)
        Me.NavigationPage5.Controls.Add(Me.Label19)
        Me.NavigationPage5.Controls.Add(Me.Label2)
        Me.NavigationPage5.Controls.Add(Me.Label3)
        Me.NavigationPage5.Controls.Add(Me.CardLeftMerg)
        Me.NavigationPage5.Controls.Add(Me.CardTopMerg)
        Me.NavigationPage5.Controls.Add(Me.CardSignText)
        Me.NavigationPage5.Controls.Add(Me.Label4)
        Me.NavigationPage5.Controls.Add(Me.SignView)
        Me.NavigationPage5.Controls.Add(Me.SignNameView)
        Me.NavigationPage5.Controls.Add(Me.EmploJobView)
        Me.NavigationPage5.Controls.Add(Me.EmploNameView)
        Me.NavigationPage5.Controls.Add(Me.EmploPhotoView)
        Me.NavigationPage5.Controls.Add(Me.MemoView)
        Me.NavigationPage5.Controls.Add(Me.LogoView)
        Me.NavigationPage5.Controls.Add(Me.SignWidth)
        Me.NavigationPage5.Controls.Add(Me.SignHight)
        Me.NavigationPage5.Controls.Add(Me.Label17)
        Me.NavigationPage5.Controls.Add(Me.SignTop)
        Me.NavigationPage5.Controls.Add(Me.SignZoom)
        Me.NavigationPage5.Controls.Add(Me.EmploPhotoWidth)
        Me.NavigationPage5.Controls.Add(Me.EmploPhotoHight)
        Me.NavigationPage5.Controls.Add(Me.Label10)
        Me.NavigationPage5.Controls.Add(Me.EmploPhotoTop)
        Me.NavigationPage5.Controls.Add(Me.EmploPhotoZoom)
        Me.NavigationPage5.Controls.Add(Me.SignNameWidth)
        Me.NavigationPage5.Controls.Add(Me.EmploJobWidth)
        Me.NavigationPage5.Controls.Add(Me.EmploNameWidth)
        Me.NavigationPage5.Controls.Add(Me.MemoWidth)
        Me.NavigationPage5.Controls.Add(Me.SignNameBold)
        Me.NavigationPage5.Controls.Add(Me.EmploJobBold)
        Me.NavigationPage5.Controls.Add(Me.EmploNameBold)
        Me.NavigationPage5.Controls.Add(Me.MemoBold)
        Me.NavigationPage5.Controls.Add(Me.SignNameHight)
        Me.NavigationPage5.Controls.Add(Me.EmploJobHight)
        Me.NavigationPage5.Controls.Add(Me.EmploNameHight)
        Me.NavigationPage5.Controls.Add(Me.MemoHight)
        Me.NavigationPage5.Controls.Add(Me.Label41)
        Me.NavigationPage5.Controls.Add(Me.LogoWidth)
        Me.NavigationPage5.Controls.Add(Me.LogoHight)
        Me.NavigationPage5.Controls.Add(Me.Label35)
        Me.NavigationPage5.Controls.Add(Me.Label34)
        Me.NavigationPage5.Controls.Add(Me.LogoTop)
        Me.NavigationPage5.Controls.Add(Me.LogoZoom)
        Me.NavigationPage5.Controls.Add(Me.Label31)
        Me.NavigationPage5.Controls.Add(Me.SignNameTop)
        Me.NavigationPage5.Controls.Add(Me.SignNameSize)
        Me.NavigationPage5.Controls.Add(Me.SignNameFont)
        Me.NavigationPage5.Controls.Add(Me.Label13)
        Me.NavigationPage5.Controls.Add(Me.EmploJobTop)
        Me.NavigationPage5.Controls.Add(Me.EmploJobSize)
        Me.NavigationPage5.Controls.Add(Me.EmploJobFont)
        Me.NavigationPage5.Controls.Add(Me.Label12)
        Me.NavigationPage5.Controls.Add(Me.EmploNameTop)
        Me.NavigationPage5.Controls.Add(Me.EmploNameSize)
        Me.NavigationPage5.Controls.Add(Me.EmploNameFont)
        Me.NavigationPage5.Controls.Add(Me.Label8)
        Me.NavigationPage5.Controls.Add(Me.Label27)
        Me.NavigationPage5.Controls.Add(Me.Button17)
        Me.NavigationPage5.Controls.Add(Me.CardPrinter)
        Me.NavigationPage5.Controls.Add(Me.MemoTop)
        Me.NavigationPage5.Controls.Add(Me.MemoSize)
        Me.NavigationPage5.Controls.Add(Me.Label11)
        Me.NavigationPage5.Controls.Add(Me.Label9)
        Me.NavigationPage5.Controls.Add(Me.MemoFont)
        Me.NavigationPage5.Controls.Add(Me.Label6)
        Me.NavigationPage5.Controls.Add(Me.SeparatorControl2)
        Me.NavigationPage5.Controls.Add(Me.SeparatorControl1)
        Me.NavigationPage5.ImageOptions.Image = CType(resources.GetObject("NavigationPage5.ImageOptions.Image"), System.Drawing.Image)
        Me.NavigationPage5.Name = "NavigationPage5"
        Me.NavigationPage5.Size = New System.Drawing.Size(982, 626)
        '
        'vi
        '
        Me.vi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vi.AutoSize = True
        Me.vi.Location = New System.Drawing.Point(353, 115)
        Me.vi.Name = "vi"
        Me.vi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.vi.Size = New System.Drawing.Size(130, 20)
        Me.vi.TabIndex = 354
        Me.vi.Text = "إظهار التعديلات فوراً"
        Me.vi.UseVisualStyleBackColor = True
        Me.vi.Visible = False
        '
        'GIDColor
        '
        Me.GIDColor.EditValue = System.Drawing.Color.Empty
        Me.GIDColor.Location = New System.Drawing.Point(585, 319)
        Me.GIDColor.Name = "GIDColor"
        Me.GIDColor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GIDColor.Properties.Appearance.Options.UseFont = True
        Me.GIDColor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GIDColor.Size = New System.Drawing.Size(48, 20)
        Me.GIDColor.TabIndex = 353
        '
        'GIDView
        '
        Me.GIDView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GIDView.AutoSize = True
        Me.GIDView.BackColor = System.Drawing.Color.Transparent
        Me.GIDView.Checked = True
        Me.GIDView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GIDView.Font = New System.Drawing.Font("justagain DIN", 7.0!)
        Me.GIDView.Location = New System.Drawing.Point(300, 320)
        Me.GIDView.Name = "GIDView"
        Me.GIDView.Size = New System.Drawing.Size(46, 19)
        Me.GIDView.TabIndex = 352
        Me.GIDView.Text = "إظهار"
        Me.GIDView.UseVisualStyleBackColor = False
        '
        'GIDWidth
        '
        Me.GIDWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GIDWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GIDWidth.Location = New System.Drawing.Point(353, 319)
        Me.GIDWidth.Name = "GIDWidth"
        Me.GIDWidth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GIDWidth.Properties.Appearance.Options.UseFont = True
        Me.GIDWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.GIDWidth.Size = New System.Drawing.Size(74, 20)
        Me.GIDWidth.TabIndex = 351
        '
        'GIDBold
        '
        Me.GIDBold.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GIDBold.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.GIDBold.Appearance.Options.UseFont = True
        Me.GIDBold.AppearancePressed.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.GIDBold.AppearancePressed.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.GIDBold.AppearancePressed.Options.UseFont = True
        Me.GIDBold.Location = New System.Drawing.Point(639, 319)
        Me.GIDBold.Name = "GIDBold"
        Me.GIDBold.Size = New System.Drawing.Size(23, 20)
        Me.GIDBold.TabIndex = 350
        Me.GIDBold.Text = "B"
        '
        'GIDHight
        '
        Me.GIDHight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GIDHight.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.GIDHight.Location = New System.Drawing.Point(431, 319)
        Me.GIDHight.Name = "GIDHight"
        Me.GIDHight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GIDHight.Properties.Appearance.Options.UseFont = True
        Me.GIDHight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.GIDHight.Properties.MaxValue = New Decimal(New Integer() {500, 0, 0, 0})
        Me.GIDHight.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.GIDHight.Size = New System.Drawing.Size(74, 20)
        Me.GIDHight.TabIndex = 349
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(880, 318)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(82, 21)
        Me.Label26.TabIndex = 348
        Me.Label26.Text = "رقم التوظيف"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GIDTop
        '
        Me.GIDTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GIDTop.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.GIDTop.Location = New System.Drawing.Point(509, 319)
        Me.GIDTop.Name = "GIDTop"
        Me.GIDTop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GIDTop.Properties.Appearance.Options.UseFont = True
        Me.GIDTop.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.GIDTop.Size = New System.Drawing.Size(74, 20)
        Me.GIDTop.TabIndex = 347
        '
        'GIDSize
        '
        Me.GIDSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GIDSize.EditValue = New Decimal(New Integer() {8, 0, 0, 0})
        Me.GIDSize.Location = New System.Drawing.Point(664, 319)
        Me.GIDSize.Name = "GIDSize"
        Me.GIDSize.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GIDSize.Properties.Appearance.Options.UseFont = True
        Me.GIDSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.GIDSize.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.GIDSize.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.GIDSize.Size = New System.Drawing.Size(46, 20)
        Me.GIDSize.TabIndex = 346
        '
        'GIDFont
        '
        Me.GIDFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GIDFont.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.GIDFont.FormattingEnabled = True
        Me.GIDFont.Location = New System.Drawing.Point(715, 318)
        Me.GIDFont.Name = "GIDFont"
        Me.GIDFont.Size = New System.Drawing.Size(162, 21)
        Me.GIDFont.TabIndex = 345
        Me.GIDFont.Text = "Tahoma"
        '
        'IDColor
        '
        Me.IDColor.EditValue = System.Drawing.Color.Empty
        Me.IDColor.Location = New System.Drawing.Point(585, 294)
        Me.IDColor.Name = "IDColor"
        Me.IDColor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.IDColor.Properties.Appearance.Options.UseFont = True
        Me.IDColor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IDColor.Size = New System.Drawing.Size(48, 20)
        Me.IDColor.TabIndex = 344
        '
        'IDView
        '
        Me.IDView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IDView.AutoSize = True
        Me.IDView.BackColor = System.Drawing.Color.Transparent
        Me.IDView.Checked = True
        Me.IDView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IDView.Font = New System.Drawing.Font("justagain DIN", 7.0!)
        Me.IDView.Location = New System.Drawing.Point(300, 295)
        Me.IDView.Name = "IDView"
        Me.IDView.Size = New System.Drawing.Size(46, 19)
        Me.IDView.TabIndex = 343
        Me.IDView.Text = "إظهار"
        Me.IDView.UseVisualStyleBackColor = False
        '
        'IDWidth
        '
        Me.IDWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IDWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.IDWidth.Location = New System.Drawing.Point(353, 294)
        Me.IDWidth.Name = "IDWidth"
        Me.IDWidth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.IDWidth.Properties.Appearance.Options.UseFont = True
        Me.IDWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.IDWidth.Size = New System.Drawing.Size(74, 20)
        Me.IDWidth.TabIndex = 342
        '
        'IDBold
        '
        Me.IDBold.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IDBold.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.IDBold.Appearance.Options.UseFont = True
        Me.IDBold.AppearancePressed.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.IDBold.AppearancePressed.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.IDBold.AppearancePressed.Options.UseFont = True
        Me.IDBold.Location = New System.Drawing.Point(639, 294)
        Me.IDBold.Name = "IDBold"
        Me.IDBold.Size = New System.Drawing.Size(23, 20)
        Me.IDBold.TabIndex = 341
        Me.IDBold.Text = "B"
        '
        'IDHight
        '
        Me.IDHight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IDHight.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.IDHight.Location = New System.Drawing.Point(431, 294)
        Me.IDHight.Name = "IDHight"
        Me.IDHight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.IDHight.Properties.Appearance.Options.UseFont = True
        Me.IDHight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.IDHight.Properties.MaxValue = New Decimal(New Integer() {500, 0, 0, 0})
        Me.IDHight.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.IDHight.Size = New System.Drawing.Size(74, 20)
        Me.IDHight.TabIndex = 340
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(880, 293)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 21)
        Me.Label25.TabIndex = 339
        Me.Label25.Text = "الهوية"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IDTop
        '
        Me.IDTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IDTop.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.IDTop.Location = New System.Drawing.Point(509, 294)
        Me.IDTop.Name = "IDTop"
        Me.IDTop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.IDTop.Properties.Appearance.Options.UseFont = True
        Me.IDTop.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.IDTop.Size = New System.Drawing.Size(74, 20)
        Me.IDTop.TabIndex = 338
        '
        'IDSize
        '
        Me.IDSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IDSize.EditValue = New Decimal(New Integer() {8, 0, 0, 0})
        Me.IDSize.Location = New System.Drawing.Point(664, 294)
        Me.IDSize.Name = "IDSize"
        Me.IDSize.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.IDSize.Properties.Appearance.Options.UseFont = True
        Me.IDSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.IDSize.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.IDSize.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.IDSize.Size = New System.Drawing.Size(46, 20)
        Me.IDSize.TabIndex = 337
        '
        'IDFont
        '
        Me.IDFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.IDFont.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.IDFont.FormattingEnabled = True
        Me.IDFont.Location = New System.Drawing.Point(715, 293)
        Me.IDFont.Name = "IDFont"
        Me.IDFont.Size = New System.Drawing.Size(162, 21)
        Me.IDFont.TabIndex = 336
        Me.IDFont.Text = "Tahoma"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(586, 391)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 21)
        Me.Label14.TabIndex = 335
        Me.Label14.Text = "زيادة للكل"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PlusToTop
        '
        Me.PlusToTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PlusToTop.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.PlusToTop.Location = New System.Drawing.Point(509, 391)
        Me.PlusToTop.Name = "PlusToTop"
        Me.PlusToTop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PlusToTop.Properties.Appearance.Options.UseFont = True
        Me.PlusToTop.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.PlusToTop.Size = New System.Drawing.Size(74, 20)
        Me.PlusToTop.TabIndex = 310
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(605, 149)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(35, 21)
        Me.Label16.TabIndex = 334
        Me.Label16.Text = "اللون"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SignNameColor
        '
        Me.SignNameColor.EditValue = System.Drawing.Color.Empty
        Me.SignNameColor.Location = New System.Drawing.Point(585, 344)
        Me.SignNameColor.Name = "SignNameColor"
        Me.SignNameColor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SignNameColor.Properties.Appearance.Options.UseFont = True
        Me.SignNameColor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SignNameColor.Size = New System.Drawing.Size(48, 20)
        Me.SignNameColor.TabIndex = 333
        '
        'EmploJobColor
        '
        Me.EmploJobColor.EditValue = System.Drawing.Color.Empty
        Me.EmploJobColor.Location = New System.Drawing.Point(585, 269)
        Me.EmploJobColor.Name = "EmploJobColor"
        Me.EmploJobColor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploJobColor.Properties.Appearance.Options.UseFont = True
        Me.EmploJobColor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EmploJobColor.Size = New System.Drawing.Size(48, 20)
        Me.EmploJobColor.TabIndex = 332
        '
        'EmploNameColor
        '
        Me.EmploNameColor.EditValue = System.Drawing.Color.Empty
        Me.EmploNameColor.Location = New System.Drawing.Point(585, 245)
        Me.EmploNameColor.Name = "EmploNameColor"
        Me.EmploNameColor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploNameColor.Properties.Appearance.Options.UseFont = True
        Me.EmploNameColor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EmploNameColor.Size = New System.Drawing.Size(48, 20)
        Me.EmploNameColor.TabIndex = 331
        '
        'MemoColor
        '
        Me.MemoColor.EditValue = System.Drawing.Color.Empty
        Me.MemoColor.Location = New System.Drawing.Point(585, 197)
        Me.MemoColor.Name = "MemoColor"
        Me.MemoColor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MemoColor.Properties.Appearance.Options.UseFont = True
        Me.MemoColor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoColor.Size = New System.Drawing.Size(48, 20)
        Me.MemoColor.TabIndex = 330
        '
        'Card_pan
        '
        Me.Card_pan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Card_pan.BackColor = System.Drawing.Color.White
        Me.Card_pan.Controls.Add(Me.SignPicV)
        Me.Card_pan.Controls.Add(Me.GIDV)
        Me.Card_pan.Controls.Add(Me.IDV)
        Me.Card_pan.Controls.Add(Me.EmploPhotoV)
        Me.Card_pan.Controls.Add(Me.LogoPicV)
        Me.Card_pan.Controls.Add(Me.SignNameV)
        Me.Card_pan.Controls.Add(Me.EmploJobV)
        Me.Card_pan.Controls.Add(Me.EmploNameV)
        Me.Card_pan.Controls.Add(Me.MemoV)
        Me.Card_pan.Location = New System.Drawing.Point(21, 38)
        Me.Card_pan.Name = "Card_pan"
        Me.Card_pan.Size = New System.Drawing.Size(227, 364)
        Me.Card_pan.TabIndex = 40
        '
        'SignPicV
        '
        Me.SignPicV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignPicV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SignPicV.Location = New System.Drawing.Point(3, 281)
        Me.SignPicV.Name = "SignPicV"
        Me.SignPicV.Size = New System.Drawing.Size(96, 74)
        Me.SignPicV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SignPicV.TabIndex = 336
        Me.SignPicV.TabStop = False
        '
        'GIDV
        '
        Me.GIDV.BackColor = System.Drawing.Color.Transparent
        Me.GIDV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GIDV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GIDV.ForeColor = System.Drawing.Color.Black
        Me.GIDV.Location = New System.Drawing.Point(86, 305)
        Me.GIDV.Margin = New System.Windows.Forms.Padding(0)
        Me.GIDV.Name = "GIDV"
        Me.GIDV.Size = New System.Drawing.Size(138, 21)
        Me.GIDV.TabIndex = 338
        Me.GIDV.Text = "رقم الموظف"
        Me.GIDV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'IDV
        '
        Me.IDV.BackColor = System.Drawing.Color.Transparent
        Me.IDV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IDV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.IDV.ForeColor = System.Drawing.Color.Black
        Me.IDV.Location = New System.Drawing.Point(86, 281)
        Me.IDV.Margin = New System.Windows.Forms.Padding(0)
        Me.IDV.Name = "IDV"
        Me.IDV.Size = New System.Drawing.Size(138, 21)
        Me.IDV.TabIndex = 337
        Me.IDV.Text = "الهوية"
        Me.IDV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EmploPhotoV
        '
        Me.EmploPhotoV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPhotoV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmploPhotoV.Location = New System.Drawing.Point(34, 81)
        Me.EmploPhotoV.Name = "EmploPhotoV"
        Me.EmploPhotoV.Size = New System.Drawing.Size(163, 156)
        Me.EmploPhotoV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.EmploPhotoV.TabIndex = 336
        Me.EmploPhotoV.TabStop = False
        '
        'LogoPicV
        '
        Me.LogoPicV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LogoPicV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogoPicV.Location = New System.Drawing.Point(12, 8)
        Me.LogoPicV.Name = "LogoPicV"
        Me.LogoPicV.Size = New System.Drawing.Size(203, 46)
        Me.LogoPicV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPicV.TabIndex = 271
        Me.LogoPicV.TabStop = False
        '
        'SignNameV
        '
        Me.SignNameV.BackColor = System.Drawing.Color.Transparent
        Me.SignNameV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SignNameV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.SignNameV.ForeColor = System.Drawing.Color.Black
        Me.SignNameV.Location = New System.Drawing.Point(86, 332)
        Me.SignNameV.Margin = New System.Windows.Forms.Padding(0)
        Me.SignNameV.Name = "SignNameV"
        Me.SignNameV.Size = New System.Drawing.Size(138, 21)
        Me.SignNameV.TabIndex = 240
        Me.SignNameV.Text = "توقيع"
        Me.SignNameV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EmploJobV
        '
        Me.EmploJobV.BackColor = System.Drawing.Color.Transparent
        Me.EmploJobV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmploJobV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.EmploJobV.ForeColor = System.Drawing.Color.Black
        Me.EmploJobV.Location = New System.Drawing.Point(2, 259)
        Me.EmploJobV.Margin = New System.Windows.Forms.Padding(0)
        Me.EmploJobV.Name = "EmploJobV"
        Me.EmploJobV.Size = New System.Drawing.Size(222, 21)
        Me.EmploJobV.TabIndex = 239
        Me.EmploJobV.Text = "الوظيفة"
        Me.EmploJobV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EmploNameV
        '
        Me.EmploNameV.BackColor = System.Drawing.Color.Transparent
        Me.EmploNameV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmploNameV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.EmploNameV.ForeColor = System.Drawing.Color.Black
        Me.EmploNameV.Location = New System.Drawing.Point(2, 240)
        Me.EmploNameV.Margin = New System.Windows.Forms.Padding(0)
        Me.EmploNameV.Name = "EmploNameV"
        Me.EmploNameV.Size = New System.Drawing.Size(222, 21)
        Me.EmploNameV.TabIndex = 238
        Me.EmploNameV.Text = "الاسم"
        Me.EmploNameV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MemoV
        '
        Me.MemoV.BackColor = System.Drawing.Color.Red
        Me.MemoV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.MemoV.ForeColor = System.Drawing.Color.Black
        Me.MemoV.Location = New System.Drawing.Point(2, 57)
        Me.MemoV.Margin = New System.Windows.Forms.Padding(0)
        Me.MemoV.Name = "MemoV"
        Me.MemoV.Size = New System.Drawing.Size(222, 21)
        Me.MemoV.TabIndex = 237
        Me.MemoV.Text = "ملاحظة"
        Me.MemoV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(644, 430)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(82, 21)
        Me.Label22.TabIndex = 329
        Me.Label22.Text = "التوقيع"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SignText
        '
        Me.SignText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignText.BackColor = System.Drawing.SystemColors.Control
        Me.SignText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SignText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.SignText.Location = New System.Drawing.Point(647, 463)
        Me.SignText.Name = "SignText"
        Me.SignText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SignText.Size = New System.Drawing.Size(54, 20)
        Me.SignText.TabIndex = 328
        Me.SignText.Visible = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.ImageIndex = 24
        Me.Button2.ImageList = Me.ImageList2
        Me.Button2.Location = New System.Drawing.Point(496, 556)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(31, 27)
        Me.Button2.TabIndex = 326
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Extras-1-(38).png")
        Me.ImageList2.Images.SetKeyName(1, "add2.png")
        Me.ImageList2.Images.SetKeyName(2, "check2.png")
        Me.ImageList2.Images.SetKeyName(3, "disk.png")
        Me.ImageList2.Images.SetKeyName(4, "edit_add.png")
        Me.ImageList2.Images.SetKeyName(5, "Extras-1-(52).png")
        Me.ImageList2.Images.SetKeyName(6, "Currency Exchange.png")
        Me.ImageList2.Images.SetKeyName(7, "edit_remove.png")
        Me.ImageList2.Images.SetKeyName(8, "Sell Property.png")
        Me.ImageList2.Images.SetKeyName(9, "Currency Exchange.png")
        Me.ImageList2.Images.SetKeyName(10, "delete2.png")
        Me.ImageList2.Images.SetKeyName(11, "edit_remove.png")
        Me.ImageList2.Images.SetKeyName(12, "money.png")
        Me.ImageList2.Images.SetKeyName(13, "My Money XP.png")
        Me.ImageList2.Images.SetKeyName(14, "note_edit (2).png")
        Me.ImageList2.Images.SetKeyName(15, "pencil_delete.png")
        Me.ImageList2.Images.SetKeyName(16, "richtext_editor.png")
        Me.ImageList2.Images.SetKeyName(17, "Sell Property.png")
        Me.ImageList2.Images.SetKeyName(18, "printer.png")
        Me.ImageList2.Images.SetKeyName(19, "folder_explore.png")
        Me.ImageList2.Images.SetKeyName(20, "breakpoint_selection_delete.png")
        Me.ImageList2.Images.SetKeyName(21, "Shutdown-4823.png")
        Me.ImageList2.Images.SetKeyName(22, "gear.png")
        Me.ImageList2.Images.SetKeyName(23, "icons8-Administrative Tools-64.png")
        Me.ImageList2.Images.SetKeyName(24, "Cancel_32x32.png")
        Me.ImageList2.Images.SetKeyName(25, "SaveTo_32x32.png")
        Me.ImageList2.Images.SetKeyName(26, "Refresh_32x32.png")
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.ImageKey = "SaveTo_32x32.png"
        Me.Button3.ImageList = Me.ImageList2
        Me.Button3.Location = New System.Drawing.Point(606, 556)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(31, 27)
        Me.Button3.TabIndex = 327
        Me.Button3.UseVisualStyleBackColor = True
        '
        'SignPic
        '
        Me.SignPic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SignPic.Location = New System.Drawing.Point(496, 435)
        Me.SignPic.Name = "SignPic"
        Me.SignPic.Size = New System.Drawing.Size(145, 118)
        Me.SignPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SignPic.TabIndex = 325
        Me.SignPic.TabStop = False
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(880, 428)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(82, 21)
        Me.Label21.TabIndex = 323
        Me.Label21.Text = "شعار الشركة"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LogoText
        '
        Me.LogoText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LogoText.BackColor = System.Drawing.SystemColors.Control
        Me.LogoText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogoText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.LogoText.Location = New System.Drawing.Point(883, 461)
        Me.LogoText.Name = "LogoText"
        Me.LogoText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LogoText.Size = New System.Drawing.Size(54, 20)
        Me.LogoText.TabIndex = 273
        Me.LogoText.Visible = False
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(715, 91)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 21)
        Me.Label20.TabIndex = 322
        Me.Label20.Text = "التوقع بإسم"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button25
        '
        Me.Button25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button25.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button25.ImageIndex = 24
        Me.Button25.ImageList = Me.ImageList2
        Me.Button25.Location = New System.Drawing.Point(732, 554)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(31, 27)
        Me.Button25.TabIndex = 271
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button24.ImageKey = "SaveTo_32x32.png"
        Me.Button24.ImageList = Me.ImageList2
        Me.Button24.Location = New System.Drawing.Point(842, 554)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(31, 27)
        Me.Button24.TabIndex = 272
        Me.Button24.UseVisualStyleBackColor = True
        '
        'CardWidth
        '
        Me.CardWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CardWidth.EditValue = New Decimal(New Integer() {600, 0, 0, 0})
        Me.CardWidth.Location = New System.Drawing.Point(803, 35)
        Me.CardWidth.Name = "CardWidth"
        Me.CardWidth.Properties.Appearance.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.CardWidth.Properties.Appearance.Options.UseFont = True
        Me.CardWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CardWidth.Properties.MaxValue = New Decimal(New Integer() {1800, 0, 0, 0})
        Me.CardWidth.Properties.MinValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.CardWidth.Size = New System.Drawing.Size(74, 22)
        Me.CardWidth.TabIndex = 44
        '
        'CardRightMerg
        '
        Me.CardRightMerg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CardRightMerg.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CardRightMerg.Location = New System.Drawing.Point(803, 112)
        Me.CardRightMerg.Name = "CardRightMerg"
        Me.CardRightMerg.Properties.Appearance.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.CardRightMerg.Properties.Appearance.Options.UseFont = True
        Me.CardRightMerg.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CardRightMerg.Size = New System.Drawing.Size(74, 22)
        Me.CardRightMerg.TabIndex = 224
        '
        'LogoPic
        '
        Me.LogoPic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LogoPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogoPic.Location = New System.Drawing.Point(732, 433)
        Me.LogoPic.Name = "LogoPic"
        Me.LogoPic.Size = New System.Drawing.Size(145, 118)
        Me.LogoPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPic.TabIndex = 270
        Me.LogoPic.TabStop = False
        '
        'CardHight
        '
        Me.CardHight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CardHight.EditValue = New Decimal(New Integer() {400, 0, 0, 0})
        Me.CardHight.Location = New System.Drawing.Point(803, 9)
        Me.CardHight.Name = "CardHight"
        Me.CardHight.Properties.Appearance.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.CardHight.Properties.Appearance.Options.UseFont = True
        Me.CardHight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CardHight.Properties.MaxValue = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.CardHight.Properties.MinValue = New Decimal(New Integer() {200, 0, 0, 0})
        Me.CardHight.Size = New System.Drawing.Size(74, 22)
        Me.CardHight.TabIndex = 46
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(880, 113)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 21)
        Me.Label15.TabIndex = 225
        Me.Label15.Text = "الهامش الأيمن"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(880, 10)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(82, 21)
        Me.Label19.TabIndex = 321
        Me.Label19.Text = "ارتفاع الكارد"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(880, 87)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 21)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "الهامش الأيسر"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(880, 61)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 21)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "الهامش العلوي"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CardLeftMerg
        '
        Me.CardLeftMerg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CardLeftMerg.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CardLeftMerg.Location = New System.Drawing.Point(803, 86)
        Me.CardLeftMerg.Name = "CardLeftMerg"
        Me.CardLeftMerg.Properties.Appearance.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.CardLeftMerg.Properties.Appearance.Options.UseFont = True
        Me.CardLeftMerg.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CardLeftMerg.Size = New System.Drawing.Size(74, 22)
        Me.CardLeftMerg.TabIndex = 42
        '
        'CardTopMerg
        '
        Me.CardTopMerg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CardTopMerg.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CardTopMerg.Location = New System.Drawing.Point(803, 60)
        Me.CardTopMerg.Name = "CardTopMerg"
        Me.CardTopMerg.Properties.Appearance.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.CardTopMerg.Properties.Appearance.Options.UseFont = True
        Me.CardTopMerg.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CardTopMerg.Size = New System.Drawing.Size(74, 22)
        Me.CardTopMerg.TabIndex = 40
        '
        'CardSignText
        '
        Me.CardSignText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CardSignText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.CardSignText.Location = New System.Drawing.Point(642, 115)
        Me.CardSignText.Name = "CardSignText"
        Me.CardSignText.Size = New System.Drawing.Size(145, 20)
        Me.CardSignText.TabIndex = 319
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(880, 36)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 21)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "عرض الكارد"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SignView
        '
        Me.SignView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignView.AutoSize = True
        Me.SignView.BackColor = System.Drawing.Color.Transparent
        Me.SignView.Checked = True
        Me.SignView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SignView.Font = New System.Drawing.Font("justagain DIN", 7.0!)
        Me.SignView.Location = New System.Drawing.Point(300, 367)
        Me.SignView.Name = "SignView"
        Me.SignView.Size = New System.Drawing.Size(46, 19)
        Me.SignView.TabIndex = 318
        Me.SignView.Text = "إظهار"
        Me.SignView.UseVisualStyleBackColor = False
        '
        'SignNameView
        '
        Me.SignNameView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignNameView.AutoSize = True
        Me.SignNameView.BackColor = System.Drawing.Color.Transparent
        Me.SignNameView.Checked = True
        Me.SignNameView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SignNameView.Font = New System.Drawing.Font("justagain DIN", 7.0!)
        Me.SignNameView.Location = New System.Drawing.Point(300, 343)
        Me.SignNameView.Name = "SignNameView"
        Me.SignNameView.Size = New System.Drawing.Size(46, 19)
        Me.SignNameView.TabIndex = 317
        Me.SignNameView.Text = "إظهار"
        Me.SignNameView.UseVisualStyleBackColor = False
        '
        'EmploJobView
        '
        Me.EmploJobView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploJobView.AutoSize = True
        Me.EmploJobView.BackColor = System.Drawing.Color.Transparent
        Me.EmploJobView.Checked = True
        Me.EmploJobView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EmploJobView.Font = New System.Drawing.Font("justagain DIN", 7.0!)
        Me.EmploJobView.Location = New System.Drawing.Point(300, 270)
        Me.EmploJobView.Name = "EmploJobView"
        Me.EmploJobView.Size = New System.Drawing.Size(46, 19)
        Me.EmploJobView.TabIndex = 316
        Me.EmploJobView.Text = "إظهار"
        Me.EmploJobView.UseVisualStyleBackColor = False
        '
        'EmploNameView
        '
        Me.EmploNameView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploNameView.AutoSize = True
        Me.EmploNameView.BackColor = System.Drawing.Color.Transparent
        Me.EmploNameView.Checked = True
        Me.EmploNameView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EmploNameView.Font = New System.Drawing.Font("justagain DIN", 7.0!)
        Me.EmploNameView.Location = New System.Drawing.Point(300, 247)
        Me.EmploNameView.Name = "EmploNameView"
        Me.EmploNameView.Size = New System.Drawing.Size(46, 19)
        Me.EmploNameView.TabIndex = 315
        Me.EmploNameView.Text = "إظهار"
        Me.EmploNameView.UseVisualStyleBackColor = False
        '
        'EmploPhotoView
        '
        Me.EmploPhotoView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPhotoView.AutoSize = True
        Me.EmploPhotoView.BackColor = System.Drawing.Color.Transparent
        Me.EmploPhotoView.Checked = True
        Me.EmploPhotoView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EmploPhotoView.Font = New System.Drawing.Font("justagain DIN", 7.0!)
        Me.EmploPhotoView.Location = New System.Drawing.Point(300, 223)
        Me.EmploPhotoView.Name = "EmploPhotoView"
        Me.EmploPhotoView.Size = New System.Drawing.Size(46, 19)
        Me.EmploPhotoView.TabIndex = 314
        Me.EmploPhotoView.Text = "إظهار"
        Me.EmploPhotoView.UseVisualStyleBackColor = False
        '
        'MemoView
        '
        Me.MemoView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoView.AutoSize = True
        Me.MemoView.BackColor = System.Drawing.Color.Transparent
        Me.MemoView.Checked = True
        Me.MemoView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MemoView.Font = New System.Drawing.Font("justagain DIN", 7.0!)
        Me.MemoView.Location = New System.Drawing.Point(300, 198)
        Me.MemoView.Name = "MemoView"
        Me.MemoView.Size = New System.Drawing.Size(46, 19)
        Me.MemoView.TabIndex = 313
        Me.MemoView.Text = "إظهار"
        Me.MemoView.UseVisualStyleBackColor = False
        '
        'LogoView
        '
        Me.LogoView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LogoView.AutoSize = True
        Me.LogoView.BackColor = System.Drawing.Color.Transparent
        Me.LogoView.Checked = True
        Me.LogoView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LogoView.Font = New System.Drawing.Font("justagain DIN", 7.0!)
        Me.LogoView.Location = New System.Drawing.Point(300, 175)
        Me.LogoView.Name = "LogoView"
        Me.LogoView.Size = New System.Drawing.Size(46, 19)
        Me.LogoView.TabIndex = 312
        Me.LogoView.Text = "إظهار"
        Me.LogoView.UseVisualStyleBackColor = False
        '
        'SignWidth
        '
        Me.SignWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SignWidth.Location = New System.Drawing.Point(353, 368)
        Me.SignWidth.Name = "SignWidth"
        Me.SignWidth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SignWidth.Properties.Appearance.Options.UseFont = True
        Me.SignWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SignWidth.Size = New System.Drawing.Size(74, 20)
        Me.SignWidth.TabIndex = 309
        '
        'SignHight
        '
        Me.SignHight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignHight.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.SignHight.Location = New System.Drawing.Point(431, 368)
        Me.SignHight.Name = "SignHight"
        Me.SignHight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SignHight.Properties.Appearance.Options.UseFont = True
        Me.SignHight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SignHight.Properties.MaxValue = New Decimal(New Integer() {500, 0, 0, 0})
        Me.SignHight.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.SignHight.Size = New System.Drawing.Size(74, 20)
        Me.SignHight.TabIndex = 308
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(880, 367)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 21)
        Me.Label17.TabIndex = 307
        Me.Label17.Text = "صورة التوقيع"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SignTop
        '
        Me.SignTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignTop.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.SignTop.Location = New System.Drawing.Point(509, 368)
        Me.SignTop.Name = "SignTop"
        Me.SignTop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SignTop.Properties.Appearance.Options.UseFont = True
        Me.SignTop.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SignTop.Size = New System.Drawing.Size(74, 20)
        Me.SignTop.TabIndex = 306
        '
        'SignZoom
        '
        Me.SignZoom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignZoom.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.SignZoom.FormattingEnabled = True
        Me.SignZoom.Items.AddRange(New Object() {"بدون", "توسيط", "تمدد", "زوم"})
        Me.SignZoom.Location = New System.Drawing.Point(715, 367)
        Me.SignZoom.Name = "SignZoom"
        Me.SignZoom.Size = New System.Drawing.Size(162, 21)
        Me.SignZoom.TabIndex = 305
        '
        'EmploPhotoWidth
        '
        Me.EmploPhotoWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPhotoWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.EmploPhotoWidth.Location = New System.Drawing.Point(353, 221)
        Me.EmploPhotoWidth.Name = "EmploPhotoWidth"
        Me.EmploPhotoWidth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPhotoWidth.Properties.Appearance.Options.UseFont = True
        Me.EmploPhotoWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.EmploPhotoWidth.Size = New System.Drawing.Size(74, 20)
        Me.EmploPhotoWidth.TabIndex = 304
        '
        'EmploPhotoHight
        '
        Me.EmploPhotoHight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPhotoHight.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.EmploPhotoHight.Location = New System.Drawing.Point(431, 221)
        Me.EmploPhotoHight.Name = "EmploPhotoHight"
        Me.EmploPhotoHight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPhotoHight.Properties.Appearance.Options.UseFont = True
        Me.EmploPhotoHight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.EmploPhotoHight.Properties.MaxValue = New Decimal(New Integer() {500, 0, 0, 0})
        Me.EmploPhotoHight.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.EmploPhotoHight.Size = New System.Drawing.Size(74, 20)
        Me.EmploPhotoHight.TabIndex = 303
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(880, 220)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 21)
        Me.Label10.TabIndex = 302
        Me.Label10.Text = "صورة الموظف"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploPhotoTop
        '
        Me.EmploPhotoTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPhotoTop.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.EmploPhotoTop.Location = New System.Drawing.Point(509, 221)
        Me.EmploPhotoTop.Name = "EmploPhotoTop"
        Me.EmploPhotoTop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPhotoTop.Properties.Appearance.Options.UseFont = True
        Me.EmploPhotoTop.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.EmploPhotoTop.Size = New System.Drawing.Size(74, 20)
        Me.EmploPhotoTop.TabIndex = 301
        '
        'EmploPhotoZoom
        '
        Me.EmploPhotoZoom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPhotoZoom.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.EmploPhotoZoom.FormattingEnabled = True
        Me.EmploPhotoZoom.Items.AddRange(New Object() {"بدون", "توسيط", "تمدد", "زوم"})
        Me.EmploPhotoZoom.Location = New System.Drawing.Point(715, 220)
        Me.EmploPhotoZoom.Name = "EmploPhotoZoom"
        Me.EmploPhotoZoom.Size = New System.Drawing.Size(162, 21)
        Me.EmploPhotoZoom.TabIndex = 300
        '
        'SignNameWidth
        '
        Me.SignNameWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignNameWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SignNameWidth.Location = New System.Drawing.Point(353, 344)
        Me.SignNameWidth.Name = "SignNameWidth"
        Me.SignNameWidth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SignNameWidth.Properties.Appearance.Options.UseFont = True
        Me.SignNameWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SignNameWidth.Size = New System.Drawing.Size(74, 20)
        Me.SignNameWidth.TabIndex = 295
        '
        'EmploJobWidth
        '
        Me.EmploJobWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploJobWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.EmploJobWidth.Location = New System.Drawing.Point(353, 269)
        Me.EmploJobWidth.Name = "EmploJobWidth"
        Me.EmploJobWidth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploJobWidth.Properties.Appearance.Options.UseFont = True
        Me.EmploJobWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.EmploJobWidth.Size = New System.Drawing.Size(74, 20)
        Me.EmploJobWidth.TabIndex = 294
        '
        'EmploNameWidth
        '
        Me.EmploNameWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploNameWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.EmploNameWidth.Location = New System.Drawing.Point(353, 245)
        Me.EmploNameWidth.Name = "EmploNameWidth"
        Me.EmploNameWidth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploNameWidth.Properties.Appearance.Options.UseFont = True
        Me.EmploNameWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.EmploNameWidth.Size = New System.Drawing.Size(74, 20)
        Me.EmploNameWidth.TabIndex = 293
        '
        'MemoWidth
        '
        Me.MemoWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MemoWidth.Location = New System.Drawing.Point(353, 197)
        Me.MemoWidth.Name = "MemoWidth"
        Me.MemoWidth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MemoWidth.Properties.Appearance.Options.UseFont = True
        Me.MemoWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.MemoWidth.Size = New System.Drawing.Size(74, 20)
        Me.MemoWidth.TabIndex = 292
        '
        'SignNameBold
        '
        Me.SignNameBold.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignNameBold.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SignNameBold.Appearance.Options.UseFont = True
        Me.SignNameBold.AppearancePressed.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.SignNameBold.AppearancePressed.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.SignNameBold.AppearancePressed.Options.UseFont = True
        Me.SignNameBold.Location = New System.Drawing.Point(639, 344)
        Me.SignNameBold.Name = "SignNameBold"
        Me.SignNameBold.Size = New System.Drawing.Size(23, 20)
        Me.SignNameBold.TabIndex = 288
        Me.SignNameBold.Text = "B"
        '
        'EmploJobBold
        '
        Me.EmploJobBold.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploJobBold.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.EmploJobBold.Appearance.Options.UseFont = True
        Me.EmploJobBold.AppearancePressed.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.EmploJobBold.AppearancePressed.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.EmploJobBold.AppearancePressed.Options.UseFont = True
        Me.EmploJobBold.Location = New System.Drawing.Point(639, 269)
        Me.EmploJobBold.Name = "EmploJobBold"
        Me.EmploJobBold.Size = New System.Drawing.Size(23, 20)
        Me.EmploJobBold.TabIndex = 287
        Me.EmploJobBold.Text = "B"
        '
        'EmploNameBold
        '
        Me.EmploNameBold.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploNameBold.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.EmploNameBold.Appearance.Options.UseFont = True
        Me.EmploNameBold.AppearancePressed.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.EmploNameBold.AppearancePressed.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.EmploNameBold.AppearancePressed.Options.UseFont = True
        Me.EmploNameBold.Location = New System.Drawing.Point(639, 245)
        Me.EmploNameBold.Name = "EmploNameBold"
        Me.EmploNameBold.Size = New System.Drawing.Size(23, 20)
        Me.EmploNameBold.TabIndex = 286
        Me.EmploNameBold.Text = "B"
        '
        'MemoBold
        '
        Me.MemoBold.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoBold.Appearance.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.MemoBold.Appearance.Options.UseFont = True
        Me.MemoBold.AppearancePressed.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.MemoBold.AppearancePressed.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.MemoBold.AppearancePressed.Options.UseFont = True
        Me.MemoBold.Location = New System.Drawing.Point(639, 197)
        Me.MemoBold.Name = "MemoBold"
        Me.MemoBold.Size = New System.Drawing.Size(23, 20)
        Me.MemoBold.TabIndex = 285
        Me.MemoBold.Text = "B"
        '
        'SignNameHight
        '
        Me.SignNameHight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignNameHight.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.SignNameHight.Location = New System.Drawing.Point(431, 344)
        Me.SignNameHight.Name = "SignNameHight"
        Me.SignNameHight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SignNameHight.Properties.Appearance.Options.UseFont = True
        Me.SignNameHight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SignNameHight.Properties.MaxValue = New Decimal(New Integer() {500, 0, 0, 0})
        Me.SignNameHight.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.SignNameHight.Size = New System.Drawing.Size(74, 20)
        Me.SignNameHight.TabIndex = 279
        '
        'EmploJobHight
        '
        Me.EmploJobHight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploJobHight.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.EmploJobHight.Location = New System.Drawing.Point(431, 269)
        Me.EmploJobHight.Name = "EmploJobHight"
        Me.EmploJobHight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploJobHight.Properties.Appearance.Options.UseFont = True
        Me.EmploJobHight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.EmploJobHight.Properties.MaxValue = New Decimal(New Integer() {500, 0, 0, 0})
        Me.EmploJobHight.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.EmploJobHight.Size = New System.Drawing.Size(74, 20)
        Me.EmploJobHight.TabIndex = 278
        '
        'EmploNameHight
        '
        Me.EmploNameHight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploNameHight.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.EmploNameHight.Location = New System.Drawing.Point(431, 245)
        Me.EmploNameHight.Name = "EmploNameHight"
        Me.EmploNameHight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploNameHight.Properties.Appearance.Options.UseFont = True
        Me.EmploNameHight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.EmploNameHight.Properties.MaxValue = New Decimal(New Integer() {500, 0, 0, 0})
        Me.EmploNameHight.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.EmploNameHight.Size = New System.Drawing.Size(74, 20)
        Me.EmploNameHight.TabIndex = 277
        '
        'MemoHight
        '
        Me.MemoHight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoHight.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.MemoHight.Location = New System.Drawing.Point(431, 197)
        Me.MemoHight.Name = "MemoHight"
        Me.MemoHight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MemoHight.Properties.Appearance.Options.UseFont = True
        Me.MemoHight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.MemoHight.Properties.MaxValue = New Decimal(New Integer() {500, 0, 0, 0})
        Me.MemoHight.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.MemoHight.Size = New System.Drawing.Size(74, 20)
        Me.MemoHight.TabIndex = 276
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(353, 149)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(66, 21)
        Me.Label41.TabIndex = 275
        Me.Label41.Text = "العرض"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LogoWidth
        '
        Me.LogoWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LogoWidth.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LogoWidth.Location = New System.Drawing.Point(353, 172)
        Me.LogoWidth.Name = "LogoWidth"
        Me.LogoWidth.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LogoWidth.Properties.Appearance.Options.UseFont = True
        Me.LogoWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.LogoWidth.Size = New System.Drawing.Size(74, 20)
        Me.LogoWidth.TabIndex = 274
        '
        'LogoHight
        '
        Me.LogoHight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LogoHight.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LogoHight.Location = New System.Drawing.Point(431, 172)
        Me.LogoHight.Name = "LogoHight"
        Me.LogoHight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LogoHight.Properties.Appearance.Options.UseFont = True
        Me.LogoHight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.LogoHight.Properties.MaxValue = New Decimal(New Integer() {500, 0, 0, 0})
        Me.LogoHight.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.LogoHight.Size = New System.Drawing.Size(74, 20)
        Me.LogoHight.TabIndex = 271
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(429, 149)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(66, 21)
        Me.Label35.TabIndex = 269
        Me.Label35.Text = "الإرتفاع"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(880, 171)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(82, 21)
        Me.Label34.TabIndex = 268
        Me.Label34.Text = "شعار الشركة"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LogoTop
        '
        Me.LogoTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LogoTop.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.LogoTop.Location = New System.Drawing.Point(509, 172)
        Me.LogoTop.Name = "LogoTop"
        Me.LogoTop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LogoTop.Properties.Appearance.Options.UseFont = True
        Me.LogoTop.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.LogoTop.Size = New System.Drawing.Size(74, 20)
        Me.LogoTop.TabIndex = 267
        '
        'LogoZoom
        '
        Me.LogoZoom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LogoZoom.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.LogoZoom.FormattingEnabled = True
        Me.LogoZoom.Items.AddRange(New Object() {"بدون", "توسيط", "تمدد", "زوم"})
        Me.LogoZoom.Location = New System.Drawing.Point(715, 171)
        Me.LogoZoom.Name = "LogoZoom"
        Me.LogoZoom.Size = New System.Drawing.Size(162, 21)
        Me.LogoZoom.TabIndex = 265
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(880, 343)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(82, 21)
        Me.Label31.TabIndex = 248
        Me.Label31.Text = "توقيع بإسم"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SignNameTop
        '
        Me.SignNameTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignNameTop.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.SignNameTop.Location = New System.Drawing.Point(509, 344)
        Me.SignNameTop.Name = "SignNameTop"
        Me.SignNameTop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SignNameTop.Properties.Appearance.Options.UseFont = True
        Me.SignNameTop.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SignNameTop.Size = New System.Drawing.Size(74, 20)
        Me.SignNameTop.TabIndex = 247
        '
        'SignNameSize
        '
        Me.SignNameSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignNameSize.EditValue = New Decimal(New Integer() {8, 0, 0, 0})
        Me.SignNameSize.Location = New System.Drawing.Point(664, 344)
        Me.SignNameSize.Name = "SignNameSize"
        Me.SignNameSize.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SignNameSize.Properties.Appearance.Options.UseFont = True
        Me.SignNameSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SignNameSize.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.SignNameSize.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.SignNameSize.Size = New System.Drawing.Size(46, 20)
        Me.SignNameSize.TabIndex = 246
        '
        'SignNameFont
        '
        Me.SignNameFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignNameFont.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.SignNameFont.FormattingEnabled = True
        Me.SignNameFont.Location = New System.Drawing.Point(715, 343)
        Me.SignNameFont.Name = "SignNameFont"
        Me.SignNameFont.Size = New System.Drawing.Size(162, 21)
        Me.SignNameFont.TabIndex = 245
        Me.SignNameFont.Text = "Tahoma"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(880, 268)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 21)
        Me.Label13.TabIndex = 244
        Me.Label13.Text = "الوظيفة"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploJobTop
        '
        Me.EmploJobTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploJobTop.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.EmploJobTop.Location = New System.Drawing.Point(509, 269)
        Me.EmploJobTop.Name = "EmploJobTop"
        Me.EmploJobTop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploJobTop.Properties.Appearance.Options.UseFont = True
        Me.EmploJobTop.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.EmploJobTop.Size = New System.Drawing.Size(74, 20)
        Me.EmploJobTop.TabIndex = 243
        '
        'EmploJobSize
        '
        Me.EmploJobSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploJobSize.EditValue = New Decimal(New Integer() {8, 0, 0, 0})
        Me.EmploJobSize.Location = New System.Drawing.Point(664, 269)
        Me.EmploJobSize.Name = "EmploJobSize"
        Me.EmploJobSize.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploJobSize.Properties.Appearance.Options.UseFont = True
        Me.EmploJobSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.EmploJobSize.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.EmploJobSize.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.EmploJobSize.Size = New System.Drawing.Size(46, 20)
        Me.EmploJobSize.TabIndex = 242
        '
        'EmploJobFont
        '
        Me.EmploJobFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploJobFont.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.EmploJobFont.FormattingEnabled = True
        Me.EmploJobFont.Location = New System.Drawing.Point(715, 268)
        Me.EmploJobFont.Name = "EmploJobFont"
        Me.EmploJobFont.Size = New System.Drawing.Size(162, 21)
        Me.EmploJobFont.TabIndex = 241
        Me.EmploJobFont.Text = "Tahoma"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(880, 244)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 21)
        Me.Label12.TabIndex = 240
        Me.Label12.Text = "اسم الموظف"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploNameTop
        '
        Me.EmploNameTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploNameTop.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.EmploNameTop.Location = New System.Drawing.Point(509, 245)
        Me.EmploNameTop.Name = "EmploNameTop"
        Me.EmploNameTop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploNameTop.Properties.Appearance.Options.UseFont = True
        Me.EmploNameTop.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.EmploNameTop.Size = New System.Drawing.Size(74, 20)
        Me.EmploNameTop.TabIndex = 239
        '
        'EmploNameSize
        '
        Me.EmploNameSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploNameSize.EditValue = New Decimal(New Integer() {8, 0, 0, 0})
        Me.EmploNameSize.Location = New System.Drawing.Point(664, 245)
        Me.EmploNameSize.Name = "EmploNameSize"
        Me.EmploNameSize.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploNameSize.Properties.Appearance.Options.UseFont = True
        Me.EmploNameSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.EmploNameSize.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.EmploNameSize.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.EmploNameSize.Size = New System.Drawing.Size(46, 20)
        Me.EmploNameSize.TabIndex = 238
        '
        'EmploNameFont
        '
        Me.EmploNameFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploNameFont.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.EmploNameFont.FormattingEnabled = True
        Me.EmploNameFont.Location = New System.Drawing.Point(715, 244)
        Me.EmploNameFont.Name = "EmploNameFont"
        Me.EmploNameFont.Size = New System.Drawing.Size(162, 21)
        Me.EmploNameFont.TabIndex = 237
        Me.EmploNameFont.Text = "Tahoma"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(880, 196)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 21)
        Me.Label8.TabIndex = 236
        Me.Label8.Text = "ملاحظة"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(463, 597)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(516, 26)
        Me.Label27.TabIndex = 235
        Me.Label27.Text = "عدل هذه المقاسات واطبع نموذج الملصق حتى تصل إلى الشكل الأفضل "
        '
        'Button17
        '
        Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button17.ImageIndex = 18
        Me.Button17.ImageList = Me.ImageList1
        Me.Button17.Location = New System.Drawing.Point(55, 436)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(163, 76)
        Me.Button17.TabIndex = 233
        Me.Button17.Text = "حفظ وتجربة"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button17.UseVisualStyleBackColor = False
        '
        'CardPrinter
        '
        Me.CardPrinter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CardPrinter.BackColor = System.Drawing.SystemColors.Control
        Me.CardPrinter.DisplayMember = "العام الحالي"
        Me.CardPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CardPrinter.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CardPrinter.FormattingEnabled = True
        Me.CardPrinter.ItemHeight = 14
        Me.CardPrinter.Location = New System.Drawing.Point(55, 529)
        Me.CardPrinter.Name = "CardPrinter"
        Me.CardPrinter.Size = New System.Drawing.Size(261, 22)
        Me.CardPrinter.TabIndex = 232
        Me.CardPrinter.TabStop = False
        '
        'MemoTop
        '
        Me.MemoTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoTop.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.MemoTop.Location = New System.Drawing.Point(509, 197)
        Me.MemoTop.Name = "MemoTop"
        Me.MemoTop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MemoTop.Properties.Appearance.Options.UseFont = True
        Me.MemoTop.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.MemoTop.Size = New System.Drawing.Size(74, 20)
        Me.MemoTop.TabIndex = 226
        '
        'MemoSize
        '
        Me.MemoSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoSize.EditValue = New Decimal(New Integer() {8, 0, 0, 0})
        Me.MemoSize.Location = New System.Drawing.Point(664, 197)
        Me.MemoSize.Name = "MemoSize"
        Me.MemoSize.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MemoSize.Properties.Appearance.Options.UseFont = True
        Me.MemoSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.MemoSize.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.MemoSize.Properties.MinValue = New Decimal(New Integer() {3, 0, 0, 0})
        Me.MemoSize.Size = New System.Drawing.Size(46, 20)
        Me.MemoSize.TabIndex = 225
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(495, 149)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(92, 21)
        Me.Label11.TabIndex = 231
        Me.Label11.Text = "المسافة من أعلى"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(642, 149)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 21)
        Me.Label9.TabIndex = 229
        Me.Label9.Text = "حجم الخط"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MemoFont
        '
        Me.MemoFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoFont.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.MemoFont.FormattingEnabled = True
        Me.MemoFont.Location = New System.Drawing.Point(715, 196)
        Me.MemoFont.Name = "MemoFont"
        Me.MemoFont.Size = New System.Drawing.Size(162, 21)
        Me.MemoFont.TabIndex = 224
        Me.MemoFont.Text = "Tahoma"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(739, 149)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(137, 21)
        Me.Label6.TabIndex = 228
        Me.Label6.Text = "الخط المستخدم "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl2.Location = New System.Drawing.Point(339, 415)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Size = New System.Drawing.Size(620, 23)
        Me.SeparatorControl2.TabIndex = 324
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl1.Location = New System.Drawing.Point(339, 133)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(620, 23)
        Me.SeparatorControl1.TabIndex = 320
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 731)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1076, 56)
        Me.Panel2.TabIndex = 260
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.ImageIndex = 2
        Me.Button7.ImageList = Me.ImageList1
        Me.Button7.Location = New System.Drawing.Point(164, 8)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(136, 38)
        Me.Button7.TabIndex = 41
        Me.Button7.Text = "حفظ وإغلاق"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 21
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(28, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 39)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "إغلاق "
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'CardDisgn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1076, 787)
        Me.Controls.Add(Me.NavPane1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CardDisgn"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تصميم كارد التعريف"
        Me.Panel1.ResumeLayout(False)
        CType(Me.NavPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavPane1.ResumeLayout(False)
        Me.NavigationPage5.ResumeLayout(False)
        Me.NavigationPage5.PerformLayout()
        CType(Me.GIDColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GIDWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GIDHight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GIDTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GIDSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDHight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlusToTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignNameColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploJobColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploNameColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Card_pan.ResumeLayout(False)
        CType(Me.SignPicV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploPhotoV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPicV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardRightMerg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardHight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardLeftMerg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardTopMerg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignHight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploPhotoWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploPhotoHight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploPhotoTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignNameWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploJobWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploNameWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignNameHight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploJobHight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploNameHight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoHight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoHight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignNameTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignNameSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploJobTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploJobSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploNameTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploNameSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class

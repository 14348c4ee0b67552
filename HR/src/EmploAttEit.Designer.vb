<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmploAttEit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmploAttEit))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.hala = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.AttentionToDateH = New System.Windows.Forms.MaskedTextBox()
        Me.MonthAdd = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TblName = New System.Windows.Forms.TextBox()
        Me.oto_ky = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.KindNumber = New System.Windows.Forms.TextBox()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.EmploGID = New System.Windows.Forms.TextBox()
        Me.NewEndDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ContractImageID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Dayes = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TblKind = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SpecialID = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.oto_sub = New System.Windows.Forms.TextBox()
        Me.AttStop = New System.Windows.Forms.CheckBox()
        Me.EndDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Stu = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Gid = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(432, 36)
        Me.Panel1.TabIndex = 19
        '
        'hala2
        '
        Me.hala2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.hala2.ForeColor = System.Drawing.Color.White
        Me.hala2.Location = New System.Drawing.Point(18, 2)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(133, 32)
        Me.hala2.TabIndex = 125
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(135, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(297, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "تفاصيل التنبيه"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Shutdown-4823.png")
        Me.ImageList1.Images.SetKeyName(1, "Apply_32x32.png")
        Me.ImageList1.Images.SetKeyName(2, "Preview_32x32.png")
        '
        'hala
        '
        Me.hala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.hala.Location = New System.Drawing.Point(48, 136)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 22)
        Me.hala.TabIndex = 171
        Me.hala.Text = "new"
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.oto.Location = New System.Drawing.Point(101, 139)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(26, 22)
        Me.oto.TabIndex = 170
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 1
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(22, 330)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 40)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "تحديث"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(8, 440)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 40)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "إغلاق"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.AttentionToDateH)
        Me.GroupControl1.Controls.Add(Me.MonthAdd)
        Me.GroupControl1.Controls.Add(Me.Label11)
        Me.GroupControl1.Controls.Add(Me.TblName)
        Me.GroupControl1.Controls.Add(Me.oto_ky)
        Me.GroupControl1.Controls.Add(Me.Label9)
        Me.GroupControl1.Controls.Add(Me.KindNumber)
        Me.GroupControl1.Controls.Add(Me.DTP1)
        Me.GroupControl1.Controls.Add(Me.PictureEdit1)
        Me.GroupControl1.Controls.Add(Me.Panel2)
        Me.GroupControl1.Controls.Add(Me.EmploGID)
        Me.GroupControl1.Controls.Add(Me.Button2)
        Me.GroupControl1.Controls.Add(Me.NewEndDate)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.ContractImageID)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.SeparatorControl1)
        Me.GroupControl1.Controls.Add(Me.hala)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.oto)
        Me.GroupControl1.Controls.Add(Me.Dayes)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Controls.Add(Me.TblKind)
        Me.GroupControl1.Controls.Add(Me.Label12)
        Me.GroupControl1.Controls.Add(Me.SpecialID)
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.oto_sub)
        Me.GroupControl1.Controls.Add(Me.AttStop)
        Me.GroupControl1.Controls.Add(Me.EndDate)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.Stu)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.Gid)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 44)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(414, 390)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "تنبيه"
        '
        'AttentionToDateH
        '
        Me.AttentionToDateH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AttentionToDateH.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.AttentionToDateH.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.AttentionToDateH.Location = New System.Drawing.Point(168, 354)
        Me.AttentionToDateH.Mask = "00/00/0000"
        Me.AttentionToDateH.Name = "AttentionToDateH"
        Me.AttentionToDateH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AttentionToDateH.Size = New System.Drawing.Size(85, 24)
        Me.AttentionToDateH.TabIndex = 382
        Me.AttentionToDateH.ValidatingType = GetType(Date)
        '
        'MonthAdd
        '
        Me.MonthAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MonthAdd.BackColor = System.Drawing.SystemColors.Control
        Me.MonthAdd.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.MonthAdd.FormattingEnabled = True
        Me.MonthAdd.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.MonthAdd.Location = New System.Drawing.Point(146, 300)
        Me.MonthAdd.Name = "MonthAdd"
        Me.MonthAdd.Size = New System.Drawing.Size(108, 24)
        Me.MonthAdd.TabIndex = 380
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(259, 307)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(87, 17)
        Me.Label11.TabIndex = 381
        Me.Label11.Text = "عدد الأشهر"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TblName
        '
        Me.TblName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TblName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TblName.Location = New System.Drawing.Point(94, 84)
        Me.TblName.Name = "TblName"
        Me.TblName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TblName.Size = New System.Drawing.Size(51, 22)
        Me.TblName.TabIndex = 378
        Me.TblName.Tag = "Num"
        Me.TblName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TblName.Visible = False
        '
        'oto_ky
        '
        Me.oto_ky.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto_ky.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.oto_ky.Location = New System.Drawing.Point(94, 56)
        Me.oto_ky.Name = "oto_ky"
        Me.oto_ky.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto_ky.Size = New System.Drawing.Size(51, 22)
        Me.oto_ky.TabIndex = 379
        Me.oto_ky.Tag = "Num"
        Me.oto_ky.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.oto_ky.Visible = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(321, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 17)
        Me.Label9.TabIndex = 379
        Me.Label9.Text = "رقم"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KindNumber
        '
        Me.KindNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KindNumber.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.KindNumber.Location = New System.Drawing.Point(137, 147)
        Me.KindNumber.Name = "KindNumber"
        Me.KindNumber.ReadOnly = True
        Me.KindNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.KindNumber.Size = New System.Drawing.Size(179, 22)
        Me.KindNumber.TabIndex = 378
        Me.KindNumber.Tag = "Num"
        Me.KindNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DTP1
        '
        Me.DTP1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(146, 327)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP1.RightToLeftLayout = True
        Me.DTP1.Size = New System.Drawing.Size(20, 24)
        Me.DTP1.TabIndex = 377
        Me.DTP1.TabStop = False
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(15, 31)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.[Auto]
        Me.PictureEdit1.Size = New System.Drawing.Size(47, 47)
        Me.PictureEdit1.TabIndex = 376
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Location = New System.Drawing.Point(30, 132)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(97, 70)
        Me.Panel2.TabIndex = 375
        '
        'EmploGID
        '
        Me.EmploGID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploGID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploGID.Location = New System.Drawing.Point(80, 163)
        Me.EmploGID.Name = "EmploGID"
        Me.EmploGID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EmploGID.Size = New System.Drawing.Size(33, 22)
        Me.EmploGID.TabIndex = 374
        '
        'NewEndDate
        '
        Me.NewEndDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NewEndDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.NewEndDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NewEndDate.Location = New System.Drawing.Point(168, 327)
        Me.NewEndDate.Mask = "00/00/0000"
        Me.NewEndDate.Name = "NewEndDate"
        Me.NewEndDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NewEndDate.Size = New System.Drawing.Size(85, 24)
        Me.NewEndDate.TabIndex = 317
        Me.NewEndDate.ValidatingType = GetType(Date)
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(258, 334)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 17)
        Me.Label5.TabIndex = 318
        Me.Label5.Text = "تحديث تاريخ الإنتهاء الجديد"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ContractImageID
        '
        Me.ContractImageID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ContractImageID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ContractImageID.Location = New System.Drawing.Point(48, 160)
        Me.ContractImageID.Name = "ContractImageID"
        Me.ContractImageID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContractImageID.Size = New System.Drawing.Size(26, 22)
        Me.ContractImageID.TabIndex = 174
        Me.ContractImageID.Tag = "Num"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(320, 261)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 17)
        Me.Label4.TabIndex = 316
        Me.Label4.Text = "تحديث إلى"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(15, 261)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(300, 23)
        Me.SeparatorControl1.TabIndex = 315
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(321, 238)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 17)
        Me.Label2.TabIndex = 314
        Me.Label2.Text = "متبقي/مضي"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Dayes
        '
        Me.Dayes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Dayes.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Dayes.Location = New System.Drawing.Point(231, 233)
        Me.Dayes.Name = "Dayes"
        Me.Dayes.ReadOnly = True
        Me.Dayes.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Dayes.Size = New System.Drawing.Size(85, 22)
        Me.Dayes.TabIndex = 313
        Me.Dayes.Tag = "Num"
        Me.Dayes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(320, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 17)
        Me.Label7.TabIndex = 312
        Me.Label7.Text = "وثيقة /مستند"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TblKind
        '
        Me.TblKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TblKind.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TblKind.Location = New System.Drawing.Point(137, 119)
        Me.TblKind.Name = "TblKind"
        Me.TblKind.ReadOnly = True
        Me.TblKind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TblKind.Size = New System.Drawing.Size(179, 22)
        Me.TblKind.TabIndex = 311
        Me.TblKind.Tag = "Num"
        Me.TblKind.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(321, 69)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 17)
        Me.Label12.TabIndex = 309
        Me.Label12.Text = "الرقم الخاص"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SpecialID
        '
        Me.SpecialID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpecialID.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SpecialID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SpecialID.Location = New System.Drawing.Point(238, 64)
        Me.SpecialID.Name = "SpecialID"
        Me.SpecialID.ReadOnly = True
        Me.SpecialID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SpecialID.Size = New System.Drawing.Size(78, 22)
        Me.SpecialID.TabIndex = 1
        Me.SpecialID.TabStop = False
        Me.SpecialID.Tag = "Num"
        Me.SpecialID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(320, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 17)
        Me.Label10.TabIndex = 302
        Me.Label10.Text = "رقم التنبيه"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'oto_sub
        '
        Me.oto_sub.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto_sub.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.oto_sub.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.oto_sub.Location = New System.Drawing.Point(237, 90)
        Me.oto_sub.Name = "oto_sub"
        Me.oto_sub.ReadOnly = True
        Me.oto_sub.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto_sub.Size = New System.Drawing.Size(78, 22)
        Me.oto_sub.TabIndex = 2
        Me.oto_sub.TabStop = False
        Me.oto_sub.Tag = "Num"
        Me.oto_sub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AttStop
        '
        Me.AttStop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AttStop.AutoSize = True
        Me.AttStop.Location = New System.Drawing.Point(171, 283)
        Me.AttStop.Name = "AttStop"
        Me.AttStop.Size = New System.Drawing.Size(82, 17)
        Me.AttStop.TabIndex = 8
        Me.AttStop.Text = "إيقاف التنبيه"
        Me.AttStop.UseVisualStyleBackColor = True
        '
        'EndDate
        '
        Me.EndDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EndDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EndDate.Location = New System.Drawing.Point(231, 175)
        Me.EndDate.Mask = "00/00/0000"
        Me.EndDate.Name = "EndDate"
        Me.EndDate.ReadOnly = True
        Me.EndDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EndDate.Size = New System.Drawing.Size(85, 24)
        Me.EndDate.TabIndex = 7
        Me.EndDate.ValidatingType = GetType(Date)
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(321, 182)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 17)
        Me.Label8.TabIndex = 288
        Me.Label8.Text = "تاريخ الإنتهاء"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(320, 210)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 17)
        Me.Label6.TabIndex = 167
        Me.Label6.Text = "الحالة"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Stu
        '
        Me.Stu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Stu.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Stu.Location = New System.Drawing.Point(231, 205)
        Me.Stu.Name = "Stu"
        Me.Stu.ReadOnly = True
        Me.Stu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Stu.Size = New System.Drawing.Size(85, 22)
        Me.Stu.TabIndex = 5
        Me.Stu.Tag = "Num"
        Me.Stu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(321, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 17)
        Me.Label3.TabIndex = 161
        Me.Label3.Text = "رقم الموظف"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Gid
        '
        Me.Gid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gid.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Gid.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Gid.Location = New System.Drawing.Point(238, 39)
        Me.Gid.Name = "Gid"
        Me.Gid.ReadOnly = True
        Me.Gid.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Gid.Size = New System.Drawing.Size(78, 22)
        Me.Gid.TabIndex = 0
        Me.Gid.TabStop = False
        Me.Gid.Tag = "Num"
        Me.Gid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageIndex = 2
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(281, 673)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(135, 40)
        Me.Button3.TabIndex = 307
        Me.Button3.Text = "استعراض الطلب"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "icons8-attach-32.png")
        Me.ImageList4.Images.SetKeyName(1, "ImportImage_32x32.png")
        '
        'EmploAttEit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(432, 492)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "EmploAttEit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بيانات التنبيه"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Stu As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Gid As System.Windows.Forms.TextBox
    Friend WithEvents EndDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ContractImageID As System.Windows.Forms.TextBox
    Friend WithEvents ImageList4 As System.Windows.Forms.ImageList
    Friend WithEvents EmploGID As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents oto_sub As System.Windows.Forms.TextBox
    Friend WithEvents AttStop As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SpecialID As System.Windows.Forms.TextBox
    Friend WithEvents NewEndDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Dayes As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TblKind As System.Windows.Forms.TextBox
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TblName As System.Windows.Forms.TextBox
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents oto_ky As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents KindNumber As System.Windows.Forms.TextBox
    Friend WithEvents MonthAdd As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents AttentionToDateH As System.Windows.Forms.MaskedTextBox
End Class

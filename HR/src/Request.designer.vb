Partial Class Request
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Request))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.hala = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.MaxTblID = New System.Windows.Forms.TextBox()
        Me.RequestTypeID = New System.Windows.Forms.TextBox()
        Me.RequestEmploArName = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.RequestEmploGID = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.RequestDate = New System.Windows.Forms.MaskedTextBox()
        Me.RequestType = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RequestID = New System.Windows.Forms.TextBox()
        Me.EOrgArName = New System.Windows.Forms.TextBox()
        Me.EOrgID = New System.Windows.Forms.TextBox()
        Me.DT2 = New System.Windows.Forms.DateTimePicker()
        Me.RequestRequestDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RequestText = New System.Windows.Forms.TextBox()
        Me.AbsenceTtypeID = New System.Windows.Forms.TextBox()
        Me.ContractImageID = New System.Windows.Forms.TextBox()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNav1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TabNav2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SanctionsRepet = New System.Windows.Forms.TextBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.SanctionsID = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SanctionsAction = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SanctionsName = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SanctionsType = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.SanctionsDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DT4 = New System.Windows.Forms.DateTimePicker()
        Me.SanctionsCutDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.SanctionsAmount = New System.Windows.Forms.TextBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.StepBar1 = New DevExpress.XtraEditors.StepProgressBar()
        Me.StepProgressBarItem1 = New DevExpress.XtraEditors.StepProgressBarItem()
        Me.AproveCaseIN = New System.Windows.Forms.GroupBox()
        Me.MailToEmplo = New DevExpress.XtraEditors.CheckEdit()
        Me.MoveAfterLastAprove = New DevExpress.XtraEditors.CheckEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.AproveMemoIN = New System.Windows.Forms.TextBox()
        Me.AproveCaseINText = New System.Windows.Forms.TextBox()
        Me.Rad3 = New System.Windows.Forms.RadioButton()
        Me.Rad2 = New System.Windows.Forms.RadioButton()
        Me.Rad1 = New System.Windows.Forms.RadioButton()
        Me.Aprove_otoS = New System.Windows.Forms.TextBox()
        Me.LoopL = New System.Windows.Forms.ListView()
        Me.ST_oto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PositionID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PositionName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PositionPerID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SMSToMe = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SMSToNext = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.EmailToNext = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SvgImageCollection1 = New DevExpress.Utils.SvgImageCollection(Me.components)
        Me.Button8 = New System.Windows.Forms.Button()
        Me.aprove_oto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.AproveOrder = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.AproveCase = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.AproveDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.AprovePositionName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.AproveArName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.AproveMemo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListAprove = New System.Windows.Forms.ListView()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNav1.SuspendLayout()
        Me.TabNav2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.StepBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AproveCaseIN.SuspendLayout()
        CType(Me.MailToEmplo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoveAfterLastAprove.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SvgImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.Size = New System.Drawing.Size(765, 36)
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
        Me.Label1.Location = New System.Drawing.Point(468, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(297, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "بيان الطلب"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Shutdown-4823.png")
        Me.ImageList1.Images.SetKeyName(1, "Apply_32x32.png")
        Me.ImageList1.Images.SetKeyName(2, "Preview_32x32.png")
        Me.ImageList1.Images.SetKeyName(3, "Cancel_32x32.png")
        Me.ImageList1.Images.SetKeyName(4, "Status_32x32.png")
        Me.ImageList1.Images.SetKeyName(5, "Question_32x32.png")
        Me.ImageList1.Images.SetKeyName(6, "Paste_32x32.png")
        Me.ImageList1.Images.SetKeyName(7, "Contact_32x32.png")
        Me.ImageList1.Images.SetKeyName(8, "Print_32x32.png")
        '
        'hala
        '
        Me.hala.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.hala.Location = New System.Drawing.Point(44, 210)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 22)
        Me.hala.TabIndex = 171
        Me.hala.Text = "new"
        '
        'oto
        '
        Me.oto.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.oto.Location = New System.Drawing.Point(65, 222)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(26, 22)
        Me.oto.TabIndex = 170
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 1
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(12, 440)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(129, 40)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "حفظ الطلب"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(12, 44)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(129, 40)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "إغلاق"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.Button7)
        Me.GroupControl1.Controls.Add(Me.MaxTblID)
        Me.GroupControl1.Controls.Add(Me.RequestTypeID)
        Me.GroupControl1.Controls.Add(Me.RequestEmploArName)
        Me.GroupControl1.Controls.Add(Me.Button11)
        Me.GroupControl1.Controls.Add(Me.RequestEmploGID)
        Me.GroupControl1.Controls.Add(Me.Button4)
        Me.GroupControl1.Controls.Add(Me.Label17)
        Me.GroupControl1.Controls.Add(Me.DTP1)
        Me.GroupControl1.Controls.Add(Me.RequestDate)
        Me.GroupControl1.Controls.Add(Me.RequestType)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.RequestID)
        Me.GroupControl1.Location = New System.Drawing.Point(152, 44)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(607, 147)
        Me.GroupControl1.TabIndex = 0
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(87, 56)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 343
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'MaxTblID
        '
        Me.MaxTblID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaxTblID.Enabled = False
        Me.MaxTblID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MaxTblID.Location = New System.Drawing.Point(17, 118)
        Me.MaxTblID.Name = "MaxTblID"
        Me.MaxTblID.ReadOnly = True
        Me.MaxTblID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MaxTblID.Size = New System.Drawing.Size(62, 22)
        Me.MaxTblID.TabIndex = 342
        Me.MaxTblID.Visible = False
        '
        'RequestTypeID
        '
        Me.RequestTypeID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestTypeID.Enabled = False
        Me.RequestTypeID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RequestTypeID.Location = New System.Drawing.Point(263, 115)
        Me.RequestTypeID.Name = "RequestTypeID"
        Me.RequestTypeID.ReadOnly = True
        Me.RequestTypeID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RequestTypeID.Size = New System.Drawing.Size(62, 22)
        Me.RequestTypeID.TabIndex = 341
        '
        'RequestEmploArName
        '
        Me.RequestEmploArName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestEmploArName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RequestEmploArName.Location = New System.Drawing.Point(285, 86)
        Me.RequestEmploArName.Name = "RequestEmploArName"
        Me.RequestEmploArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RequestEmploArName.Size = New System.Drawing.Size(215, 22)
        Me.RequestEmploArName.TabIndex = 2
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.Color.Gainsboro
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.ImageIndex = 0
        Me.Button11.ImageList = Me.ImageList3
        Me.Button11.Location = New System.Drawing.Point(168, 86)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(25, 21)
        Me.Button11.TabIndex = 340
        Me.Button11.TabStop = False
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "Delete-16.png")
        Me.ImageList3.Images.SetKeyName(1, "MoveDown_32x32.png")
        Me.ImageList3.Images.SetKeyName(2, "MoveUp_32x32.png")
        Me.ImageList3.Images.SetKeyName(3, "Previous_16x16.png")
        Me.ImageList3.Images.SetKeyName(4, "Next_16x16.png")
        Me.ImageList3.Images.SetKeyName(5, "Download_32x32.png")
        '
        'RequestEmploGID
        '
        Me.RequestEmploGID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestEmploGID.Enabled = False
        Me.RequestEmploGID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RequestEmploGID.Location = New System.Drawing.Point(195, 86)
        Me.RequestEmploGID.Name = "RequestEmploGID"
        Me.RequestEmploGID.ReadOnly = True
        Me.RequestEmploGID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RequestEmploGID.Size = New System.Drawing.Size(62, 22)
        Me.RequestEmploGID.TabIndex = 339
        Me.RequestEmploGID.Tag = "Num"
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.Gainsboro
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageIndex = 5
        Me.Button4.ImageList = Me.ImageList3
        Me.Button4.Location = New System.Drawing.Point(259, 86)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 21)
        Me.Button4.TabIndex = 338
        Me.Button4.TabStop = False
        Me.Button4.Text = "...."
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label17.Location = New System.Drawing.Point(506, 95)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(71, 13)
        Me.Label17.TabIndex = 337
        Me.Label17.Text = "خاص بالموظف"
        '
        'DTP1
        '
        Me.DTP1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(392, 56)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP1.RightToLeftLayout = True
        Me.DTP1.Size = New System.Drawing.Size(20, 24)
        Me.DTP1.TabIndex = 287
        Me.DTP1.TabStop = False
        '
        'RequestDate
        '
        Me.RequestDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RequestDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RequestDate.Location = New System.Drawing.Point(415, 56)
        Me.RequestDate.Mask = "00/00/0000"
        Me.RequestDate.Name = "RequestDate"
        Me.RequestDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RequestDate.Size = New System.Drawing.Size(85, 24)
        Me.RequestDate.TabIndex = 1
        Me.RequestDate.ValidatingType = GetType(Date)
        '
        'RequestType
        '
        Me.RequestType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestType.BackColor = System.Drawing.SystemColors.Control
        Me.RequestType.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RequestType.FormattingEnabled = True
        Me.RequestType.Location = New System.Drawing.Point(331, 113)
        Me.RequestType.Name = "RequestType"
        Me.RequestType.Size = New System.Drawing.Size(169, 24)
        Me.RequestType.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(505, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 17)
        Me.Label5.TabIndex = 165
        Me.Label5.Text = "تاريخ التحرير"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(505, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 17)
        Me.Label4.TabIndex = 163
        Me.Label4.Text = "نوع الطلب"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(505, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 17)
        Me.Label3.TabIndex = 161
        Me.Label3.Text = "رقم الطلب"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RequestID
        '
        Me.RequestID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestID.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RequestID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RequestID.Location = New System.Drawing.Point(422, 28)
        Me.RequestID.Name = "RequestID"
        Me.RequestID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RequestID.Size = New System.Drawing.Size(78, 22)
        Me.RequestID.TabIndex = 0
        Me.RequestID.TabStop = False
        Me.RequestID.Tag = "Num"
        Me.RequestID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EOrgArName
        '
        Me.EOrgArName.Enabled = False
        Me.EOrgArName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EOrgArName.Location = New System.Drawing.Point(55, 245)
        Me.EOrgArName.Name = "EOrgArName"
        Me.EOrgArName.ReadOnly = True
        Me.EOrgArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EOrgArName.Size = New System.Drawing.Size(36, 22)
        Me.EOrgArName.TabIndex = 343
        '
        'EOrgID
        '
        Me.EOrgID.Enabled = False
        Me.EOrgID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EOrgID.Location = New System.Drawing.Point(55, 217)
        Me.EOrgID.Name = "EOrgID"
        Me.EOrgID.ReadOnly = True
        Me.EOrgID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EOrgID.Size = New System.Drawing.Size(36, 22)
        Me.EOrgID.TabIndex = 342
        Me.EOrgID.Tag = "Num"
        '
        'DT2
        '
        Me.DT2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DT2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DT2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DT2.Location = New System.Drawing.Point(401, 18)
        Me.DT2.Name = "DT2"
        Me.DT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DT2.RightToLeftLayout = True
        Me.DT2.Size = New System.Drawing.Size(20, 24)
        Me.DT2.TabIndex = 343
        Me.DT2.TabStop = False
        '
        'RequestRequestDate
        '
        Me.RequestRequestDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestRequestDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RequestRequestDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RequestRequestDate.Location = New System.Drawing.Point(424, 18)
        Me.RequestRequestDate.Mask = "00/00/0000"
        Me.RequestRequestDate.Name = "RequestRequestDate"
        Me.RequestRequestDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RequestRequestDate.Size = New System.Drawing.Size(85, 24)
        Me.RequestRequestDate.TabIndex = 341
        Me.RequestRequestDate.ValidatingType = GetType(Date)
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(514, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 17)
        Me.Label7.TabIndex = 342
        Me.Label7.Text = "التاريخ المطلوب"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(516, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 17)
        Me.Label9.TabIndex = 292
        Me.Label9.Text = "بيان الطلب"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RequestText
        '
        Me.RequestText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestText.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RequestText.Location = New System.Drawing.Point(27, 48)
        Me.RequestText.Multiline = True
        Me.RequestText.Name = "RequestText"
        Me.RequestText.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RequestText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RequestText.Size = New System.Drawing.Size(483, 185)
        Me.RequestText.TabIndex = 0
        '
        'AbsenceTtypeID
        '
        Me.AbsenceTtypeID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AbsenceTtypeID.Location = New System.Drawing.Point(58, 222)
        Me.AbsenceTtypeID.Name = "AbsenceTtypeID"
        Me.AbsenceTtypeID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AbsenceTtypeID.Size = New System.Drawing.Size(33, 22)
        Me.AbsenceTtypeID.TabIndex = 293
        Me.AbsenceTtypeID.Tag = "Num"
        '
        'ContractImageID
        '
        Me.ContractImageID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ContractImageID.Location = New System.Drawing.Point(44, 234)
        Me.ContractImageID.Name = "ContractImageID"
        Me.ContractImageID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContractImageID.Size = New System.Drawing.Size(26, 22)
        Me.ContractImageID.TabIndex = 174
        Me.ContractImageID.Tag = "Num"
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "icons8-attach-32.png")
        Me.ImageList4.Images.SetKeyName(1, "ImportImage_32x32.png")
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.Enabled = False
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.ImageIndex = 0
        Me.Button16.ImageList = Me.ImageList4
        Me.Button16.Location = New System.Drawing.Point(12, 119)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(129, 32)
        Me.Button16.TabIndex = 373
        Me.Button16.Text = "ارفاق مستند"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.Enabled = False
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button17.ImageIndex = 1
        Me.Button17.ImageList = Me.ImageList4
        Me.Button17.Location = New System.Drawing.Point(12, 156)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(129, 32)
        Me.Button17.TabIndex = 372
        Me.Button17.Text = "استعراض المرفق"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(26, 206)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(97, 70)
        Me.Panel2.TabIndex = 375
        '
        'TabPane1
        '
        Me.TabPane1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabPane1.Controls.Add(Me.TabNav1)
        Me.TabPane1.Controls.Add(Me.TabNav2)
        Me.TabPane1.Location = New System.Drawing.Point(152, 195)
        Me.TabPane1.LookAndFeel.SkinName = "VS2010"
        Me.TabPane1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNav1, Me.TabNav2})
        Me.TabPane1.RegularSize = New System.Drawing.Size(607, 285)
        Me.TabPane1.SelectedPage = Me.TabNav1
        Me.TabPane1.Size = New System.Drawing.Size(607, 285)
        Me.TabPane1.TabIndex = 1
        Me.TabPane1.Text = "TabPane1"
        '
        'TabNav1
        '
        Me.TabNav1.Caption = "طلب عام"
        Me.TabNav1.Controls.Add(Me.DT2)
        Me.TabNav1.Controls.Add(Me.RequestText)
        Me.TabNav1.Controls.Add(Me.Label9)
        Me.TabNav1.Controls.Add(Me.RequestRequestDate)
        Me.TabNav1.Controls.Add(Me.Label7)
        Me.TabNav1.ImageOptions.SvgImage = CType(resources.GetObject("TabNav1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.TabNav1.ItemShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.TabNav1.Name = "TabNav1"
        Me.TabNav1.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.TabNav1.Size = New System.Drawing.Size(607, 238)
        '
        'TabNav2
        '
        Me.TabNav2.Caption = "  توقيع جزاء"
        Me.TabNav2.Controls.Add(Me.Label6)
        Me.TabNav2.Controls.Add(Me.SanctionsRepet)
        Me.TabNav2.Controls.Add(Me.RadioButton2)
        Me.TabNav2.Controls.Add(Me.Button6)
        Me.TabNav2.Controls.Add(Me.SanctionsID)
        Me.TabNav2.Controls.Add(Me.Label13)
        Me.TabNav2.Controls.Add(Me.SanctionsAction)
        Me.TabNav2.Controls.Add(Me.Button5)
        Me.TabNav2.Controls.Add(Me.Label11)
        Me.TabNav2.Controls.Add(Me.SanctionsName)
        Me.TabNav2.Controls.Add(Me.Label15)
        Me.TabNav2.Controls.Add(Me.SanctionsType)
        Me.TabNav2.Controls.Add(Me.DateTimePicker1)
        Me.TabNav2.Controls.Add(Me.SanctionsDate)
        Me.TabNav2.Controls.Add(Me.Label12)
        Me.TabNav2.ImageOptions.SvgImage = CType(resources.GetObject("TabNav2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.TabNav2.ItemShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.TabNav2.Name = "TabNav2"
        Me.TabNav2.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.TabNav2.Size = New System.Drawing.Size(607, 238)
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(109, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 17)
        Me.Label6.TabIndex = 374
        Me.Label6.Text = "التكرار خلال العام"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SanctionsRepet
        '
        Me.SanctionsRepet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SanctionsRepet.Enabled = False
        Me.SanctionsRepet.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SanctionsRepet.Location = New System.Drawing.Point(40, 39)
        Me.SanctionsRepet.Name = "SanctionsRepet"
        Me.SanctionsRepet.ReadOnly = True
        Me.SanctionsRepet.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SanctionsRepet.Size = New System.Drawing.Size(62, 22)
        Me.SanctionsRepet.TabIndex = 373
        Me.SanctionsRepet.Tag = "Num"
        '
        'RadioButton2
        '
        Me.RadioButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.RadioButton2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.RadioButton2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton2.ImageIndex = 5
        Me.RadioButton2.ImageList = Me.ImageList1
        Me.RadioButton2.Location = New System.Drawing.Point(40, 179)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(124, 38)
        Me.RadioButton2.TabIndex = 371
        Me.RadioButton2.Text = "مخالفات سابقة"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.Color.Gainsboro
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageIndex = 0
        Me.Button6.ImageList = Me.ImageList3
        Me.Button6.Location = New System.Drawing.Point(233, 39)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(25, 21)
        Me.Button6.TabIndex = 364
        Me.Button6.TabStop = False
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'SanctionsID
        '
        Me.SanctionsID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SanctionsID.Enabled = False
        Me.SanctionsID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SanctionsID.Location = New System.Drawing.Point(260, 39)
        Me.SanctionsID.Name = "SanctionsID"
        Me.SanctionsID.ReadOnly = True
        Me.SanctionsID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SanctionsID.Size = New System.Drawing.Size(62, 22)
        Me.SanctionsID.TabIndex = 363
        Me.SanctionsID.Tag = "Num"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(506, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(87, 17)
        Me.Label13.TabIndex = 362
        Me.Label13.Text = "الإجراء الرسمي"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SanctionsAction
        '
        Me.SanctionsAction.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SanctionsAction.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SanctionsAction.Location = New System.Drawing.Point(40, 134)
        Me.SanctionsAction.Multiline = True
        Me.SanctionsAction.Name = "SanctionsAction"
        Me.SanctionsAction.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SanctionsAction.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SanctionsAction.Size = New System.Drawing.Size(460, 34)
        Me.SanctionsAction.TabIndex = 3
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.Color.Gainsboro
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.ImageIndex = 5
        Me.Button5.ImageList = Me.ImageList3
        Me.Button5.Location = New System.Drawing.Point(325, 40)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(25, 21)
        Me.Button5.TabIndex = 360
        Me.Button5.TabStop = False
        Me.Button5.Text = "...."
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(506, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(87, 17)
        Me.Label11.TabIndex = 359
        Me.Label11.Text = "الحدث"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SanctionsName
        '
        Me.SanctionsName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SanctionsName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SanctionsName.Location = New System.Drawing.Point(40, 68)
        Me.SanctionsName.Multiline = True
        Me.SanctionsName.Name = "SanctionsName"
        Me.SanctionsName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SanctionsName.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SanctionsName.Size = New System.Drawing.Size(460, 62)
        Me.SanctionsName.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(505, 45)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 17)
        Me.Label15.TabIndex = 357
        Me.Label15.Text = "النوع"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SanctionsType
        '
        Me.SanctionsType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SanctionsType.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SanctionsType.Location = New System.Drawing.Point(353, 40)
        Me.SanctionsType.Name = "SanctionsType"
        Me.SanctionsType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SanctionsType.Size = New System.Drawing.Size(147, 22)
        Me.SanctionsType.TabIndex = 1
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(391, 10)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTimePicker1.RightToLeftLayout = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(20, 24)
        Me.DateTimePicker1.TabIndex = 355
        Me.DateTimePicker1.TabStop = False
        '
        'SanctionsDate
        '
        Me.SanctionsDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SanctionsDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SanctionsDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.SanctionsDate.Location = New System.Drawing.Point(414, 10)
        Me.SanctionsDate.Mask = "00/00/0000"
        Me.SanctionsDate.Name = "SanctionsDate"
        Me.SanctionsDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SanctionsDate.Size = New System.Drawing.Size(85, 24)
        Me.SanctionsDate.TabIndex = 4
        Me.SanctionsDate.ValidatingType = GetType(Date)
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(504, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 17)
        Me.Label12.TabIndex = 354
        Me.Label12.Text = "التاريخ"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButton1
        '
        Me.RadioButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.RadioButton1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.RadioButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton1.ImageIndex = 7
        Me.RadioButton1.ImageList = Me.ImageList1
        Me.RadioButton1.Location = New System.Drawing.Point(192, 490)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(124, 38)
        Me.RadioButton1.TabIndex = 372
        Me.RadioButton1.Text = "ملف الموظف"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(659, 517)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 17)
        Me.Label18.TabIndex = 369
        Me.Label18.Text = "شهر التأثير"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DT4
        '
        Me.DT4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DT4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DT4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DT4.Location = New System.Drawing.Point(565, 510)
        Me.DT4.Name = "DT4"
        Me.DT4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DT4.RightToLeftLayout = True
        Me.DT4.Size = New System.Drawing.Size(20, 24)
        Me.DT4.TabIndex = 368
        Me.DT4.TabStop = False
        '
        'SanctionsCutDate
        '
        Me.SanctionsCutDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SanctionsCutDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SanctionsCutDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.SanctionsCutDate.Location = New System.Drawing.Point(587, 510)
        Me.SanctionsCutDate.Mask = "00/0000"
        Me.SanctionsCutDate.Name = "SanctionsCutDate"
        Me.SanctionsCutDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SanctionsCutDate.Size = New System.Drawing.Size(67, 24)
        Me.SanctionsCutDate.TabIndex = 367
        Me.SanctionsCutDate.ValidatingType = GetType(Date)
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(659, 490)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 17)
        Me.Label16.TabIndex = 366
        Me.Label16.Text = "القيمة المحتسبة"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SanctionsAmount
        '
        Me.SanctionsAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SanctionsAmount.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SanctionsAmount.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SanctionsAmount.Location = New System.Drawing.Point(587, 485)
        Me.SanctionsAmount.Name = "SanctionsAmount"
        Me.SanctionsAmount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SanctionsAmount.Size = New System.Drawing.Size(67, 22)
        Me.SanctionsAmount.TabIndex = 365
        Me.SanctionsAmount.TabStop = False
        Me.SanctionsAmount.Tag = "Num"
        Me.SanctionsAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioButton3
        '
        Me.RadioButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.RadioButton3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.RadioButton3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.RadioButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.RadioButton3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton3.ImageIndex = 8
        Me.RadioButton3.ImageList = Me.ImageList1
        Me.RadioButton3.Location = New System.Drawing.Point(12, 490)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(129, 38)
        Me.RadioButton3.TabIndex = 375
        Me.RadioButton3.Text = "طباعة"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.StepBar1)
        Me.GroupControl2.Location = New System.Drawing.Point(6, 544)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(753, 144)
        Me.GroupControl2.TabIndex = 379
        Me.GroupControl2.Text = "الاعتمادات "
        '
        'StepBar1
        '
        Me.StepBar1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.StepBar1.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.StepBar1.Appearance.Options.UseBackColor = True
        Me.StepBar1.Appearance.Options.UseFont = True
        Me.StepBar1.Appearances.SecondContentBlockAppearance.Caption.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.StepBar1.Appearances.SecondContentBlockAppearance.Caption.Options.UseFont = True
        Me.StepBar1.ContentAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.StepBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StepBar1.IndentBetweenItems = 10
        Me.StepBar1.IndicatorLineThickness = 1
        Me.StepBar1.ItemOptions.Indicator.ActiveStateImageOptions.SvgImage = CType(resources.GetObject("StepBar1.ItemOptions.Indicator.ActiveStateImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.StepBar1.Items.Add(Me.StepProgressBarItem1)
        Me.StepBar1.Location = New System.Drawing.Point(2, 15)
        Me.StepBar1.LookAndFeel.SkinName = "Office 2013"
        Me.StepBar1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.StepBar1.Name = "StepBar1"
        Me.StepBar1.ProgressMode = CType(1, DevExpress.XtraEditors.Controls.StepProgressBar.ProgressMode)
        Me.StepBar1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StepBar1.SelectedItemIndex = 0
        Me.StepBar1.Size = New System.Drawing.Size(749, 127)
        Me.StepBar1.TabIndex = 382
        '
        'StepProgressBarItem1
        '
        Me.StepProgressBarItem1.Name = "StepProgressBarItem1"
        Me.StepProgressBarItem1.State = CType(0, DevExpress.XtraEditors.StepProgressBarItemState)
        '
        'AproveCaseIN
        '
        Me.AproveCaseIN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AproveCaseIN.Controls.Add(Me.MailToEmplo)
        Me.AproveCaseIN.Controls.Add(Me.MoveAfterLastAprove)
        Me.AproveCaseIN.Controls.Add(Me.Label2)
        Me.AproveCaseIN.Controls.Add(Me.Button3)
        Me.AproveCaseIN.Controls.Add(Me.AproveMemoIN)
        Me.AproveCaseIN.Controls.Add(Me.AproveCaseINText)
        Me.AproveCaseIN.Controls.Add(Me.Rad3)
        Me.AproveCaseIN.Controls.Add(Me.Rad2)
        Me.AproveCaseIN.Controls.Add(Me.Rad1)
        Me.AproveCaseIN.Location = New System.Drawing.Point(6, 694)
        Me.AproveCaseIN.Name = "AproveCaseIN"
        Me.AproveCaseIN.Size = New System.Drawing.Size(753, 113)
        Me.AproveCaseIN.TabIndex = 383
        Me.AproveCaseIN.TabStop = False
        Me.AproveCaseIN.Visible = False
        '
        'MailToEmplo
        '
        Me.MailToEmplo.Location = New System.Drawing.Point(20, 14)
        Me.MailToEmplo.Name = "MailToEmplo"
        Me.MailToEmplo.Properties.Caption = "إرسال إيميل للموظف بتفاصيل الطلب والموقف الحالي"
        Me.MailToEmplo.Size = New System.Drawing.Size(285, 20)
        Me.MailToEmplo.TabIndex = 391
        '
        'MoveAfterLastAprove
        '
        Me.MoveAfterLastAprove.Enabled = False
        Me.MoveAfterLastAprove.Location = New System.Drawing.Point(158, 82)
        Me.MoveAfterLastAprove.Name = "MoveAfterLastAprove"
        Me.MoveAfterLastAprove.Properties.Caption = "نسخة إلى ملف الموظف"
        Me.MoveAfterLastAprove.Size = New System.Drawing.Size(147, 20)
        Me.MoveAfterLastAprove.TabIndex = 390
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(700, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 17)
        Me.Label2.TabIndex = 388
        Me.Label2.Text = "ملاحظة"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageIndex = 1
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(6, 62)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(129, 40)
        Me.Button3.TabIndex = 389
        Me.Button3.Text = "حفظ الإجراء"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'AproveMemoIN
        '
        Me.AproveMemoIN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AproveMemoIN.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AproveMemoIN.Location = New System.Drawing.Point(314, 62)
        Me.AproveMemoIN.Multiline = True
        Me.AproveMemoIN.Name = "AproveMemoIN"
        Me.AproveMemoIN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AproveMemoIN.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AproveMemoIN.Size = New System.Drawing.Size(380, 45)
        Me.AproveMemoIN.TabIndex = 387
        '
        'AproveCaseINText
        '
        Me.AproveCaseINText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AproveCaseINText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.AproveCaseINText.Location = New System.Drawing.Point(233, 56)
        Me.AproveCaseINText.Name = "AproveCaseINText"
        Me.AproveCaseINText.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AproveCaseINText.Size = New System.Drawing.Size(70, 20)
        Me.AproveCaseINText.TabIndex = 386
        Me.AproveCaseINText.Visible = False
        '
        'Rad3
        '
        Me.Rad3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rad3.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rad3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rad3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Rad3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Rad3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Rad3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rad3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Rad3.ForeColor = System.Drawing.Color.Black
        Me.Rad3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Rad3.ImageIndex = 1
        Me.Rad3.ImageList = Me.ImageList1
        Me.Rad3.Location = New System.Drawing.Point(314, 17)
        Me.Rad3.Name = "Rad3"
        Me.Rad3.Size = New System.Drawing.Size(116, 38)
        Me.Rad3.TabIndex = 2
        Me.Rad3.Text = "قبول اعتماد"
        Me.Rad3.UseVisualStyleBackColor = True
        '
        'Rad2
        '
        Me.Rad2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rad2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rad2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rad2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Rad2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Rad2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Rad2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rad2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Rad2.ForeColor = System.Drawing.Color.Black
        Me.Rad2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Rad2.ImageIndex = 4
        Me.Rad2.ImageList = Me.ImageList1
        Me.Rad2.Location = New System.Drawing.Point(445, 18)
        Me.Rad2.Name = "Rad2"
        Me.Rad2.Size = New System.Drawing.Size(116, 38)
        Me.Rad2.TabIndex = 1
        Me.Rad2.Text = "تعليق"
        Me.Rad2.UseVisualStyleBackColor = True
        '
        'Rad1
        '
        Me.Rad1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rad1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rad1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rad1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Rad1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Rad1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Rad1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rad1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Rad1.ForeColor = System.Drawing.Color.Black
        Me.Rad1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Rad1.ImageIndex = 3
        Me.Rad1.ImageList = Me.ImageList1
        Me.Rad1.Location = New System.Drawing.Point(576, 18)
        Me.Rad1.Name = "Rad1"
        Me.Rad1.Size = New System.Drawing.Size(116, 38)
        Me.Rad1.TabIndex = 0
        Me.Rad1.Text = "رفض"
        Me.Rad1.UseVisualStyleBackColor = True
        '
        'Aprove_otoS
        '
        Me.Aprove_otoS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Aprove_otoS.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Aprove_otoS.Location = New System.Drawing.Point(99, 370)
        Me.Aprove_otoS.Name = "Aprove_otoS"
        Me.Aprove_otoS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Aprove_otoS.Size = New System.Drawing.Size(47, 20)
        Me.Aprove_otoS.TabIndex = 384
        Me.Aprove_otoS.Visible = False
        '
        'LoopL
        '
        Me.LoopL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LoopL.BackColor = System.Drawing.SystemColors.Window
        Me.LoopL.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ST_oto, Me.PositionID, Me.PositionName, Me.PositionPerID, Me.SMSToMe, Me.SMSToNext, Me.EmailToNext})
        Me.LoopL.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LoopL.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LoopL.FullRowSelect = True
        Me.LoopL.GridLines = True
        Me.LoopL.HideSelection = False
        Me.LoopL.Location = New System.Drawing.Point(17, 290)
        Me.LoopL.MultiSelect = False
        Me.LoopL.Name = "LoopL"
        Me.LoopL.RightToLeftLayout = True
        Me.LoopL.Size = New System.Drawing.Size(129, 74)
        Me.LoopL.TabIndex = 385
        Me.LoopL.UseCompatibleStateImageBehavior = False
        Me.LoopL.View = System.Windows.Forms.View.Details
        Me.LoopL.Visible = False
        '
        'ST_oto
        '
        Me.ST_oto.Text = "ST_oto"
        Me.ST_oto.Width = 69
        '
        'PositionID
        '
        Me.PositionID.Text = "PositionID"
        Me.PositionID.Width = 92
        '
        'PositionName
        '
        Me.PositionName.Text = "PositionName"
        Me.PositionName.Width = 154
        '
        'PositionPerID
        '
        Me.PositionPerID.Text = "PositionPerID"
        Me.PositionPerID.Width = 135
        '
        'SMSToMe
        '
        Me.SMSToMe.Text = "SMSToMe"
        '
        'SMSToNext
        '
        Me.SMSToNext.Text = "SMSToNext"
        '
        'EmailToNext
        '
        Me.EmailToNext.Text = "EmailToNext"
        '
        'SvgImageCollection1
        '
        Me.SvgImageCollection1.Add("bo_validation", "image://svgimages/business objects/bo_validation.svg")
        Me.SvgImageCollection1.Add("del", "image://svgimages/diagramicons/del.svg")
        Me.SvgImageCollection1.Add("actions_flag", "image://svgimages/icon builder/actions_flag.svg")
        Me.SvgImageCollection1.Add("actions_edit", "image://svgimages/icon builder/actions_edit.svg")
        Me.SvgImageCollection1.Add("productquickshippments", "image://svgimages/outlook inspired/productquickshippments.svg")
        Me.SvgImageCollection1.Add("changefontstyle", "image://svgimages/richedit/changefontstyle.svg")
        Me.SvgImageCollection1.Add("pinbutton", "image://svgimages/dashboards/pinbutton.svg")
        Me.SvgImageCollection1.Add("unpinbutton", "image://svgimages/dashboards/unpinbutton.svg")
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(335, 505)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 392
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'aprove_oto
        '
        Me.aprove_oto.Text = "اوتو"
        Me.aprove_oto.Width = 0
        '
        'AproveOrder
        '
        Me.AproveOrder.Text = "م"
        Me.AproveOrder.Width = 28
        '
        'AproveCase
        '
        Me.AproveCase.Text = "الإجراء"
        Me.AproveCase.Width = 89
        '
        'AproveDate
        '
        Me.AproveDate.Text = "التاريخ"
        Me.AproveDate.Width = 82
        '
        'AprovePositionName
        '
        Me.AprovePositionName.Text = "بواسطة"
        Me.AprovePositionName.Width = 147
        '
        'AproveArName
        '
        Me.AproveArName.Text = "الاسم"
        Me.AproveArName.Width = 175
        '
        'AproveMemo
        '
        Me.AproveMemo.Text = "ملاحظة"
        Me.AproveMemo.Width = 204
        '
        'ListAprove
        '
        Me.ListAprove.BackColor = System.Drawing.SystemColors.Window
        Me.ListAprove.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.aprove_oto, Me.AproveOrder, Me.AproveCase, Me.AproveDate, Me.AprovePositionName, Me.AproveArName, Me.AproveMemo})
        Me.ListAprove.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListAprove.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListAprove.FullRowSelect = True
        Me.ListAprove.GridLines = True
        Me.ListAprove.HideSelection = False
        Me.ListAprove.Location = New System.Drawing.Point(17, 373)
        Me.ListAprove.MultiSelect = False
        Me.ListAprove.Name = "ListAprove"
        Me.ListAprove.RightToLeftLayout = True
        Me.ListAprove.Size = New System.Drawing.Size(74, 36)
        Me.ListAprove.TabIndex = 316
        Me.ListAprove.UseCompatibleStateImageBehavior = False
        Me.ListAprove.View = System.Windows.Forms.View.Details
        Me.ListAprove.Visible = False
        '
        'Request
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(765, 815)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.ListAprove)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.LoopL)
        Me.Controls.Add(Me.DT4)
        Me.Controls.Add(Me.Aprove_otoS)
        Me.Controls.Add(Me.SanctionsCutDate)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.AproveCaseIN)
        Me.Controls.Add(Me.SanctionsAmount)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.TabPane1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.ContractImageID)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.AbsenceTtypeID)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.EOrgID)
        Me.Controls.Add(Me.EOrgArName)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Request"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "طلب"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNav1.ResumeLayout(False)
        Me.TabNav1.PerformLayout()
        Me.TabNav2.ResumeLayout(False)
        Me.TabNav2.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.StepBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AproveCaseIN.ResumeLayout(False)
        Me.AproveCaseIN.PerformLayout()
        CType(Me.MailToEmplo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveAfterLastAprove.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SvgImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

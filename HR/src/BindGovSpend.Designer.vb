<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BindGovSpend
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BindGovSpend))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.S_GID = New System.Windows.Forms.TextBox()
        Me.oto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.GovSpendingID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GovSpendingIDSub = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GovSpendingDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.EmploGID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ArName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GovName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GovSpendingAmount = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.balanc = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GovSpendingCut = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GovSpendingMemoSub = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CostCenterID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CostCenterName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GovID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.S_oto_sub = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button9 = New System.Windows.Forms.Button()
        Me.coo = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.S_ArName = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.atoz = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.S_PropGovName = New System.Windows.Forms.ComboBox()
        Me.S_GovSpendingID = New System.Windows.Forms.TextBox()
        Me.S_CostCenterID = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.S_CostCenterName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DTP2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTo = New System.Windows.Forms.MaskedTextBox()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.DateFrom = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.S_MonthID = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.S_MonthName = New System.Windows.Forms.ComboBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.S_Year = New System.Windows.Forms.ComboBox()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.S_GovSpendingIDSub = New System.Windows.Forms.TextBox()
        Me.Balance = New System.Windows.Forms.CheckBox()
        Me.ListBind = New System.Windows.Forms.ListView()
        Me.Bind_oto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.BindEmploGID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.BindArName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.BindGovName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.BindAmountCutD = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.BindMemo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.BindIDS = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.EmploBindSpend_oto = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Search-52.png")
        Me.ImageList1.Images.SetKeyName(1, "Search-523232.png")
        Me.ImageList1.Images.SetKeyName(2, "Search-522525.png")
        Me.ImageList1.Images.SetKeyName(3, "icons8-add-32.png")
        Me.ImageList1.Images.SetKeyName(4, "icons8-compose-32.png")
        Me.ImageList1.Images.SetKeyName(5, "icons8-garbage-can-32.png")
        Me.ImageList1.Images.SetKeyName(6, "icons8-pencil-32.png")
        Me.ImageList1.Images.SetKeyName(7, "icons8-garbage-can-30.png")
        Me.ImageList1.Images.SetKeyName(8, "Cancel_32x32.png")
        Me.ImageList1.Images.SetKeyName(9, "Add_32x32.png")
        Me.ImageList1.Images.SetKeyName(10, "PictureShapeOutlineColor_32x32.png")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1249, 36)
        Me.Panel1.TabIndex = 151
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(548, -5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(701, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "تحميل تكلفة الرسوم و المصروفات الدورية على الرواتب الشهرية"
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Search-522525.png")
        Me.ImageList2.Images.SetKeyName(1, "SortAsc_32x32.png")
        Me.ImageList2.Images.SetKeyName(2, "SortDesc_32x32.png")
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
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label14.Location = New System.Drawing.Point(860, 135)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 13)
        Me.Label14.TabIndex = 198
        Me.Label14.Text = "رقم الموظف"
        '
        'S_GID
        '
        Me.S_GID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_GID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_GID.Location = New System.Drawing.Point(758, 129)
        Me.S_GID.Name = "S_GID"
        Me.S_GID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_GID.Size = New System.Drawing.Size(96, 20)
        Me.S_GID.TabIndex = 0
        '
        'oto
        '
        Me.oto.Tag = "oto"
        Me.oto.Text = "oto"
        Me.oto.Width = 0
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.BackColor = System.Drawing.SystemColors.Window
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.oto, Me.GovSpendingID, Me.GovSpendingIDSub, Me.GovSpendingDate, Me.EmploGID, Me.ArName, Me.GovName, Me.GovSpendingAmount, Me.balanc, Me.GovSpendingCut, Me.GovSpendingMemoSub, Me.CostCenterID, Me.CostCenterName, Me.GovID})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListView1.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(681, 220)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListView1.RightToLeftLayout = True
        Me.ListView1.Size = New System.Drawing.Size(556, 411)
        Me.ListView1.TabIndex = 12
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'GovSpendingID
        '
        Me.GovSpendingID.Tag = "GovSpendingID"
        Me.GovSpendingID.Text = "رقم العملية"
        Me.GovSpendingID.Width = 0
        '
        'GovSpendingIDSub
        '
        Me.GovSpendingIDSub.Text = "GovSpendingIDSub"
        Me.GovSpendingIDSub.Width = 0
        '
        'GovSpendingDate
        '
        Me.GovSpendingDate.Tag = "GovSpendingDate"
        Me.GovSpendingDate.Text = "التاريخ"
        Me.GovSpendingDate.Width = 99
        '
        'EmploGID
        '
        Me.EmploGID.Tag = "EmploGID"
        Me.EmploGID.Text = "رقم الموظف"
        Me.EmploGID.Width = 90
        '
        'ArName
        '
        Me.ArName.Tag = "ArName"
        Me.ArName.Text = "اسم الموظف"
        Me.ArName.Width = 196
        '
        'GovName
        '
        Me.GovName.Tag = "GovName"
        Me.GovName.Text = "الجهة المستفيدة"
        Me.GovName.Width = 162
        '
        'GovSpendingAmount
        '
        Me.GovSpendingAmount.Tag = "GovSpendingAmount"
        Me.GovSpendingAmount.Text = "المبلغ الأساسي"
        Me.GovSpendingAmount.Width = 95
        '
        'balanc
        '
        Me.balanc.Text = "الرصيد المتبقي"
        Me.balanc.Width = 91
        '
        'GovSpendingCut
        '
        Me.GovSpendingCut.Text = "التحميل الشهري"
        Me.GovSpendingCut.Width = 99
        '
        'GovSpendingMemoSub
        '
        Me.GovSpendingMemoSub.Tag = "GovSpendingMemoSub"
        Me.GovSpendingMemoSub.Text = "ملاحظات"
        Me.GovSpendingMemoSub.Width = 215
        '
        'CostCenterID
        '
        Me.CostCenterID.Text = "CostCenterID"
        '
        'CostCenterName
        '
        Me.CostCenterName.Text = "CostCenterName"
        '
        'GovID
        '
        Me.GovID.Text = "GovID"
        '
        'S_oto_sub
        '
        Me.S_oto_sub.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_oto_sub.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_oto_sub.Location = New System.Drawing.Point(852, 190)
        Me.S_oto_sub.Name = "S_oto_sub"
        Me.S_oto_sub.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_oto_sub.Size = New System.Drawing.Size(33, 20)
        Me.S_oto_sub.TabIndex = 11
        Me.S_oto_sub.Visible = False
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 0
        Me.Button10.ImageList = Me.ImageList4
        Me.Button10.Location = New System.Drawing.Point(5, 39)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(113, 44)
        Me.Button10.TabIndex = 16
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "Shutdown-482.png")
        Me.ImageList4.Images.SetKeyName(1, "icons8-attach-32.png")
        Me.ImageList4.Images.SetKeyName(2, "Cancel_32x32.png")
        Me.ImageList4.Images.SetKeyName(3, "Print_32x32.png")
        Me.ImageList4.Images.SetKeyName(4, "icons8-administrative-tools-64.png")
        Me.ImageList4.Images.SetKeyName(5, "icons8-add-folder-55.png")
        Me.ImageList4.Images.SetKeyName(6, "Properties_32x32.png")
        Me.ImageList4.Images.SetKeyName(7, "CheckBox_32x32.png")
        Me.ImageList4.Images.SetKeyName(8, "Download_32x32.png")
        Me.ImageList4.Images.SetKeyName(9, "Add_32x32.png")
        Me.ImageList4.Images.SetKeyName(10, "Apply_32x32.png")
        Me.ImageList4.Images.SetKeyName(11, "PreviewChart_32x32.png")
        Me.ImageList4.Images.SetKeyName(12, "icons8-create-40.png")
        Me.ImageList4.Images.SetKeyName(13, "icons8-create-50.png")
        Me.ImageList4.Images.SetKeyName(14, "icons8-transaction-list-64.png")
        Me.ImageList4.Images.SetKeyName(15, "icons8-news-42.png")
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 0
        Me.Button9.ImageList = Me.ImageList2
        Me.Button9.Location = New System.Drawing.Point(1101, 185)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(136, 32)
        Me.Button9.TabIndex = 15
        Me.Button9.Text = "عرض البحث"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'coo
        '
        Me.coo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.coo.AutoSize = True
        Me.coo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.coo.Location = New System.Drawing.Point(1036, 197)
        Me.coo.Name = "coo"
        Me.coo.Size = New System.Drawing.Size(16, 17)
        Me.coo.TabIndex = 239
        Me.coo.Text = "0"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label10.Location = New System.Drawing.Point(860, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 243
        Me.Label10.Text = "اسم الموظف"
        '
        'S_ArName
        '
        Me.S_ArName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_ArName.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_ArName.Location = New System.Drawing.Point(669, 106)
        Me.S_ArName.Name = "S_ArName"
        Me.S_ArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_ArName.Size = New System.Drawing.Size(185, 20)
        Me.S_ArName.TabIndex = 4
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.Color.Gainsboro
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.ImageIndex = 0
        Me.Button12.ImageList = Me.ImageList3
        Me.Button12.Location = New System.Drawing.Point(642, 82)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(25, 21)
        Me.Button12.TabIndex = 282
        Me.Button12.TabStop = False
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label16.Location = New System.Drawing.Point(860, 87)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(117, 13)
        Me.Label16.TabIndex = 281
        Me.Label16.Text = "حسب الجهة المستفيدة"
        '
        'atoz
        '
        Me.atoz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.atoz.BackColor = System.Drawing.Color.Transparent
        Me.atoz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.atoz.FlatAppearance.BorderSize = 0
        Me.atoz.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.atoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.atoz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.atoz.ImageIndex = 1
        Me.atoz.ImageList = Me.ImageList2
        Me.atoz.Location = New System.Drawing.Point(1058, 182)
        Me.atoz.Name = "atoz"
        Me.atoz.Size = New System.Drawing.Size(37, 32)
        Me.atoz.TabIndex = 294
        Me.atoz.TabStop = False
        Me.atoz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.atoz.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button16.BackColor = System.Drawing.Color.Gainsboro
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.ImageIndex = 5
        Me.Button16.ImageList = Me.ImageList3
        Me.Button16.Location = New System.Drawing.Point(642, 58)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(25, 21)
        Me.Button16.TabIndex = 311
        Me.Button16.TabStop = False
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label17.Location = New System.Drawing.Point(860, 65)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(95, 13)
        Me.Label17.TabIndex = 310
        Me.Label17.Text = "حسب مركز التكلفة"
        '
        'S_PropGovName
        '
        Me.S_PropGovName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_PropGovName.BackColor = System.Drawing.SystemColors.Control
        Me.S_PropGovName.DropDownWidth = 350
        Me.S_PropGovName.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_PropGovName.FormattingEnabled = True
        Me.S_PropGovName.Location = New System.Drawing.Point(669, 82)
        Me.S_PropGovName.Name = "S_PropGovName"
        Me.S_PropGovName.Size = New System.Drawing.Size(185, 21)
        Me.S_PropGovName.TabIndex = 11
        '
        'S_GovSpendingID
        '
        Me.S_GovSpendingID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_GovSpendingID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_GovSpendingID.Location = New System.Drawing.Point(891, 190)
        Me.S_GovSpendingID.Name = "S_GovSpendingID"
        Me.S_GovSpendingID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_GovSpendingID.Size = New System.Drawing.Size(33, 20)
        Me.S_GovSpendingID.TabIndex = 333
        Me.S_GovSpendingID.Visible = False
        '
        'S_CostCenterID
        '
        Me.S_CostCenterID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_CostCenterID.Enabled = False
        Me.S_CostCenterID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_CostCenterID.Location = New System.Drawing.Point(599, 59)
        Me.S_CostCenterID.Name = "S_CostCenterID"
        Me.S_CostCenterID.ReadOnly = True
        Me.S_CostCenterID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_CostCenterID.Size = New System.Drawing.Size(41, 20)
        Me.S_CostCenterID.TabIndex = 334
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.Color.Gainsboro
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.ImageIndex = 0
        Me.Button11.ImageList = Me.ImageList3
        Me.Button11.Location = New System.Drawing.Point(572, 58)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(25, 21)
        Me.Button11.TabIndex = 335
        Me.Button11.TabStop = False
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'S_CostCenterName
        '
        Me.S_CostCenterName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_CostCenterName.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_CostCenterName.Location = New System.Drawing.Point(669, 59)
        Me.S_CostCenterName.Name = "S_CostCenterName"
        Me.S_CostCenterName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_CostCenterName.Size = New System.Drawing.Size(185, 20)
        Me.S_CostCenterName.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label5.Location = New System.Drawing.Point(1118, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 345
        Me.Label5.Text = "إلى تاريخ"
        '
        'DTP2
        '
        Me.DTP2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DTP2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP2.Location = New System.Drawing.Point(993, 83)
        Me.DTP2.Name = "DTP2"
        Me.DTP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP2.RightToLeftLayout = True
        Me.DTP2.Size = New System.Drawing.Size(20, 20)
        Me.DTP2.TabIndex = 344
        Me.DTP2.TabStop = False
        '
        'DateTo
        '
        Me.DateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTo.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DateTo.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DateTo.Location = New System.Drawing.Point(1015, 83)
        Me.DateTo.Mask = "00/00/0000"
        Me.DateTo.Name = "DateTo"
        Me.DateTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTo.Size = New System.Drawing.Size(97, 20)
        Me.DateTo.TabIndex = 341
        Me.DateTo.ValidatingType = GetType(Date)
        '
        'DTP1
        '
        Me.DTP1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(993, 59)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP1.RightToLeftLayout = True
        Me.DTP1.Size = New System.Drawing.Size(20, 20)
        Me.DTP1.TabIndex = 343
        Me.DTP1.TabStop = False
        '
        'DateFrom
        '
        Me.DateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateFrom.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DateFrom.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DateFrom.Location = New System.Drawing.Point(1015, 59)
        Me.DateFrom.Mask = "00/00/0000"
        Me.DateFrom.Name = "DateFrom"
        Me.DateFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateFrom.Size = New System.Drawing.Size(97, 20)
        Me.DateFrom.TabIndex = 340
        Me.DateFrom.ValidatingType = GetType(Date)
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label6.Location = New System.Drawing.Point(1118, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 354
        Me.Label6.Text = "المصروفات من "
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(681, 185)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(136, 32)
        Me.Button3.TabIndex = 359
        Me.Button3.Text = "إبداأ التحميل"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'S_MonthID
        '
        Me.S_MonthID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_MonthID.Enabled = False
        Me.S_MonthID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_MonthID.Location = New System.Drawing.Point(317, 83)
        Me.S_MonthID.Name = "S_MonthID"
        Me.S_MonthID.ReadOnly = True
        Me.S_MonthID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_MonthID.Size = New System.Drawing.Size(41, 20)
        Me.S_MonthID.TabIndex = 368
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.Gainsboro
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageIndex = 0
        Me.Button4.ImageList = Me.ImageList3
        Me.Button4.Location = New System.Drawing.Point(289, 82)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 21)
        Me.Button4.TabIndex = 367
        Me.Button4.TabStop = False
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label2.Location = New System.Drawing.Point(462, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 366
        Me.Label2.Text = "التحميل لـ شهر"
        '
        'S_MonthName
        '
        Me.S_MonthName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_MonthName.BackColor = System.Drawing.SystemColors.Control
        Me.S_MonthName.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_MonthName.FormattingEnabled = True
        Me.S_MonthName.Location = New System.Drawing.Point(360, 82)
        Me.S_MonthName.Name = "S_MonthName"
        Me.S_MonthName.Size = New System.Drawing.Size(97, 21)
        Me.S_MonthName.TabIndex = 365
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button13.BackColor = System.Drawing.Color.Gainsboro
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.ImageIndex = 0
        Me.Button13.ImageList = Me.ImageList3
        Me.Button13.Location = New System.Drawing.Point(333, 58)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(25, 21)
        Me.Button13.TabIndex = 364
        Me.Button13.TabStop = False
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label18.Location = New System.Drawing.Point(462, 65)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 13)
        Me.Label18.TabIndex = 363
        Me.Label18.Text = "التحميل لـ السنة"
        '
        'S_Year
        '
        Me.S_Year.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_Year.BackColor = System.Drawing.SystemColors.Control
        Me.S_Year.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_Year.FormattingEnabled = True
        Me.S_Year.Location = New System.Drawing.Point(360, 58)
        Me.S_Year.Name = "S_Year"
        Me.S_Year.Size = New System.Drawing.Size(97, 21)
        Me.S_Year.TabIndex = 362
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl1.LineOrientation = System.Windows.Forms.Orientation.Vertical
        Me.SeparatorControl1.Location = New System.Drawing.Point(544, 50)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(22, 107)
        Me.SeparatorControl1.TabIndex = 369
        '
        'S_GovSpendingIDSub
        '
        Me.S_GovSpendingIDSub.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_GovSpendingIDSub.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_GovSpendingIDSub.Location = New System.Drawing.Point(930, 190)
        Me.S_GovSpendingIDSub.Name = "S_GovSpendingIDSub"
        Me.S_GovSpendingIDSub.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_GovSpendingIDSub.Size = New System.Drawing.Size(33, 20)
        Me.S_GovSpendingIDSub.TabIndex = 370
        Me.S_GovSpendingIDSub.Visible = False
        '
        'Balance
        '
        Me.Balance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Balance.AutoSize = True
        Me.Balance.Location = New System.Drawing.Point(1025, 111)
        Me.Balance.Name = "Balance"
        Me.Balance.Size = New System.Drawing.Size(87, 17)
        Me.Balance.TabIndex = 371
        Me.Balance.Text = "الرصيد موجب"
        Me.Balance.UseVisualStyleBackColor = True
        '
        'ListBind
        '
        Me.ListBind.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBind.BackColor = System.Drawing.SystemColors.Window
        Me.ListBind.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Bind_oto, Me.BindEmploGID, Me.BindArName, Me.BindGovName, Me.BindAmountCutD, Me.BindMemo})
        Me.ListBind.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListBind.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListBind.FullRowSelect = True
        Me.ListBind.GridLines = True
        Me.ListBind.HideSelection = False
        Me.ListBind.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.ListBind.Location = New System.Drawing.Point(12, 258)
        Me.ListBind.MultiSelect = False
        Me.ListBind.Name = "ListBind"
        Me.ListBind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListBind.RightToLeftLayout = True
        Me.ListBind.Size = New System.Drawing.Size(663, 373)
        Me.ListBind.TabIndex = 372
        Me.ListBind.UseCompatibleStateImageBehavior = False
        Me.ListBind.View = System.Windows.Forms.View.Details
        '
        'Bind_oto
        '
        Me.Bind_oto.Tag = "oto"
        Me.Bind_oto.Text = "oto"
        Me.Bind_oto.Width = 0
        '
        'BindEmploGID
        '
        Me.BindEmploGID.Tag = ""
        Me.BindEmploGID.Text = "رقم الموظف"
        Me.BindEmploGID.Width = 88
        '
        'BindArName
        '
        Me.BindArName.Tag = "GovSpendingDate"
        Me.BindArName.Text = "اسم الموظف"
        Me.BindArName.Width = 150
        '
        'BindGovName
        '
        Me.BindGovName.Tag = "EmploGID"
        Me.BindGovName.Text = "الجهة المستفيدة"
        Me.BindGovName.Width = 176
        '
        'BindAmountCutD
        '
        Me.BindAmountCutD.Tag = "GovName"
        Me.BindAmountCutD.Text = "مبلغ التحميل"
        Me.BindAmountCutD.Width = 80
        '
        'BindMemo
        '
        Me.BindMemo.Tag = ""
        Me.BindMemo.Text = "ملاحظات"
        Me.BindMemo.Width = 130
        '
        'BindIDS
        '
        Me.BindIDS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BindIDS.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.BindIDS.Location = New System.Drawing.Point(969, 190)
        Me.BindIDS.Name = "BindIDS"
        Me.BindIDS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BindIDS.Size = New System.Drawing.Size(33, 20)
        Me.BindIDS.TabIndex = 373
        Me.BindIDS.Visible = False
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList2
        Me.Button1.Location = New System.Drawing.Point(529, 220)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(146, 32)
        Me.Button1.TabIndex = 374
        Me.Button1.Text = "عرض ما تم تحميله"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 8
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(12, 220)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(81, 31)
        Me.Button2.TabIndex = 375
        Me.Button2.Text = "حذف"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'EmploBindSpend_oto
        '
        Me.EmploBindSpend_oto.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.EmploBindSpend_oto.Location = New System.Drawing.Point(186, 228)
        Me.EmploBindSpend_oto.Name = "EmploBindSpend_oto"
        Me.EmploBindSpend_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EmploBindSpend_oto.Size = New System.Drawing.Size(33, 20)
        Me.EmploBindSpend_oto.TabIndex = 376
        Me.EmploBindSpend_oto.Visible = False
        '
        'BindGovSpend
        '
        Me.AcceptButton = Me.Button9
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1249, 639)
        Me.Controls.Add(Me.EmploBindSpend_oto)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.atoz)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.BindIDS)
        Me.Controls.Add(Me.ListBind)
        Me.Controls.Add(Me.Balance)
        Me.Controls.Add(Me.S_GovSpendingIDSub)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.S_MonthID)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.S_MonthName)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.S_Year)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DTP2)
        Me.Controls.Add(Me.DateTo)
        Me.Controls.Add(Me.DTP1)
        Me.Controls.Add(Me.DateFrom)
        Me.Controls.Add(Me.S_CostCenterName)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.S_CostCenterID)
        Me.Controls.Add(Me.S_GovSpendingID)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.S_PropGovName)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.S_ArName)
        Me.Controls.Add(Me.coo)
        Me.Controls.Add(Me.S_oto_sub)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.S_GID)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ListView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BindGovSpend"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "تحميل الرسوم المصروفات الدورية"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Button9 As Button
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents Button10 As Button
    Friend WithEvents ImageList2 As ImageList
    Friend WithEvents ImageList3 As ImageList
    Friend WithEvents Label14 As Label
    Friend WithEvents S_GID As TextBox
    Friend WithEvents oto As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents S_oto_sub As TextBox
    Friend WithEvents coo As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents S_ArName As TextBox
    Friend WithEvents GovName As System.Windows.Forms.ColumnHeader
    Friend WithEvents ArName As System.Windows.Forms.ColumnHeader
    Friend WithEvents GovSpendingID As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button12 As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents atoz As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Label17 As Label
    Friend WithEvents S_PropGovName As ComboBox
    Friend WithEvents S_GovSpendingID As TextBox
    Friend WithEvents S_CostCenterID As TextBox
    Friend WithEvents Button11 As Button
    Friend WithEvents S_CostCenterName As TextBox
    Friend WithEvents GovSpendingMemoSub As System.Windows.Forms.ColumnHeader
    Friend WithEvents GovSpendingAmount As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label5 As Label
    Friend WithEvents DTP2 As DateTimePicker
    Friend WithEvents DateTo As MaskedTextBox
    Friend WithEvents DTP1 As DateTimePicker
    Friend WithEvents DateFrom As MaskedTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents EmploGID As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList4 As ImageList
    Friend WithEvents Button3 As Button
    Friend WithEvents GovSpendingCut As System.Windows.Forms.ColumnHeader
    Friend WithEvents GovSpendingDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents S_MonthID As TextBox
    Friend WithEvents Button4 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents S_MonthName As ComboBox
    Friend WithEvents Button13 As Button
    Friend WithEvents Label18 As Label
    Friend WithEvents S_Year As ComboBox
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents GovSpendingIDSub As System.Windows.Forms.ColumnHeader
    Friend WithEvents S_GovSpendingIDSub As TextBox
    Friend WithEvents Balance As CheckBox
    Friend WithEvents ListBind As ListView
    Friend WithEvents Bind_oto As System.Windows.Forms.ColumnHeader
    Friend WithEvents BindEmploGID As System.Windows.Forms.ColumnHeader
    Friend WithEvents BindArName As System.Windows.Forms.ColumnHeader
    Friend WithEvents BindGovName As System.Windows.Forms.ColumnHeader
    Friend WithEvents BindAmountCutD As System.Windows.Forms.ColumnHeader
    Friend WithEvents BindMemo As System.Windows.Forms.ColumnHeader
    Friend WithEvents balanc As System.Windows.Forms.ColumnHeader
    Friend WithEvents BindIDS As TextBox
    Friend WithEvents CostCenterID As System.Windows.Forms.ColumnHeader
    Friend WithEvents CostCenterName As System.Windows.Forms.ColumnHeader
    Friend WithEvents GovID As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents EmploBindSpend_oto As TextBox
End Class

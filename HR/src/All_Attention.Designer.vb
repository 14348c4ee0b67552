<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class All_Attention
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(All_Attention))
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.S_GID = New System.Windows.Forms.TextBox()
        Me.Emplo_oto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.GID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.type = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SpecialID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ArName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.EnName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Nationality = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.OrgArName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.EndDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Steu = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Dayes = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.oto_sub = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.KindNumber = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.m_Emplo_oto = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.coo = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.S_IDNumber = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.S_ArName = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.S_Nationality = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.S_TblKind = New System.Windows.Forms.ComboBox()
        Me.atoz = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.S_EmploStatus = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.S_SpecialID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.S_EnName = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.S_PassportNumber = New System.Windows.Forms.TextBox()
        Me.m_GID = New System.Windows.Forms.TextBox()
        Me.S_EOrgID = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.S_EOrgArName = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DTP2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTo = New System.Windows.Forms.MaskedTextBox()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.DateFrom = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SearchIn = New System.Windows.Forms.ComboBox()
        Me.GroupsText = New DevExpress.XtraEditors.TextEdit()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupsText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Location = New System.Drawing.Point(1058, -5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "التنبيهات"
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
        Me.Label14.Location = New System.Drawing.Point(920, 54)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 13)
        Me.Label14.TabIndex = 198
        Me.Label14.Text = "رقم الملف"
        '
        'S_GID
        '
        Me.S_GID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_GID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_GID.Location = New System.Drawing.Point(818, 49)
        Me.S_GID.Name = "S_GID"
        Me.S_GID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_GID.Size = New System.Drawing.Size(96, 20)
        Me.S_GID.TabIndex = 0
        '
        'Emplo_oto
        '
        Me.Emplo_oto.Tag = "Emplo_oto"
        Me.Emplo_oto.Text = ""
        Me.Emplo_oto.Width = 0
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.BackColor = System.Drawing.SystemColors.Window
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Emplo_oto, Me.GID, Me.type, Me.SpecialID, Me.ArName, Me.EnName, Me.Nationality, Me.OrgArName, Me.EndDate, Me.Steu, Me.Dayes, Me.oto_sub, Me.KindNumber})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListView1.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem2})
        Me.ListView1.Location = New System.Drawing.Point(10, 202)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListView1.RightToLeftLayout = True
        Me.ListView1.Size = New System.Drawing.Size(959, 432)
        Me.ListView1.TabIndex = 12
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'GID
        '
        Me.GID.Tag = "GID"
        Me.GID.Text = "رقم الملف"
        Me.GID.Width = 65
        '
        'type
        '
        Me.type.Tag = "type"
        Me.type.Text = "نوع التنبيه"
        Me.type.Width = 118
        '
        'SpecialID
        '
        Me.SpecialID.Tag = "SpecialID"
        Me.SpecialID.Text = "الرقم الخاص"
        Me.SpecialID.Width = 82
        '
        'ArName
        '
        Me.ArName.Tag = "ArName"
        Me.ArName.Text = "الاسم"
        Me.ArName.Width = 195
        '
        'EnName
        '
        Me.EnName.Tag = "EnName"
        Me.EnName.Text = "الاسم أجنبي"
        Me.EnName.Width = 197
        '
        'Nationality
        '
        Me.Nationality.Tag = "Nationality"
        Me.Nationality.Text = "الجنسية"
        Me.Nationality.Width = 72
        '
        'OrgArName
        '
        Me.OrgArName.Tag = "EOrgArName"
        Me.OrgArName.Text = "موقع العمل"
        Me.OrgArName.Width = 214
        '
        'EndDate
        '
        Me.EndDate.Tag = "EndDate"
        Me.EndDate.Text = "تاريخ الإنتهاء"
        Me.EndDate.Width = 92
        '
        'Steu
        '
        Me.Steu.Tag = "Steu"
        Me.Steu.Text = "الحالة"
        Me.Steu.Width = 68
        '
        'Dayes
        '
        Me.Dayes.Tag = "Dayes"
        Me.Dayes.Text = "الأيام"
        '
        'oto_sub
        '
        Me.oto_sub.Text = "oto_sub"
        Me.oto_sub.Tag = "oto_sub"
        Me.oto_sub.Width = 0
        '
        'KindNumber
        '
        Me.KindNumber.Text = "رقم الوثيقة - المستند"
        Me.KindNumber.Tag = "KindNumber"
        Me.KindNumber.Width = 0
        '
        'm_Emplo_oto
        '
        Me.m_Emplo_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m_Emplo_oto.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.m_Emplo_oto.Location = New System.Drawing.Point(972, 174)
        Me.m_Emplo_oto.Name = "m_Emplo_oto"
        Me.m_Emplo_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.m_Emplo_oto.Size = New System.Drawing.Size(67, 20)
        Me.m_Emplo_oto.TabIndex = 11
        Me.m_Emplo_oto.Visible = False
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
        Me.Button9.Location = New System.Drawing.Point(830, 167)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(136, 32)
        Me.Button9.TabIndex = 15
        Me.Button9.Text = "عرض التنبيهات"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageIndex = 3
        Me.Button6.ImageList = Me.ImageList4
        Me.Button6.Location = New System.Drawing.Point(974, 273)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(262, 39)
        Me.Button6.TabIndex = 14
        Me.Button6.Text = "طباعة نتيجة البحث"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'coo
        '
        Me.coo.AutoSize = True
        Me.coo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.coo.Location = New System.Drawing.Point(12, 184)
        Me.coo.Name = "coo"
        Me.coo.Size = New System.Drawing.Size(16, 17)
        Me.coo.TabIndex = 239
        Me.coo.Text = "0"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label3.Location = New System.Drawing.Point(920, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 241
        Me.Label3.Text = "رقم الهوية"
        '
        'S_IDNumber
        '
        Me.S_IDNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_IDNumber.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_IDNumber.Location = New System.Drawing.Point(818, 97)
        Me.S_IDNumber.Name = "S_IDNumber"
        Me.S_IDNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_IDNumber.Size = New System.Drawing.Size(96, 20)
        Me.S_IDNumber.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label10.Location = New System.Drawing.Point(732, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 243
        Me.Label10.Text = "اسم الموظف"
        '
        'S_ArName
        '
        Me.S_ArName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_ArName.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_ArName.Location = New System.Drawing.Point(552, 49)
        Me.S_ArName.Name = "S_ArName"
        Me.S_ArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_ArName.Size = New System.Drawing.Size(174, 20)
        Me.S_ArName.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label7.Location = New System.Drawing.Point(732, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 256
        Me.Label7.Text = "الجنسية"
        '
        'S_Nationality
        '
        Me.S_Nationality.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_Nationality.BackColor = System.Drawing.SystemColors.Control
        Me.S_Nationality.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_Nationality.FormattingEnabled = True
        Me.S_Nationality.Location = New System.Drawing.Point(578, 96)
        Me.S_Nationality.Name = "S_Nationality"
        Me.S_Nationality.Size = New System.Drawing.Size(148, 21)
        Me.S_Nationality.TabIndex = 9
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
        Me.Button4.Location = New System.Drawing.Point(552, 96)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 21)
        Me.Button4.TabIndex = 274
        Me.Button4.TabStop = False
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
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
        Me.Button12.Location = New System.Drawing.Point(216, 49)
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
        Me.Label16.Location = New System.Drawing.Point(434, 54)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 13)
        Me.Label16.TabIndex = 281
        Me.Label16.Text = "حالة العمل الحالية"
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
        Me.Button13.Location = New System.Drawing.Point(273, 96)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(25, 21)
        Me.Button13.TabIndex = 285
        Me.Button13.TabStop = False
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label18.Location = New System.Drawing.Point(434, 102)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 13)
        Me.Label18.TabIndex = 284
        Me.Label18.Text = "نوع التنبيه"
        '
        'S_TblKind
        '
        Me.S_TblKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_TblKind.BackColor = System.Drawing.SystemColors.Control
        Me.S_TblKind.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_TblKind.FormattingEnabled = True
        Me.S_TblKind.Items.AddRange(New Object() {"جواز السفر", "الهوية", "التأمين الطبي", "رخصة العمل", "الشهادة الصحية", "رخصة القيادة", "الرخصه الإضافية", "عقد العمل", "الأجازة", "دفعات السكن"})
        Me.S_TblKind.Location = New System.Drawing.Point(301, 96)
        Me.S_TblKind.Name = "S_TblKind"
        Me.S_TblKind.Size = New System.Drawing.Size(127, 21)
        Me.S_TblKind.TabIndex = 6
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
        Me.atoz.Location = New System.Drawing.Point(781, 166)
        Me.atoz.Name = "atoz"
        Me.atoz.Size = New System.Drawing.Size(43, 32)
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
        Me.Button16.Location = New System.Drawing.Point(216, 73)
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
        Me.Label17.Location = New System.Drawing.Point(434, 77)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(92, 13)
        Me.Label17.TabIndex = 310
        Me.Label17.Text = "موقع العمل الحالي"
        '
        'S_EmploStatus
        '
        Me.S_EmploStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_EmploStatus.BackColor = System.Drawing.SystemColors.Control
        Me.S_EmploStatus.DropDownWidth = 350
        Me.S_EmploStatus.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_EmploStatus.FormattingEnabled = True
        Me.S_EmploStatus.Location = New System.Drawing.Point(243, 49)
        Me.S_EmploStatus.Name = "S_EmploStatus"
        Me.S_EmploStatus.Size = New System.Drawing.Size(185, 21)
        Me.S_EmploStatus.TabIndex = 11
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label25.Location = New System.Drawing.Point(920, 77)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(63, 13)
        Me.Label25.TabIndex = 323
        Me.Label25.Text = "الرقم الخاص"
        '
        'S_SpecialID
        '
        Me.S_SpecialID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_SpecialID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_SpecialID.Location = New System.Drawing.Point(818, 73)
        Me.S_SpecialID.Name = "S_SpecialID"
        Me.S_SpecialID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_SpecialID.Size = New System.Drawing.Size(96, 20)
        Me.S_SpecialID.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label2.Location = New System.Drawing.Point(732, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 325
        Me.Label2.Text = "الاسم الأجنبي"
        '
        'S_EnName
        '
        Me.S_EnName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_EnName.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_EnName.Location = New System.Drawing.Point(552, 73)
        Me.S_EnName.Name = "S_EnName"
        Me.S_EnName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_EnName.Size = New System.Drawing.Size(174, 20)
        Me.S_EnName.TabIndex = 5
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label20.Location = New System.Drawing.Point(920, 123)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 13)
        Me.Label20.TabIndex = 327
        Me.Label20.Text = "رقم الجواز"
        '
        'S_PassportNumber
        '
        Me.S_PassportNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_PassportNumber.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_PassportNumber.Location = New System.Drawing.Point(818, 121)
        Me.S_PassportNumber.Name = "S_PassportNumber"
        Me.S_PassportNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_PassportNumber.Size = New System.Drawing.Size(96, 20)
        Me.S_PassportNumber.TabIndex = 3
        '
        'm_GID
        '
        Me.m_GID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m_GID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.m_GID.Location = New System.Drawing.Point(1045, 174)
        Me.m_GID.Name = "m_GID"
        Me.m_GID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.m_GID.Size = New System.Drawing.Size(67, 20)
        Me.m_GID.TabIndex = 333
        Me.m_GID.Visible = False
        '
        'S_EOrgID
        '
        Me.S_EOrgID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_EOrgID.Enabled = False
        Me.S_EOrgID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_EOrgID.Location = New System.Drawing.Point(173, 73)
        Me.S_EOrgID.Name = "S_EOrgID"
        Me.S_EOrgID.ReadOnly = True
        Me.S_EOrgID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_EOrgID.Size = New System.Drawing.Size(41, 20)
        Me.S_EOrgID.TabIndex = 334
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
        Me.Button11.Location = New System.Drawing.Point(146, 73)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(25, 21)
        Me.Button11.TabIndex = 335
        Me.Button11.TabStop = False
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'S_EOrgArName
        '
        Me.S_EOrgArName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_EOrgArName.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_EOrgArName.Location = New System.Drawing.Point(243, 73)
        Me.S_EOrgArName.Name = "S_EOrgArName"
        Me.S_EOrgArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_EOrgArName.Size = New System.Drawing.Size(185, 20)
        Me.S_EOrgArName.TabIndex = 12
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
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.ImageIndex = 15
        Me.Button2.ImageList = Me.ImageList4
        Me.Button2.Location = New System.Drawing.Point(974, 202)
        Me.Button2.Name = "Button2"
        Me.Button2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Button2.Size = New System.Drawing.Size(98, 66)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "تفاصيل التنبيه"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList3
        Me.Button1.Location = New System.Drawing.Point(273, 121)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 21)
        Me.Button1.TabIndex = 338
        Me.Button1.TabStop = False
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label4.Location = New System.Drawing.Point(434, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 337
        Me.Label4.Text = "فترة الإنتهاء"
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"لم ينتهي بعد", "ينتهي اليوم", "انتهي بالفعل"})
        Me.ComboBox1.Location = New System.Drawing.Point(301, 121)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(127, 21)
        Me.ComboBox1.TabIndex = 336
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Enabled = False
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.ImageKey = "icons8-create-50.png"
        Me.Button3.ImageList = Me.ImageList4
        Me.Button3.Location = New System.Drawing.Point(1138, 202)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(98, 66)
        Me.Button3.TabIndex = 339
        Me.Button3.Text = "إشعار صرف"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Enabled = False
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label5.Location = New System.Drawing.Point(1118, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 345
        Me.Label5.Text = "إلى تاريخ"
        '
        'DTP2
        '
        Me.DTP2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP2.Enabled = False
        Me.DTP2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DTP2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP2.Location = New System.Drawing.Point(993, 97)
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
        Me.DateTo.Enabled = False
        Me.DateTo.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DateTo.Location = New System.Drawing.Point(1015, 97)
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
        Me.DTP1.Enabled = False
        Me.DTP1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(993, 73)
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
        Me.DateFrom.Enabled = False
        Me.DateFrom.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DateFrom.Location = New System.Drawing.Point(1015, 73)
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
        Me.Label6.Enabled = False
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label6.Location = New System.Drawing.Point(1118, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 13)
        Me.Label6.TabIndex = 354
        Me.Label6.Text = "تنتهي من  تاريخ ميلادي"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label9.Location = New System.Drawing.Point(1118, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 13)
        Me.Label9.TabIndex = 357
        Me.Label9.Text = "البحث في"
        '
        'SearchIn
        '
        Me.SearchIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchIn.BackColor = System.Drawing.SystemColors.Control
        Me.SearchIn.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.SearchIn.FormattingEnabled = True
        Me.SearchIn.Items.AddRange(New Object() {"الكل", "تنتهي في الفترة"})
        Me.SearchIn.Location = New System.Drawing.Point(993, 49)
        Me.SearchIn.Name = "SearchIn"
        Me.SearchIn.Size = New System.Drawing.Size(119, 21)
        Me.SearchIn.TabIndex = 356
        Me.SearchIn.Text = "الكل"
        '
        'GroupsText
        '
        Me.GroupsText.Location = New System.Drawing.Point(301, 163)
        Me.GroupsText.Name = "GroupsText"
        Me.GroupsText.Size = New System.Drawing.Size(127, 20)
        Me.GroupsText.TabIndex = 358
        Me.GroupsText.Visible = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.ImageIndex = 10
        Me.Button5.ImageList = Me.ImageList1
        Me.Button5.Location = New System.Drawing.Point(974, 318)
        Me.Button5.Name = "Button5"
        Me.Button5.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Button5.Size = New System.Drawing.Size(98, 61)
        Me.Button5.TabIndex = 359
        Me.Button5.Text = "ملف الموظف"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button5.UseVisualStyleBackColor = False
        '
        'All_Attention
        '
        Me.AcceptButton = Me.Button9
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1249, 639)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupsText)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.SearchIn)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DTP2)
        Me.Controls.Add(Me.DateTo)
        Me.Controls.Add(Me.DTP1)
        Me.Controls.Add(Me.DateFrom)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.S_EOrgArName)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.S_EOrgID)
        Me.Controls.Add(Me.m_GID)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.S_PassportNumber)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.S_EnName)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.S_SpecialID)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.S_EmploStatus)
        Me.Controls.Add(Me.atoz)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.S_TblKind)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.S_Nationality)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.S_ArName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.S_IDNumber)
        Me.Controls.Add(Me.coo)
        Me.Controls.Add(Me.m_Emplo_oto)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.S_GID)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ListView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "All_Attention"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "التنبيهات"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.GroupsText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents S_GID As System.Windows.Forms.TextBox
    Friend WithEvents Emplo_oto As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents m_Emplo_oto As System.Windows.Forms.TextBox
    Friend WithEvents coo As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents S_IDNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents S_ArName As System.Windows.Forms.TextBox
    Friend WithEvents SpecialID As System.Windows.Forms.ColumnHeader
    Friend WithEvents EnName As System.Windows.Forms.ColumnHeader
    Friend WithEvents Nationality As System.Windows.Forms.ColumnHeader
    Friend WithEvents ArName As System.Windows.Forms.ColumnHeader
    Friend WithEvents GID As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents S_Nationality As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents S_TblKind As System.Windows.Forms.ComboBox
    Friend WithEvents atoz As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents S_EmploStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents S_SpecialID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents S_EnName As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents S_PassportNumber As System.Windows.Forms.TextBox
    Friend WithEvents m_GID As System.Windows.Forms.TextBox
    Friend WithEvents S_EOrgID As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents S_EOrgArName As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents EndDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents Steu As System.Windows.Forms.ColumnHeader
    Friend WithEvents Dayes As System.Windows.Forms.ColumnHeader
    Friend WithEvents OrgArName As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DTP2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTo As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateFrom As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SearchIn As System.Windows.Forms.ComboBox
    Friend WithEvents type As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupsText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ImageList4 As System.Windows.Forms.ImageList
    Friend WithEvents oto_sub As System.Windows.Forms.ColumnHeader
    Friend WithEvents KindNumber As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class

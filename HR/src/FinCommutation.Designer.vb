<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FinCommutation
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FinCommutation))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.S_GID = New System.Windows.Forms.TextBox()
        Me.Emplo_oto = New System.Windows.Forms.ColumnHeader()
        Me.ListEmplo = New System.Windows.Forms.ListView()
        Me.GID = New System.Windows.Forms.ColumnHeader()
        Me.ArName = New System.Windows.Forms.ColumnHeader()
        Me.EOrgArName = New System.Windows.Forms.ColumnHeader()
        Me.EOrgID = New System.Windows.Forms.ColumnHeader()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.S_ArName = New System.Windows.Forms.TextBox()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ImageList5 = New System.Windows.Forms.ImageList(Me.components)
        Me.atoz = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.S_EmploStatus = New System.Windows.Forms.ComboBox()
        Me.S_EOrgID = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.S_EOrgArName = New System.Windows.Forms.TextBox()
        Me.m_GID = New System.Windows.Forms.TextBox()
        Me.m_Emplo_oto = New System.Windows.Forms.TextBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.F_GID = New System.Windows.Forms.TextBox()
        Me.F_Emplo_oto = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ListEmploFin = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.id = New System.Windows.Forms.ColumnHeader()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ListOrg = New System.Windows.Forms.ListView()
        Me.OrgID = New System.Windows.Forms.ColumnHeader()
        Me.OrgArName = New System.Windows.Forms.ColumnHeader()
        Me.OrgArPrName = New System.Windows.Forms.ColumnHeader()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ListFinOrg = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Org_ID = New System.Windows.Forms.TextBox()
        Me.coo = New System.Windows.Forms.Label()
        Me.NotOnFin = New DevExpress.XtraEditors.CheckEdit()
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.NotOnFin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.ImageList1.Images.SetKeyName(20, "report.png")
        Me.ImageList1.Images.SetKeyName(21, "barcode.png")
        Me.ImageList1.Images.SetKeyName(22, "Search-52.png")
        Me.ImageList1.Images.SetKeyName(23, "Search-523232.png")
        Me.ImageList1.Images.SetKeyName(24, "Search-522525.png")
        Me.ImageList1.Images.SetKeyName(25, "icons8-add-32.png")
        Me.ImageList1.Images.SetKeyName(26, "icons8-compose-32.png")
        Me.ImageList1.Images.SetKeyName(27, "icons8-garbage-can-32.png")
        Me.ImageList1.Images.SetKeyName(28, "icons8-pencil-32.png")
        Me.ImageList1.Images.SetKeyName(29, "icons8-garbage-can-30.png")
        Me.ImageList1.Images.SetKeyName(30, "Cancel_32x32.png")
        Me.ImageList1.Images.SetKeyName(31, "Add_32x32.png")
        Me.ImageList1.Images.SetKeyName(32, "PictureShapeOutlineColor_32x32.png")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(102, 102, 102)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1312, 36)
        Me.Panel1.TabIndex = 151
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(869, -3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(443, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "تبادل المعلومات مع برنامج البصمة"
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Search-522525.png")
        Me.ImageList2.Images.SetKeyName(1, "SortAsc_32x32.png")
        Me.ImageList2.Images.SetKeyName(2, "SortDesc_32x32.png")
        Me.ImageList2.Images.SetKeyName(3, "DoubleNext_32x32.png")
        Me.ImageList2.Images.SetKeyName(4, "DoublePrev_32x32.png")
        Me.ImageList2.Images.SetKeyName(5, "Next_32x32.png")
        Me.ImageList2.Images.SetKeyName(6, "Prev_32x32.png")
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
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label14.Location = New System.Drawing.Point(509, 31)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 13)
        Me.Label14.TabIndex = 198
        Me.Label14.Text = "رقم الملف"
        '
        'S_GID
        '
        Me.S_GID.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.S_GID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_GID.Location = New System.Drawing.Point(436, 26)
        Me.S_GID.Name = "S_GID"
        Me.S_GID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_GID.Size = New System.Drawing.Size(67, 20)
        Me.S_GID.TabIndex = 0
        '
        'Emplo_oto
        '
        Me.Emplo_oto.Text = ""
        Me.Emplo_oto.Width = 0
        '
        'ListEmplo
        '
        Me.ListEmplo.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.ListEmplo.BackColor = System.Drawing.SystemColors.Window
        Me.ListEmplo.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Emplo_oto, Me.GID, Me.ArName, Me.EOrgArName, Me.EOrgID})
        Me.ListEmplo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListEmplo.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListEmplo.FullRowSelect = True
        Me.ListEmplo.GridLines = True
        Me.ListEmplo.HideSelection = False
        Me.ListEmplo.Location = New System.Drawing.Point(718, 414)
        Me.ListEmplo.MultiSelect = False
        Me.ListEmplo.Name = "ListEmplo"
        Me.ListEmplo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListEmplo.RightToLeftLayout = True
        Me.ListEmplo.Size = New System.Drawing.Size(587, 211)
        Me.ListEmplo.TabIndex = 12
        Me.ListEmplo.UseCompatibleStateImageBehavior = False
        Me.ListEmplo.View = System.Windows.Forms.View.Details
        '
        'GID
        '
        Me.GID.Text = "رقم"
        Me.GID.Width = 59
        '
        'ArName
        '
        Me.ArName.Text = "الاسم"
        Me.ArName.Width = 197
        '
        'EOrgArName
        '
        Me.EOrgArName.Text = "موقع العمل"
        Me.EOrgArName.Width = 180
        '
        'EOrgID
        '
        Me.EOrgID.Width = 0
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 0
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(5, 39)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(113, 44)
        Me.Button10.TabIndex = 16
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 0
        Me.Button9.ImageList = Me.ImageList2
        Me.Button9.Location = New System.Drawing.Point(718, 379)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(136, 32)
        Me.Button9.TabIndex = 15
        Me.Button9.Text = "عرض البحث"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label10.Location = New System.Drawing.Point(509, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 243
        Me.Label10.Text = "اسم الموظف"
        '
        'S_ArName
        '
        Me.S_ArName.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.S_ArName.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_ArName.Location = New System.Drawing.Point(358, 49)
        Me.S_ArName.Name = "S_ArName"
        Me.S_ArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_ArName.Size = New System.Drawing.Size(145, 20)
        Me.S_ArName.TabIndex = 4
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "attache.png")
        Me.ImageList4.Images.SetKeyName(1, "icons8-Barcode-64.png")
        Me.ImageList4.Images.SetKeyName(2, "icons8-borrow-book-64.png")
        Me.ImageList4.Images.SetKeyName(3, "icons8-lock-64.png")
        Me.ImageList4.Images.SetKeyName(4, "icons8-microsoft-word-64.png")
        Me.ImageList4.Images.SetKeyName(5, "icons8-Paste-64.png")
        Me.ImageList4.Images.SetKeyName(6, "icons8-construction-mail-open-64.png")
        '
        'Button12
        '
        Me.Button12.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Button12.BackColor = System.Drawing.Color.Gainsboro
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.ImageIndex = 0
        Me.Button12.ImageList = Me.ImageList3
        Me.Button12.Location = New System.Drawing.Point(76, 25)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(25, 21)
        Me.Button12.TabIndex = 282
        Me.Button12.TabStop = False
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label16.Location = New System.Drawing.Point(257, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 13)
        Me.Label16.TabIndex = 281
        Me.Label16.Text = "حالة العمل الحالية"
        '
        'ImageList5
        '
        Me.ImageList5.ImageStream = CType(resources.GetObject("ImageList5.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList5.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList5.Images.SetKeyName(0, "icons8-genealogy-64.png")
        Me.ImageList5.Images.SetKeyName(1, "icons8-genealogy-64 co2py.png")
        Me.ImageList5.Images.SetKeyName(2, "icons8-genealogy-64 c3opy 2.png")
        Me.ImageList5.Images.SetKeyName(3, "icons8-genealogy-64 co3py 3.png")
        '
        'atoz
        '
        Me.atoz.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.atoz.BackColor = System.Drawing.Color.Transparent
        Me.atoz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.atoz.FlatAppearance.BorderSize = 0
        Me.atoz.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.atoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.atoz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.atoz.ImageIndex = 2
        Me.atoz.ImageList = Me.ImageList2
        Me.atoz.Location = New System.Drawing.Point(860, 377)
        Me.atoz.Name = "atoz"
        Me.atoz.Size = New System.Drawing.Size(43, 32)
        Me.atoz.TabIndex = 294
        Me.atoz.TabStop = False
        Me.atoz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.atoz.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Button16.BackColor = System.Drawing.Color.Gainsboro
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.ImageIndex = 5
        Me.Button16.ImageList = Me.ImageList3
        Me.Button16.Location = New System.Drawing.Point(76, 48)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(25, 21)
        Me.Button16.TabIndex = 311
        Me.Button16.TabStop = False
        Me.Button16.Text = "...."
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label17.Location = New System.Drawing.Point(257, 54)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(92, 13)
        Me.Label17.TabIndex = 310
        Me.Label17.Text = "موقع العمل الحالي"
        '
        'S_EmploStatus
        '
        Me.S_EmploStatus.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.S_EmploStatus.BackColor = System.Drawing.SystemColors.Control
        Me.S_EmploStatus.DropDownWidth = 350
        Me.S_EmploStatus.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_EmploStatus.FormattingEnabled = True
        Me.S_EmploStatus.Location = New System.Drawing.Point(103, 25)
        Me.S_EmploStatus.Name = "S_EmploStatus"
        Me.S_EmploStatus.Size = New System.Drawing.Size(150, 21)
        Me.S_EmploStatus.TabIndex = 11
        '
        'S_EOrgID
        '
        Me.S_EOrgID.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.S_EOrgID.Enabled = False
        Me.S_EOrgID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_EOrgID.Location = New System.Drawing.Point(33, 49)
        Me.S_EOrgID.Name = "S_EOrgID"
        Me.S_EOrgID.ReadOnly = True
        Me.S_EOrgID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_EOrgID.Size = New System.Drawing.Size(41, 20)
        Me.S_EOrgID.TabIndex = 334
        '
        'Button11
        '
        Me.Button11.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Button11.BackColor = System.Drawing.Color.Gainsboro
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.ImageIndex = 0
        Me.Button11.ImageList = Me.ImageList3
        Me.Button11.Location = New System.Drawing.Point(6, 48)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(25, 21)
        Me.Button11.TabIndex = 335
        Me.Button11.TabStop = False
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'S_EOrgArName
        '
        Me.S_EOrgArName.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.S_EOrgArName.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_EOrgArName.Location = New System.Drawing.Point(103, 49)
        Me.S_EOrgArName.Name = "S_EOrgArName"
        Me.S_EOrgArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_EOrgArName.Size = New System.Drawing.Size(150, 20)
        Me.S_EOrgArName.TabIndex = 12
        '
        'm_GID
        '
        Me.m_GID.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.m_GID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.m_GID.Location = New System.Drawing.Point(960, 387)
        Me.m_GID.Name = "m_GID"
        Me.m_GID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.m_GID.Size = New System.Drawing.Size(31, 20)
        Me.m_GID.TabIndex = 337
        Me.m_GID.Visible = False
        '
        'm_Emplo_oto
        '
        Me.m_Emplo_oto.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.m_Emplo_oto.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.m_Emplo_oto.Location = New System.Drawing.Point(923, 386)
        Me.m_Emplo_oto.Name = "m_Emplo_oto"
        Me.m_Emplo_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.m_Emplo_oto.Size = New System.Drawing.Size(31, 20)
        Me.m_Emplo_oto.TabIndex = 336
        Me.m_Emplo_oto.Visible = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.PanelControl1.Controls.Add(Me.NotOnFin)
        Me.PanelControl1.Controls.Add(Me.S_EmploStatus)
        Me.PanelControl1.Controls.Add(Me.S_GID)
        Me.PanelControl1.Controls.Add(Me.Label14)
        Me.PanelControl1.Controls.Add(Me.S_EOrgArName)
        Me.PanelControl1.Controls.Add(Me.S_ArName)
        Me.PanelControl1.Controls.Add(Me.Button11)
        Me.PanelControl1.Controls.Add(Me.Label10)
        Me.PanelControl1.Controls.Add(Me.S_EOrgID)
        Me.PanelControl1.Controls.Add(Me.Label16)
        Me.PanelControl1.Controls.Add(Me.Button16)
        Me.PanelControl1.Controls.Add(Me.Button12)
        Me.PanelControl1.Controls.Add(Me.Label17)
        Me.PanelControl1.Location = New System.Drawing.Point(718, 294)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(582, 76)
        Me.PanelControl1.TabIndex = 338
        '
        'F_GID
        '
        Me.F_GID.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.F_GID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.F_GID.Location = New System.Drawing.Point(313, 383)
        Me.F_GID.Name = "F_GID"
        Me.F_GID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.F_GID.Size = New System.Drawing.Size(29, 20)
        Me.F_GID.TabIndex = 345
        Me.F_GID.Visible = False
        '
        'F_Emplo_oto
        '
        Me.F_Emplo_oto.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.F_Emplo_oto.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.F_Emplo_oto.Location = New System.Drawing.Point(278, 383)
        Me.F_Emplo_oto.Name = "F_Emplo_oto"
        Me.F_Emplo_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.F_Emplo_oto.Size = New System.Drawing.Size(29, 20)
        Me.F_Emplo_oto.TabIndex = 344
        Me.F_Emplo_oto.Visible = False
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button4.ImageIndex = 2
        Me.Button4.ImageList = Me.ImageList2
        Me.Button4.Location = New System.Drawing.Point(303, 376)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(43, 32)
        Me.Button4.TabIndex = 343
        Me.Button4.TabStop = False
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.ImageIndex = 0
        Me.Button5.ImageList = Me.ImageList2
        Me.Button5.Location = New System.Drawing.Point(164, 376)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(136, 32)
        Me.Button5.TabIndex = 341
        Me.Button5.Text = "عرض البحث"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'ListEmploFin
        '
        Me.ListEmploFin.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.ListEmploFin.BackColor = System.Drawing.SystemColors.Window
        Me.ListEmploFin.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5, Me.id})
        Me.ListEmploFin.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListEmploFin.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListEmploFin.FullRowSelect = True
        Me.ListEmploFin.GridLines = True
        Me.ListEmploFin.HideSelection = False
        Me.ListEmploFin.Location = New System.Drawing.Point(164, 414)
        Me.ListEmploFin.MultiSelect = False
        Me.ListEmploFin.Name = "ListEmploFin"
        Me.ListEmploFin.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListEmploFin.RightToLeftLayout = True
        Me.ListEmploFin.Size = New System.Drawing.Size(477, 211)
        Me.ListEmploFin.TabIndex = 340
        Me.ListEmploFin.UseCompatibleStateImageBehavior = False
        Me.ListEmploFin.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "رقم الملف"
        Me.ColumnHeader2.Width = 65
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "الاسم"
        Me.ColumnHeader3.Width = 211
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "موقع العمل"
        Me.ColumnHeader5.Width = 180
        '
        'id
        '
        Me.id.Width = 0
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList2
        Me.Button1.Location = New System.Drawing.Point(719, 66)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 32)
        Me.Button1.TabIndex = 348
        Me.Button1.Text = "عرض البيانات"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ListOrg
        '
        Me.ListOrg.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.ListOrg.BackColor = System.Drawing.SystemColors.Window
        Me.ListOrg.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OrgID, Me.OrgArName, Me.OrgArPrName})
        Me.ListOrg.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListOrg.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListOrg.FullRowSelect = True
        Me.ListOrg.GridLines = True
        Me.ListOrg.HideSelection = False
        Me.ListOrg.Location = New System.Drawing.Point(718, 104)
        Me.ListOrg.MultiSelect = False
        Me.ListOrg.Name = "ListOrg"
        Me.ListOrg.RightToLeftLayout = True
        Me.ListOrg.Size = New System.Drawing.Size(456, 162)
        Me.ListOrg.TabIndex = 349
        Me.ListOrg.UseCompatibleStateImageBehavior = False
        Me.ListOrg.View = System.Windows.Forms.View.Details
        '
        'OrgID
        '
        Me.OrgID.Text = "رقم الفرع"
        Me.OrgID.Width = 59
        '
        'OrgArName
        '
        Me.OrgArName.Text = "اسم الفرع"
        Me.OrgArName.Width = 288
        '
        'OrgArPrName
        '
        Me.OrgArPrName.Text = "رقم الأب"
        Me.OrgArPrName.Width = 68
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(899, 66)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(275, 32)
        Me.Panel2.TabIndex = 350
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("justagain DIN", 15.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(13, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(262, 33)
        Me.Label4.TabIndex = 87
        Me.Label4.Text = "المواقع في وحدة البيايات"
        '
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel3.BackColor = System.Drawing.Color.DarkGray
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Location = New System.Drawing.Point(366, 66)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(275, 32)
        Me.Panel3.TabIndex = 353
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("justagain DIN", 15.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(13, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(262, 32)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "المواقع في وحدة البصمة"
        '
        'ListFinOrg
        '
        Me.ListFinOrg.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.ListFinOrg.BackColor = System.Drawing.SystemColors.Window
        Me.ListFinOrg.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.ListFinOrg.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListFinOrg.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListFinOrg.FullRowSelect = True
        Me.ListFinOrg.GridLines = True
        Me.ListFinOrg.HideSelection = False
        Me.ListFinOrg.Location = New System.Drawing.Point(185, 104)
        Me.ListFinOrg.MultiSelect = False
        Me.ListFinOrg.Name = "ListFinOrg"
        Me.ListFinOrg.RightToLeftLayout = True
        Me.ListFinOrg.Size = New System.Drawing.Size(456, 162)
        Me.ListFinOrg.TabIndex = 352
        Me.ListFinOrg.UseCompatibleStateImageBehavior = False
        Me.ListFinOrg.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "رقم الفرع"
        Me.ColumnHeader7.Width = 59
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "اسم الفرع"
        Me.ColumnHeader8.Width = 285
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "رقم الأب"
        Me.ColumnHeader9.Width = 70
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 0
        Me.Button2.ImageList = Me.ImageList2
        Me.Button2.Location = New System.Drawing.Point(186, 66)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(136, 32)
        Me.Button2.TabIndex = 351
        Me.Button2.Text = "عرض البيانات"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel4.BackColor = System.Drawing.Color.DarkGray
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Location = New System.Drawing.Point(1030, 376)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(275, 32)
        Me.Panel4.TabIndex = 354
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("justagain DIN", 15.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(13, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(262, 29)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "الموظفين في وحدة البيايات"
        '
        'Panel5
        '
        Me.Panel5.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel5.BackColor = System.Drawing.Color.DarkGray
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Location = New System.Drawing.Point(366, 375)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(275, 32)
        Me.Panel5.TabIndex = 356
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("justagain DIN", 15.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(14, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(262, 29)
        Me.Label6.TabIndex = 87
        Me.Label6.Text = "الموظفين في وحدة البصمة"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(348, 388)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 17)
        Me.Label7.TabIndex = 355
        Me.Label7.Text = "0"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.PanelControl2.Controls.Add(Me.TextBox1)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.TextBox2)
        Me.PanelControl2.Controls.Add(Me.TextBox3)
        Me.PanelControl2.Controls.Add(Me.Button3)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.TextBox4)
        Me.PanelControl2.Controls.Add(Me.Button6)
        Me.PanelControl2.Controls.Add(Me.Label12)
        Me.PanelControl2.Location = New System.Drawing.Point(164, 294)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(477, 76)
        Me.PanelControl2.TabIndex = 357
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TextBox1.Location = New System.Drawing.Point(297, 6)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(65, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label3.Location = New System.Drawing.Point(368, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 198
        Me.Label3.Text = "رقم الملف"
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TextBox2.Location = New System.Drawing.Point(177, 50)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox2.Size = New System.Drawing.Size(185, 20)
        Me.TextBox2.TabIndex = 12
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TextBox3.Location = New System.Drawing.Point(219, 28)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox3.Size = New System.Drawing.Size(143, 20)
        Me.TextBox3.TabIndex = 4
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Button3.BackColor = System.Drawing.Color.Gainsboro
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageIndex = 0
        Me.Button3.ImageList = Me.ImageList3
        Me.Button3.Location = New System.Drawing.Point(85, 49)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(25, 21)
        Me.Button3.TabIndex = 335
        Me.Button3.TabStop = False
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label9.Location = New System.Drawing.Point(368, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 243
        Me.Label9.Text = "اسم الموظف"
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.TextBox4.Enabled = False
        Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TextBox4.Location = New System.Drawing.Point(112, 50)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox4.Size = New System.Drawing.Size(41, 20)
        Me.TextBox4.TabIndex = 334
        '
        'Button6
        '
        Me.Button6.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Button6.BackColor = System.Drawing.Color.Gainsboro
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageIndex = 5
        Me.Button6.ImageList = Me.ImageList3
        Me.Button6.Location = New System.Drawing.Point(155, 49)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(25, 21)
        Me.Button6.TabIndex = 311
        Me.Button6.TabStop = False
        Me.Button6.Text = "...."
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label12.Location = New System.Drawing.Point(368, 54)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 13)
        Me.Label12.TabIndex = 310
        Me.Label12.Text = "موقع العمل الحالي"
        '
        'Button7
        '
        Me.Button7.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button7.ImageIndex = 6
        Me.Button7.ImageList = Me.ImageList2
        Me.Button7.Location = New System.Drawing.Point(646, 126)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(66, 32)
        Me.Button7.TabIndex = 359
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button8.ImageIndex = 4
        Me.Button8.ImageList = Me.ImageList2
        Me.Button8.Location = New System.Drawing.Point(646, 160)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(66, 32)
        Me.Button8.TabIndex = 360
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button18.ImageIndex = 4
        Me.Button18.ImageList = Me.ImageList2
        Me.Button18.Location = New System.Drawing.Point(646, 483)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(66, 32)
        Me.Button18.TabIndex = 364
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(247, 210, 68)
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button19.ImageIndex = 6
        Me.Button19.ImageList = Me.ImageList2
        Me.Button19.Location = New System.Drawing.Point(646, 449)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(66, 32)
        Me.Button19.TabIndex = 363
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Org_ID
        '
        Me.Org_ID.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Org_ID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Org_ID.Location = New System.Drawing.Point(682, 79)
        Me.Org_ID.Name = "Org_ID"
        Me.Org_ID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Org_ID.Size = New System.Drawing.Size(31, 20)
        Me.Org_ID.TabIndex = 367
        Me.Org_ID.Visible = False
        '
        'coo
        '
        Me.coo.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.coo.AutoSize = True
        Me.coo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.coo.Location = New System.Drawing.Point(1008, 389)
        Me.coo.Name = "coo"
        Me.coo.Size = New System.Drawing.Size(16, 17)
        Me.coo.TabIndex = 368
        Me.coo.Text = "0"
        '
        'NotOnFin
        '
        Me.NotOnFin.Location = New System.Drawing.Point(74, 3)
        Me.NotOnFin.Name = "NotOnFin"
        Me.NotOnFin.Properties.Caption = "الغير موجود في وحدة البصمة"
        Me.NotOnFin.Size = New System.Drawing.Size(179, 20)
        Me.NotOnFin.TabIndex = 336
        '
        'FinCommutation
        '
        Me.AcceptButton = Me.Button9
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1312, 639)
        Me.Controls.Add(Me.coo)
        Me.Controls.Add(Me.Org_ID)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.ListFinOrg)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ListOrg)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.F_GID)
        Me.Controls.Add(Me.F_Emplo_oto)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.ListEmploFin)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.m_GID)
        Me.Controls.Add(Me.m_Emplo_oto)
        Me.Controls.Add(Me.atoz)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ListEmplo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FinCommutation"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "تبادل مع برنامج البصمة"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.NotOnFin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents ListEmplo As System.Windows.Forms.ListView
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents S_ArName As System.Windows.Forms.TextBox
    Friend WithEvents ArName As System.Windows.Forms.ColumnHeader
    Friend WithEvents GID As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList4 As System.Windows.Forms.ImageList
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents EOrgArName As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList5 As System.Windows.Forms.ImageList
    Friend WithEvents atoz As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents S_EmploStatus As System.Windows.Forms.ComboBox
    Friend WithEvents S_EOrgID As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents S_EOrgArName As System.Windows.Forms.TextBox
    Friend WithEvents EOrgID As System.Windows.Forms.ColumnHeader
    Friend WithEvents m_GID As System.Windows.Forms.TextBox
    Friend WithEvents m_Emplo_oto As System.Windows.Forms.TextBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents F_GID As System.Windows.Forms.TextBox
    Friend WithEvents F_Emplo_oto As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ListEmploFin As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListOrg As System.Windows.Forms.ListView
    Friend WithEvents OrgID As System.Windows.Forms.ColumnHeader
    Friend WithEvents OrgArName As System.Windows.Forms.ColumnHeader
    Friend WithEvents OrgArPrName As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ListFinOrg As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents id As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Org_ID As System.Windows.Forms.TextBox
    Friend WithEvents coo As System.Windows.Forms.Label
    Friend WithEvents NotOnFin As DevExpress.XtraEditors.CheckEdit
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PupUpAttention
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PupUpAttention))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Emplo_oto = New System.Windows.Forms.ColumnHeader()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.GID = New System.Windows.Forms.ColumnHeader()
        Me.type = New System.Windows.Forms.ColumnHeader()
        Me.SpecialID = New System.Windows.Forms.ColumnHeader()
        Me.ArName = New System.Windows.Forms.ColumnHeader()
        Me.EnName = New System.Windows.Forms.ColumnHeader()
        Me.Nationality = New System.Windows.Forms.ColumnHeader()
        Me.OrgArName = New System.Windows.Forms.ColumnHeader()
        Me.EndDate = New System.Windows.Forms.ColumnHeader()
        Me.Steu = New System.Windows.Forms.ColumnHeader()
        Me.Dayes = New System.Windows.Forms.ColumnHeader()
        Me.oto_sub = New System.Windows.Forms.ColumnHeader()
        Me.KindNumber = New System.Windows.Forms.ColumnHeader()
        Me.TblName = New System.Windows.Forms.ColumnHeader()
        Me.m_Emplo_oto = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.coo = New System.Windows.Forms.Label()
        Me.atoz = New System.Windows.Forms.Button()
        Me.m_GID = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupsText = New DevExpress.XtraEditors.TextEdit()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.S_TblKind = New System.Windows.Forms.ComboBox()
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
        Me.Panel1.BackColor = System.Drawing.Color.SeaGreen
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1127, 36)
        Me.Panel1.TabIndex = 151
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(884, -5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(243, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "تنبيهات الموظفين"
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
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Emplo_oto, Me.GID, Me.type, Me.SpecialID, Me.ArName, Me.EnName, Me.Nationality, Me.OrgArName, Me.EndDate, Me.Steu, Me.Dayes, Me.oto_sub, Me.KindNumber, Me.TblName})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListView1.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.ListView1.Location = New System.Drawing.Point(12, 133)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListView1.RightToLeftLayout = True
        Me.ListView1.Size = New System.Drawing.Size(997, 364)
        Me.ListView1.TabIndex = 12
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'GID
        '
        Me.GID.Tag = "GID"
        Me.GID.Text = "رقم "
        Me.GID.Width = 54
        '
        'type
        '
        Me.type.Tag = "type"
        Me.type.Text = "نوع التنبيه"
        Me.type.Width = 110
        '
        'SpecialID
        '
        Me.SpecialID.Tag = "SpecialID"
        Me.SpecialID.Text = "الرقم الخاص"
        Me.SpecialID.Width = 72
        '
        'ArName
        '
        Me.ArName.Tag = "ArName"
        Me.ArName.Text = "الاسم"
        Me.ArName.Width = 141
        '
        'EnName
        '
        Me.EnName.Tag = "EnName"
        Me.EnName.Text = "الاسم أجنبي"
        Me.EnName.Width = 146
        '
        'Nationality
        '
        Me.Nationality.Tag = "Nationality"
        Me.Nationality.Text = "الجنسية"
        Me.Nationality.Width = 62
        '
        'OrgArName
        '
        Me.OrgArName.Tag = "EOrgArName"
        Me.OrgArName.Text = "موقع العمل"
        Me.OrgArName.Width = 196
        '
        'EndDate
        '
        Me.EndDate.Tag = "EndDate"
        Me.EndDate.Text = "تاريخ الإنتهاء"
        Me.EndDate.Width = 83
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
        Me.Dayes.Width = 54
        '
        'oto_sub
        '
        Me.oto_sub.Tag = "oto_sub"
        Me.oto_sub.Text = "oto_sub"
        Me.oto_sub.Width = 0
        '
        'KindNumber
        '
        Me.KindNumber.Tag = "KindNumber"
        Me.KindNumber.Text = "رقم الوثيقة - المستند"
        Me.KindNumber.Width = 0
        '
        'TblName
        '
        Me.TblName.Tag = "TblName"
        Me.TblName.Text = "TblName"
        Me.TblName.Width = 0
        '
        'm_Emplo_oto
        '
        Me.m_Emplo_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m_Emplo_oto.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.m_Emplo_oto.Location = New System.Drawing.Point(1013, 105)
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
        Me.Button10.Location = New System.Drawing.Point(12, 44)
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
        Me.Button9.Location = New System.Drawing.Point(871, 98)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(136, 32)
        Me.Button9.TabIndex = 15
        Me.Button9.Text = "تحديث"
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
        Me.Button6.Location = New System.Drawing.Point(1015, 204)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 39)
        Me.Button6.TabIndex = 14
        Me.Button6.Text = "طباعة "
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'coo
        '
        Me.coo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.coo.AutoSize = True
        Me.coo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.coo.Location = New System.Drawing.Point(800, 112)
        Me.coo.Name = "coo"
        Me.coo.Size = New System.Drawing.Size(16, 17)
        Me.coo.TabIndex = 239
        Me.coo.Text = "0"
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
        Me.atoz.Location = New System.Drawing.Point(822, 97)
        Me.atoz.Name = "atoz"
        Me.atoz.Size = New System.Drawing.Size(43, 32)
        Me.atoz.TabIndex = 294
        Me.atoz.TabStop = False
        Me.atoz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.atoz.UseVisualStyleBackColor = False
        '
        'm_GID
        '
        Me.m_GID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.m_GID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.m_GID.Location = New System.Drawing.Point(571, 98)
        Me.m_GID.Name = "m_GID"
        Me.m_GID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.m_GID.Size = New System.Drawing.Size(27, 20)
        Me.m_GID.TabIndex = 333
        Me.m_GID.Visible = False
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
        Me.Button2.Location = New System.Drawing.Point(1015, 133)
        Me.Button2.Name = "Button2"
        Me.Button2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Button2.Size = New System.Drawing.Size(100, 66)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "تفاصيل التنبيه"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupsText
        '
        Me.GroupsText.Location = New System.Drawing.Point(673, 95)
        Me.GroupsText.Name = "GroupsText"
        Me.GroupsText.Size = New System.Drawing.Size(127, 20)
        Me.GroupsText.TabIndex = 358
        Me.GroupsText.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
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
        Me.Button13.Location = New System.Drawing.Point(852, 58)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(25, 21)
        Me.Button13.TabIndex = 361
        Me.Button13.TabStop = False
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label18.Location = New System.Drawing.Point(1013, 64)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 13)
        Me.Label18.TabIndex = 360
        Me.Label18.Text = "نوع التنبيه"
        '
        'S_TblKind
        '
        Me.S_TblKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_TblKind.BackColor = System.Drawing.SystemColors.Control
        Me.S_TblKind.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_TblKind.FormattingEnabled = True
        Me.S_TblKind.Items.AddRange(New Object() {"جواز السفر", "الهوية", "التأمين الطبي", "رخصة العمل", "الشهادة الصحية", "رخصة القيادة", "الرخصه الإضافية", "عقد العمل", "الأجازة", "دفعات السكن"})
        Me.S_TblKind.Location = New System.Drawing.Point(880, 58)
        Me.S_TblKind.Name = "S_TblKind"
        Me.S_TblKind.Size = New System.Drawing.Size(127, 21)
        Me.S_TblKind.TabIndex = 359
        '
        'PupUpAttention
        '
        Me.AcceptButton = Me.Button9
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1127, 507)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.S_TblKind)
        Me.Controls.Add(Me.GroupsText)
        Me.Controls.Add(Me.m_GID)
        Me.Controls.Add(Me.atoz)
        Me.Controls.Add(Me.coo)
        Me.Controls.Add(Me.m_Emplo_oto)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ListView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PupUpAttention"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "التنبيهات"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        CType(Me.GroupsText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button6 As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Button9 As Button
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents Button10 As Button
    Friend WithEvents ImageList2 As ImageList
    Friend WithEvents ImageList3 As ImageList
    Friend WithEvents Emplo_oto As ColumnHeader
    Friend WithEvents ListView1 As ListView
    Friend WithEvents m_Emplo_oto As TextBox
    Friend WithEvents coo As Label
    Friend WithEvents SpecialID As ColumnHeader
    Friend WithEvents EnName As ColumnHeader
    Friend WithEvents Nationality As ColumnHeader
    Friend WithEvents ArName As ColumnHeader
    Friend WithEvents GID As ColumnHeader
    Friend WithEvents atoz As Button
    Friend WithEvents m_GID As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents EndDate As ColumnHeader
    Friend WithEvents Steu As ColumnHeader
    Friend WithEvents Dayes As ColumnHeader
    Friend WithEvents OrgArName As ColumnHeader
    Friend WithEvents type As ColumnHeader
    Friend WithEvents GroupsText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ImageList4 As ImageList
    Friend WithEvents oto_sub As ColumnHeader
    Friend WithEvents KindNumber As ColumnHeader
    Friend WithEvents TblName As ColumnHeader
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Button13 As Button
    Friend WithEvents Label18 As Label
    Friend WithEvents S_TblKind As ComboBox
End Class

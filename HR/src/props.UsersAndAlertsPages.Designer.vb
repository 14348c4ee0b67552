Partial Class props
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(props))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.LabelControl9.Location = New System.Drawing.Point(302, 300)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(65, 14)
        Me.LabelControl9.TabIndex = 138
        Me.LabelControl9.Text = "مكتب عمل 2"
        Me.OrgWorklic2.AllowDrop = True
        Me.OrgWorklic2.EditValue = ""
        Me.OrgWorklic2.EnterMoveNextControl = True
        Me.OrgWorklic2.Location = New System.Drawing.Point(6, 291)
        Me.OrgWorklic2.Name = "OrgWorklic2"
        Me.OrgWorklic2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OrgWorklic2.Properties.Appearance.Options.UseFont = True
        Me.OrgWorklic2.Size = New System.Drawing.Size(290, 22)
        Me.OrgWorklic2.TabIndex = 6
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl8.Location = New System.Drawing.Point(302, 273)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(65, 14)
        Me.LabelControl8.TabIndex = 136
        Me.LabelControl8.Text = "مكتب عمل 1"
        Me.OrgWorklic1.AllowDrop = True
        Me.OrgWorklic1.EditValue = ""
        Me.OrgWorklic1.EnterMoveNextControl = True
        Me.OrgWorklic1.Location = New System.Drawing.Point(6, 264)
        Me.OrgWorklic1.Name = "OrgWorklic1"
        Me.OrgWorklic1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OrgWorklic1.Properties.Appearance.Options.UseFont = True
        Me.OrgWorklic1.Size = New System.Drawing.Size(290, 22)
        Me.OrgWorklic1.TabIndex = 5
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl7.Location = New System.Drawing.Point(302, 246)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(62, 14)
        Me.LabelControl7.TabIndex = 134
        Me.LabelControl7.Text = "سجل تجاري"
        Me.OrgCommlic.AllowDrop = True
        Me.OrgCommlic.EditValue = ""
        Me.OrgCommlic.EnterMoveNextControl = True
        Me.OrgCommlic.Location = New System.Drawing.Point(6, 237)
        Me.OrgCommlic.Name = "OrgCommlic"
        Me.OrgCommlic.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OrgCommlic.Properties.Appearance.Options.UseFont = True
        Me.OrgCommlic.Size = New System.Drawing.Size(290, 22)
        Me.OrgCommlic.TabIndex = 4
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl6.Location = New System.Drawing.Point(302, 219)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(34, 14)
        Me.LabelControl6.TabIndex = 132
        Me.LabelControl6.Text = "ترخيص"
        Me.Orglicense.AllowDrop = True
        Me.Orglicense.EditValue = ""
        Me.Orglicense.EnterMoveNextControl = True
        Me.Orglicense.Location = New System.Drawing.Point(6, 210)
        Me.Orglicense.Name = "Orglicense"
        Me.Orglicense.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Orglicense.Properties.Appearance.Options.UseFont = True
        Me.Orglicense.Size = New System.Drawing.Size(290, 22)
        Me.Orglicense.TabIndex = 3
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl5.Location = New System.Drawing.Point(302, 192)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(32, 14)
        Me.LabelControl5.TabIndex = 130
        Me.LabelControl5.Text = "العنوان"
        Me.OrgAdress.AllowDrop = True
        Me.OrgAdress.EditValue = ""
        Me.OrgAdress.EnterMoveNextControl = True
        Me.OrgAdress.Location = New System.Drawing.Point(6, 183)
        Me.OrgAdress.Name = "OrgAdress"
        Me.OrgAdress.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OrgAdress.Properties.Appearance.Options.UseFont = True
        Me.OrgAdress.Size = New System.Drawing.Size(290, 22)
        Me.OrgAdress.TabIndex = 2
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl4.Location = New System.Drawing.Point(302, 165)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(58, 14)
        Me.LabelControl4.TabIndex = 128
        Me.LabelControl4.Text = "اسم أجنبي"
        Me.OrgEnName.AllowDrop = True
        Me.OrgEnName.EditValue = ""
        Me.OrgEnName.EnterMoveNextControl = True
        Me.OrgEnName.Location = New System.Drawing.Point(6, 156)
        Me.OrgEnName.Name = "OrgEnName"
        Me.OrgEnName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OrgEnName.Properties.Appearance.Options.UseFont = True
        Me.OrgEnName.Size = New System.Drawing.Size(290, 22)
        Me.OrgEnName.TabIndex = 1
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(302, 81)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(49, 14)
        Me.LabelControl1.TabIndex = 99
        Me.LabelControl1.Text = "رقم الكيان"
        Me.OrgID.Enabled = False
        Me.OrgID.Location = New System.Drawing.Point(197, 71)
        Me.OrgID.Name = "OrgID"
        Me.OrgID.ReadOnly = True
        Me.OrgID.Size = New System.Drawing.Size(99, 24)
        Me.OrgID.TabIndex = 97
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.Location = New System.Drawing.Point(302, 109)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(64, 14)
        Me.LabelControl3.TabIndex = 100
        Me.LabelControl3.Text = "رقم الرئيسي"
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Location = New System.Drawing.Point(302, 136)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(55, 14)
        Me.LabelControl2.TabIndex = 19
        Me.LabelControl2.Text = "اسم الكيان"
        Me.OrgPrID.Enabled = False
        Me.OrgPrID.Location = New System.Drawing.Point(197, 99)
        Me.OrgPrID.Name = "OrgPrID"
        Me.OrgPrID.ReadOnly = True
        Me.OrgPrID.Size = New System.Drawing.Size(99, 24)
        Me.OrgPrID.TabIndex = 98
        Me.OrgArName.AllowDrop = True
        Me.OrgArName.EditValue = ""
        Me.OrgArName.EnterMoveNextControl = True
        Me.OrgArName.Location = New System.Drawing.Point(6, 128)
        Me.OrgArName.Name = "OrgArName"
        Me.OrgArName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OrgArName.Properties.Appearance.Options.UseFont = True
        Me.OrgArName.Size = New System.Drawing.Size(290, 22)
        Me.OrgArName.TabIndex = 0
        Me.Button50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button50.BackColor = System.Drawing.Color.Transparent
        Me.Button50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button50.FlatAppearance.BorderSize = 0
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.ImageIndex = 10
        Me.Button50.ImageList = Me.ImageList4
        Me.Button50.Location = New System.Drawing.Point(5, 28)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(28, 23)
        Me.Button50.TabIndex = 277
        Me.Button50.UseVisualStyleBackColor = False
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "sheduled_task.png")
        Me.ImageList4.Images.SetKeyName(1, "Circled Play-48.png")
        Me.ImageList4.Images.SetKeyName(2, "Stop Sign-48.png")
        Me.ImageList4.Images.SetKeyName(3, "Circled Pause Filled-50.png")
        Me.ImageList4.Images.SetKeyName(4, "navigate_right2.png")
        Me.ImageList4.Images.SetKeyName(5, "Circled Play-482.png")
        Me.ImageList4.Images.SetKeyName(6, "link_add (2).png")
        Me.ImageList4.Images.SetKeyName(7, "Flow Chart-203.png")
        Me.ImageList4.Images.SetKeyName(8, "Genealogy-202.png")
        Me.ImageList4.Images.SetKeyName(9, "One Way Transition-16.png")
        Me.ImageList4.Images.SetKeyName(10, "red_line.png")
        Me.Button44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button44.BackColor = System.Drawing.Color.Transparent
        Me.Button44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button44.FlatAppearance.BorderSize = 0
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.ImageIndex = 8
        Me.Button44.ImageList = Me.ImageList4
        Me.Button44.Location = New System.Drawing.Point(5, 58)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(28, 23)
        Me.Button44.TabIndex = 276
        Me.Button44.UseVisualStyleBackColor = False
        Me.Button45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button45.BackColor = System.Drawing.Color.Transparent
        Me.Button45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.ImageIndex = 7
        Me.Button45.ImageList = Me.ImageList4
        Me.Button45.Location = New System.Drawing.Point(5, 87)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(28, 23)
        Me.Button45.TabIndex = 275
        Me.Button45.UseVisualStyleBackColor = False
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nomg, Me.OrgPrIDg, Me.OrgIDg, Me.OrgArNameg})
        Me.DataGridView1.Enabled = False
        Me.DataGridView1.Location = New System.Drawing.Point(-1, 462)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(506, 81)
        Me.DataGridView1.TabIndex = 14
        Me.nomg.DataPropertyName = "nom"
        Me.nomg.HeaderText = "nom"
        Me.nomg.Name = "nomg"
        Me.nomg.ReadOnly = True
        Me.nomg.Visible = False
        Me.OrgPrIDg.DataPropertyName = "OrgPrID"
        Me.OrgPrIDg.HeaderText = "Column1"
        Me.OrgPrIDg.Name = "OrgPrIDg"
        Me.OrgPrIDg.ReadOnly = True
        Me.OrgPrIDg.Visible = False
        Me.OrgIDg.DataPropertyName = "OrgID"
        Me.OrgIDg.HeaderText = "رقم المجلد"
        Me.OrgIDg.Name = "OrgIDg"
        Me.OrgIDg.ReadOnly = True
        Me.OrgArNameg.DataPropertyName = "OrgArName"
        Me.OrgArNameg.HeaderText = "اسم المجلد"
        Me.OrgArNameg.Name = "OrgArNameg"
        Me.OrgArNameg.ReadOnly = True
        Me.OrgArNameg.Width = 300
        Me.nom.Location = New System.Drawing.Point(46, 190)
        Me.nom.Name = "nom"
        Me.nom.Size = New System.Drawing.Size(181, 23)
        Me.nom.TabIndex = 15
        Me.Nav10.Caption = "Nav10"
        Me.Nav10.Controls.Add(Me.GroupBox11)
        Me.Nav10.Controls.Add(Me.GroupBox8)
        Me.Nav10.Controls.Add(Me.GroupBox5)
        Me.Nav10.Controls.Add(Me.GroupBox6)
        Me.Nav10.Controls.Add(Me.GroupBox3)
        Me.Nav10.Name = "Nav10"
        Me.Nav10.Size = New System.Drawing.Size(996, 527)
        Me.GroupBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.Controls.Add(Me.faw)
        Me.GroupBox11.Controls.Add(Me.project)
        Me.GroupBox11.Controls.Add(Me.eh_ros)
        Me.GroupBox11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBox11.Location = New System.Drawing.Point(8, 101)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(254, 266)
        Me.GroupBox11.TabIndex = 275
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "أخرى"
        Me.faw.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.faw.AutoSize = True
        Me.faw.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.faw.Location = New System.Drawing.Point(110, 86)
        Me.faw.Name = "faw"
        Me.faw.Size = New System.Drawing.Size(138, 20)
        Me.faw.TabIndex = 276
        Me.faw.Text = "إظهار الأشيف الخاص"
        Me.faw.UseVisualStyleBackColor = True
        Me.project.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.project.AutoSize = True
        Me.project.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.project.Location = New System.Drawing.Point(27, 56)
        Me.project.Name = "project"
        Me.project.Size = New System.Drawing.Size(221, 20)
        Me.project.TabIndex = 275
        Me.project.Text = "اسم المشروع إجباري في المعاملات"
        Me.project.UseVisualStyleBackColor = True
        Me.eh_ros.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eh_ros.AutoSize = True
        Me.eh_ros.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.eh_ros.Location = New System.Drawing.Point(28, 26)
        Me.eh_ros.Name = "eh_ros"
        Me.eh_ros.Size = New System.Drawing.Size(220, 20)
        Me.eh_ros.TabIndex = 274
        Me.eh_ros.Text = "إحالة المعاملات لرؤساء الأقسام فقط"
        Me.eh_ros.UseVisualStyleBackColor = True
        Me.GroupBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.bak_ok)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.Controls.Add(Me.Button21)
        Me.GroupBox8.Controls.Add(Me.bak)
        Me.GroupBox8.Location = New System.Drawing.Point(268, 375)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(469, 77)
        Me.GroupBox8.TabIndex = 273
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "مسار النسخ الإحتياطي"
        Me.bak_ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bak_ok.AutoSize = True
        Me.bak_ok.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.bak_ok.Location = New System.Drawing.Point(183, 18)
        Me.bak_ok.Name = "bak_ok"
        Me.bak_ok.Size = New System.Drawing.Size(178, 20)
        Me.bak_ok.TabIndex = 253
        Me.bak_ok.Text = "نسخة احتياطية عند الإغلاق"
        Me.bak_ok.UseVisualStyleBackColor = True
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(367, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 14)
        Me.Label2.TabIndex = 252
        Me.Label2.Text = "النسخة الإحتياطية"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button21.Location = New System.Drawing.Point(23, 44)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(30, 24)
        Me.Button21.TabIndex = 251
        Me.Button21.Text = "......"
        Me.Button21.UseVisualStyleBackColor = True
        Me.bak.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bak.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.bak.Location = New System.Drawing.Point(59, 44)
        Me.bak.Name = "bak"
        Me.bak.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bak.Size = New System.Drawing.Size(302, 24)
        Me.bak.TabIndex = 250
        Me.bak.Text = "ddd."
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.tar_kesm)
        Me.GroupBox5.Controls.Add(Me.tar_nom_tak)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.DateEdit1)
        Me.GroupBox5.Controls.Add(Me.oto)
        Me.GroupBox5.Controls.Add(Me.tar_nom_3)
        Me.GroupBox5.Controls.Add(Me.tar_nom_2)
        Me.GroupBox5.Controls.Add(Me.tar_nom_1)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBox5.Location = New System.Drawing.Point(268, 101)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(469, 180)
        Me.GroupBox5.TabIndex = 269
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "إعدادات الترقيم الآلي"
        Me.tar_kesm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tar_kesm.AutoSize = True
        Me.tar_kesm.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.tar_kesm.Location = New System.Drawing.Point(295, 80)
        Me.tar_kesm.Name = "tar_kesm"
        Me.tar_kesm.Size = New System.Drawing.Size(144, 20)
        Me.tar_kesm.TabIndex = 273
        Me.tar_kesm.Text = "ترقيم منفصل للأقسام"
        Me.tar_kesm.UseVisualStyleBackColor = True
        Me.tar_nom_tak.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tar_nom_tak.BackColor = System.Drawing.SystemColors.Control
        Me.tar_nom_tak.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tar_nom_tak.FormattingEnabled = True
        Me.tar_nom_tak.Items.AddRange(New Object() {"بلا", "آخر تقسيم", "رمز القسم"})
        Me.tar_nom_tak.Location = New System.Drawing.Point(300, 150)
        Me.tar_nom_tak.Name = "tar_nom_tak"
        Me.tar_nom_tak.Size = New System.Drawing.Size(139, 24)
        Me.tar_nom_tak.TabIndex = 263
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(300, 130)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(141, 14)
        Me.Label16.TabIndex = 264
        Me.Label16.Text = "استخدام التقسيم مع الرقم"
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(6, 86)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Size = New System.Drawing.Size(100, 20)
        Me.DateEdit1.TabIndex = 271
        Me.DateEdit1.Visible = False
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.oto.Location = New System.Drawing.Point(6, 56)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(58, 24)
        Me.oto.TabIndex = 272
        Me.oto.Visible = False
        Me.tar_nom_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tar_nom_3.AutoSize = True
        Me.tar_nom_3.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.tar_nom_3.Location = New System.Drawing.Point(270, 106)
        Me.tar_nom_3.Name = "tar_nom_3"
        Me.tar_nom_3.Size = New System.Drawing.Size(169, 20)
        Me.tar_nom_3.TabIndex = 217
        Me.tar_nom_3.Text = "إغلاق التعديل على الترقيم"
        Me.tar_nom_3.UseVisualStyleBackColor = True
        Me.tar_nom_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tar_nom_2.AutoSize = True
        Me.tar_nom_2.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.tar_nom_2.Location = New System.Drawing.Point(264, 54)
        Me.tar_nom_2.Name = "tar_nom_2"
        Me.tar_nom_2.Size = New System.Drawing.Size(175, 20)
        Me.tar_nom_2.TabIndex = 216
        Me.tar_nom_2.Text = "ترقيم الوارد متصل مع الصادر"
        Me.tar_nom_2.UseVisualStyleBackColor = True
        Me.tar_nom_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tar_nom_1.AutoSize = True
        Me.tar_nom_1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.tar_nom_1.Location = New System.Drawing.Point(129, 28)
        Me.tar_nom_1.Name = "tar_nom_1"
        Me.tar_nom_1.Size = New System.Drawing.Size(310, 20)
        Me.tar_nom_1.TabIndex = 215
        Me.tar_nom_1.Text = "ترقيم منفصل لأنواع المعاملات ( عام - سري - خاص )"
        Me.tar_nom_1.UseVisualStyleBackColor = True
        Me.GroupBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.s_khas)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.w_khas)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBox6.Location = New System.Drawing.Point(268, 287)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(469, 85)
        Me.GroupBox6.TabIndex = 268
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "الوارد ، الصادر الخاص"
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(300, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(163, 24)
        Me.Label10.TabIndex = 213
        Me.Label10.Text = "تغيير اسم الصادر الخاص إلى"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.s_khas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s_khas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s_khas.Location = New System.Drawing.Point(164, 52)
        Me.s_khas.Name = "s_khas"
        Me.s_khas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.s_khas.Size = New System.Drawing.Size(130, 24)
        Me.s_khas.TabIndex = 212
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(300, 24)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(157, 24)
        Me.Label28.TabIndex = 211
        Me.Label28.Text = "تغيير اسم الوارد الخاص إلى"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.w_khas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.w_khas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.w_khas.Location = New System.Drawing.Point(164, 24)
        Me.w_khas.Name = "w_khas"
        Me.w_khas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.w_khas.Size = New System.Drawing.Size(130, 24)
        Me.w_khas.TabIndex = 210
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.use_server_date)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.share_on)
        Me.GroupBox3.Controls.Add(Me.nombers)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.date_kind)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 15)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(729, 83)
        Me.GroupBox3.TabIndex = 261
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "التقويم"
        Me.use_server_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.use_server_date.AutoSize = True
        Me.use_server_date.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.use_server_date.Location = New System.Drawing.Point(99, 49)
        Me.use_server_date.Name = "use_server_date"
        Me.use_server_date.Size = New System.Drawing.Size(149, 20)
        Me.use_server_date.TabIndex = 267
        Me.use_server_date.Text = "استخدام تاريخ السيرفر"
        Me.use_server_date.UseVisualStyleBackColor = True
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label39.ForeColor = System.Drawing.Color.Maroon
        Me.Label39.Location = New System.Drawing.Point(306, 29)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(191, 14)
        Me.Label39.TabIndex = 266
        Me.Label39.Text = "يتحكم في التسلسل التلقائي والبحث"
        Me.share_on.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.share_on.AutoSize = True
        Me.share_on.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.share_on.Location = New System.Drawing.Point(319, 53)
        Me.share_on.Name = "share_on"
        Me.share_on.Size = New System.Drawing.Size(175, 20)
        Me.share_on.TabIndex = 265
        Me.share_on.Text = "لا تتحكم في إعدادات الجهاز"
        Me.share_on.UseVisualStyleBackColor = True
        Me.nombers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nombers.BackColor = System.Drawing.SystemColors.Control
        Me.nombers.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.nombers.FormattingEnabled = True
        Me.nombers.Items.AddRange(New Object() {"عربية", "إنجليزية"})
        Me.nombers.Location = New System.Drawing.Point(500, 49)
        Me.nombers.Name = "nombers"
        Me.nombers.Size = New System.Drawing.Size(121, 24)
        Me.nombers.TabIndex = 263
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(627, 56)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(68, 14)
        Me.Label25.TabIndex = 264
        Me.Label25.Text = "شكل الأرقام"
        Me.date_kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_kind.BackColor = System.Drawing.SystemColors.Control
        Me.date_kind.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.date_kind.FormattingEnabled = True
        Me.date_kind.Items.AddRange(New Object() {"ميلادي", "هجري"})
        Me.date_kind.Location = New System.Drawing.Point(500, 19)
        Me.date_kind.Name = "date_kind"
        Me.date_kind.Size = New System.Drawing.Size(121, 24)
        Me.date_kind.TabIndex = 261
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label24.Location = New System.Drawing.Point(627, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(93, 14)
        Me.Label24.TabIndex = 262
        Me.Label24.Text = "التقويم الأساسي"
        Me.Nav7.Caption = "المستخدمين والصلاحيات"
        Me.Nav7.Controls.Add(Me.Button55)
        Me.Nav7.Controls.Add(Me.Button54)
        Me.Nav7.Controls.Add(Me.Label38)
        Me.Nav7.Controls.Add(Me.sr_user)
        Me.Nav7.Controls.Add(Me.Label14)
        Me.Nav7.Controls.Add(Me.a33)
        Me.Nav7.Controls.Add(Me.Button17)
        Me.Nav7.Controls.Add(Me.Button25)
        Me.Nav7.Controls.Add(Me.Button32)
        Me.Nav7.Controls.Add(Me.users_list)
        Me.Nav7.ImageOptions.SvgImage = CType(resources.GetObject("Nav7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Nav7.Name = "Nav7"
        Me.Nav7.Size = New System.Drawing.Size(1233, 600)
        Me.Button55.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button55.BackColor = System.Drawing.Color.Gainsboro
        Me.Button55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button55.FlatAppearance.BorderSize = 0
        Me.Button55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Button55.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button55.ImageIndex = 0
        Me.Button55.Location = New System.Drawing.Point(659, 8)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(46, 21)
        Me.Button55.TabIndex = 304
        Me.Button55.TabStop = False
        Me.Button55.Text = "بحث"
        Me.Button55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button55.UseVisualStyleBackColor = False
        Me.Button54.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button54.BackColor = System.Drawing.Color.Gainsboro
        Me.Button54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button54.FlatAppearance.BorderSize = 0
        Me.Button54.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button54.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button54.ImageIndex = 0
        Me.Button54.ImageList = Me.ImageList5
        Me.Button54.Location = New System.Drawing.Point(711, 8)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(25, 21)
        Me.Button54.TabIndex = 303
        Me.Button54.TabStop = False
        Me.Button54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button54.UseVisualStyleBackColor = False
        Me.ImageList5.ImageStream = CType(resources.GetObject("ImageList5.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList5.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList5.Images.SetKeyName(0, "Delete-16.png")
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label38.Location = New System.Drawing.Point(934, 12)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(156, 13)
        Me.Label38.TabIndex = 247
        Me.Label38.Text = "بحث عن مستخدم بإسم الموظف"
        Me.sr_user.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sr_user.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.sr_user.Location = New System.Drawing.Point(740, 9)
        Me.sr_user.Name = "sr_user"
        Me.sr_user.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sr_user.Size = New System.Drawing.Size(188, 20)
        Me.sr_user.TabIndex = 246
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(1071, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(153, 26)
        Me.Label14.TabIndex = 237
        Me.Label14.Text = "مستخدمي البرنامج"
        Me.a33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a33.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a33.Location = New System.Drawing.Point(407, 177)
        Me.a33.Name = "a33"
        Me.a33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.a33.Size = New System.Drawing.Size(58, 24)
        Me.a33.TabIndex = 98
        Me.a33.Visible = False
        Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button17.ImageIndex = 2
        Me.Button17.ImageList = Me.imagelistsmallbutt
        Me.Button17.Location = New System.Drawing.Point(352, 35)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(113, 39)
        Me.Button17.TabIndex = 95
        Me.Button17.Text = "جديد"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        Me.Button25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button25.BackColor = System.Drawing.SystemColors.Control
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button25.ImageIndex = 3
        Me.Button25.ImageList = Me.imagelistsmallbutt
        Me.Button25.Location = New System.Drawing.Point(352, 79)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(113, 39)
        Me.Button25.TabIndex = 96
        Me.Button25.Text = "تعديل"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.UseVisualStyleBackColor = False
        Me.Button32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button32.BackColor = System.Drawing.SystemColors.Control
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button32.ImageIndex = 1
        Me.Button32.ImageList = Me.imagelistsmallbutt
        Me.Button32.Location = New System.Drawing.Point(352, 123)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(113, 39)
        Me.Button32.TabIndex = 97
        Me.Button32.Text = "حذف"
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.UseVisualStyleBackColor = False
        Me.users_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.users_list.BackColor = System.Drawing.SystemColors.Window
        Me.users_list.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.UserName, Me.FullName, Me.ULevel, Me.UserPositionName, Me.Stop0})
        Me.users_list.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.users_list.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.users_list.FullRowSelect = True
        Me.users_list.GridLines = True
        Me.users_list.HideSelection = False
        Me.users_list.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem4})
        Me.users_list.Location = New System.Drawing.Point(473, 35)
        Me.users_list.MultiSelect = False
        Me.users_list.Name = "users_list"
        Me.users_list.RightToLeftLayout = True
        Me.users_list.Size = New System.Drawing.Size(749, 544)
        Me.users_list.TabIndex = 94
        Me.users_list.UseCompatibleStateImageBehavior = False
        Me.users_list.View = System.Windows.Forms.View.Details
        Me.ColumnHeader7.Width = 0
        Me.UserName.Text = "اسم المستخدم"
        Me.UserName.Width = 130
        Me.FullName.Text = "اسم الموظف"
        Me.FullName.Width = 225
        Me.ULevel.Text = "الصلاحية"
        Me.ULevel.Width = 110
        Me.UserPositionName.Text = "الموقع الوظيفي"
        Me.UserPositionName.Width = 167
        Me.Stop0.Text = "نشط/موقوف"
        Me.Stop0.Width = 86
        Me.Nav4.Caption = "المستندات و التنبيهات"
        Me.Nav4.Controls.Add(Me.Button5)
        Me.Nav4.Controls.Add(Me.PropDocKind_oto)
        Me.Nav4.Controls.Add(Me.Button6)
        Me.Nav4.Controls.Add(Me.Button7)
        Me.Nav4.Controls.Add(Me.Button8)
        Me.Nav4.Controls.Add(Me.ListDoc)
        Me.Nav4.Controls.Add(Me.GroupControl2)
        Me.Nav4.ImageOptions.SvgImage = CType(resources.GetObject("Nav4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Nav4.Name = "Nav4"
        Me.Nav4.Size = New System.Drawing.Size(1233, 600)
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.ImageIndex = 5
        Me.Button5.ImageList = Me.imagelistsmallbutt
        Me.Button5.Location = New System.Drawing.Point(1141, 48)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(82, 31)
        Me.Button5.TabIndex = 312
        Me.Button5.Text = "تحديث"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        Me.PropDocKind_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropDocKind_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PropDocKind_oto.Location = New System.Drawing.Point(919, 14)
        Me.PropDocKind_oto.Name = "PropDocKind_oto"
        Me.PropDocKind_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PropDocKind_oto.Size = New System.Drawing.Size(80, 24)
        Me.PropDocKind_oto.TabIndex = 311
        Me.PropDocKind_oto.Tag = "Num"
        Me.PropDocKind_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PropDocKind_oto.Visible = False
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageIndex = 4
        Me.Button6.ImageList = Me.imagelistsmallbutt
        Me.Button6.Location = New System.Drawing.Point(1141, 122)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(82, 31)
        Me.Button6.TabIndex = 310
        Me.Button6.Text = "تعديل"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.ImageIndex = 2
        Me.Button7.ImageList = Me.imagelistsmallbutt
        Me.Button7.Location = New System.Drawing.Point(1141, 85)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(82, 31)
        Me.Button7.TabIndex = 309
        Me.Button7.Text = "إضافة"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = System.Drawing.SystemColors.Control
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.ImageIndex = 1
        Me.Button8.ImageList = Me.imagelistsmallbutt
        Me.Button8.Location = New System.Drawing.Point(1141, 159)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(82, 31)
        Me.Button8.TabIndex = 308
        Me.Button8.Text = "حذف"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        Me.ListDoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListDoc.BackColor = System.Drawing.SystemColors.Window
        Me.ListDoc.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader10})
        Me.ListDoc.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListDoc.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListDoc.FullRowSelect = True
        Me.ListDoc.GridLines = True
        Me.ListDoc.HideSelection = False
        Me.ListDoc.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem5})
        Me.ListDoc.Location = New System.Drawing.Point(711, 47)
        Me.ListDoc.MultiSelect = False
        Me.ListDoc.Name = "ListDoc"
        Me.ListDoc.RightToLeftLayout = True
        Me.ListDoc.Size = New System.Drawing.Size(424, 386)
        Me.ListDoc.TabIndex = 307
        Me.ListDoc.UseCompatibleStateImageBehavior = False
        Me.ListDoc.View = System.Windows.Forms.View.Details
        Me.ColumnHeader1.Text = "اوتو"
        Me.ColumnHeader1.Width = 0
        Me.ColumnHeader2.Text = "مسلسل"
        Me.ColumnHeader2.Width = 88
        Me.ColumnHeader3.Text = "نوع المستند"
        Me.ColumnHeader3.Width = 208
        Me.ColumnHeader10.Text = "مهلة التنبيه"
        Me.ColumnHeader10.Width = 77
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.Label33)
        Me.GroupControl2.Controls.Add(Me.SeparatorControl3)
        Me.GroupControl2.Controls.Add(Me.PropTransitLicenseAttention)
        Me.GroupControl2.Controls.Add(Me.Label32)
        Me.GroupControl2.Controls.Add(Me.Label17)
        Me.GroupControl2.Controls.Add(Me.SeparatorControl2)
        Me.GroupControl2.Controls.Add(Me.Label15)
        Me.GroupControl2.Controls.Add(Me.SeparatorControl1)
        Me.GroupControl2.Controls.Add(Me.PropOtherLicensesAttention)
        Me.GroupControl2.Controls.Add(Me.Label19)
        Me.GroupControl2.Controls.Add(Me.PropGovernmentLicensesAttention)
        Me.GroupControl2.Controls.Add(Me.Label20)
        Me.GroupControl2.Controls.Add(Me.PropCarMedicalAttention)
        Me.GroupControl2.Controls.Add(Me.Label21)
        Me.GroupControl2.Controls.Add(Me.PropCarCheckAttention)
        Me.GroupControl2.Controls.Add(Me.Label22)
        Me.GroupControl2.Controls.Add(Me.PropCarLicenseAttention)
        Me.GroupControl2.Controls.Add(Me.Label30)
        Me.GroupControl2.Controls.Add(Me.PropVacationAttention)
        Me.GroupControl2.Controls.Add(Me.Label31)
        Me.GroupControl2.Controls.Add(Me.PropExtraLicenseAttention)
        Me.GroupControl2.Controls.Add(Me.Label4)
        Me.GroupControl2.Controls.Add(Me.PropDrivingLicenseAttention)
        Me.GroupControl2.Controls.Add(Me.Label6)
        Me.GroupControl2.Controls.Add(Me.PropHealthLicenseAttention)
        Me.GroupControl2.Controls.Add(Me.Label12)
        Me.GroupControl2.Controls.Add(Me.PropMedicalInsuranceAttention)
        Me.GroupControl2.Controls.Add(Me.Label13)
        Me.GroupControl2.Controls.Add(Me.PropContractAttention)
        Me.GroupControl2.Controls.Add(Me.Label23)
        Me.GroupControl2.Controls.Add(Me.PropWorkeAttention)
        Me.GroupControl2.Controls.Add(Me.Label26)
        Me.GroupControl2.Controls.Add(Me.PropPassportAttention)
        Me.GroupControl2.Controls.Add(Me.Label27)
        Me.GroupControl2.Controls.Add(Me.PropIDAttention)
        Me.GroupControl2.Controls.Add(Me.Label29)
        Me.GroupControl2.Location = New System.Drawing.Point(424, 36)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(281, 556)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "إظهار التنبيهات قبل الإنتهاء بعدد أيام"
        Me.GroupControl2.Visible = False
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label33.Location = New System.Drawing.Point(179, 426)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(97, 14)
        Me.Label33.TabIndex = 70
        Me.Label33.Text = "التراخيص الحكومية"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SeparatorControl3.Location = New System.Drawing.Point(8, 423)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Size = New System.Drawing.Size(213, 23)
        Me.SeparatorControl3.TabIndex = 69
        Me.PropTransitLicenseAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropTransitLicenseAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropTransitLicenseAttention.Location = New System.Drawing.Point(23, 398)
        Me.PropTransitLicenseAttention.Name = "PropTransitLicenseAttention"
        Me.PropTransitLicenseAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropTransitLicenseAttention.TabIndex = 13
        Me.PropTransitLicenseAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class

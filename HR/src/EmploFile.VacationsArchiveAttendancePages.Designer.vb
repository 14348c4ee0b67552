Partial Class EmploFile
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmploFile))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(104, 209)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(124, 24)
        Me.Label19.TabIndex = 270
        Me.Label19.Text = "بدل إعاشة"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SalaryBasic
        '
        Me.SalaryBasic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SalaryBasic.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SalaryBasic.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.SalaryBasic.Location = New System.Drawing.Point(18, 65)
        Me.SalaryBasic.Name = "SalaryBasic"
        Me.SalaryBasic.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SalaryBasic.Size = New System.Drawing.Size(80, 24)
        Me.SalaryBasic.TabIndex = 1
        Me.SalaryBasic.Tag = "Num"
        Me.SalaryBasic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SalaryContact
        '
        Me.SalaryContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SalaryContact.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.SalaryContact.Location = New System.Drawing.Point(18, 238)
        Me.SalaryContact.Name = "SalaryContact"
        Me.SalaryContact.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SalaryContact.Size = New System.Drawing.Size(80, 24)
        Me.SalaryContact.TabIndex = 7
        Me.SalaryContact.Tag = "Num"
        Me.SalaryContact.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CostCenterID
        '
        Me.CostCenterID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CostCenterID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.CostCenterID.Location = New System.Drawing.Point(609, 387)
        Me.CostCenterID.Name = "CostCenterID"
        Me.CostCenterID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CostCenterID.Size = New System.Drawing.Size(25, 20)
        Me.CostCenterID.TabIndex = 310
        Me.CostCenterID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NavP13
        '
        Me.NavP13.Caption = "أرشيف الوثائق والمستندات"
        Me.NavP13.Controls.Add(Me.OldFileName)
        Me.NavP13.Controls.Add(Me.SimpleButton3)
        Me.NavP13.Controls.Add(Me.msg)
        Me.NavP13.Controls.Add(Me.folder_p_name)
        Me.NavP13.Controls.Add(Me.folder_id)
        Me.NavP13.Controls.Add(Me.LabelControl1)
        Me.NavP13.Controls.Add(Me.folder_w_s)
        Me.NavP13.Controls.Add(Me.txt_Descriptions)
        Me.NavP13.Controls.Add(Me.zoom)
        Me.NavP13.Controls.Add(Me.txt_autoId)
        Me.NavP13.Controls.Add(Me.filesave)
        Me.NavP13.Controls.Add(Me.txt_FileName)
        Me.NavP13.Controls.Add(Me.txt_exctenseions)
        Me.NavP13.Controls.Add(Me.txt_FileNameUniques)
        Me.NavP13.Controls.Add(Me.PanelControl1)
        Me.NavP13.Controls.Add(Me.open_out)
        Me.NavP13.Controls.Add(Me.tad)
        Me.NavP13.Controls.Add(Me.Button3)
        Me.NavP13.Controls.Add(Me.Button1)
        Me.NavP13.Controls.Add(Me.DataGridView1)
        Me.NavP13.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.NavP13.ImageOptions.SvgImage = CType(resources.GetObject("NavP13.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavP13.Name = "NavP13"
        Me.NavP13.Size = New System.Drawing.Size(1219, 553)
        '
        'OldFileName
        '
        Me.OldFileName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OldFileName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OldFileName.Location = New System.Drawing.Point(891, 79)
        Me.OldFileName.Name = "OldFileName"
        Me.OldFileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OldFileName.Size = New System.Drawing.Size(35, 24)
        Me.OldFileName.TabIndex = 250
        Me.OldFileName.Visible = False
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Appearance.BorderColor = System.Drawing.Color.Silver
        Me.SimpleButton3.Appearance.Options.UseBorderColor = True
        Me.SimpleButton3.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.SimpleButton3.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton3.ImageOptions.ImageIndex = 19
        Me.SimpleButton3.ImageOptions.ImageList = Me.LargImag
        Me.SimpleButton3.Location = New System.Drawing.Point(1017, 106)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(39, 38)
        Me.SimpleButton3.TabIndex = 249
        '
        'LargImag
        '
        Me.LargImag.ImageStream = CType(resources.GetObject("LargImag.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargImag.TransparentColor = System.Drawing.Color.Transparent
        Me.LargImag.Images.SetKeyName(0, "Search1.ICO")
        Me.LargImag.Images.SetKeyName(1, "Action_Chart_Printing_Preview_32x32.png")
        Me.LargImag.Images.SetKeyName(2, "Action_Clear_Settings_32x32.png")
        Me.LargImag.Images.SetKeyName(3, "Action_FileAttachment_Attach_32x32.png")
        Me.LargImag.Images.SetKeyName(4, "ModelEditor_Hyperlink_32x32.png")
        Me.LargImag.Images.SetKeyName(5, "Action_Reload_32x32.png")
        Me.LargImag.Images.SetKeyName(6, "document_attachment.png")
        Me.LargImag.Images.SetKeyName(7, "scanner.png")
        Me.LargImag.Images.SetKeyName(8, "Radio_32x32.png")
        Me.LargImag.Images.SetKeyName(9, "Zoom100_32x32.png")
        Me.LargImag.Images.SetKeyName(10, "One Way Transition-32.png")
        Me.LargImag.Images.SetKeyName(11, "icons8-send-64.png")
        Me.LargImag.Images.SetKeyName(12, "icons8-attach-32.png")
        Me.LargImag.Images.SetKeyName(13, "icons8-manual-page-rotation-32.png")
        Me.LargImag.Images.SetKeyName(14, "icons8-open-view-32.png")
        Me.LargImag.Images.SetKeyName(15, "icons8-rotation-232.png")
        Me.LargImag.Images.SetKeyName(16, "icons8-scanner-32.png")
        Me.LargImag.Images.SetKeyName(17, "icons8-zoom-32.png")
        Me.LargImag.Images.SetKeyName(18, "icons8-zoom-132.png")
        Me.LargImag.Images.SetKeyName(19, "icons8-refresh-32.png")
        '
        'msg
        '
        Me.msg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.msg.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.msg.Location = New System.Drawing.Point(1003, 106)
        Me.msg.Name = "msg"
        Me.msg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.msg.Size = New System.Drawing.Size(39, 24)
        Me.msg.TabIndex = 248
        Me.msg.Visible = False
        '
        'folder_p_name
        '
        Me.folder_p_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.folder_p_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.folder_p_name.Location = New System.Drawing.Point(930, 76)
        Me.folder_p_name.Name = "folder_p_name"
        Me.folder_p_name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.folder_p_name.Size = New System.Drawing.Size(39, 24)
        Me.folder_p_name.TabIndex = 247
        Me.folder_p_name.Visible = False
        '
        'folder_id
        '
        Me.folder_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.folder_id.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.folder_id.Location = New System.Drawing.Point(975, 76)
        Me.folder_id.Name = "folder_id"
        Me.folder_id.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.folder_id.Size = New System.Drawing.Size(35, 24)
        Me.folder_id.TabIndex = 246
        Me.folder_id.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Location = New System.Drawing.Point(1116, 14)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl1.TabIndex = 244
        Me.LabelControl1.Text = "مجلد حفظ المستند"
        Me.LabelControl1.Visible = False
        '
        'folder_w_s
        '
        Me.folder_w_s.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.folder_w_s.Location = New System.Drawing.Point(935, 31)
        Me.folder_w_s.Name = "folder_w_s"
        Me.folder_w_s.Properties.MaxLength = 5
        Me.folder_w_s.Properties.ReadOnly = True
        Me.folder_w_s.Size = New System.Drawing.Size(272, 20)
        Me.folder_w_s.TabIndex = 243
        Me.folder_w_s.Visible = False
        '
        'txt_Descriptions
        '
        Me.txt_Descriptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Descriptions.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txt_Descriptions.Location = New System.Drawing.Point(792, 119)
        Me.txt_Descriptions.Name = "txt_Descriptions"
        Me.txt_Descriptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_Descriptions.Size = New System.Drawing.Size(39, 24)
        Me.txt_Descriptions.TabIndex = 199
        Me.txt_Descriptions.Visible = False
        '
        'zoom
        '
        Me.zoom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.zoom.BackColor = System.Drawing.SystemColors.Control
        Me.zoom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.zoom.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.zoom.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.zoom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zoom.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.zoom.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.zoom.ImageIndex = 18
        Me.zoom.ImageList = Me.LargImag
        Me.zoom.Location = New System.Drawing.Point(782, 17)
        Me.zoom.Name = "zoom"
        Me.zoom.Size = New System.Drawing.Size(103, 41)
        Me.zoom.TabIndex = 198
        Me.zoom.Text = "تكبير"
        Me.zoom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.zoom.UseVisualStyleBackColor = False
        '
        'txt_autoId
        '
        Me.txt_autoId.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_autoId.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txt_autoId.Location = New System.Drawing.Point(942, 119)
        Me.txt_autoId.Name = "txt_autoId"
        Me.txt_autoId.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_autoId.Size = New System.Drawing.Size(25, 24)
        Me.txt_autoId.TabIndex = 197
        Me.txt_autoId.Visible = False
        '
        'filesave
        '
        Me.filesave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.filesave.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.filesave.Location = New System.Drawing.Point(837, 119)
        Me.filesave.Name = "filesave"
        Me.filesave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.filesave.Size = New System.Drawing.Size(35, 24)
        Me.filesave.TabIndex = 196
        Me.filesave.Visible = False
        '
        'txt_FileName
        '
        Me.txt_FileName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_FileName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txt_FileName.Location = New System.Drawing.Point(878, 118)
        Me.txt_FileName.Name = "txt_FileName"
        Me.txt_FileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_FileName.Size = New System.Drawing.Size(33, 24)
        Me.txt_FileName.TabIndex = 195
        Me.txt_FileName.Visible = False
        '
        'txt_exctenseions
        '
        Me.txt_exctenseions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_exctenseions.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txt_exctenseions.Location = New System.Drawing.Point(917, 118)
        Me.txt_exctenseions.Name = "txt_exctenseions"
        Me.txt_exctenseions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_exctenseions.Size = New System.Drawing.Size(19, 24)
        Me.txt_exctenseions.TabIndex = 194
        Me.txt_exctenseions.Visible = False
        '
        'txt_FileNameUniques
        '
        Me.txt_FileNameUniques.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_FileNameUniques.Location = New System.Drawing.Point(973, 122)
        Me.txt_FileNameUniques.Name = "txt_FileNameUniques"
        Me.txt_FileNameUniques.Properties.MaxLength = 5
        Me.txt_FileNameUniques.Properties.ReadOnly = True
        Me.txt_FileNameUniques.Size = New System.Drawing.Size(24, 20)
        Me.txt_FileNameUniques.TabIndex = 190
        Me.txt_FileNameUniques.Visible = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.PdfViewer1)
        Me.PanelControl1.Controls.Add(Me.Pic1)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(776, 550)
        Me.PanelControl1.TabIndex = 188
        '
        'PdfViewer1
        '
        Me.PdfViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PdfViewer1.Location = New System.Drawing.Point(2, 2)
        Me.PdfViewer1.Name = "PdfViewer1"
        Me.PdfViewer1.Size = New System.Drawing.Size(772, 546)
        Me.PdfViewer1.TabIndex = 181
        Me.PdfViewer1.Visible = False
        '
        'Pic1
        '
        Me.Pic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pic1.Location = New System.Drawing.Point(2, 2)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(772, 546)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic1.TabIndex = 180
        Me.Pic1.TabStop = False
        '
        'open_out
        '
        Me.open_out.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.open_out.BackColor = System.Drawing.SystemColors.Control
        Me.open_out.Cursor = System.Windows.Forms.Cursors.Hand
        Me.open_out.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.open_out.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.open_out.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.open_out.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.open_out.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.open_out.ImageIndex = 14
        Me.open_out.ImageList = Me.LargImag
        Me.open_out.Location = New System.Drawing.Point(782, 106)
        Me.open_out.Name = "open_out"
        Me.open_out.Size = New System.Drawing.Size(103, 41)
        Me.open_out.TabIndex = 186
        Me.open_out.Text = "فتح خارجي"
        Me.open_out.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.open_out.UseVisualStyleBackColor = False
        '
        'tad
        '
        Me.tad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tad.BackColor = System.Drawing.SystemColors.Control
        Me.tad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tad.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.tad.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.tad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tad.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.tad.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tad.ImageIndex = 15
        Me.tad.ImageList = Me.LargImag
        Me.tad.Location = New System.Drawing.Point(782, 62)
        Me.tad.Name = "tad"
        Me.tad.Size = New System.Drawing.Size(103, 41)
        Me.tad.TabIndex = 187
        Me.tad.Text = "تدوير"
        Me.tad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tad.UseVisualStyleBackColor = False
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
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageIndex = 16
        Me.Button3.ImageList = Me.LargImag
        Me.Button3.Location = New System.Drawing.Point(1062, 106)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(145, 41)
        Me.Button3.TabIndex = 181
        Me.Button3.Text = "سحب بالماسح"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Enabled = False
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 12
        Me.Button1.ImageList = Me.LargImag
        Me.Button1.Location = New System.Drawing.Point(1062, 59)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(145, 41)
        Me.Button1.TabIndex = 180
        Me.Button1.Text = "إرفاق مستند موجود"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.dell, Me.autoId, Me.id_nom2, Me.col1, Me.col4, Me.FileName, Me.FileNameUnique, Me.exctenseions, Me.inout})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Location = New System.Drawing.Point(782, 152)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowHeadersWidth = 30
        Me.DataGridView1.Size = New System.Drawing.Size(426, 390)
        Me.DataGridView1.TabIndex = 3
        '
        'dell
        '
        Me.dell.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.dell.HeaderText = "حذف"
        Me.dell.Name = "dell"
        Me.dell.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dell.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.dell.Width = 35
        '
        'autoId
        '
        Me.autoId.DataPropertyName = "autoId"
        Me.autoId.HeaderText = ""
        Me.autoId.Name = "autoId"
        Me.autoId.Visible = False
        '
        'id_nom2
        '
        Me.id_nom2.DataPropertyName = "doc_Id"
        Me.id_nom2.HeaderText = "id_nom"
        Me.id_nom2.Name = "id_nom2"
        Me.id_nom2.Visible = False
        '
        'col1
        '
        Me.col1.DataPropertyName = "Descriptions"
        Me.col1.HeaderText = "وصف المستند"
        Me.col1.Name = "col1"
        Me.col1.Width = 280
        '
        'col4
        '
        Me.col4.HeaderText = "استعراض"
        Me.col4.Name = "col4"
        Me.col4.Text = "استعراض"
        Me.col4.Width = 60
        '
        'FileName
        '
        Me.FileName.DataPropertyName = "FileName"
        Me.FileName.HeaderText = "Column1"
        Me.FileName.Name = "FileName"
        Me.FileName.Visible = False
        '
        'FileNameUnique
        '
        Me.FileNameUnique.DataPropertyName = "FileNameUnique"
        Me.FileNameUnique.HeaderText = "Column1"
        Me.FileNameUnique.Name = "FileNameUnique"
        Me.FileNameUnique.Visible = False
        '
        'exctenseions
        '
        Me.exctenseions.DataPropertyName = "exctenseions"
        Me.exctenseions.HeaderText = "Column1"
        Me.exctenseions.Name = "exctenseions"
        Me.exctenseions.Visible = False
        '
        'inout
        '
        Me.inout.DataPropertyName = "inout"
        Me.inout.HeaderText = "Column1"
        Me.inout.Name = "inout"
        Me.inout.Visible = False
        '
        'NavP11
        '
        Me.NavP11.Caption = "الحضور والإنصراف"
        Me.NavP11.Controls.Add(Me.atoz)
        Me.NavP11.Controls.Add(Me.Button2)
        Me.NavP11.Controls.Add(Me.ListPCheckinout)
        Me.NavP11.Controls.Add(Me.SCheckType)
        Me.NavP11.Controls.Add(Me.Label107)
        Me.NavP11.Controls.Add(Me.Label105)
        Me.NavP11.Controls.Add(Me.Label106)
        Me.NavP11.Controls.Add(Me.DateTimePicker1)
        Me.NavP11.Controls.Add(Me.SToDate)
        Me.NavP11.Controls.Add(Me.DateTimePicker2)
        Me.NavP11.Controls.Add(Me.SFromDate)
        Me.NavP11.ImageOptions.SvgImage = CType(resources.GetObject("NavP11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavP11.Name = "NavP11"
        Me.NavP11.Size = New System.Drawing.Size(1219, 553)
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
        Me.atoz.ImageList = Me.ImageList5
        Me.atoz.Location = New System.Drawing.Point(839, 56)
        Me.atoz.Name = "atoz"
        Me.atoz.Size = New System.Drawing.Size(43, 32)
        Me.atoz.TabIndex = 365
        Me.atoz.TabStop = False
        Me.atoz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.atoz.UseVisualStyleBackColor = False
        '
        'ImageList5
        '
        Me.ImageList5.ImageStream = CType(resources.GetObject("ImageList5.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList5.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList5.Images.SetKeyName(0, "Search-522525.png")
        Me.ImageList5.Images.SetKeyName(1, "SortAsc_32x32.png")
        Me.ImageList5.Images.SetKeyName(2, "SortDesc_32x32.png")
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 5
        Me.Button2.ImageList = Me.imagelistsmallbutt
        Me.Button2.Location = New System.Drawing.Point(888, 55)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(82, 31)
        Me.Button2.TabIndex = 364
        Me.Button2.Text = "تحديث"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ListPCheckinout
        '
        Me.ListPCheckinout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListPCheckinout.BackColor = System.Drawing.SystemColors.Window
        Me.ListPCheckinout.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader88, Me.ColumnHeader89, Me.ColumnHeader90, Me.ColumnHeader91})
        Me.ListPCheckinout.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListPCheckinout.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListPCheckinout.FullRowSelect = True
        Me.ListPCheckinout.GridLines = True
        Me.ListPCheckinout.HideSelection = False
        Me.ListPCheckinout.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem9})
        Me.ListPCheckinout.Location = New System.Drawing.Point(498, 89)
        Me.ListPCheckinout.MultiSelect = False
        Me.ListPCheckinout.Name = "ListPCheckinout"
        Me.ListPCheckinout.RightToLeftLayout = True
        Me.ListPCheckinout.Size = New System.Drawing.Size(712, 393)
        Me.ListPCheckinout.TabIndex = 363
        Me.ListPCheckinout.UseCompatibleStateImageBehavior = False
        Me.ListPCheckinout.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader88
        '
        Me.ColumnHeader88.Text = "التاريخ"
        Me.ColumnHeader88.Width = 94
        '
        'ColumnHeader89
        '
        Me.ColumnHeader89.Text = "الوقت"
        Me.ColumnHeader89.Width = 122
        '
        'ColumnHeader90
        '
        Me.ColumnHeader90.Text = "العملية"
        Me.ColumnHeader90.Width = 94
        '
        'ColumnHeader91
        '
        Me.ColumnHeader91.Text = "ملاحظة"
        Me.ColumnHeader91.Width = 230
        '
        'SCheckType
        '
        Me.SCheckType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SCheckType.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SCheckType.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SCheckType.FormattingEnabled = True
        Me.SCheckType.Items.AddRange(New Object() {"دخول", "خروج", "الكل"})
        Me.SCheckType.Location = New System.Drawing.Point(997, 9)
        Me.SCheckType.Name = "SCheckType"
        Me.SCheckType.Size = New System.Drawing.Size(97, 22)
        Me.SCheckType.TabIndex = 361
        '
        'Label107
        '
        Me.Label107.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label107.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label107.Location = New System.Drawing.Point(1099, 9)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(104, 22)
        Me.Label107.TabIndex = 362
        Me.Label107.Text = "بحث حسب عملية"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label105
        '
        Me.Label105.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label105.Location = New System.Drawing.Point(1099, 37)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(104, 20)
        Me.Label105.TabIndex = 360
        Me.Label105.Text = "عرض من  تاريخ"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label106
        '
        Me.Label106.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label106.Location = New System.Drawing.Point(1099, 63)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(104, 20)
        Me.Label106.TabIndex = 359
        Me.Label106.Text = "إلى تاريخ"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(976, 64)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTimePicker1.RightToLeftLayout = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(20, 20)
        Me.DateTimePicker1.TabIndex = 358
        Me.DateTimePicker1.TabStop = False
        '
        'SToDate
        '
        Me.SToDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SToDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SToDate.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.SToDate.Location = New System.Drawing.Point(997, 63)
        Me.SToDate.Name = "SToDate"
        Me.SToDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SToDate.Size = New System.Drawing.Size(97, 20)
        Me.SToDate.TabIndex = 356
        Me.SToDate.ValidatingType = GetType(Date)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(976, 38)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTimePicker2.RightToLeftLayout = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(20, 20)
        Me.DateTimePicker2.TabIndex = 357
        Me.DateTimePicker2.TabStop = False
        '
        'SFromDate
        '
        Me.SFromDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SFromDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SFromDate.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.SFromDate.Location = New System.Drawing.Point(997, 37)
        Me.SFromDate.Name = "SFromDate"
        Me.SFromDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SFromDate.Size = New System.Drawing.Size(97, 20)
        Me.SFromDate.TabIndex = 355
        Me.SFromDate.ValidatingType = GetType(Date)
        '
        'NavP6
        '
        Me.NavP6.AutoScroll = True
        Me.NavP6.Caption = "سجل الأجازات"
        Me.NavP6.Controls.Add(Me.NormalVacationBalance)
        Me.NavP6.Controls.Add(Me.Label54)
        Me.NavP6.Controls.Add(Me.NormalVacationTaken)
        Me.NavP6.Controls.Add(Me.Label55)
        Me.NavP6.Controls.Add(Me.NormalVacationTakenBefor)
        Me.NavP6.Controls.Add(Me.Label53)
        Me.NavP6.Controls.Add(Me.NormalVacationDeserv)
        Me.NavP6.Controls.Add(Me.Label44)
        Me.NavP6.Controls.Add(Me.ServiceDuration2)
        Me.NavP6.Controls.Add(Me.Label40)
        Me.NavP6.Controls.Add(Me.Vacation_VacationID)
        Me.NavP6.Controls.Add(Me.LabelControl10)
        Me.NavP6.Controls.Add(Me.Vacation_otoEnd)
        Me.NavP6.Controls.Add(Me.Vacation_VacationIDEnd)
        Me.NavP6.Controls.Add(Me.Button68)
        Me.NavP6.Controls.Add(Me.Button69)
        Me.NavP6.Controls.Add(Me.Button70)
        Me.NavP6.Controls.Add(Me.Button71)
        Me.NavP6.Controls.Add(Me.ListVacationsEnd)
        Me.NavP6.Controls.Add(Me.Vacation_oto)
        Me.NavP6.Controls.Add(Me.Button9)
        Me.NavP6.Controls.Add(Me.Button7)
        Me.NavP6.Controls.Add(Me.Button6)
        Me.NavP6.Controls.Add(Me.Button21)
        Me.NavP6.Controls.Add(Me.ListVacations)
        Me.NavP6.ImageOptions.Image = CType(resources.GetObject("NavP6.ImageOptions.Image"), System.Drawing.Image)
        Me.NavP6.Name = "NavP6"
        Me.NavP6.Size = New System.Drawing.Size(1219, 553)
        '
        'NormalVacationBalance
        '
        Me.NormalVacationBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NormalVacationBalance.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.NormalVacationBalance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NormalVacationBalance.Location = New System.Drawing.Point(678, 67)
        Me.NormalVacationBalance.Name = "NormalVacationBalance"
        Me.NormalVacationBalance.ReadOnly = True
        Me.NormalVacationBalance.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NormalVacationBalance.Size = New System.Drawing.Size(66, 24)
        Me.NormalVacationBalance.TabIndex = 386
        Me.NormalVacationBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(750, 67)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(129, 24)
        Me.Label54.TabIndex = 385
        Me.Label54.Text = "الرصيد الحالي"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NormalVacationTaken
        '
        Me.NormalVacationTaken.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NormalVacationTaken.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.NormalVacationTaken.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NormalVacationTaken.Location = New System.Drawing.Point(678, 39)
        Me.NormalVacationTaken.Name = "NormalVacationTaken"
        Me.NormalVacationTaken.ReadOnly = True
        Me.NormalVacationTaken.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NormalVacationTaken.Size = New System.Drawing.Size(66, 24)
        Me.NormalVacationTaken.TabIndex = 384
        Me.NormalVacationTaken.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(750, 39)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(129, 24)
        Me.Label55.TabIndex = 383
        Me.Label55.Text = "الاستهلاك المحسوب"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NormalVacationTakenBefor
        '
        Me.NormalVacationTakenBefor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NormalVacationTakenBefor.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.NormalVacationTakenBefor.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NormalVacationTakenBefor.Location = New System.Drawing.Point(884, 67)
        Me.NormalVacationTakenBefor.Name = "NormalVacationTakenBefor"
        Me.NormalVacationTakenBefor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NormalVacationTakenBefor.Size = New System.Drawing.Size(56, 24)
        Me.NormalVacationTakenBefor.TabIndex = 382
        Me.NormalVacationTakenBefor.Tag = "Num"
        Me.NormalVacationTakenBefor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(946, 67)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(199, 24)
        Me.Label53.TabIndex = 381
        Me.Label53.Text = "رصيد مستهلك قبل تشغيل البرنامج"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NormalVacationDeserv
        '
        Me.NormalVacationDeserv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NormalVacationDeserv.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.NormalVacationDeserv.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NormalVacationDeserv.Location = New System.Drawing.Point(884, 39)
        Me.NormalVacationDeserv.Name = "NormalVacationDeserv"
        Me.NormalVacationDeserv.ReadOnly = True
        Me.NormalVacationDeserv.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NormalVacationDeserv.Size = New System.Drawing.Size(56, 24)
        Me.NormalVacationDeserv.TabIndex = 380
        Me.NormalVacationDeserv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(946, 39)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(199, 24)
        Me.Label44.TabIndex = 379
        Me.Label44.Text = "المستحق من تاريخ التعيين"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ServiceDuration2
        '
        Me.ServiceDuration2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ServiceDuration2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ServiceDuration2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ServiceDuration2.Location = New System.Drawing.Point(678, 12)
        Me.ServiceDuration2.Name = "ServiceDuration2"
        Me.ServiceDuration2.ReadOnly = True
        Me.ServiceDuration2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ServiceDuration2.Size = New System.Drawing.Size(262, 24)
        Me.ServiceDuration2.TabIndex = 378
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(946, 12)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(199, 24)
        Me.Label40.TabIndex = 377
        Me.Label40.Text = "مدة الخدمة"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Vacation_VacationID
        '
        Me.Vacation_VacationID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Vacation_VacationID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Vacation_VacationID.Location = New System.Drawing.Point(572, 30)
        Me.Vacation_VacationID.Name = "Vacation_VacationID"
        Me.Vacation_VacationID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Vacation_VacationID.Size = New System.Drawing.Size(80, 24)
        Me.Vacation_VacationID.TabIndex = 350
        Me.Vacation_VacationID.Tag = "Num"
        Me.Vacation_VacationID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Vacation_VacationID.Visible = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Location = New System.Drawing.Point(1125, 347)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl10.TabIndex = 343
        Me.LabelControl10.Text = "تصفيات بدل الأجازة"
        '
        'Vacation_otoEnd
        '
        Me.Vacation_otoEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Vacation_otoEnd.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Vacation_otoEnd.Location = New System.Drawing.Point(394, 347)
        Me.Vacation_otoEnd.Name = "Vacation_otoEnd"
        Me.Vacation_otoEnd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Vacation_otoEnd.Size = New System.Drawing.Size(80, 24)
        Me.Vacation_otoEnd.TabIndex = 307
        Me.Vacation_otoEnd.Tag = "Num"
        Me.Vacation_otoEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Vacation_otoEnd.Visible = False
        '
        'Vacation_VacationIDEnd
        '
        Me.Vacation_VacationIDEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Vacation_VacationIDEnd.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Vacation_VacationIDEnd.Location = New System.Drawing.Point(478, 347)
        Me.Vacation_VacationIDEnd.Name = "Vacation_VacationIDEnd"
        Me.Vacation_VacationIDEnd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Vacation_VacationIDEnd.Size = New System.Drawing.Size(80, 24)
        Me.Vacation_VacationIDEnd.TabIndex = 306
        Me.Vacation_VacationIDEnd.Tag = "Num"
        Me.Vacation_VacationIDEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Vacation_VacationIDEnd.Visible = False
        '
        'Button68
        '
        Me.Button68.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button68.BackColor = System.Drawing.SystemColors.Control
        Me.Button68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button68.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button68.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button68.ImageIndex = 5
        Me.Button68.ImageList = Me.imagelistsmallbutt
        Me.Button68.Location = New System.Drawing.Point(1128, 373)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(82, 31)
        Me.Button68.TabIndex = 305
        Me.Button68.Text = "تحديث"
        Me.Button68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button69.BackColor = System.Drawing.SystemColors.Control
        Me.Button69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button69.Enabled = False
        Me.Button69.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button69.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button69.ImageIndex = 4
        Me.Button69.ImageList = Me.imagelistsmallbutt
        Me.Button69.Location = New System.Drawing.Point(1128, 447)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(82, 31)
        Me.Button69.TabIndex = 304
        Me.Button69.Text = "تعديل"
        Me.Button69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button70.BackColor = System.Drawing.SystemColors.Control
        Me.Button70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button70.Enabled = False
        Me.Button70.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button70.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button70.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button70.ImageIndex = 2
        Me.Button70.ImageList = Me.imagelistsmallbutt
        Me.Button70.Location = New System.Drawing.Point(1128, 410)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(82, 31)
        Me.Button70.TabIndex = 303
        Me.Button70.Text = "إضافة"
        Me.Button70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button71.BackColor = System.Drawing.SystemColors.Control
        Me.Button71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button71.Enabled = False
        Me.Button71.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button71.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button71.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button71.ImageIndex = 1
        Me.Button71.ImageList = Me.imagelistsmallbutt
        Me.Button71.Location = New System.Drawing.Point(1128, 484)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(82, 31)
        Me.Button71.TabIndex = 302
        Me.Button71.Text = "حذف"
        Me.Button71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button71.UseVisualStyleBackColor = False
        '
        'ListVacationsEnd
        '
        Me.ListVacationsEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListVacationsEnd.BackColor = System.Drawing.SystemColors.Window
        Me.ListVacationsEnd.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.oto_end, Me.source, Me.VacationIDEnd, Me.VacationEditDate, Me.NormalVacationBalanceCut, Me.EndVacationAmount})
        Me.ListVacationsEnd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListVacationsEnd.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListVacationsEnd.FullRowSelect = True
        Me.ListVacationsEnd.GridLines = True
        Me.ListVacationsEnd.HideSelection = False
        Me.ListVacationsEnd.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem10})
        Me.ListVacationsEnd.Location = New System.Drawing.Point(173, 373)
        Me.ListVacationsEnd.MultiSelect = False
        Me.ListVacationsEnd.Name = "ListVacationsEnd"
        Me.ListVacationsEnd.RightToLeftLayout = True
        Me.ListVacationsEnd.Size = New System.Drawing.Size(949, 153)
        Me.ListVacationsEnd.TabIndex = 301
        Me.ListVacationsEnd.UseCompatibleStateImageBehavior = False
        Me.ListVacationsEnd.View = System.Windows.Forms.View.Details
        '
        'oto_end
        '
        Me.oto_end.Text = "اوتو"
        Me.oto_end.Width = 0
        '
        'source
        '
        Me.source.Text = "المصدر"
        Me.source.Width = 102
        '
        'VacationIDEnd
        '
        Me.VacationIDEnd.Text = "رقم"
        Me.VacationIDEnd.Width = 85
        '
        'VacationEditDate
        '
        Me.VacationEditDate.Text = "التاريخ"
        Me.VacationEditDate.Width = 96
        '
        'NormalVacationBalanceCut
        '
        Me.NormalVacationBalanceCut.Text = "مدة التصفية"
        Me.NormalVacationBalanceCut.Width = 102
        '
        'EndVacationAmount
        '
        Me.EndVacationAmount.Text = "قيمة التصفية"
        Me.EndVacationAmount.Width = 120
        '
        'Vacation_oto
        '
        Me.Vacation_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Vacation_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Vacation_oto.Location = New System.Drawing.Point(572, 56)
        Me.Vacation_oto.Name = "Vacation_oto"
        Me.Vacation_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Vacation_oto.Size = New System.Drawing.Size(80, 24)
        Me.Vacation_oto.TabIndex = 299
        Me.Vacation_oto.Tag = "Num"
        Me.Vacation_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Vacation_oto.Visible = False
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.SystemColors.Control
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 5
        Me.Button9.ImageList = Me.imagelistsmallbutt
        Me.Button9.Location = New System.Drawing.Point(1128, 95)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(82, 31)
        Me.Button9.TabIndex = 291
        Me.Button9.Text = "تحديث"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.ImageIndex = 4
        Me.Button7.ImageList = Me.imagelistsmallbutt
        Me.Button7.Location = New System.Drawing.Point(1128, 169)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(82, 31)
        Me.Button7.TabIndex = 269
        Me.Button7.Text = "تعديل"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageIndex = 2
        Me.Button6.ImageList = Me.imagelistsmallbutt
        Me.Button6.Location = New System.Drawing.Point(1128, 132)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(82, 31)
        Me.Button6.TabIndex = 268
        Me.Button6.Text = "إضافة"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button21.BackColor = System.Drawing.SystemColors.Control
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button21.ImageIndex = 1
        Me.Button21.ImageList = Me.imagelistsmallbutt
        Me.Button21.Location = New System.Drawing.Point(1128, 206)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(82, 31)
        Me.Button21.TabIndex = 266
        Me.Button21.Text = "حذف"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.UseVisualStyleBackColor = False
        '
        'ListVacations
        '
        Me.ListVacations.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    End Sub

End Class

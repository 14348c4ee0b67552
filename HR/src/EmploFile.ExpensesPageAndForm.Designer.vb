Partial Class EmploFile
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmploFile))
        Dim ListViewItem39 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem40 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        '
        'TotalSpend
        '
        Me.TotalSpend.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalSpend.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TotalSpend.Enabled = False
        Me.TotalSpend.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TotalSpend.Location = New System.Drawing.Point(499, 36)
        Me.TotalSpend.Name = "TotalSpend"
        Me.TotalSpend.ReadOnly = True
        Me.TotalSpend.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TotalSpend.Size = New System.Drawing.Size(78, 24)
        Me.TotalSpend.TabIndex = 367
        Me.TotalSpend.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Location = New System.Drawing.Point(1121, 374)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl12.TabIndex = 366
        Me.LabelControl12.Text = "تصفية نهاية الخدمة"
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Location = New System.Drawing.Point(789, 21)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(418, 13)
        Me.LabelControl13.TabIndex = 365
        Me.LabelControl13.Text = "المصروفات الدورية المصروفة على ملف الموظف والقيمة الشهرية المحلمة على ملف الموظف"
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TextBox3.Location = New System.Drawing.Point(929, 376)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox3.Size = New System.Drawing.Size(80, 24)
        Me.TextBox3.TabIndex = 362
        Me.TextBox3.Tag = "Num"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TextBox4.Location = New System.Drawing.Point(1013, 376)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox4.Size = New System.Drawing.Size(80, 24)
        Me.TextBox4.TabIndex = 361
        Me.TextBox4.Tag = "Num"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox4.Visible = False
        '
        'Button72
        '
        Me.Button72.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button72.BackColor = System.Drawing.SystemColors.Control
        Me.Button72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button72.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button72.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button72.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button72.ImageIndex = 5
        Me.Button72.ImageList = Me.imagelistsmallbutt
        Me.Button72.Location = New System.Drawing.Point(1125, 402)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(82, 31)
        Me.Button72.TabIndex = 360
        Me.Button72.Text = "تحديث"
        Me.Button72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button73.BackColor = System.Drawing.SystemColors.Control
        Me.Button73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button73.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button73.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button73.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button73.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button73.ImageIndex = 4
        Me.Button73.ImageList = Me.imagelistsmallbutt
        Me.Button73.Location = New System.Drawing.Point(1125, 476)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(82, 31)
        Me.Button73.TabIndex = 359
        Me.Button73.Text = "تعديل"
        Me.Button73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button74.BackColor = System.Drawing.SystemColors.Control
        Me.Button74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button74.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button74.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button74.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button74.ImageIndex = 2
        Me.Button74.ImageList = Me.imagelistsmallbutt
        Me.Button74.Location = New System.Drawing.Point(1125, 439)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(82, 31)
        Me.Button74.TabIndex = 358
        Me.Button74.Text = "إضافة"
        Me.Button74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button75.BackColor = System.Drawing.SystemColors.Control
        Me.Button75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button75.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button75.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button75.ImageIndex = 1
        Me.Button75.ImageList = Me.imagelistsmallbutt
        Me.Button75.Location = New System.Drawing.Point(1125, 513)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(82, 31)
        Me.Button75.TabIndex = 357
        Me.Button75.Text = "حذف"
        Me.Button75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button75.UseVisualStyleBackColor = False
        '
        'ListView2
        '
        Me.ListView2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView2.BackColor = System.Drawing.SystemColors.Window
        Me.ListView2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListView2.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem39})
        Me.ListView2.Location = New System.Drawing.Point(170, 402)
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.RightToLeftLayout = True
        Me.ListView2.Size = New System.Drawing.Size(949, 142)
        Me.ListView2.TabIndex = 356
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'Spend_oto
        '
        Me.Spend_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Spend_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Spend_oto.Location = New System.Drawing.Point(703, 31)
        Me.Spend_oto.Name = "Spend_oto"
        Me.Spend_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Spend_oto.Size = New System.Drawing.Size(80, 24)
        Me.Spend_oto.TabIndex = 355
        Me.Spend_oto.Tag = ""
        Me.Spend_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Spend_oto.Visible = False
        '
        'Button76
        '
        Me.Button76.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button76.BackColor = System.Drawing.SystemColors.Control
        Me.Button76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button76.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button76.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button76.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button76.ImageIndex = 5
        Me.Button76.ImageList = Me.imagelistsmallbutt
        Me.Button76.Location = New System.Drawing.Point(1125, 61)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(82, 31)
        Me.Button76.TabIndex = 354
        Me.Button76.Text = "تحديث"
        Me.Button76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button78.BackColor = System.Drawing.SystemColors.Control
        Me.Button78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button78.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button78.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button78.ImageIndex = 2
        Me.Button78.ImageList = Me.imagelistsmallbutt
        Me.Button78.Location = New System.Drawing.Point(1125, 98)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(82, 31)
        Me.Button78.TabIndex = 346
        Me.Button78.Text = "إضافة"
        Me.Button78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button78.UseVisualStyleBackColor = False
        '
        'ListGovSpending
        '
        Me.ListGovSpending.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListGovSpending.BackColor = System.Drawing.SystemColors.Window
        Me.ListGovSpending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Grov_oto, Me.GovSpendingIDMain, Me.GovCostCenterName, Me.GovSpendingDate, Me.GovName, Me.M, Me.D, Me.GovSpendingMemoSub})
        Me.ListGovSpending.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListGovSpending.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListGovSpending.FullRowSelect = True
        Me.ListGovSpending.GridLines = True
        Me.ListGovSpending.HideSelection = False
        Me.ListGovSpending.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem40})
        Me.ListGovSpending.Location = New System.Drawing.Point(170, 62)
        Me.ListGovSpending.MultiSelect = False
        Me.ListGovSpending.Name = "ListGovSpending"
        Me.ListGovSpending.RightToLeftLayout = True
        Me.ListGovSpending.Size = New System.Drawing.Size(949, 299)
        Me.ListGovSpending.TabIndex = 344
        Me.ListGovSpending.UseCompatibleStateImageBehavior = False
        Me.ListGovSpending.View = System.Windows.Forms.View.Details
        '
        'Grov_oto
        '
        Me.Grov_oto.Text = "اوتو"
        Me.Grov_oto.Width = 0
        '
        'GovSpendingIDMain
        '
        Me.GovSpendingIDMain.Text = "رقم البيان"
        Me.GovSpendingIDMain.Width = 0
        '
        'GovCostCenterName
        '
        Me.GovCostCenterName.Text = "مركز التكلفة"
        Me.GovCostCenterName.Width = 242
        '
        'GovSpendingDate
        '
        Me.GovSpendingDate.Text = "تاريخ العملية"
        Me.GovSpendingDate.Width = 105
        '
        'GovName
        '
        Me.GovName.Text = "الجهة المستفيدة"
        Me.GovName.Width = 194
        '
        'M
        '
        Me.M.Text = "المبلغ"
        Me.M.Width = 76
        '
        'D
        '
        Me.D.Text = "التحميل دائن"
        Me.D.Width = 80
        '
        'GovSpendingMemoSub
        '
        Me.GovSpendingMemoSub.Text = "ملاحظات"
        Me.GovSpendingMemoSub.Width = 326
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "Extras-1-(38).png")
        Me.ImageList3.Images.SetKeyName(1, "add2.png")
        Me.ImageList3.Images.SetKeyName(2, "check2.png")
        Me.ImageList3.Images.SetKeyName(3, "disk.png")
        Me.ImageList3.Images.SetKeyName(4, "edit_add.png")
        Me.ImageList3.Images.SetKeyName(5, "Extras-1-(52).png")
        Me.ImageList3.Images.SetKeyName(6, "Currency Exchange.png")
        Me.ImageList3.Images.SetKeyName(7, "edit_remove.png")
        Me.ImageList3.Images.SetKeyName(8, "Sell Property.png")
        Me.ImageList3.Images.SetKeyName(9, "Currency Exchange.png")
        Me.ImageList3.Images.SetKeyName(10, "delete2.png")
        Me.ImageList3.Images.SetKeyName(11, "edit_remove.png")
        Me.ImageList3.Images.SetKeyName(12, "money.png")
        Me.ImageList3.Images.SetKeyName(13, "My Money XP.png")
        Me.ImageList3.Images.SetKeyName(14, "note_edit (2).png")
        Me.ImageList3.Images.SetKeyName(15, "pencil_delete.png")
        Me.ImageList3.Images.SetKeyName(16, "richtext_editor.png")
        Me.ImageList3.Images.SetKeyName(17, "Sell Property.png")
        Me.ImageList3.Images.SetKeyName(18, "printer.png")
        Me.ImageList3.Images.SetKeyName(19, "folder_explore.png")
        Me.ImageList3.Images.SetKeyName(20, "link_add (2).png")
        Me.ImageList3.Images.SetKeyName(21, "document_attachment.png")
        Me.ImageList3.Images.SetKeyName(22, "Shutdown-4823.png")
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button10)
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 690)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1415, 55)
        Me.Panel3.TabIndex = 156
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageKey = "Shutdown-482.png"
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(12, 9)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(115, 37)
        Me.Button10.TabIndex = 36
        Me.Button10.TabStop = False
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Enabled = False
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.ImageKey = "printer.png"
        Me.Button5.ImageList = Me.ImageList1
        Me.Button5.Location = New System.Drawing.Point(941, 9)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(162, 37)
        Me.Button5.TabIndex = 34
        Me.Button5.TabStop = False
        Me.Button5.Text = "طباعة كارد تعريف"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageKey = "tick.png"
        Me.Button4.ImageList = Me.ImageList1
        Me.Button4.Location = New System.Drawing.Point(1113, 9)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(115, 37)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.Text = "حفظ"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'EmploFile
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1415, 745)
        Me.Controls.Add(Me.NavigationPane1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "EmploFile"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "ملف موظف"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.Photo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavigationPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPane1.ResumeLayout(False)
        Me.NavP1.ResumeLayout(False)
        Me.NavP1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.NavP2.ResumeLayout(False)
        Me.NavP2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.OvertimeAverage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.AbsenceAverage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.NavP13.ResumeLayout(False)
        Me.NavP13.PerformLayout()
        CType(Me.folder_w_s.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_FileNameUniques.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavP11.ResumeLayout(False)
        Me.NavP11.PerformLayout()
        Me.NavP6.ResumeLayout(False)
        Me.NavP6.PerformLayout()
        Me.NavP7.ResumeLayout(False)
        Me.NavP7.PerformLayout()
        Me.NavP5.ResumeLayout(False)
        Me.NavP5.PerformLayout()
        Me.NavP8.ResumeLayout(False)
        Me.NavP8.PerformLayout()
        Me.NavP9.ResumeLayout(False)
        Me.NavP9.PerformLayout()
        Me.NavP10.ResumeLayout(False)
        Me.NavP10.PerformLayout()
        Me.NavP12.ResumeLayout(False)
        Me.NavP12.PerformLayout()
        Me.NavP3.ResumeLayout(False)
        Me.NavP3.PerformLayout()
        Me.Navp14.ResumeLayout(False)
        Me.Navp14.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class EmploFile
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmploFile))
        Me.ImageList6.Images.SetKeyName(3, "Previous_16x16.png")
        Me.ImageList6.Images.SetKeyName(4, "Next_16x16.png")
        Me.ImageList6.Images.SetKeyName(5, "Download_32x32.png")
        Me.Owner.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Owner.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Owner.BackColor = System.Drawing.SystemColors.Control
        Me.Owner.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Owner.FormattingEnabled = True
        Me.Owner.Location = New System.Drawing.Point(837, 473)
        Me.Owner.Name = "Owner"
        Me.Owner.Size = New System.Drawing.Size(232, 24)
        Me.Owner.TabIndex = 23
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(1074, 473)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(124, 24)
        Me.Label24.TabIndex = 391
        Me.Label24.Text = "صاحب العمل"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button77
        '
        Me.Button77.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button77.BackColor = System.Drawing.Color.Gainsboro
        Me.Button77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button77.FlatAppearance.BorderSize = 0
        Me.Button77.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button77.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button77.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button77.ImageIndex = 0
        Me.Button77.ImageList = Me.ImageList6
        Me.Button77.Location = New System.Drawing.Point(808, 434)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(25, 21)
        Me.Button77.TabIndex = 389
        Me.Button77.TabStop = False
        Me.Button77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button79.BackColor = System.Drawing.Color.Gainsboro
        Me.Button79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button79.FlatAppearance.BorderSize = 0
        Me.Button79.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button79.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button79.ImageIndex = 11
        Me.Button79.ImageList = Me.ImageList2
        Me.Button79.Location = New System.Drawing.Point(837, 434)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(25, 21)
        Me.Button79.TabIndex = 388
        Me.Button79.TabStop = False
        Me.Button79.Text = "...."
        Me.Button79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button79.UseVisualStyleBackColor = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Pin-50.png")
        Me.ImageList2.Images.SetKeyName(1, "Pin Filled-50.png")
        Me.ImageList2.Images.SetKeyName(2, "row_add_before4.png")
        Me.ImageList2.Images.SetKeyName(3, "DoubleNext_16x16.png")
        Me.ImageList2.Images.SetKeyName(4, "AddNewDataSource_32x32.png")
        Me.ImageList2.Images.SetKeyName(5, "ZoomIn_32x32.png")
        Me.ImageList2.Images.SetKeyName(6, "Inbox_32x32.png")
        Me.ImageList2.Images.SetKeyName(7, "Available Updates-80.png")
        Me.ImageList2.Images.SetKeyName(8, "icons8-sync-64.png")
        Me.ImageList2.Images.SetKeyName(9, "icons8-available-updates-48.png")
        Me.ImageList2.Images.SetKeyName(10, "Article_32x32.png")
        Me.ImageList2.Images.SetKeyName(11, "Download_32x32.png")
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label36.Location = New System.Drawing.Point(1075, 433)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(124, 36)
        Me.Label36.TabIndex = 385
        Me.Label36.Text = "الموقع في الهيكل الوظيفي"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(276, 170)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 17)
        Me.Label27.TabIndex = 383
        Me.Label27.Text = "*"
        '
        'Label111
        '
        Me.Label111.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label111.ForeColor = System.Drawing.Color.Red
        Me.Label111.Location = New System.Drawing.Point(948, 346)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(13, 17)
        Me.Label111.TabIndex = 379
        Me.Label111.Text = "*"
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.Location = New System.Drawing.Point(769, 181)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(155, 98)
        Me.Panel5.TabIndex = 378
        '
        'Button63
        '
        Me.Button63.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button63.BackColor = System.Drawing.Color.Gainsboro
        Me.Button63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button63.FlatAppearance.BorderSize = 0
        Me.Button63.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button63.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button63.ImageIndex = 0
        Me.Button63.ImageList = Me.ImageList6
        Me.Button63.Location = New System.Drawing.Point(293, 167)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(25, 21)
        Me.Button63.TabIndex = 377
        Me.Button63.TabStop = False
        Me.Button63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button63.UseVisualStyleBackColor = False
        '
        'ServiceDuration
        '
        Me.ServiceDuration.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ServiceDuration.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ServiceDuration.Location = New System.Drawing.Point(285, 135)
        Me.ServiceDuration.Name = "ServiceDuration"
        Me.ServiceDuration.Size = New System.Drawing.Size(201, 24)
        Me.ServiceDuration.TabIndex = 334
        Me.ServiceDuration.Text = "مدة الخدمة"
        Me.ServiceDuration.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button14.BackColor = System.Drawing.Color.Gainsboro
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button14.ImageIndex = 11
        Me.Button14.ImageList = Me.ImageList2
        Me.Button14.Location = New System.Drawing.Point(320, 165)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(25, 24)
        Me.Button14.TabIndex = 333
        Me.Button14.TabStop = False
        Me.Button14.Text = "...."
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'EOrgArName
        '
        Me.EOrgArName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EOrgArName.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EOrgArName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EOrgArName.Location = New System.Drawing.Point(348, 166)
        Me.EOrgArName.Name = "EOrgArName"
        Me.EOrgArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EOrgArName.Size = New System.Drawing.Size(261, 24)
        Me.EOrgArName.TabIndex = 15
        Me.EOrgArName.Text = "0"
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BorderColor = System.Drawing.Color.Gray
        Me.PanelControl2.Appearance.Options.UseBorderColor = True
        Me.PanelControl2.Controls.Add(Me.Photo)
        Me.PanelControl2.Location = New System.Drawing.Point(19, 36)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(125, 147)
        Me.PanelControl2.TabIndex = 332
        '
        'DateModified
        '
        Me.DateModified.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateModified.BackColor = System.Drawing.Color.Transparent
        Me.DateModified.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DateModified.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DateModified.ForeColor = System.Drawing.Color.Black
        Me.DateModified.Location = New System.Drawing.Point(210, 430)
        Me.DateModified.Name = "DateModified"
        Me.DateModified.Size = New System.Drawing.Size(131, 20)
        Me.DateModified.TabIndex = 329
        Me.DateModified.Text = "-----------------------"
        Me.DateModified.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UserModified
        '
        Me.UserModified.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UserModified.BackColor = System.Drawing.Color.Transparent
        Me.UserModified.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UserModified.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.UserModified.ForeColor = System.Drawing.Color.Black
        Me.UserModified.Location = New System.Drawing.Point(210, 452)
        Me.UserModified.Name = "UserModified"
        Me.UserModified.Size = New System.Drawing.Size(131, 20)
        Me.UserModified.TabIndex = 331
        Me.UserModified.Text = "-----------------------"
        Me.UserModified.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label98.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label98.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(338, 452)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label98.Size = New System.Drawing.Size(65, 20)
        Me.Label98.TabIndex = 330
        Me.Label98.Text = "المستخدم :"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label99
        '
        Me.Label99.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label99.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label99.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(338, 430)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label99.Size = New System.Drawing.Size(65, 20)
        Me.Label99.TabIndex = 328
        Me.Label99.Text = "التعديل :"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UserCreated
        '
        Me.UserCreated.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UserCreated.BackColor = System.Drawing.Color.Transparent
        Me.UserCreated.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UserCreated.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.UserCreated.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.UserCreated.ForeColor = System.Drawing.Color.Black
        Me.UserCreated.Location = New System.Drawing.Point(408, 452)
        Me.UserCreated.Name = "UserCreated"
        Me.UserCreated.Size = New System.Drawing.Size(131, 20)
        Me.UserCreated.TabIndex = 327
        Me.UserCreated.Text = "-----------------------"
        Me.UserCreated.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label100.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label100.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(544, 452)
        Me.Label100.Name = "Label100"
        Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label100.Size = New System.Drawing.Size(65, 20)
        Me.Label100.TabIndex = 326
        Me.Label100.Text = "المستخدم :"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateCreated
        '
        Me.DateCreated.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateCreated.BackColor = System.Drawing.Color.Transparent
        Me.DateCreated.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DateCreated.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DateCreated.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DateCreated.ForeColor = System.Drawing.Color.Black
        Me.DateCreated.Location = New System.Drawing.Point(408, 430)
        Me.DateCreated.Name = "DateCreated"
        Me.DateCreated.Size = New System.Drawing.Size(131, 20)
        Me.DateCreated.TabIndex = 325
        Me.DateCreated.Text = "-----------------------"
        Me.DateCreated.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label101.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(544, 430)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label101.Size = New System.Drawing.Size(65, 20)
        Me.Label101.TabIndex = 324
        Me.Label101.Text = "الإنشاء :"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button38
        '
        Me.Button38.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button38.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button38.ImageIndex = 7
        Me.Button38.ImageList = Me.imagelistsmallbutt
        Me.Button38.Location = New System.Drawing.Point(114, 189)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(34, 31)
        Me.Button38.TabIndex = 322
        Me.Button38.UseVisualStyleBackColor = True
        '
        'imagelistsmallbutt
        '
        Me.imagelistsmallbutt.ImageStream = CType(resources.GetObject("imagelistsmallbutt.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imagelistsmallbutt.TransparentColor = System.Drawing.Color.Transparent
        Me.imagelistsmallbutt.Images.SetKeyName(0, "Apply_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(1, "Cancel_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(2, "Add_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(3, "PictureShapeOutlineColor_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(4, "EditName_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(5, "Convert_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(6, "Refresh_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(7, "LoadFrom_32x32.png")
        '
        'Button37
        '
        Me.Button37.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button37.ImageIndex = 1
        Me.Button37.ImageList = Me.imagelistsmallbutt
        Me.Button37.Location = New System.Drawing.Point(21, 189)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(34, 31)
        Me.Button37.TabIndex = 323
        Me.Button37.UseVisualStyleBackColor = True
        '
        'TxtPhoto
        '
        Me.TxtPhoto.BackColor = System.Drawing.SystemColors.Control
        Me.TxtPhoto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPhoto.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TxtPhoto.Location = New System.Drawing.Point(21, 220)
        Me.TxtPhoto.Name = "TxtPhoto"
        Me.TxtPhoto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPhoto.Size = New System.Drawing.Size(150, 13)
        Me.TxtPhoto.TabIndex = 316
        '
        'CalculatedInRrange
        '
        Me.CalculatedInRrange.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalculatedInRrange.AutoSize = True
        Me.CalculatedInRrange.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CalculatedInRrange.ForeColor = System.Drawing.Color.Black
        Me.CalculatedInRrange.Location = New System.Drawing.Point(477, 80)
        Me.CalculatedInRrange.Name = "CalculatedInRrange"
        Me.CalculatedInRrange.Size = New System.Drawing.Size(132, 20)
        Me.CalculatedInRrange.TabIndex = 311
        Me.CalculatedInRrange.Text = "يحتسب في النطاق"
        Me.CalculatedInRrange.UseVisualStyleBackColor = True
        '
        'TurnOffAlerts
        '
        Me.TurnOffAlerts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TurnOffAlerts.AutoSize = True
        Me.TurnOffAlerts.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TurnOffAlerts.ForeColor = System.Drawing.Color.Black
        Me.TurnOffAlerts.Location = New System.Drawing.Point(501, 54)
        Me.TurnOffAlerts.Name = "TurnOffAlerts"
        Me.TurnOffAlerts.Size = New System.Drawing.Size(108, 20)
        Me.TurnOffAlerts.TabIndex = 310
        Me.TurnOffAlerts.Text = "إيقاف التنبيهات"
        Me.TurnOffAlerts.UseVisualStyleBackColor = True
        '
        'SpecialNeeds
        '
        Me.SpecialNeeds.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpecialNeeds.AutoSize = True
        Me.SpecialNeeds.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SpecialNeeds.Location = New System.Drawing.Point(461, 106)
        Me.SpecialNeeds.Name = "SpecialNeeds"
        Me.SpecialNeeds.Size = New System.Drawing.Size(148, 20)
        Me.SpecialNeeds.TabIndex = 309
        Me.SpecialNeeds.Text = "موظف احتياجات خاصة"
        Me.SpecialNeeds.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(614, 374)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(124, 24)
        Me.Label51.TabIndex = 308
        Me.Label51.Text = "بياتات أخرى"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button23
        '
        Me.Button23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button23.BackColor = System.Drawing.SystemColors.Control
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Button23.ImageIndex = 39
        Me.Button23.ImageList = Me.ImageList4
        Me.Button23.Location = New System.Drawing.Point(384, 253)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(35, 25)
        Me.Button23.TabIndex = 306
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Button13.ImageIndex = 39
        Me.Button13.ImageList = Me.ImageList4
        Me.Button13.Location = New System.Drawing.Point(384, 225)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(35, 25)
        Me.Button13.TabIndex = 304
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = System.Drawing.SystemColors.Control
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Button8.ImageIndex = 37
        Me.Button8.ImageList = Me.ImageList4
        Me.Button8.Location = New System.Drawing.Point(348, 343)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(35, 25)
        Me.Button8.TabIndex = 303
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label50
        '
        Me.Label50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(615, 344)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(124, 24)
        Me.Label50.TabIndex = 302
        Me.Label50.Text = "بريد إلكتروني"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EMail
        '
        Me.EMail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EMail.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EMail.Location = New System.Drawing.Point(387, 344)
        Me.EMail.Name = "EMail"
        Me.EMail.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EMail.Size = New System.Drawing.Size(222, 24)
        Me.EMail.TabIndex = 21
        Me.EMail.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EmploStatus
        '
        Me.EmploStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploStatus.BackColor = System.Drawing.SystemColors.Control
        Me.EmploStatus.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EmploStatus.FormattingEnabled = True
        Me.EmploStatus.Location = New System.Drawing.Point(348, 196)
        Me.EmploStatus.Name = "EmploStatus"
        Me.EmploStatus.Size = New System.Drawing.Size(261, 24)
        Me.EmploStatus.TabIndex = 16
        '
        'Label49
        '
        Me.Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(614, 196)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(124, 24)
        Me.Label49.TabIndex = 300
        Me.Label49.Text = "الحالة الحالية"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(615, 313)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(124, 24)
        Me.Label48.TabIndex = 298
        Me.Label48.Text = "عنوان دولي"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OAdress
        '
        Me.OAdress.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OAdress.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OAdress.Location = New System.Drawing.Point(348, 313)
        Me.OAdress.Name = "OAdress"
        Me.OAdress.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OAdress.Size = New System.Drawing.Size(261, 24)
        Me.OAdress.TabIndex = 20
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(615, 284)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(124, 24)
        Me.Label47.TabIndex = 296
        Me.Label47.Text = "عنوان محلي"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LAdress
        '
        Me.LAdress.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAdress.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LAdress.Location = New System.Drawing.Point(348, 284)
        Me.LAdress.Name = "LAdress"
        Me.LAdress.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAdress.Size = New System.Drawing.Size(261, 24)
        Me.LAdress.TabIndex = 19
        '
        'Label46
        '
        Me.Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(615, 254)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(124, 24)
        Me.Label46.TabIndex = 294
        Me.Label46.Text = "جوال دولي"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OMobile
        '
        Me.OMobile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OMobile.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OMobile.Location = New System.Drawing.Point(420, 254)
        Me.OMobile.Name = "OMobile"
        Me.OMobile.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OMobile.Size = New System.Drawing.Size(189, 24)
        Me.OMobile.TabIndex = 18
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(615, 226)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(124, 24)
        Me.Label45.TabIndex = 292
        Me.Label45.Text = "جوالي محلي"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LMobile
        '
        Me.LMobile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LMobile.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LMobile.Location = New System.Drawing.Point(420, 226)
        Me.LMobile.Name = "LMobile"
        Me.LMobile.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LMobile.Size = New System.Drawing.Size(189, 24)
        Me.LMobile.TabIndex = 17
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(614, 166)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(124, 24)
        Me.Label18.TabIndex = 290
        Me.Label18.Text = "الموقع الحالي"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DTP2
        '
        Me.DTP2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DTP2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP2.Location = New System.Drawing.Point(504, 136)
        Me.DTP2.Name = "DTP2"
        Me.DTP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP2.RightToLeftLayout = True
        Me.DTP2.Size = New System.Drawing.Size(20, 24)
        Me.DTP2.TabIndex = 288
        Me.DTP2.TabStop = False
        '
        'HiringDate
        '
        Me.HiringDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HiringDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.HiringDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.HiringDate.Location = New System.Drawing.Point(524, 136)
        Me.HiringDate.Mask = "00/00/0000"
        Me.HiringDate.Name = "HiringDate"
        Me.HiringDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HiringDate.Size = New System.Drawing.Size(85, 24)
        Me.HiringDate.TabIndex = 14
        Me.HiringDate.ValidatingType = GetType(Date)
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(615, 136)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(124, 24)
        Me.Label17.TabIndex = 286
        Me.Label17.Text = "تاريخ التعيين"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DTP1
        '
        Me.DTP1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(964, 137)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP1.RightToLeftLayout = True
        Me.DTP1.Size = New System.Drawing.Size(20, 24)
        Me.DTP1.TabIndex = 285
        Me.DTP1.TabStop = False
        '
        'BirthDate
        '
        Me.BirthDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BirthDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BirthDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.BirthDate.Location = New System.Drawing.Point(984, 137)
        Me.BirthDate.Mask = "00/00/0000"
        Me.BirthDate.Name = "BirthDate"
        Me.BirthDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BirthDate.Size = New System.Drawing.Size(85, 24)
        Me.BirthDate.TabIndex = 4
        Me.BirthDate.ValidatingType = GetType(Date)
        '
        'Age
        '
        Me.Age.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Age.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Age.Location = New System.Drawing.Point(745, 136)
        Me.Age.Name = "Age"
        Me.Age.Size = New System.Drawing.Size(212, 24)
        Me.Age.TabIndex = 283
        Me.Age.Text = "العمر الآن"
        Me.Age.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Actualjob
        '
        Me.Actualjob.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Actualjob.BackColor = System.Drawing.SystemColors.Control
        Me.Actualjob.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Actualjob.FormattingEnabled = True
        Me.Actualjob.Location = New System.Drawing.Point(808, 403)
        Me.Actualjob.Name = "Actualjob"
        Me.Actualjob.Size = New System.Drawing.Size(261, 24)
        Me.Actualjob.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(1074, 403)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(124, 24)
        Me.Label14.TabIndex = 282
        Me.Label14.Text = "الوظيفة الفعلية"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Job
        '
        Me.Job.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Job.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Job.BackColor = System.Drawing.SystemColors.Control
        Me.Job.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Job.FormattingEnabled = True
        Me.Job.Location = New System.Drawing.Point(808, 373)
        Me.Job.Name = "Job"
        Me.Job.Size = New System.Drawing.Size(261, 24)
        Me.Job.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(1074, 373)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(124, 24)
        Me.Label13.TabIndex = 280
        Me.Label13.Text = "الوظيفة / المهنة"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WorkType
        '
        Me.WorkType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WorkType.BackColor = System.Drawing.SystemColors.Control
        Me.WorkType.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WorkType.FormattingEnabled = True
        Me.WorkType.Items.AddRange(New Object() {"دائم", "موسمي"})
        Me.WorkType.Location = New System.Drawing.Point(963, 314)
        Me.WorkType.Name = "WorkType"
        Me.WorkType.Size = New System.Drawing.Size(106, 24)
        Me.WorkType.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(1074, 314)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(124, 24)
        Me.Label10.TabIndex = 278
        Me.Label10.Text = "نوع لعمل"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Qualification
        '
        Me.Qualification.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Qualification.BackColor = System.Drawing.SystemColors.Control
        Me.Qualification.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Qualification.FormattingEnabled = True
        Me.Qualification.Location = New System.Drawing.Point(879, 284)
        Me.Qualification.Name = "Qualification"
        Me.Qualification.Size = New System.Drawing.Size(190, 24)
        Me.Qualification.TabIndex = 9
        '
        'Label43
        '
        Me.Label43.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(1074, 284)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(124, 24)
        Me.Label43.TabIndex = 274
        Me.Label43.Text = "المؤهل"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Religion
        '
        Me.Religion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Religion.BackColor = System.Drawing.SystemColors.Control
        Me.Religion.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Religion.FormattingEnabled = True
        Me.Religion.Items.AddRange(New Object() {"مسلم", "مسيحي", "هندوسي", "بوذي", "مفتوحة"})
        Me.Religion.Location = New System.Drawing.Point(963, 255)
        Me.Religion.Name = "Religion"
        Me.Religion.Size = New System.Drawing.Size(106, 24)
        Me.Religion.TabIndex = 8
        '
        'Label42
        '
        Me.Label42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(1074, 255)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(124, 24)
        Me.Label42.TabIndex = 272
        Me.Label42.Text = "الديانة"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Nationality
        '
        Me.Nationality.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Nationality.BackColor = System.Drawing.SystemColors.Control
        Me.Nationality.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Nationality.FormattingEnabled = True
        Me.Nationality.Location = New System.Drawing.Point(963, 226)
        Me.Nationality.Name = "Nationality"
        Me.Nationality.Size = New System.Drawing.Size(106, 24)
        Me.Nationality.TabIndex = 7
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(1074, 226)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(124, 24)
        Me.Label41.TabIndex = 270
        Me.Label41.Text = "الجنسية"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CitizenNo
        '
        Me.CitizenNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CitizenNo.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CitizenNo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.CitizenNo.FormattingEnabled = True
        Me.CitizenNo.Items.AddRange(New Object() {"مواطن", "مقيم"})
        Me.CitizenNo.Location = New System.Drawing.Point(963, 196)
        Me.CitizenNo.Name = "CitizenNo"
        Me.CitizenNo.Size = New System.Drawing.Size(106, 24)
        Me.CitizenNo.TabIndex = 6
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(1074, 196)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(124, 24)
        Me.Label39.TabIndex = 268
        Me.Label39.Text = "مواطن / مقيم"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EType
        '
        Me.EType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EType.BackColor = System.Drawing.SystemColors.Control
        Me.EType.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EType.FormattingEnabled = True
        Me.EType.Items.AddRange(New Object() {"ذكر", "أنثى"})
        Me.EType.Location = New System.Drawing.Point(963, 166)
        Me.EType.Name = "EType"
        Me.EType.Size = New System.Drawing.Size(106, 24)
        Me.EType.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(1074, 166)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(124, 24)
        Me.Label12.TabIndex = 266
        Me.Label12.Text = "النوع"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(1075, 136)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(124, 24)
        Me.Label11.TabIndex = 264
        Me.Label11.Text = "تاريخ الميلاد"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(1075, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(124, 24)
        Me.Label7.TabIndex = 262
        Me.Label7.Text = "الاسم الأجنبي"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EnName
        '
        Me.EnName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EnName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EnName.Location = New System.Drawing.Point(808, 106)
        Me.EnName.Name = "EnName"
        Me.EnName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EnName.Size = New System.Drawing.Size(261, 24)
        Me.EnName.TabIndex = 3
        Me.EnName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1075, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 24)
        Me.Label4.TabIndex = 260
        Me.Label4.Text = "الاسم"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ArName
        '
        Me.ArName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ArName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ArName.Location = New System.Drawing.Point(808, 76)
        Me.ArName.Name = "ArName"
        Me.ArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ArName.Size = New System.Drawing.Size(261, 24)
        Me.ArName.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1075, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 24)
        Me.Label3.TabIndex = 258
        Me.Label3.Text = "الرقم الخاص"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SpecialID
        '
        Me.SpecialID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpecialID.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SpecialID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.SpecialID.Location = New System.Drawing.Point(963, 46)
        Me.SpecialID.Name = "SpecialID"
        Me.SpecialID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SpecialID.Size = New System.Drawing.Size(106, 24)
        Me.SpecialID.TabIndex = 1
        Me.SpecialID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1075, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 24)
        Me.Label2.TabIndex = 256
        Me.Label2.Text = "رقم الملف"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GID
        '
        Me.GID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GID.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GID.Location = New System.Drawing.Point(963, 16)
        Me.GID.Name = "GID"
        Me.GID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GID.Size = New System.Drawing.Size(106, 24)
        Me.GID.TabIndex = 0
        Me.GID.Tag = "Num"
        Me.GID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherInfo
        '
        Me.OtherInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OtherInfo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OtherInfo.Location = New System.Drawing.Point(209, 374)
        Me.OtherInfo.Multiline = True
        Me.OtherInfo.Name = "OtherInfo"
        Me.OtherInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OtherInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OtherInfo.Size = New System.Drawing.Size(400, 53)
        Me.OtherInfo.TabIndex = 22
        '
        'GropName
        '
        Me.GropName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GropName.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.GropName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GropName.FormattingEnabled = True
        Me.GropName.Location = New System.Drawing.Point(963, 343)
        Me.GropName.Name = "GropName"
        Me.GropName.Size = New System.Drawing.Size(106, 24)
        Me.GropName.TabIndex = 11
        '
        'Label52
        '
        Me.Label52.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(1074, 343)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(124, 24)
        Me.Label52.TabIndex = 313
        Me.Label52.Text = "صلاحية الاستعراض"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label95
        '
        Me.Label95.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label95.ForeColor = System.Drawing.Color.Red
        Me.Label95.Location = New System.Drawing.Point(796, 74)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(13, 17)
        Me.Label95.TabIndex = 319
        Me.Label95.Text = "*"
        '
        'Label96
        '
        Me.Label96.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label96.ForeColor = System.Drawing.Color.Red
        Me.Label96.Location = New System.Drawing.Point(944, 23)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(13, 17)
        Me.Label96.TabIndex = 320
        Me.Label96.Text = "*"
        '
        'Label97
        '
        Me.Label97.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label97.ForeColor = System.Drawing.Color.Red
        Me.Label97.Location = New System.Drawing.Point(492, 136)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(13, 17)
        Me.Label97.TabIndex = 321
        Me.Label97.Text = "*"
        '
        'GropID
        '
        Me.GropID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GropID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GropID.Location = New System.Drawing.Point(808, 212)
        Me.GropID.Name = "GropID"
        Me.GropID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GropID.Size = New System.Drawing.Size(31, 24)
        Me.GropID.TabIndex = 314
        '
        'EOrgID
        '
        Me.EOrgID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EOrgID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EOrgID.Location = New System.Drawing.Point(845, 212)
        Me.EOrgID.Name = "EOrgID"
        Me.EOrgID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EOrgID.Size = New System.Drawing.Size(27, 24)
        Me.EOrgID.TabIndex = 315
        Me.EOrgID.Tag = "Num"
        Me.EOrgID.Text = "0"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(951, 203)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 17)
        Me.Label22.TabIndex = 380
        Me.Label22.Text = "*"
        '
        'PositionName
        '
        Me.PositionName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionName.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PositionName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PositionName.Location = New System.Drawing.Point(868, 433)
        Me.PositionName.Name = "PositionName"
        Me.PositionName.ReadOnly = True
        Me.PositionName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PositionName.Size = New System.Drawing.Size(201, 24)
        Me.PositionName.TabIndex = 386
        '
        'PositionID
        '
        Me.PositionID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.PositionID.Location = New System.Drawing.Point(879, 435)
        Me.PositionID.Name = "PositionID"
        Me.PositionID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PositionID.Size = New System.Drawing.Size(25, 20)
        Me.PositionID.TabIndex = 387
        Me.PositionID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NavP2
        '
        Me.NavP2.AllowTouchScroll = True
        Me.NavP2.AutoScroll = True
        Me.NavP2.Caption = "البيانات المالية"
        Me.NavP2.Controls.Add(Me.Label20)
        Me.NavP2.Controls.Add(Me.Button62)
        Me.NavP2.Controls.Add(Me.Button12)
        Me.NavP2.Controls.Add(Me.CostCenterName)
        Me.NavP2.Controls.Add(Me.Label103)
        Me.NavP2.Controls.Add(Me.EndServiceLessYears)
        Me.NavP2.Controls.Add(Me.Label102)
        Me.NavP2.Controls.Add(Me.VacationLessYears)
        Me.NavP2.Controls.Add(Me.Label15)
        Me.NavP2.Controls.Add(Me.NotPayrollAppearing)
        Me.NavP2.Controls.Add(Me.StopEmployeeSalary)
        Me.NavP2.Controls.Add(Me.GroupBox1)
        Me.NavP2.Controls.Add(Me.GroupBox2)
        Me.NavP2.Controls.Add(Me.BankIBAN)
        Me.NavP2.Controls.Add(Me.Label90)
        Me.NavP2.Controls.Add(Me.BankAccountNumber)
        Me.NavP2.Controls.Add(Me.Label89)
        Me.NavP2.Controls.Add(Me.BankCode)
        Me.NavP2.Controls.Add(Me.Label88)
        Me.NavP2.Controls.Add(Me.BankName)
        Me.NavP2.Controls.Add(Me.Label87)
        Me.NavP2.Controls.Add(Me.GroupBox16)
        Me.NavP2.Controls.Add(Me.GroupBox14)
        Me.NavP2.Controls.Add(Me.HousingPolicyPayed)
        Me.NavP2.Controls.Add(Me.Label34)
        Me.NavP2.Controls.Add(Me.HousingPolicy)
        Me.NavP2.Controls.Add(Me.Label33)
        Me.NavP2.Controls.Add(Me.GroupControl1)
        Me.NavP2.Controls.Add(Me.CostCenterID)
        Me.NavP2.ImageOptions.SvgImage = CType(resources.GetObject("NavP2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavP2.Name = "NavP2"
        Me.NavP2.Size = New System.Drawing.Size(1219, 553)
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(519, 392)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 17)
        Me.Label20.TabIndex = 377
        Me.Label20.Text = "*"
        '
        'Button62
        '
        Me.Button62.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button62.BackColor = System.Drawing.Color.Gainsboro
        Me.Button62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button62.FlatAppearance.BorderSize = 0
        Me.Button62.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button62.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button62.ImageIndex = 0
        Me.Button62.ImageList = Me.ImageList6
        Me.Button62.Location = New System.Drawing.Point(538, 386)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(25, 21)
        Me.Button62.TabIndex = 376
        Me.Button62.TabStop = False
        Me.Button62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button62.UseVisualStyleBackColor = False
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
        Me.Button12.ImageIndex = 11
        Me.Button12.ImageList = Me.ImageList2
        Me.Button12.Location = New System.Drawing.Point(567, 386)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(25, 21)
        Me.Button12.TabIndex = 312
        Me.Button12.TabStop = False
        Me.Button12.Text = "...."
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
    End Sub

End Class

Partial Class props
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(props))
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.Label58.Text = "طريقة إدراج الموقع في كشف الرواتب"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PropDayesEffect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropDayesEffect.BackColor = System.Drawing.SystemColors.Control
        Me.PropDayesEffect.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropDayesEffect.FormattingEnabled = True
        Me.PropDayesEffect.Items.AddRange(New Object() {"العدد الفعلي لأيام الشهر", "جميع الشهور 30 يوم"})
        Me.PropDayesEffect.Location = New System.Drawing.Point(135, 36)
        Me.PropDayesEffect.Name = "PropDayesEffect"
        Me.PropDayesEffect.Size = New System.Drawing.Size(222, 22)
        Me.PropDayesEffect.TabIndex = 0
        '
        'Label57
        '
        Me.Label57.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label57.Location = New System.Drawing.Point(363, 36)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(253, 22)
        Me.Label57.TabIndex = 291
        Me.Label57.Text = "عدد أيام الشهر في كشوف الرواتب"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.Label54)
        Me.GroupControl4.Controls.Add(Me.SeparatorControl7)
        Me.GroupControl4.Controls.Add(Me.PropNonCitizenEmploSoInsurance)
        Me.GroupControl4.Controls.Add(Me.Label55)
        Me.GroupControl4.Controls.Add(Me.PropNonCitizenCompanySoInsurance)
        Me.GroupControl4.Controls.Add(Me.Label56)
        Me.GroupControl4.Controls.Add(Me.Label51)
        Me.GroupControl4.Controls.Add(Me.SeparatorControl6)
        Me.GroupControl4.Controls.Add(Me.PropCitizenEmploSoInsurance)
        Me.GroupControl4.Controls.Add(Me.Label52)
        Me.GroupControl4.Controls.Add(Me.PropCitizenCompanySoInsurance)
        Me.GroupControl4.Controls.Add(Me.Label53)
        Me.GroupControl4.Location = New System.Drawing.Point(764, 3)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(268, 217)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "سياسة خصم التأمينات الإجتماعية"
        '
        'Label54
        '
        Me.Label54.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label54.Location = New System.Drawing.Point(225, 126)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(38, 14)
        Me.Label54.TabIndex = 76
        Me.Label54.Text = "المقيم"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeparatorControl7
        '
        Me.SeparatorControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl7.Location = New System.Drawing.Point(5, 123)
        Me.SeparatorControl7.Name = "SeparatorControl7"
        Me.SeparatorControl7.Size = New System.Drawing.Size(255, 24)
        Me.SeparatorControl7.TabIndex = 75
        '
        'PropNonCitizenEmploSoInsurance
        '
        Me.PropNonCitizenEmploSoInsurance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropNonCitizenEmploSoInsurance.DecimalPlaces = 2
        Me.PropNonCitizenEmploSoInsurance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropNonCitizenEmploSoInsurance.Location = New System.Drawing.Point(15, 176)
        Me.PropNonCitizenEmploSoInsurance.Name = "PropNonCitizenEmploSoInsurance"
        Me.PropNonCitizenEmploSoInsurance.Size = New System.Drawing.Size(53, 22)
        Me.PropNonCitizenEmploSoInsurance.TabIndex = 3
        Me.PropNonCitizenEmploSoInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label55.Location = New System.Drawing.Point(68, 176)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(134, 23)
        Me.Label55.TabIndex = 73
        Me.Label55.Text = "نسبة الموظف"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropNonCitizenCompanySoInsurance
        '
        Me.PropNonCitizenCompanySoInsurance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropNonCitizenCompanySoInsurance.DecimalPlaces = 2
        Me.PropNonCitizenCompanySoInsurance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropNonCitizenCompanySoInsurance.Location = New System.Drawing.Point(15, 150)
        Me.PropNonCitizenCompanySoInsurance.Name = "PropNonCitizenCompanySoInsurance"
        Me.PropNonCitizenCompanySoInsurance.Size = New System.Drawing.Size(53, 22)
        Me.PropNonCitizenCompanySoInsurance.TabIndex = 2
        Me.PropNonCitizenCompanySoInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PropNonCitizenCompanySoInsurance.Value = New Decimal(New Integer() {15, 0, 0, 65536})
        '
        'Label56
        '
        Me.Label56.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label56.Location = New System.Drawing.Point(68, 150)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(134, 23)
        Me.Label56.TabIndex = 71
        Me.Label56.Text = "نسبة الشركة"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label51.Location = New System.Drawing.Point(218, 40)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(45, 14)
        Me.Label51.TabIndex = 70
        Me.Label51.Text = "المواطن"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeparatorControl6
        '
        Me.SeparatorControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl6.Location = New System.Drawing.Point(5, 37)
        Me.SeparatorControl6.Name = "SeparatorControl6"
        Me.SeparatorControl6.Size = New System.Drawing.Size(255, 24)
        Me.SeparatorControl6.TabIndex = 69
        '
        'PropCitizenEmploSoInsurance
        '
        Me.PropCitizenEmploSoInsurance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropCitizenEmploSoInsurance.DecimalPlaces = 2
        Me.PropCitizenEmploSoInsurance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropCitizenEmploSoInsurance.Location = New System.Drawing.Point(15, 90)
        Me.PropCitizenEmploSoInsurance.Name = "PropCitizenEmploSoInsurance"
        Me.PropCitizenEmploSoInsurance.Size = New System.Drawing.Size(53, 22)
        Me.PropCitizenEmploSoInsurance.TabIndex = 1
        Me.PropCitizenEmploSoInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label52.Location = New System.Drawing.Point(68, 90)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(134, 23)
        Me.Label52.TabIndex = 39
        Me.Label52.Text = "نسبة الموظف"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropCitizenCompanySoInsurance
        '
        Me.PropCitizenCompanySoInsurance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropCitizenCompanySoInsurance.DecimalPlaces = 2
        Me.PropCitizenCompanySoInsurance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropCitizenCompanySoInsurance.Location = New System.Drawing.Point(15, 64)
        Me.PropCitizenCompanySoInsurance.Name = "PropCitizenCompanySoInsurance"
        Me.PropCitizenCompanySoInsurance.Size = New System.Drawing.Size(53, 22)
        Me.PropCitizenCompanySoInsurance.TabIndex = 0
        Me.PropCitizenCompanySoInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PropCitizenCompanySoInsurance.Value = New Decimal(New Integer() {15, 0, 0, 65536})
        '
        'Label53
        '
        Me.Label53.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label53.Location = New System.Drawing.Point(68, 64)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(134, 23)
        Me.Label53.TabIndex = 37
        Me.Label53.Text = "نسبة الشركة"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Nav6
        '
        Me.Nav6.Caption = "مجموعات الصلاحية والحالات"
        Me.Nav6.Controls.Add(Me.Label68)
        Me.Nav6.Controls.Add(Me.Button34)
        Me.Nav6.Controls.Add(Me.EmploStatus_oto)
        Me.Nav6.Controls.Add(Me.Button35)
        Me.Nav6.Controls.Add(Me.Button36)
        Me.Nav6.Controls.Add(Me.Button39)
        Me.Nav6.Controls.Add(Me.ListEmploStatus)
        Me.Nav6.Controls.Add(Me.Label46)
        Me.Nav6.Controls.Add(Me.Button2)
        Me.Nav6.Controls.Add(Me.SecurityGroups_oto)
        Me.Nav6.Controls.Add(Me.Button3)
        Me.Nav6.Controls.Add(Me.Button19)
        Me.Nav6.Controls.Add(Me.Button4)
        Me.Nav6.Controls.Add(Me.ListSecurityGroups)
        Me.Nav6.ImageOptions.SvgImage = CType(resources.GetObject("Nav6.ImageOptions.SvgImage"), Global.DevExpress.Utils.Svg.SvgImage)
        Me.Nav6.Name = "Nav6"
        Me.Nav6.Size = New System.Drawing.Size(1035, 548)
        '
        'Label68
        '
        Me.Label68.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label68.Location = New System.Drawing.Point(206, 17)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(316, 41)
        Me.Label68.TabIndex = 314
        Me.Label68.Text = "تقسم الموظفين حسب الحالة من العمل لتسهيل الفصل والتقارير" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button34
        '
        Me.Button34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button34.BackColor = System.Drawing.SystemColors.Control
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button34.ImageIndex = 5
        Me.Button34.ImageList = Me.imagelistsmallbutt
        Me.Button34.Location = New System.Drawing.Point(528, 94)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(82, 31)
        Me.Button34.TabIndex = 313
        Me.Button34.Text = "تحديث"
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.UseVisualStyleBackColor = False
        '
        'EmploStatus_oto
        '
        Me.EmploStatus_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploStatus_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EmploStatus_oto.Location = New System.Drawing.Point(306, 61)
        Me.EmploStatus_oto.Name = "EmploStatus_oto"
        Me.EmploStatus_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EmploStatus_oto.Size = New System.Drawing.Size(80, 24)
        Me.EmploStatus_oto.TabIndex = 312
        Me.EmploStatus_oto.Tag = "Num"
        Me.EmploStatus_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EmploStatus_oto.Visible = False
        '
        'Button35
        '
        Me.Button35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button35.BackColor = System.Drawing.SystemColors.Control
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button35.ImageIndex = 4
        Me.Button35.ImageList = Me.imagelistsmallbutt
        Me.Button35.Location = New System.Drawing.Point(528, 168)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(82, 31)
        Me.Button35.TabIndex = 311
        Me.Button35.Text = "تعديل"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button36.BackColor = System.Drawing.SystemColors.Control
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button36.ImageIndex = 2
        Me.Button36.ImageList = Me.imagelistsmallbutt
        Me.Button36.Location = New System.Drawing.Point(528, 131)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(82, 31)
        Me.Button36.TabIndex = 310
        Me.Button36.Text = "إضافة"
        Me.Button36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button39.BackColor = System.Drawing.SystemColors.Control
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button39.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button39.ImageIndex = 1
        Me.Button39.ImageList = Me.imagelistsmallbutt
        Me.Button39.Location = New System.Drawing.Point(528, 205)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(82, 31)
        Me.Button39.TabIndex = 309
        Me.Button39.Text = "حذف"
        Me.Button39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button39.UseVisualStyleBackColor = False
        '
        'ListEmploStatus
        '
        Me.ListEmploStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListEmploStatus.BackColor = System.Drawing.SystemColors.Window
        Me.ListEmploStatus.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.oto_stu, Me.Hname})
        Me.ListEmploStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListEmploStatus.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListEmploStatus.FullRowSelect = True
        Me.ListEmploStatus.GridLines = True
        Me.ListEmploStatus.HideSelection = False
        Me.ListEmploStatus.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem19})
        Me.ListEmploStatus.Location = New System.Drawing.Point(206, 94)
        Me.ListEmploStatus.MultiSelect = False
        Me.ListEmploStatus.Name = "ListEmploStatus"
        Me.ListEmploStatus.RightToLeftLayout = True
        Me.ListEmploStatus.Size = New System.Drawing.Size(316, 340)
        Me.ListEmploStatus.TabIndex = 308
        Me.ListEmploStatus.UseCompatibleStateImageBehavior = False
        Me.ListEmploStatus.View = System.Windows.Forms.View.Details
        '
        'oto_stu
        '
        Me.oto_stu.Text = "اوتو"
        Me.oto_stu.Width = 0
        '
        'Hname
        '
        Me.Hname.Text = "نوع الحالة"
        Me.Hname.Width = 279
        '
        'Label46
        '
        Me.Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label46.Location = New System.Drawing.Point(780, 17)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(239, 41)
        Me.Label46.TabIndex = 307
        Me.Label46.Text = "تقسم الموظفين إلى مجموعات لتسهيل الفصل في صلاحيات الإطلاع"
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
        Me.Button2.Location = New System.Drawing.Point(945, 94)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(82, 31)
        Me.Button2.TabIndex = 306
        Me.Button2.Text = "تحديث"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'SecurityGroups_oto
        '
        Me.SecurityGroups_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SecurityGroups_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.SecurityGroups_oto.Location = New System.Drawing.Point(723, 61)
        Me.SecurityGroups_oto.Name = "SecurityGroups_oto"
        Me.SecurityGroups_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SecurityGroups_oto.Size = New System.Drawing.Size(80, 24)
        Me.SecurityGroups_oto.TabIndex = 304
        Me.SecurityGroups_oto.Tag = "Num"
        Me.SecurityGroups_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecurityGroups_oto.Visible = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageIndex = 4
        Me.Button3.ImageList = Me.imagelistsmallbutt
        Me.Button3.Location = New System.Drawing.Point(945, 168)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(82, 31)
        Me.Button3.TabIndex = 302
        Me.Button3.Text = "تعديل"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button19.ImageIndex = 2
        Me.Button19.ImageList = Me.imagelistsmallbutt
        Me.Button19.Location = New System.Drawing.Point(945, 131)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(82, 31)
        Me.Button19.TabIndex = 301
        Me.Button19.Text = "إضافة"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageIndex = 1
        Me.Button4.ImageList = Me.imagelistsmallbutt
        Me.Button4.Location = New System.Drawing.Point(945, 205)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(82, 31)
        Me.Button4.TabIndex = 300
        Me.Button4.Text = "حذف"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'ListSecurityGroups
        '
        Me.ListSecurityGroups.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListSecurityGroups.BackColor = System.Drawing.SystemColors.Window
        Me.ListSecurityGroups.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.ListSecurityGroups.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListSecurityGroups.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListSecurityGroups.FullRowSelect = True
        Me.ListSecurityGroups.GridLines = True
        Me.ListSecurityGroups.HideSelection = False
        Me.ListSecurityGroups.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem20})
        Me.ListSecurityGroups.Location = New System.Drawing.Point(623, 94)
        Me.ListSecurityGroups.MultiSelect = False
        Me.ListSecurityGroups.Name = "ListSecurityGroups"
        Me.ListSecurityGroups.RightToLeftLayout = True
        Me.ListSecurityGroups.Size = New System.Drawing.Size(316, 340)
        Me.ListSecurityGroups.TabIndex = 299
        Me.ListSecurityGroups.UseCompatibleStateImageBehavior = False
        Me.ListSecurityGroups.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "اوتو"
        Me.ColumnHeader4.Width = 0
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "رقم المجموعة"
        Me.ColumnHeader5.Width = 88
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "اسم المجموعة"
        Me.ColumnHeader6.Width = 194
        '
        'Nav8
        '
        Me.Nav8.Caption = "جهات المدفوعات الدورية"
        Me.Nav8.Controls.Add(Me.Label47)
        Me.Nav8.Controls.Add(Me.Button9)
        Me.Nav8.Controls.Add(Me.PropGovSpending_oto)
        Me.Nav8.Controls.Add(Me.Button10)
        Me.Nav8.Controls.Add(Me.Button11)
        Me.Nav8.Controls.Add(Me.Button12)
        Me.Nav8.Controls.Add(Me.ListPropGovSpending)
        Me.Nav8.ImageOptions.SvgImage = CType(resources.GetObject("Nav8.ImageOptions.SvgImage"), Global.DevExpress.Utils.Svg.SvgImage)
        Me.Nav8.Name = "Nav8"
        Me.Nav8.Size = New System.Drawing.Size(1035, 548)
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label47.Location = New System.Drawing.Point(622, 15)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(396, 22)
        Me.Label47.TabIndex = 314
        Me.Label47.Text = "الجهات المستفيدة من المصروفات الدورية والإشتراكات الخاصى بالموظفين"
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
        Me.Button9.Location = New System.Drawing.Point(944, 50)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(82, 31)
        Me.Button9.TabIndex = 313
        Me.Button9.Text = "تحديث"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'PropGovSpending_oto
        '
        Me.PropGovSpending_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropGovSpending_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PropGovSpending_oto.Location = New System.Drawing.Point(946, 198)
        Me.PropGovSpending_oto.Name = "PropGovSpending_oto"
        Me.PropGovSpending_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PropGovSpending_oto.Size = New System.Drawing.Size(80, 24)
        Me.PropGovSpending_oto.TabIndex = 312
        Me.PropGovSpending_oto.Tag = "Num"
        Me.PropGovSpending_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PropGovSpending_oto.Visible = False
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 4
        Me.Button10.ImageList = Me.imagelistsmallbutt
        Me.Button10.Location = New System.Drawing.Point(944, 124)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(82, 31)
        Me.Button10.TabIndex = 311
        Me.Button10.Text = "تعديل"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.ImageIndex = 2
        Me.Button11.ImageList = Me.imagelistsmallbutt
        Me.Button11.Location = New System.Drawing.Point(944, 87)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(82, 31)
        Me.Button11.TabIndex = 310
        Me.Button11.Text = "إضافة"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.ImageIndex = 1
        Me.Button12.ImageList = Me.imagelistsmallbutt
        Me.Button12.Location = New System.Drawing.Point(944, 161)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(82, 31)
        Me.Button12.TabIndex = 309
        Me.Button12.Text = "حذف"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'ListPropGovSpending
        '
        Me.ListPropGovSpending.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListPropGovSpending.BackColor = System.Drawing.SystemColors.Window
        Me.ListPropGovSpending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13})
        Me.ListPropGovSpending.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListPropGovSpending.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListPropGovSpending.FullRowSelect = True
        Me.ListPropGovSpending.GridLines = True
        Me.ListPropGovSpending.HideSelection = False
        Me.ListPropGovSpending.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem21})
        Me.ListPropGovSpending.Location = New System.Drawing.Point(622, 50)
        Me.ListPropGovSpending.MultiSelect = False
        Me.ListPropGovSpending.Name = "ListPropGovSpending"
        Me.ListPropGovSpending.RightToLeftLayout = True
        Me.ListPropGovSpending.Size = New System.Drawing.Size(316, 340)
        Me.ListPropGovSpending.TabIndex = 308
        Me.ListPropGovSpending.UseCompatibleStateImageBehavior = False
        Me.ListPropGovSpending.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "اوتو"
        Me.ColumnHeader11.Width = 0
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "رقم المجموعة"
        Me.ColumnHeader12.Width = 88
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "اسم المجموعة"
        Me.ColumnHeader13.Width = 194
        '
        'Nav9
        '
        Me.Nav9.Caption = "الهيكل الوظيفي/المسؤوليات"
        Me.Nav9.Controls.Add(Me.GroupControl12)
        Me.Nav9.Controls.Add(Me.GroupControl11)
        Me.Nav9.ImageOptions.SvgImage = CType(resources.GetObject("Nav9.ImageOptions.SvgImage"), Global.DevExpress.Utils.Svg.SvgImage)
        Me.Nav9.Name = "Nav9"
        Me.Nav9.Size = New System.Drawing.Size(1035, 548)
        '
        'GroupControl12
        '
        Me.GroupControl12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl12.Controls.Add(Me.TreeList2)
        Me.GroupControl12.Location = New System.Drawing.Point(18, 25)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(613, 520)
        Me.GroupControl12.TabIndex = 136
        '
        'TreeList2
        '
        Me.TreeList2.Appearance.FocusedRow.BackColor = System.Drawing.SystemColors.Highlight
        Me.TreeList2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.TreeList2.Appearance.SelectedRow.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TreeList2.Appearance.TreeLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TreeList2.Appearance.TreeLine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TreeList2.Appearance.TreeLine.Options.UseBackColor = True
        Me.TreeList2.Appearance.TreeLine.Options.UseForeColor = True
        Me.TreeList2.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeListColumn2})
        Me.TreeList2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TreeList2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList2.ImageIndexFieldName = "pic"
        Me.TreeList2.KeyFieldName = "PositionID"
        Me.TreeList2.Location = New System.Drawing.Point(2, 20)
        Me.TreeList2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TreeList2.Name = "TreeList2"
        Me.TreeList2.OptionsBehavior.Editable = False
        Me.TreeList2.OptionsFilter.AllowFilterEditor = False
        Me.TreeList2.OptionsFilter.FilterMode = DevExpress.XtraTreeList.FilterMode.Extended
        Me.TreeList2.OptionsFind.AllowIncrementalSearch = True
        Me.TreeList2.OptionsFind.AlwaysVisible = True
        Me.TreeList2.OptionsMenu.ShowExpandCollapseItems = False
        Me.TreeList2.OptionsSelection.InvertSelection = True
        Me.TreeList2.OptionsSelection.SelectNodesOnRightClick = True
        Me.TreeList2.OptionsSelection.UseIndicatorForSelection = True
        Me.TreeList2.OptionsView.ShowFilterPanelMode = DevExpress.XtraTreeList.ShowFilterPanelMode.ShowAlways
        Me.TreeList2.OptionsView.ShowHorzLines = False
        Me.TreeList2.OptionsView.ShowPreview = True
        Me.TreeList2.OptionsView.ShowRowFooterSummary = True
        Me.TreeList2.OptionsView.ShowSummaryFooter = True
        Me.TreeList2.OptionsView.ShowVertLines = False
        Me.TreeList2.ParentFieldName = "PositionPerID"
        Me.TreeList2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TreeList2.RowHeight = 22
        Me.TreeList2.Size = New System.Drawing.Size(609, 498)
        Me.TreeList2.TabIndex = 21
        '
        'TreeListColumn2
        '
        Me.TreeListColumn2.Caption = "الهيكل الوظيفي / المسؤوليات"
        Me.TreeListColumn2.FieldName = "PositionName"
        Me.TreeListColumn2.Name = "TreeListColumn2"
        Me.TreeListColumn2.Visible = True
        Me.TreeListColumn2.VisibleIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool1, Me.Tool2, Me.Tool3})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(166, 70)
        '
        'Tool1
        '
        Me.Tool1.Name = "Tool1"
        Me.Tool1.Size = New System.Drawing.Size(165, 22)
        Me.Tool1.Text = "اختيار الموقع"
        '
        'Tool2
        '
        Me.Tool2.Name = "Tool2"
        Me.Tool2.Size = New System.Drawing.Size(165, 22)
        Me.Tool2.Text = "إضافة موقع رئيسي"
        '
        'Tool3
        '
        Me.Tool3.Name = "Tool3"
        Me.Tool3.Size = New System.Drawing.Size(165, 22)
        Me.Tool3.Text = "إضافة موقع فرعي"
        '
        'GroupControl11
        '
        Me.GroupControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl11.Controls.Add(Me.hala2)
        Me.GroupControl11.Controls.Add(Me.PositionPerID)
        Me.GroupControl11.Controls.Add(Me.Button13)
        Me.GroupControl11.Controls.Add(Me.Button14)
        Me.GroupControl11.Controls.Add(Me.Degree)
        Me.GroupControl11.Controls.Add(Me.Label66)
        Me.GroupControl11.Controls.Add(Me.PositionName)
        Me.GroupControl11.Controls.Add(Me.Label61)
        Me.GroupControl11.Controls.Add(Me.PositionID)
        Me.GroupControl11.Controls.Add(Me.Label65)
        Me.GroupControl11.Controls.Add(Me.ST_oto)
        Me.GroupControl11.Location = New System.Drawing.Point(637, 25)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(384, 206)
        Me.GroupControl11.TabIndex = 135
        Me.GroupControl11.Text = "تسجيل موقع"
        '
        'hala2
        '
        Me.hala2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.hala2.ForeColor = System.Drawing.Color.Black
        Me.hala2.Location = New System.Drawing.Point(5, 26)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(66, 32)
        Me.hala2.TabIndex = 308
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PositionPerID
        '
        Me.PositionPerID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionPerID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PositionPerID.Location = New System.Drawing.Point(252, 120)
        Me.PositionPerID.Name = "PositionPerID"
        Me.PositionPerID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PositionPerID.Size = New System.Drawing.Size(81, 22)
        Me.PositionPerID.TabIndex = 307
        Me.PositionPerID.Visible = False
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.ImageIndex = 0
        Me.Button13.ImageList = Me.imagelistsmallbutt
        Me.Button13.Location = New System.Drawing.Point(21, 113)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(107, 35)
        Me.Button13.TabIndex = 305
        Me.Button13.Text = "حفظ"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button14.ImageIndex = 1
        Me.Button14.ImageList = Me.imagelistsmallbutt
        Me.Button14.Location = New System.Drawing.Point(21, 153)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(107, 35)
        Me.Button14.TabIndex = 306
        Me.Button14.Text = "حذف المحدد"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Degree
        '
        Me.Degree.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Degree.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Degree.Location = New System.Drawing.Point(176, 92)
        Me.Degree.Name = "Degree"
        Me.Degree.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Degree.Size = New System.Drawing.Size(94, 22)
        Me.Degree.TabIndex = 302
        '
        'Label66
        '
        Me.Label66.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label66.Location = New System.Drawing.Point(274, 92)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(104, 22)
        Me.Label66.TabIndex = 303
        Me.Label66.Text = "الدرجة"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PositionName
        '
        Me.PositionName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PositionName.Location = New System.Drawing.Point(5, 64)
        Me.PositionName.Name = "PositionName"
        Me.PositionName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PositionName.Size = New System.Drawing.Size(265, 22)
        Me.PositionName.TabIndex = 299
        '
        'Label61
        '
        Me.Label61.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label61.Location = New System.Drawing.Point(274, 64)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(104, 22)
        Me.Label61.TabIndex = 301
        Me.Label61.Text = "اسم المسؤولية"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PositionID
        '
        Me.PositionID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionID.Enabled = False
        Me.PositionID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PositionID.Location = New System.Drawing.Point(176, 36)
        Me.PositionID.Name = "PositionID"
        Me.PositionID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PositionID.Size = New System.Drawing.Size(94, 22)
        Me.PositionID.TabIndex = 298
        '
        'Label65
        '
        Me.Label65.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label65.Location = New System.Drawing.Point(274, 36)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(104, 22)
        Me.Label65.TabIndex = 300
        Me.Label65.Text = "رقم الموقع"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ST_oto
        '
        Me.ST_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ST_oto.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ST_oto.Location = New System.Drawing.Point(197, 37)
        Me.ST_oto.Name = "ST_oto"
        Me.ST_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ST_oto.Size = New System.Drawing.Size(28, 19)
        Me.ST_oto.TabIndex = 304
        '
        'Nav11
        '
        Me.Nav11.Caption = "لائحة مخالفات مكتب العمل"
        Me.Nav11.Controls.Add(Me.GroupBox15)
        Me.Nav11.Controls.Add(Me.San_Type)
        Me.Nav11.Controls.Add(Me.GroupBox1)
        Me.Nav11.Controls.Add(Me.Button18)
        Me.Nav11.Controls.Add(Me.TextBox1)
        Me.Nav11.Controls.Add(Me.Button23)
        Me.Nav11.Controls.Add(Me.Button26)
        Me.Nav11.Controls.Add(Me.Button27)
        Me.Nav11.Controls.Add(Me.ListPropSanctions)
        Me.Nav11.ImageOptions.SvgImage = CType(resources.GetObject("Nav11.ImageOptions.SvgImage"), Global.DevExpress.Utils.Svg.SvgImage)
        Me.Nav11.Name = "Nav11"
        Me.Nav11.Size = New System.Drawing.Size(1035, 548)
        '
        'GroupBox15
        '
        Me.GroupBox15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox15.Controls.Add(Me.PropSanctionsSalaryOther)
        Me.GroupBox15.Controls.Add(Me.PropSanctionsSalaryContact)
        Me.GroupBox15.Controls.Add(Me.PropSanctionsSalaryFood)
        Me.GroupBox15.Controls.Add(Me.PropSanctionsSalaryTransportation)
        Me.GroupBox15.Controls.Add(Me.PropSanctionsSalaryHousing)
        Me.GroupBox15.Controls.Add(Me.CheckBox35)
        Me.GroupBox15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupBox15.Location = New System.Drawing.Point(120, 11)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(358, 68)
        Me.GroupBox15.TabIndex = 322
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "احتساب الجزاء على أساس"
        '
        'PropSanctionsSalaryOther
        '
        Me.PropSanctionsSalaryOther.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropSanctionsSalaryOther.AutoSize = True
        Me.PropSanctionsSalaryOther.Location = New System.Drawing.Point(25, 42)
        Me.PropSanctionsSalaryOther.Name = "PropSanctionsSalaryOther"
        Me.PropSanctionsSalaryOther.Size = New System.Drawing.Size(83, 18)
        Me.PropSanctionsSalaryOther.TabIndex = 2
        Me.PropSanctionsSalaryOther.Text = "بدلات أخرى"
        Me.PropSanctionsSalaryOther.UseVisualStyleBackColor = True
        '
        'PropSanctionsSalaryContact
        '
        Me.PropSanctionsSalaryContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropSanctionsSalaryContact.AutoSize = True
        Me.PropSanctionsSalaryContact.Location = New System.Drawing.Point(133, 42)
        Me.PropSanctionsSalaryContact.Name = "PropSanctionsSalaryContact"
        Me.PropSanctionsSalaryContact.Size = New System.Drawing.Size(75, 18)
        Me.PropSanctionsSalaryContact.TabIndex = 4
        Me.PropSanctionsSalaryContact.Text = "بدل إتصال"
        Me.PropSanctionsSalaryContact.UseVisualStyleBackColor = True
        '
        'PropSanctionsSalaryFood
        '
        Me.PropSanctionsSalaryFood.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropSanctionsSalaryFood.AutoSize = True
        Me.PropSanctionsSalaryFood.Location = New System.Drawing.Point(254, 42)
        Me.PropSanctionsSalaryFood.Name = "PropSanctionsSalaryFood"
        Me.PropSanctionsSalaryFood.Size = New System.Drawing.Size(81, 18)
        Me.PropSanctionsSalaryFood.TabIndex = 1
        Me.PropSanctionsSalaryFood.Text = "بدل إعاشة"
        Me.PropSanctionsSalaryFood.UseVisualStyleBackColor = True
        '
        'PropSanctionsSalaryTransportation
        '
        Me.PropSanctionsSalaryTransportation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropSanctionsSalaryTransportation.AutoSize = True
        Me.PropSanctionsSalaryTransportation.Location = New System.Drawing.Point(18, 24)
        Me.PropSanctionsSalaryTransportation.Name = "PropSanctionsSalaryTransportation"
        Me.PropSanctionsSalaryTransportation.Size = New System.Drawing.Size(90, 18)
        Me.PropSanctionsSalaryTransportation.TabIndex = 2
        Me.PropSanctionsSalaryTransportation.Text = "بدل مواصلات"
        Me.PropSanctionsSalaryTransportation.UseVisualStyleBackColor = True
        '
        'PropSanctionsSalaryHousing
        '
        Me.PropSanctionsSalaryHousing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropSanctionsSalaryHousing.AutoSize = True
        Me.PropSanctionsSalaryHousing.Location = New System.Drawing.Point(133, 24)
        Me.PropSanctionsSalaryHousing.Name = "PropSanctionsSalaryHousing"
        Me.PropSanctionsSalaryHousing.Size = New System.Drawing.Size(75, 18)
        Me.PropSanctionsSalaryHousing.TabIndex = 0
        Me.PropSanctionsSalaryHousing.Text = "بدل سكن"
        Me.PropSanctionsSalaryHousing.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Checked = True
        Me.CheckBox35.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox35.Enabled = False
        Me.CheckBox35.Location = New System.Drawing.Point(227, 24)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(108, 18)
        Me.CheckBox35.TabIndex = 0
        Me.CheckBox35.Text = "الراتب الأساسي"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'San_Type
        '
        Me.San_Type.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.San_Type.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.San_Type.Location = New System.Drawing.Point(941, 48)
        Me.San_Type.Name = "San_Type"
        Me.San_Type.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.San_Type.Size = New System.Drawing.Size(47, 24)
        Me.San_Type.TabIndex = 321
        Me.San_Type.Tag = "Num"
        Me.San_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.San_Type.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.RadAll)
        Me.GroupBox1.Controls.Add(Me.Rad3)
        Me.GroupBox1.Controls.Add(Me.Rad2)
        Me.GroupBox1.Controls.Add(Me.Rad1)
        Me.GroupBox1.Location = New System.Drawing.Point(484, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(441, 61)
        Me.GroupBox1.TabIndex = 320
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "نوع المخالفة"
        '
        'RadAll
        '
        Me.RadAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadAll.Checked = True
        Me.RadAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadAll.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.RadAll.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.RadAll.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.RadAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadAll.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.RadAll.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadAll.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadAll.ImageIndex = 6
        Me.RadAll.Location = New System.Drawing.Point(335, 22)
        Me.RadAll.Name = "RadAll"
        Me.RadAll.Size = New System.Drawing.Size(100, 31)
        Me.RadAll.TabIndex = 3
        Me.RadAll.TabStop = True
        Me.RadAll.Text = "كل الأنواع"
        Me.RadAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadAll.UseVisualStyleBackColor = True
        '
        'Rad3
        '
        Me.Rad3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rad3.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rad3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rad3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Rad3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.Rad3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Rad3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rad3.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Rad3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Rad3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Rad3.ImageIndex = 6
        Me.Rad3.Location = New System.Drawing.Point(17, 22)
        Me.Rad3.Name = "Rad3"
        Me.Rad3.Size = New System.Drawing.Size(100, 31)
        Me.Rad3.TabIndex = 2
        Me.Rad3.Text = "سلوك العمل"
        Me.Rad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rad3.UseVisualStyleBackColor = True
        '
        'Rad2
        '
        Me.Rad2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rad2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rad2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rad2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Rad2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.Rad2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Rad2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rad2.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Rad2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Rad2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Rad2.ImageIndex = 10
        Me.Rad2.Location = New System.Drawing.Point(123, 22)
        Me.Rad2.Name = "Rad2"
        Me.Rad2.Size = New System.Drawing.Size(100, 31)
        Me.Rad2.TabIndex = 1
        Me.Rad2.Text = "تنظيم العمل"
        Me.Rad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rad2.UseVisualStyleBackColor = True
        '
        'Rad1
        '
        Me.Rad1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Rad1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rad1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rad1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Rad1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.Rad1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Rad1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rad1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Rad1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Rad1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Rad1.ImageIndex = 13
        Me.Rad1.Location = New System.Drawing.Point(229, 22)
        Me.Rad1.Name = "Rad1"
        Me.Rad1.Size = New System.Drawing.Size(100, 31)
        Me.Rad1.TabIndex = 0
        Me.Rad1.Text = "مواعيد العمل"
        Me.Rad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rad1.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button18.BackColor = System.Drawing.SystemColors.Control
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub
End Class

Partial Class EmploFile
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmploFile))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.ListVacations.BackColor = System.Drawing.SystemColors.Window
        Me.ListVacations.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Hoto, Me.HGID, Me.seq, Me.HKind, Me.HLog, Me.ColumnHeader15, Me.HStart, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ListVacations.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListVacations.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListVacations.FullRowSelect = True
        Me.ListVacations.GridLines = True
        Me.ListVacations.HideSelection = False
        Me.ListVacations.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.ListVacations.Location = New System.Drawing.Point(173, 95)
        Me.ListVacations.MultiSelect = False
        Me.ListVacations.Name = "ListVacations"
        Me.ListVacations.RightToLeftLayout = True
        Me.ListVacations.Size = New System.Drawing.Size(949, 246)
        Me.ListVacations.TabIndex = 265
        Me.ListVacations.UseCompatibleStateImageBehavior = False
        Me.ListVacations.View = System.Windows.Forms.View.Details
        '
        'Hoto
        '
        Me.Hoto.Text = "اوتو"
        Me.Hoto.Width = 0
        '
        'HGID
        '
        Me.HGID.Text = "رقم موظف"
        Me.HGID.Width = 0
        '
        'seq
        '
        Me.seq.Text = "م"
        Me.seq.Width = 30
        '
        'HKind
        '
        Me.HKind.Text = "نوع الأجازة"
        Me.HKind.Width = 150
        '
        'HLog
        '
        Me.HLog.Text = "الإحتساب"
        Me.HLog.Width = 204
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "عدد الأيام"
        Me.ColumnHeader15.Width = 69
        '
        'HStart
        '
        Me.HStart.Text = "تاريخ البداية"
        Me.HStart.Width = 104
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "تاريخ الإنتهاء"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "عودة للعمل"
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "تاريخ العودة"
        Me.ColumnHeader3.Width = 100
        '
        'NavP7
        '
        Me.NavP7.Caption = "الإضافي | الغياب"
        Me.NavP7.Controls.Add(Me.LabelControl3)
        Me.NavP7.Controls.Add(Me.LabelControl2)
        Me.NavP7.Controls.Add(Me.Absence_AbsenceID)
        Me.NavP7.Controls.Add(Me.Absence_oto)
        Me.NavP7.Controls.Add(Me.Button26)
        Me.NavP7.Controls.Add(Me.Button27)
        Me.NavP7.Controls.Add(Me.Button28)
        Me.NavP7.Controls.Add(Me.Button29)
        Me.NavP7.Controls.Add(Me.ListAbsence)
        Me.NavP7.Controls.Add(Me.Overtime_OvertimeID)
        Me.NavP7.Controls.Add(Me.OvertimeID_oto)
        Me.NavP7.Controls.Add(Me.Button11)
        Me.NavP7.Controls.Add(Me.Button22)
        Me.NavP7.Controls.Add(Me.Button24)
        Me.NavP7.Controls.Add(Me.Button25)
        Me.NavP7.Controls.Add(Me.ListOvertime)
        Me.NavP7.ImageOptions.SvgImage = CType(resources.GetObject("NavP7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavP7.Name = "NavP7"
        Me.NavP7.Size = New System.Drawing.Size(1219, 553)
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Location = New System.Drawing.Point(1161, 299)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl3.TabIndex = 339
        Me.LabelControl3.Text = "الغياب"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(1151, 15)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl2.TabIndex = 338
        Me.LabelControl2.Text = "الإضافي"
        '
        'Absence_AbsenceID
        '
        Me.Absence_AbsenceID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Absence_AbsenceID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Absence_AbsenceID.Location = New System.Drawing.Point(956, 295)
        Me.Absence_AbsenceID.Name = "Absence_AbsenceID"
        Me.Absence_AbsenceID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Absence_AbsenceID.Size = New System.Drawing.Size(80, 24)
        Me.Absence_AbsenceID.TabIndex = 326
        Me.Absence_AbsenceID.Tag = "Num"
        Me.Absence_AbsenceID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Absence_AbsenceID.Visible = False
        '
        'Absence_oto
        '
        Me.Absence_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Absence_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Absence_oto.Location = New System.Drawing.Point(1040, 295)
        Me.Absence_oto.Name = "Absence_oto"
        Me.Absence_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Absence_oto.Size = New System.Drawing.Size(80, 24)
        Me.Absence_oto.TabIndex = 325
        Me.Absence_oto.Tag = "Num"
        Me.Absence_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Absence_oto.Visible = False
        '
        'Button26
        '
        Me.Button26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button26.BackColor = System.Drawing.SystemColors.Control
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button26.ImageIndex = 5
        Me.Button26.ImageList = Me.imagelistsmallbutt
        Me.Button26.Location = New System.Drawing.Point(1126, 326)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(82, 31)
        Me.Button26.TabIndex = 324
        Me.Button26.Text = "تحديث"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button27.BackColor = System.Drawing.SystemColors.Control
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button27.ImageIndex = 4
        Me.Button27.ImageList = Me.imagelistsmallbutt
        Me.Button27.Location = New System.Drawing.Point(1126, 400)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(82, 31)
        Me.Button27.TabIndex = 323
        Me.Button27.Text = "تعديل"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button28.BackColor = System.Drawing.SystemColors.Control
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button28.ImageIndex = 2
        Me.Button28.ImageList = Me.imagelistsmallbutt
        Me.Button28.Location = New System.Drawing.Point(1126, 363)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(82, 31)
        Me.Button28.TabIndex = 322
        Me.Button28.Text = "إضافة"
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button29.BackColor = System.Drawing.SystemColors.Control
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button29.ImageIndex = 1
        Me.Button29.ImageList = Me.imagelistsmallbutt
        Me.Button29.Location = New System.Drawing.Point(1126, 437)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(82, 31)
        Me.Button29.TabIndex = 321
        Me.Button29.Text = "حذف"
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'ListAbsence
        '
        Me.ListAbsence.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListAbsence.BackColor = System.Drawing.SystemColors.Window
        Me.ListAbsence.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader18})
        Me.ListAbsence.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListAbsence.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListAbsence.FullRowSelect = True
        Me.ListAbsence.GridLines = True
        Me.ListAbsence.HideSelection = False
        Me.ListAbsence.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem2})
        Me.ListAbsence.Location = New System.Drawing.Point(171, 325)
        Me.ListAbsence.MultiSelect = False
        Me.ListAbsence.Name = "ListAbsence"
        Me.ListAbsence.RightToLeftLayout = True
        Me.ListAbsence.Size = New System.Drawing.Size(949, 212)
        Me.ListAbsence.TabIndex = 320
        Me.ListAbsence.UseCompatibleStateImageBehavior = False
        Me.ListAbsence.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "اوتو"
        Me.ColumnHeader22.Width = 0
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "رقم موظف"
        Me.ColumnHeader23.Width = 0
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "م"
        Me.ColumnHeader24.Width = 30
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "نوع الغياب"
        Me.ColumnHeader25.Width = 150
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "الإحتساب"
        Me.ColumnHeader26.Width = 204
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "عدد الأيام"
        Me.ColumnHeader27.Width = 69
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "تاريخ البداية"
        Me.ColumnHeader28.Width = 104
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "تاريخ الإنتهاء"
        Me.ColumnHeader29.Width = 100
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "ملاحظات"
        Me.ColumnHeader18.Width = 200
        '
        'Overtime_OvertimeID
        '
        Me.Overtime_OvertimeID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Overtime_OvertimeID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Overtime_OvertimeID.Location = New System.Drawing.Point(956, 11)
        Me.Overtime_OvertimeID.Name = "Overtime_OvertimeID"
        Me.Overtime_OvertimeID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Overtime_OvertimeID.Size = New System.Drawing.Size(80, 24)
        Me.Overtime_OvertimeID.TabIndex = 319
        Me.Overtime_OvertimeID.Tag = "Num"
        Me.Overtime_OvertimeID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Overtime_OvertimeID.Visible = False
        '
        'OvertimeID_oto
        '
        Me.OvertimeID_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OvertimeID_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OvertimeID_oto.Location = New System.Drawing.Point(1040, 11)
        Me.OvertimeID_oto.Name = "OvertimeID_oto"
        Me.OvertimeID_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OvertimeID_oto.Size = New System.Drawing.Size(80, 24)
        Me.OvertimeID_oto.TabIndex = 318
        Me.OvertimeID_oto.Tag = "Num"
        Me.OvertimeID_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.OvertimeID_oto.Visible = False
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
        Me.Button11.ImageIndex = 5
        Me.Button11.ImageList = Me.imagelistsmallbutt
        Me.Button11.Location = New System.Drawing.Point(1126, 44)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(82, 31)
        Me.Button11.TabIndex = 317
        Me.Button11.Text = "تحديث"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button22.BackColor = System.Drawing.SystemColors.Control
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button22.ImageIndex = 4
        Me.Button22.ImageList = Me.imagelistsmallbutt
        Me.Button22.Location = New System.Drawing.Point(1126, 118)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(82, 31)
        Me.Button22.TabIndex = 304
        Me.Button22.Text = "تعديل"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button24.BackColor = System.Drawing.SystemColors.Control
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button24.ImageIndex = 2
        Me.Button24.ImageList = Me.imagelistsmallbutt
        Me.Button24.Location = New System.Drawing.Point(1126, 81)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(82, 31)
        Me.Button24.TabIndex = 303
        Me.Button24.Text = "إضافة"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button25.BackColor = System.Drawing.SystemColors.Control
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button25.ImageIndex = 1
        Me.Button25.ImageList = Me.imagelistsmallbutt
        Me.Button25.Location = New System.Drawing.Point(1126, 155)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(82, 31)
        Me.Button25.TabIndex = 302
        Me.Button25.Text = "حذف"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.UseVisualStyleBackColor = False
        '
        'ListOvertime
        '
        Me.ListOvertime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListOvertime.BackColor = System.Drawing.SystemColors.Window
        Me.ListOvertime.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader30})
        Me.ListOvertime.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListOvertime.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListOvertime.FullRowSelect = True
        Me.ListOvertime.GridLines = True
        Me.ListOvertime.HideSelection = False
        Me.ListOvertime.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem3})
        Me.ListOvertime.Location = New System.Drawing.Point(171, 41)
        Me.ListOvertime.MultiSelect = False
        Me.ListOvertime.Name = "ListOvertime"
        Me.ListOvertime.RightToLeftLayout = True
        Me.ListOvertime.Size = New System.Drawing.Size(949, 247)
        Me.ListOvertime.TabIndex = 301
        Me.ListOvertime.UseCompatibleStateImageBehavior = False
        Me.ListOvertime.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "اوتو"
        Me.ColumnHeader11.Width = 0
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "رقم موظف"
        Me.ColumnHeader12.Width = 0
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "م"
        Me.ColumnHeader13.Width = 30
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "نوع الإضافي"
        Me.ColumnHeader14.Width = 150
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "تاريخ الإضافي"
        Me.ColumnHeader16.Width = 99
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "عدد الساعات"
        Me.ColumnHeader17.Width = 85
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "ملاحظات"
        Me.ColumnHeader30.Width = 550
        '
        'NavP5
        '
        Me.NavP5.Caption = "بيانات العقود"
        Me.NavP5.Controls.Add(Me.Contrct_ContractID)
        Me.NavP5.Controls.Add(Me.Contract_oto)
        Me.NavP5.Controls.Add(Me.Button15)
        Me.NavP5.Controls.Add(Me.Button17)
        Me.NavP5.Controls.Add(Me.Button19)
        Me.NavP5.Controls.Add(Me.Button20)
        Me.NavP5.Controls.Add(Me.ListContract)
        Me.NavP5.ImageOptions.SvgImage = CType(resources.GetObject("NavP5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavP5.Name = "NavP5"
        Me.NavP5.Size = New System.Drawing.Size(1219, 553)
        '
        'Contrct_ContractID
        '
        Me.Contrct_ContractID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Contrct_ContractID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Contrct_ContractID.Location = New System.Drawing.Point(763, 10)
        Me.Contrct_ContractID.Name = "Contrct_ContractID"
        Me.Contrct_ContractID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Contrct_ContractID.Size = New System.Drawing.Size(80, 24)
        Me.Contrct_ContractID.TabIndex = 298
        Me.Contrct_ContractID.Tag = "Num"
        Me.Contrct_ContractID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Contrct_ContractID.Visible = False
        '
        'Contract_oto
        '
        Me.Contract_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Contract_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Contract_oto.Location = New System.Drawing.Point(847, 10)
        Me.Contract_oto.Name = "Contract_oto"
        Me.Contract_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Contract_oto.Size = New System.Drawing.Size(80, 24)
        Me.Contract_oto.TabIndex = 297
        Me.Contract_oto.Tag = "Num"
        Me.Contract_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Contract_oto.Visible = False
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.ImageIndex = 5
        Me.Button15.ImageList = Me.imagelistsmallbutt
        Me.Button15.Location = New System.Drawing.Point(1128, 40)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(82, 31)
        Me.Button15.TabIndex = 296
        Me.Button15.Text = "تحديث"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button17.ImageIndex = 4
        Me.Button17.ImageList = Me.imagelistsmallbutt
        Me.Button17.Location = New System.Drawing.Point(1128, 114)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(82, 31)
        Me.Button17.TabIndex = 295
        Me.Button17.Text = "تعديل"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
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
        Me.Button19.Location = New System.Drawing.Point(1128, 77)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(82, 31)
        Me.Button19.TabIndex = 294
        Me.Button19.Text = "إضافة"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button20.BackColor = System.Drawing.SystemColors.Control
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button20.ImageIndex = 1
        Me.Button20.ImageList = Me.imagelistsmallbutt
        Me.Button20.Location = New System.Drawing.Point(1128, 151)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(82, 31)
        Me.Button20.TabIndex = 293
        Me.Button20.Text = "حذف"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.UseVisualStyleBackColor = False
        '
        'ListContract
        '
        Me.ListContract.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListContract.BackColor = System.Drawing.SystemColors.Window
        Me.ListContract.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.ListContract.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListContract.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListContract.FullRowSelect = True
        Me.ListContract.GridLines = True
        Me.ListContract.HideSelection = False
        Me.ListContract.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem4})
        Me.ListContract.Location = New System.Drawing.Point(173, 40)
        Me.ListContract.MultiSelect = False
        Me.ListContract.Name = "ListContract"
        Me.ListContract.RightToLeftLayout = True
        Me.ListContract.Size = New System.Drawing.Size(949, 484)
        Me.ListContract.TabIndex = 292
        Me.ListContract.UseCompatibleStateImageBehavior = False
        Me.ListContract.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "اوتو"
        Me.ColumnHeader4.Width = 0
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "رقم موظف"
        Me.ColumnHeader5.Width = 0
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "نوع العقد"
        Me.ColumnHeader6.Width = 140
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "بداية العقد"
        Me.ColumnHeader7.Width = 92
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "نهاية العقد"
        Me.ColumnHeader8.Width = 87
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "مدة العقد"
        Me.ColumnHeader9.Width = 78
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "ملاحظات"
        Me.ColumnHeader10.Width = 524
        '
        'NavP8
        '
        Me.NavP8.Caption = "العهد | القرارات الإدارية"
        Me.NavP8.Controls.Add(Me.LabelControl4)
        Me.NavP8.Controls.Add(Me.LabelControl5)
        Me.NavP8.Controls.Add(Me.Decision_DecisionID)
        Me.NavP8.Controls.Add(Me.Decision_oto)
        Me.NavP8.Controls.Add(Me.Button30)
        Me.NavP8.Controls.Add(Me.Button31)
        Me.NavP8.Controls.Add(Me.Button32)
        Me.NavP8.Controls.Add(Me.Button33)
        Me.NavP8.Controls.Add(Me.ListDecision)
        Me.NavP8.Controls.Add(Me.Custody_oto)
        Me.NavP8.Controls.Add(Me.Custody_CustodyID)
        Me.NavP8.Controls.Add(Me.Button34)
        Me.NavP8.Controls.Add(Me.Button35)
        Me.NavP8.Controls.Add(Me.Button36)
        Me.NavP8.Controls.Add(Me.Button39)
        Me.NavP8.Controls.Add(Me.ListCustody)
        Me.NavP8.ImageOptions.SvgImage = CType(resources.GetObject("NavP8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavP8.Name = "NavP8"
        Me.NavP8.Size = New System.Drawing.Size(1219, 553)
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Location = New System.Drawing.Point(1132, 291)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl4.TabIndex = 357
        Me.LabelControl4.Text = "القرارات الإدارية"
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Location = New System.Drawing.Point(1118, 14)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl5.TabIndex = 356
        Me.LabelControl5.Text = "العهد لدى الموظف"
        '
        'Decision_DecisionID
        '
        Me.Decision_DecisionID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Decision_DecisionID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Decision_DecisionID.Location = New System.Drawing.Point(928, 291)
        Me.Decision_DecisionID.Name = "Decision_DecisionID"
        Me.Decision_DecisionID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Decision_DecisionID.Size = New System.Drawing.Size(80, 24)
        Me.Decision_DecisionID.TabIndex = 353
        Me.Decision_DecisionID.Tag = "Num"
        Me.Decision_DecisionID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Decision_DecisionID.Visible = False
        '
        'Decision_oto
        '
        Me.Decision_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Decision_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Decision_oto.Location = New System.Drawing.Point(1012, 291)
        Me.Decision_oto.Name = "Decision_oto"
        Me.Decision_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Decision_oto.Size = New System.Drawing.Size(80, 24)
        Me.Decision_oto.TabIndex = 352
        Me.Decision_oto.Tag = "Num"
        Me.Decision_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Decision_oto.Visible = False
        '
        'Button30
        '
        Me.Button30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button30.BackColor = System.Drawing.SystemColors.Control
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button30.ImageIndex = 5
        Me.Button30.ImageList = Me.imagelistsmallbutt
        Me.Button30.Location = New System.Drawing.Point(1126, 317)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(82, 31)
        Me.Button30.TabIndex = 351
        Me.Button30.Text = "تحديث"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button31.BackColor = System.Drawing.SystemColors.Control
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button31.ImageIndex = 4
        Me.Button31.ImageList = Me.imagelistsmallbutt
        Me.Button31.Location = New System.Drawing.Point(1126, 391)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(82, 31)
        Me.Button31.TabIndex = 350
        Me.Button31.Text = "تعديل"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button32.BackColor = System.Drawing.SystemColors.Control
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button32.ImageIndex = 2
        Me.Button32.ImageList = Me.imagelistsmallbutt
        Me.Button32.Location = New System.Drawing.Point(1126, 354)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(82, 31)
        Me.Button32.TabIndex = 349
        Me.Button32.Text = "إضافة"
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button33.BackColor = System.Drawing.SystemColors.Control
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button33.ImageIndex = 1
        Me.Button33.ImageList = Me.imagelistsmallbutt
        Me.Button33.Location = New System.Drawing.Point(1126, 428)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(82, 31)
        Me.Button33.TabIndex = 348
        Me.Button33.Text = "حذف"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button33.UseVisualStyleBackColor = False
        '
        'ListDecision
        '
        Me.ListDecision.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListDecision.BackColor = System.Drawing.SystemColors.Window
        Me.ListDecision.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader33, Me.ColumnHeader34})
        Me.ListDecision.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListDecision.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListDecision.FullRowSelect = True
        Me.ListDecision.GridLines = True
        Me.ListDecision.HideSelection = False
        Me.ListDecision.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem5})
        Me.ListDecision.Location = New System.Drawing.Point(171, 317)
        Me.ListDecision.MultiSelect = False
        Me.ListDecision.Name = "ListDecision"
        Me.ListDecision.RightToLeftLayout = True
        Me.ListDecision.Size = New System.Drawing.Size(949, 212)
        Me.ListDecision.TabIndex = 347
        Me.ListDecision.UseCompatibleStateImageBehavior = False
        Me.ListDecision.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "اوتو"
        Me.ColumnHeader19.Width = 0
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "رقم الفرعي"
        Me.ColumnHeader20.Width = 0
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "م"
        Me.ColumnHeader21.Width = 30
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "تاريخ القرار"
        Me.ColumnHeader31.Width = 84
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "صادر من"
        Me.ColumnHeader32.Width = 204
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "محتوى القرار"
        Me.ColumnHeader33.Width = 407
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "ملاحظات"
        Me.ColumnHeader34.Width = 199
        '
        'Custody_oto
        '
        Me.Custody_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Custody_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Custody_oto.Location = New System.Drawing.Point(993, 14)
        Me.Custody_oto.Name = "Custody_oto"
        Me.Custody_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Custody_oto.Size = New System.Drawing.Size(80, 24)
        Me.Custody_oto.TabIndex = 346
        Me.Custody_oto.Tag = "Num"
        Me.Custody_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Custody_oto.Visible = False
        '
        'Custody_CustodyID
        '
        Me.Custody_CustodyID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Custody_CustodyID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Custody_CustodyID.Location = New System.Drawing.Point(907, 14)
        Me.Custody_CustodyID.Name = "Custody_CustodyID"
        Me.Custody_CustodyID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Custody_CustodyID.Size = New System.Drawing.Size(80, 24)
        Me.Custody_CustodyID.TabIndex = 345
        Me.Custody_CustodyID.Tag = "Num"
        Me.Custody_CustodyID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Custody_CustodyID.Visible = False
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
        Me.Button34.Location = New System.Drawing.Point(1126, 40)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(82, 31)
        Me.Button34.TabIndex = 344
        Me.Button34.Text = "تحديث"
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.UseVisualStyleBackColor = False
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
        Me.Button35.Location = New System.Drawing.Point(1126, 114)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(82, 31)
        Me.Button35.TabIndex = 343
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
        Me.Button36.Location = New System.Drawing.Point(1126, 77)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(82, 31)
        Me.Button36.TabIndex = 342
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
        Me.Button39.Location = New System.Drawing.Point(1126, 151)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(82, 31)
        Me.Button39.TabIndex = 341
        Me.Button39.Text = "حذف"
        Me.Button39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button39.UseVisualStyleBackColor = False
        '
        'ListCustody
        '
        Me.ListCustody.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListCustody.BackColor = System.Drawing.SystemColors.Window
        Me.ListCustody.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader37, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader40, Me.ColumnHeader78, Me.ColumnHeader41, Me.ColumnHeader42, Me.ColumnHeader43, Me.ColumnHeader76, Me.ColumnHeader77})
        Me.ListCustody.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListCustody.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListCustody.FullRowSelect = True
        Me.ListCustody.GridLines = True
        Me.ListCustody.HideSelection = False
        Me.ListCustody.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem6})
        Me.ListCustody.Location = New System.Drawing.Point(171, 40)
        Me.ListCustody.MultiSelect = False
        Me.ListCustody.Name = "ListCustody"
        Me.ListCustody.RightToLeftLayout = True
        Me.ListCustody.Size = New System.Drawing.Size(949, 240)
        Me.ListCustody.TabIndex = 340
        Me.ListCustody.UseCompatibleStateImageBehavior = False
        Me.ListCustody.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "اوتو"
        Me.ColumnHeader37.Width = 0
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "رقم الفرعي"
        Me.ColumnHeader38.Width = 0
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "م"
        Me.ColumnHeader39.Width = 30
        '
        'ColumnHeader40
        '
        Me.ColumnHeader40.Text = "التاريخ"
        Me.ColumnHeader40.Width = 90
        '
        'ColumnHeader78
        '
        Me.ColumnHeader78.Text = "نوع العهدة"
        Me.ColumnHeader78.Width = 94
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Text = "استلام من"
        Me.ColumnHeader41.Width = 230
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "الكمية"
        Me.ColumnHeader42.Width = 54
        '
        'ColumnHeader43
        '
        Me.ColumnHeader43.Text = "القيمة"
        Me.ColumnHeader43.Width = 77
        '
        'ColumnHeader76
        '
        Me.ColumnHeader76.Text = "تم أسقاطها"
        Me.ColumnHeader76.Width = 84
        '
        'ColumnHeader77
        '
        Me.ColumnHeader77.Text = "ملاحظات"
        Me.ColumnHeader77.Width = 250
        '
        'NavP9
        '
        Me.NavP9.Caption = "المكافآت | الجزاءات"
        Me.NavP9.Controls.Add(Me.LabelControl6)
        Me.NavP9.Controls.Add(Me.Reward_RewardID)
        Me.NavP9.Controls.Add(Me.Reward_oto)
        Me.NavP9.Controls.Add(Me.Button40)
        Me.NavP9.Controls.Add(Me.Button41)
        Me.NavP9.Controls.Add(Me.Button42)
        Me.NavP9.Controls.Add(Me.Button43)
        Me.NavP9.Controls.Add(Me.ListReward)
        Me.NavP9.Controls.Add(Me.LabelControl7)
        Me.NavP9.Controls.Add(Me.Punishment_PunishmentID)
        Me.NavP9.Controls.Add(Me.Punishment_oto)
        Me.NavP9.Controls.Add(Me.Button44)
        Me.NavP9.Controls.Add(Me.Button45)
        Me.NavP9.Controls.Add(Me.Button46)
        Me.NavP9.Controls.Add(Me.Button47)
        Me.NavP9.Controls.Add(Me.ListPunishment)
        Me.NavP9.ImageOptions.SvgImage = CType(resources.GetObject("NavP9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavP9.Name = "NavP9"
        Me.NavP9.Size = New System.Drawing.Size(1219, 553)
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Location = New System.Drawing.Point(1168, 11)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl6.TabIndex = 357
        Me.LabelControl6.Text = "المكافآت"
        '
        'Reward_RewardID
        '
        Me.Reward_RewardID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Reward_RewardID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Reward_RewardID.Location = New System.Drawing.Point(955, 15)
        Me.Reward_RewardID.Name = "Reward_RewardID"
        Me.Reward_RewardID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Reward_RewardID.Size = New System.Drawing.Size(80, 24)
        Me.Reward_RewardID.TabIndex = 353
        Me.Reward_RewardID.Tag = "Num"
        Me.Reward_RewardID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Reward_RewardID.Visible = False
        '
        'Reward_oto
        '
        Me.Reward_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Reward_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Reward_oto.Location = New System.Drawing.Point(1039, 15)
        Me.Reward_oto.Name = "Reward_oto"
        Me.Reward_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Reward_oto.Size = New System.Drawing.Size(80, 24)
        Me.Reward_oto.TabIndex = 352
        Me.Reward_oto.Tag = "Num"
        Me.Reward_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Reward_oto.Visible = False
        '
        'Button40
        '
        Me.Button40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button40.BackColor = System.Drawing.SystemColors.Control
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button40.ImageIndex = 5
        Me.Button40.ImageList = Me.imagelistsmallbutt
        Me.Button40.Location = New System.Drawing.Point(1125, 42)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(82, 31)
        Me.Button40.TabIndex = 351
        Me.Button40.Text = "تحديث"
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button41.BackColor = System.Drawing.SystemColors.Control
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button41.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button41.ImageIndex = 4
        Me.Button41.ImageList = Me.imagelistsmallbutt
        Me.Button41.Location = New System.Drawing.Point(1125, 116)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(82, 31)
        Me.Button41.TabIndex = 350
        Me.Button41.Text = "تعديل"
        Me.Button41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button42.BackColor = System.Drawing.SystemColors.Control
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button42.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button42.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button42.ImageIndex = 2
        Me.Button42.ImageList = Me.imagelistsmallbutt
        Me.Button42.Location = New System.Drawing.Point(1125, 79)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(82, 31)
        Me.Button42.TabIndex = 349
        Me.Button42.Text = "إضافة"
        Me.Button42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button43.BackColor = System.Drawing.SystemColors.Control
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button43.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button43.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button43.ImageIndex = 1
        Me.Button43.ImageList = Me.imagelistsmallbutt
        Me.Button43.Location = New System.Drawing.Point(1125, 153)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(82, 31)
        Me.Button43.TabIndex = 348
        Me.Button43.Text = "حذف"
        Me.Button43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button43.UseVisualStyleBackColor = False
        '
        'ListReward
        '
        Me.ListReward.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListReward.BackColor = System.Drawing.SystemColors.Window
        Me.ListReward.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader44, Me.ColumnHeader45, Me.ColumnHeader46, Me.ColumnHeader47, Me.ColumnHeader48, Me.ColumnHeader49, Me.ColumnHeader50})
        Me.ListReward.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListReward.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListReward.FullRowSelect = True
        Me.ListReward.GridLines = True
        Me.ListReward.HideSelection = False
        Me.ListReward.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem7})
        Me.ListReward.Location = New System.Drawing.Point(170, 42)
        Me.ListReward.MultiSelect = False
        Me.ListReward.Name = "ListReward"
        Me.ListReward.RightToLeftLayout = True
        Me.ListReward.Size = New System.Drawing.Size(949, 243)
        Me.ListReward.TabIndex = 347
        Me.ListReward.UseCompatibleStateImageBehavior = False
        Me.ListReward.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader44
        '
        Me.ColumnHeader44.Text = "اوتو"
        Me.ColumnHeader44.Width = 0
        '
        'ColumnHeader45
        '
        Me.ColumnHeader45.Text = "رقم موظف"
        Me.ColumnHeader45.Width = 0
        '
        'ColumnHeader46
        '
        Me.ColumnHeader46.Text = "م"
        Me.ColumnHeader46.Width = 30
        '
        'ColumnHeader47
        '
        Me.ColumnHeader47.Text = "تاريخ المكافأة"
        Me.ColumnHeader47.Width = 86
        '
        'ColumnHeader48
        '
        Me.ColumnHeader48.Text = "القيمة"
        Me.ColumnHeader48.Width = 77
        '
        'ColumnHeader49
        '
        Me.ColumnHeader49.Text = "تاريخ الإحتساب"
        Me.ColumnHeader49.Width = 93
        '
        'ColumnHeader50
        '
        Me.ColumnHeader50.Text = "ملاحظات"
        Me.ColumnHeader50.Width = 567
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Location = New System.Drawing.Point(1168, 291)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl7.TabIndex = 356
        Me.LabelControl7.Text = "الجزاءات"
        '
        'Punishment_PunishmentID
        '
        Me.Punishment_PunishmentID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Punishment_PunishmentID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Punishment_PunishmentID.Location = New System.Drawing.Point(955, 298)
        Me.Punishment_PunishmentID.Name = "Punishment_PunishmentID"
        Me.Punishment_PunishmentID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Punishment_PunishmentID.Size = New System.Drawing.Size(80, 24)
        Me.Punishment_PunishmentID.TabIndex = 346
        Me.Punishment_PunishmentID.Tag = "Num"
        Me.Punishment_PunishmentID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Punishment_PunishmentID.Visible = False
        '
        'Punishment_oto
        '
        Me.Punishment_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Punishment_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Punishment_oto.Location = New System.Drawing.Point(1039, 298)
        Me.Punishment_oto.Name = "Punishment_oto"
        Me.Punishment_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Punishment_oto.Size = New System.Drawing.Size(80, 24)
        Me.Punishment_oto.TabIndex = 345
        Me.Punishment_oto.Tag = "Num"
        Me.Punishment_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Punishment_oto.Visible = False
    End Sub

End Class

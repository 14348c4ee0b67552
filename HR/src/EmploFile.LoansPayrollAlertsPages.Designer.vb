Partial Class EmploFile
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmploFile))
        Dim ListViewItem41 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem42 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem43 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem44 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem45 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.Button44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button44.BackColor = System.Drawing.SystemColors.Control
        Me.Button44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button44.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button44.ImageIndex = 5
        Me.Button44.ImageList = Me.imagelistsmallbutt
        Me.Button44.Location = New System.Drawing.Point(1125, 326)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(82, 31)
        Me.Button44.TabIndex = 344
        Me.Button44.Text = "تحديث"
        Me.Button44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button45.BackColor = System.Drawing.SystemColors.Control
        Me.Button45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button45.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button45.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button45.ImageIndex = 4
        Me.Button45.ImageList = Me.imagelistsmallbutt
        Me.Button45.Location = New System.Drawing.Point(1125, 399)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(82, 31)
        Me.Button45.TabIndex = 343
        Me.Button45.Text = "تعديل"
        Me.Button45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button46.BackColor = System.Drawing.SystemColors.Control
        Me.Button46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button46.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button46.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button46.ImageIndex = 2
        Me.Button46.ImageList = Me.imagelistsmallbutt
        Me.Button46.Location = New System.Drawing.Point(1125, 363)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(82, 31)
        Me.Button46.TabIndex = 342
        Me.Button46.Text = "إضافة"
        Me.Button46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button47.BackColor = System.Drawing.SystemColors.Control
        Me.Button47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button47.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button47.ImageIndex = 1
        Me.Button47.ImageList = Me.imagelistsmallbutt
        Me.Button47.Location = New System.Drawing.Point(1125, 436)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(82, 31)
        Me.Button47.TabIndex = 341
        Me.Button47.Text = "حذف"
        Me.Button47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button47.UseVisualStyleBackColor = False
        '
        'ListPunishment
        '
        Me.ListPunishment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListPunishment.BackColor = System.Drawing.SystemColors.Window
        Me.ListPunishment.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader53, Me.ColumnHeader54, Me.ColumnHeader55, Me.ColumnHeader56, Me.ColumnHeader57, Me.ColumnHeader58, Me.ColumnHeader59})
        Me.ListPunishment.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListPunishment.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListPunishment.FullRowSelect = True
        Me.ListPunishment.GridLines = True
        Me.ListPunishment.HideSelection = False
        Me.ListPunishment.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem41})
        Me.ListPunishment.Location = New System.Drawing.Point(170, 324)
        Me.ListPunishment.MultiSelect = False
        Me.ListPunishment.Name = "ListPunishment"
        Me.ListPunishment.RightToLeftLayout = True
        Me.ListPunishment.Size = New System.Drawing.Size(949, 212)
        Me.ListPunishment.TabIndex = 340
        Me.ListPunishment.UseCompatibleStateImageBehavior = False
        Me.ListPunishment.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader53
        '
        Me.ColumnHeader53.Text = "اوتو"
        Me.ColumnHeader53.Width = 0
        '
        'ColumnHeader54
        '
        Me.ColumnHeader54.Text = "رقم موظف"
        Me.ColumnHeader54.Width = 0
        '
        'ColumnHeader55
        '
        Me.ColumnHeader55.Text = "م"
        Me.ColumnHeader55.Width = 30
        '
        'ColumnHeader56
        '
        Me.ColumnHeader56.Text = "تاريخ الجزاء"
        Me.ColumnHeader56.Width = 86
        '
        'ColumnHeader57
        '
        Me.ColumnHeader57.Text = "القيمة"
        Me.ColumnHeader57.Width = 79
        '
        'ColumnHeader58
        '
        Me.ColumnHeader58.Text = "تاريخ الإحتساب"
        Me.ColumnHeader58.Width = 104
        '
        'ColumnHeader59
        '
        Me.ColumnHeader59.Text = "ملاحظات"
        Me.ColumnHeader59.Width = 550
        '
        'NavP10
        '
        Me.NavP10.Caption = "السلف | دفعات السكن"
        Me.NavP10.Controls.Add(Me.Label9)
        Me.NavP10.Controls.Add(Me.CurrentLoanBalance)
        Me.NavP10.Controls.Add(Me.Label104)
        Me.NavP10.Controls.Add(Me.LoanInstallment)
        Me.NavP10.Controls.Add(Me.LabelControl8)
        Me.NavP10.Controls.Add(Me.LabelControl9)
        Me.NavP10.Controls.Add(Me.PaymentHousing_PaymentHousingID)
        Me.NavP10.Controls.Add(Me.PaymentHousing_oto)
        Me.NavP10.Controls.Add(Me.Button48)
        Me.NavP10.Controls.Add(Me.Button49)
        Me.NavP10.Controls.Add(Me.Button50)
        Me.NavP10.Controls.Add(Me.Button51)
        Me.NavP10.Controls.Add(Me.ListPaymentHousing)
        Me.NavP10.Controls.Add(Me.Loan_LoanID)
        Me.NavP10.Controls.Add(Me.Loan_oto)
        Me.NavP10.Controls.Add(Me.Button52)
        Me.NavP10.Controls.Add(Me.Button53)
        Me.NavP10.Controls.Add(Me.Button54)
        Me.NavP10.Controls.Add(Me.Button55)
        Me.NavP10.Controls.Add(Me.ListLoan)
        Me.NavP10.ImageOptions.SvgImage = CType(resources.GetObject("NavP10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavP10.Name = "NavP10"
        Me.NavP10.Size = New System.Drawing.Size(1219, 553)
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(946, 39)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 24)
        Me.Label9.TabIndex = 361
        Me.Label9.Text = "الرصيد الحالي"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CurrentLoanBalance
        '
        Me.CurrentLoanBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentLoanBalance.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CurrentLoanBalance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.CurrentLoanBalance.Location = New System.Drawing.Point(860, 39)
        Me.CurrentLoanBalance.Name = "CurrentLoanBalance"
        Me.CurrentLoanBalance.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CurrentLoanBalance.Size = New System.Drawing.Size(80, 24)
        Me.CurrentLoanBalance.TabIndex = 360
        Me.CurrentLoanBalance.Tag = "Num"
        Me.CurrentLoanBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label104
        '
        Me.Label104.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label104.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(946, 9)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(161, 24)
        Me.Label104.TabIndex = 359
        Me.Label104.Text = "مبلغ خصم القسط الشهري"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LoanInstallment
        '
        Me.LoanInstallment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LoanInstallment.BackColor = System.Drawing.SystemColors.Window
        Me.LoanInstallment.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LoanInstallment.Location = New System.Drawing.Point(860, 9)
        Me.LoanInstallment.Name = "LoanInstallment"
        Me.LoanInstallment.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LoanInstallment.Size = New System.Drawing.Size(80, 24)
        Me.LoanInstallment.TabIndex = 358
        Me.LoanInstallment.Tag = "Num"
        Me.LoanInstallment.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Location = New System.Drawing.Point(1105, 276)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(103, 13)
        Me.LabelControl8.TabIndex = 357
        Me.LabelControl8.Text = "دفعات بدل سكن مقدم"
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Location = New System.Drawing.Point(1164, 9)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl9.TabIndex = 356
        Me.LabelControl9.Text = "السلفيات"
        '
        'PaymentHousing_PaymentHousingID
        '
        Me.PaymentHousing_PaymentHousingID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentHousing_PaymentHousingID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PaymentHousing_PaymentHousingID.Location = New System.Drawing.Point(932, 277)
        Me.PaymentHousing_PaymentHousingID.Name = "PaymentHousing_PaymentHousingID"
        Me.PaymentHousing_PaymentHousingID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PaymentHousing_PaymentHousingID.Size = New System.Drawing.Size(80, 24)
        Me.PaymentHousing_PaymentHousingID.TabIndex = 353
        Me.PaymentHousing_PaymentHousingID.Tag = "Num"
        Me.PaymentHousing_PaymentHousingID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PaymentHousing_PaymentHousingID.Visible = False
        '
        'PaymentHousing_oto
        '
        Me.PaymentHousing_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentHousing_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PaymentHousing_oto.Location = New System.Drawing.Point(1016, 277)
        Me.PaymentHousing_oto.Name = "PaymentHousing_oto"
        Me.PaymentHousing_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PaymentHousing_oto.Size = New System.Drawing.Size(80, 24)
        Me.PaymentHousing_oto.TabIndex = 352
        Me.PaymentHousing_oto.Tag = "Num"
        Me.PaymentHousing_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PaymentHousing_oto.Visible = False
        '
        'Button48
        '
        Me.Button48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button48.BackColor = System.Drawing.SystemColors.Control
        Me.Button48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button48.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button48.ImageIndex = 5
        Me.Button48.ImageList = Me.imagelistsmallbutt
        Me.Button48.Location = New System.Drawing.Point(1126, 307)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(82, 31)
        Me.Button48.TabIndex = 351
        Me.Button48.Text = "تحديث"
        Me.Button48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button49.BackColor = System.Drawing.SystemColors.Control
        Me.Button49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button49.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button49.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button49.ImageIndex = 4
        Me.Button49.ImageList = Me.imagelistsmallbutt
        Me.Button49.Location = New System.Drawing.Point(1126, 381)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(82, 31)
        Me.Button49.TabIndex = 350
        Me.Button49.Text = "تعديل"
        Me.Button49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button50.BackColor = System.Drawing.SystemColors.Control
        Me.Button50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button50.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button50.ImageIndex = 2
        Me.Button50.ImageList = Me.imagelistsmallbutt
        Me.Button50.Location = New System.Drawing.Point(1126, 344)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(82, 31)
        Me.Button50.TabIndex = 349
        Me.Button50.Text = "إضافة"
        Me.Button50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button51.BackColor = System.Drawing.SystemColors.Control
        Me.Button51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button51.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button51.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button51.ImageIndex = 1
        Me.Button51.ImageList = Me.imagelistsmallbutt
        Me.Button51.Location = New System.Drawing.Point(1126, 418)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(82, 31)
        Me.Button51.TabIndex = 348
        Me.Button51.Text = "حذف"
        Me.Button51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button51.UseVisualStyleBackColor = False
        '
        'ListPaymentHousing
        '
        Me.ListPaymentHousing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListPaymentHousing.BackColor = System.Drawing.SystemColors.Window
        Me.ListPaymentHousing.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader60, Me.ColumnHeader61, Me.ColumnHeader62, Me.ColumnHeader63, Me.ColumnHeader51, Me.ColumnHeader64, Me.ColumnHeader65, Me.ColumnHeader66, Me.ColumnHeader67, Me.ColumnHeader68})
        Me.ListPaymentHousing.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListPaymentHousing.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListPaymentHousing.FullRowSelect = True
        Me.ListPaymentHousing.GridLines = True
        Me.ListPaymentHousing.HideSelection = False
        Me.ListPaymentHousing.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem42})
        Me.ListPaymentHousing.Location = New System.Drawing.Point(171, 307)
        Me.ListPaymentHousing.MultiSelect = False
        Me.ListPaymentHousing.Name = "ListPaymentHousing"
        Me.ListPaymentHousing.RightToLeftLayout = True
        Me.ListPaymentHousing.Size = New System.Drawing.Size(949, 215)
        Me.ListPaymentHousing.TabIndex = 347
        Me.ListPaymentHousing.UseCompatibleStateImageBehavior = False
        Me.ListPaymentHousing.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader60
        '
        Me.ColumnHeader60.Text = "اوتو"
        Me.ColumnHeader60.Width = 0
        '
        'ColumnHeader61
        '
        Me.ColumnHeader61.Text = "رقم موظف"
        Me.ColumnHeader61.Width = 0
        '
        'ColumnHeader62
        '
        Me.ColumnHeader62.Text = "م"
        Me.ColumnHeader62.Width = 30
        '
        'ColumnHeader63
        '
        Me.ColumnHeader63.Text = "التاريخ"
        Me.ColumnHeader63.Width = 87
        '
        'ColumnHeader51
        '
        Me.ColumnHeader51.Text = "نوع الفترة"
        Me.ColumnHeader51.Width = 125
        '
        'ColumnHeader64
        '
        Me.ColumnHeader64.Text = "مبلغ الدفعة"
        Me.ColumnHeader64.Width = 82
        '
        'ColumnHeader65
        '
        Me.ColumnHeader65.Text = "الفترة من"
        Me.ColumnHeader65.Width = 95
        '
        'ColumnHeader66
        '
        Me.ColumnHeader66.Text = "إلى"
        Me.ColumnHeader66.Width = 82
        '
        'ColumnHeader67
        '
        Me.ColumnHeader67.Text = "تنبيه"
        Me.ColumnHeader67.Width = 39
        '
        'ColumnHeader68
        '
        Me.ColumnHeader68.Text = "ملاحظات"
        Me.ColumnHeader68.Width = 343
        '
        'Loan_LoanID
        '
        Me.Loan_LoanID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Loan_LoanID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Loan_LoanID.Location = New System.Drawing.Point(685, 41)
        Me.Loan_LoanID.Name = "Loan_LoanID"
        Me.Loan_LoanID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Loan_LoanID.Size = New System.Drawing.Size(80, 24)
        Me.Loan_LoanID.TabIndex = 346
        Me.Loan_LoanID.Tag = "Num"
        Me.Loan_LoanID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Loan_LoanID.Visible = False
        '
        'Loan_oto
        '
        Me.Loan_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Loan_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Loan_oto.Location = New System.Drawing.Point(769, 41)
        Me.Loan_oto.Name = "Loan_oto"
        Me.Loan_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Loan_oto.Size = New System.Drawing.Size(80, 24)
        Me.Loan_oto.TabIndex = 345
        Me.Loan_oto.Tag = "Num"
        Me.Loan_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Loan_oto.Visible = False
        '
        'Button52
        '
        Me.Button52.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button52.BackColor = System.Drawing.SystemColors.Control
        Me.Button52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button52.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button52.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button52.ImageIndex = 5
        Me.Button52.ImageList = Me.imagelistsmallbutt
        Me.Button52.Location = New System.Drawing.Point(1126, 71)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(82, 31)
        Me.Button52.TabIndex = 344
        Me.Button52.Text = "تحديث"
        Me.Button52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button53.BackColor = System.Drawing.SystemColors.Control
        Me.Button53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button53.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button53.ImageIndex = 4
        Me.Button53.ImageList = Me.imagelistsmallbutt
        Me.Button53.Location = New System.Drawing.Point(1126, 144)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(82, 31)
        Me.Button53.TabIndex = 343
        Me.Button53.Text = "تعديل"
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button54.BackColor = System.Drawing.SystemColors.Control
        Me.Button54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button54.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button54.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button54.ImageIndex = 2
        Me.Button54.ImageList = Me.imagelistsmallbutt
        Me.Button54.Location = New System.Drawing.Point(1126, 107)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(82, 31)
        Me.Button54.TabIndex = 342
        Me.Button54.Text = "إضافة"
        Me.Button54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button55.BackColor = System.Drawing.SystemColors.Control
        Me.Button55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button55.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button55.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button55.ImageIndex = 1
        Me.Button55.ImageList = Me.imagelistsmallbutt
        Me.Button55.Location = New System.Drawing.Point(1126, 181)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(82, 31)
        Me.Button55.TabIndex = 341
        Me.Button55.Text = "حذف"
        Me.Button55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button55.UseVisualStyleBackColor = False
        '
        'ListLoan
        '
        Me.ListLoan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListLoan.BackColor = System.Drawing.SystemColors.Window
        Me.ListLoan.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader69, Me.ColumnHeader70, Me.ColumnHeader71, Me.ColumnHeader72, Me.ColumnHeader73, Me.ColumnHeader74, Me.ColumnHeader75, Me.ColumnHeader35, Me.ColumnHeader36})
        Me.ListLoan.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListLoan.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListLoan.FullRowSelect = True
        Me.ListLoan.GridLines = True
        Me.ListLoan.HideSelection = False
        Me.ListLoan.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem43})
        Me.ListLoan.Location = New System.Drawing.Point(171, 71)
        Me.ListLoan.MultiSelect = False
        Me.ListLoan.Name = "ListLoan"
        Me.ListLoan.RightToLeftLayout = True
        Me.ListLoan.Size = New System.Drawing.Size(949, 200)
        Me.ListLoan.TabIndex = 340
        Me.ListLoan.UseCompatibleStateImageBehavior = False
        Me.ListLoan.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader69
        '
        Me.ColumnHeader69.Text = "اوتو"
        Me.ColumnHeader69.Width = 0
        '
        'ColumnHeader70
        '
        Me.ColumnHeader70.Text = "رقم موظف"
        Me.ColumnHeader70.Width = 0
        '
        'ColumnHeader71
        '
        Me.ColumnHeader71.Text = "م"
        Me.ColumnHeader71.Width = 30
        '
        'ColumnHeader72
        '
        Me.ColumnHeader72.Text = "التاريخ"
        Me.ColumnHeader72.Width = 84
        '
        'ColumnHeader73
        '
        Me.ColumnHeader73.Text = "نوع العملية"
        Me.ColumnHeader73.Width = 99
        '
        'ColumnHeader74
        '
        Me.ColumnHeader74.Text = "مدين-عليه"
        Me.ColumnHeader74.Width = 70
        '
        'ColumnHeader75
        '
        Me.ColumnHeader75.Text = "دائن-له"
        Me.ColumnHeader75.Width = 70
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "الوسيلة"
        Me.ColumnHeader35.Width = 160
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "ملاحظات"
        Me.ColumnHeader36.Width = 383
        '
        'NavP12
        '
        Me.NavP12.Caption = "الرواتب الشهرية"
        Me.NavP12.Controls.Add(Me.S_EOrgArName)
        Me.NavP12.Controls.Add(Me.Button60)
        Me.NavP12.Controls.Add(Me.S_GropID)
        Me.NavP12.Controls.Add(Me.Button61)
        Me.NavP12.Controls.Add(Me.SearchMonth)
        Me.NavP12.Controls.Add(Me.SearchYear)
        Me.NavP12.Controls.Add(Me.Label108)
        Me.NavP12.Controls.Add(Me.Label109)
        Me.NavP12.Controls.Add(Me.Label110)
        Me.NavP12.Controls.Add(Me.Payroll_PayrollID)
        Me.NavP12.Controls.Add(Me.Payroll_oto)
        Me.NavP12.Controls.Add(Me.Button56)
        Me.NavP12.Controls.Add(Me.Button57)
        Me.NavP12.Controls.Add(Me.Button58)
        Me.NavP12.Controls.Add(Me.Button59)
        Me.NavP12.Controls.Add(Me.ListPayroll)
        Me.NavP12.ImageOptions.SvgImage = CType(resources.GetObject("NavP12.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavP12.Name = "NavP12"
        Me.NavP12.Size = New System.Drawing.Size(1219, 553)
        '
        'S_EOrgArName
        '
        Me.S_EOrgArName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_EOrgArName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.S_EOrgArName.Location = New System.Drawing.Point(751, 62)
        Me.S_EOrgArName.Name = "S_EOrgArName"
        Me.S_EOrgArName.ReadOnly = True
        Me.S_EOrgArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_EOrgArName.Size = New System.Drawing.Size(257, 22)
        Me.S_EOrgArName.TabIndex = 372
        '
        'Button60
        '
        Me.Button60.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button60.BackColor = System.Drawing.Color.Gainsboro
        Me.Button60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button60.FlatAppearance.BorderSize = 0
        Me.Button60.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button60.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button60.ImageIndex = 0
        Me.Button60.ImageList = Me.ImageList6
        Me.Button60.Location = New System.Drawing.Point(652, 62)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(25, 21)
        Me.Button60.TabIndex = 375
        Me.Button60.TabStop = False
        Me.Button60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button60.UseVisualStyleBackColor = False
        '
        'S_GropID
        '
        Me.S_GropID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_GropID.Enabled = False
        Me.S_GropID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_GropID.Location = New System.Drawing.Point(679, 62)
        Me.S_GropID.Name = "S_GropID"
        Me.S_GropID.ReadOnly = True
        Me.S_GropID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_GropID.Size = New System.Drawing.Size(41, 20)
        Me.S_GropID.TabIndex = 374
        '
        'Button61
        '
        Me.Button61.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button61.BackColor = System.Drawing.Color.Gainsboro
        Me.Button61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button61.FlatAppearance.BorderSize = 0
        Me.Button61.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button61.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button61.ImageIndex = 5
        Me.Button61.ImageList = Me.ImageList6
        Me.Button61.Location = New System.Drawing.Point(722, 62)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(25, 21)
        Me.Button61.TabIndex = 373
        Me.Button61.TabStop = False
        Me.Button61.Text = "...."
        Me.Button61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button61.UseVisualStyleBackColor = False
        '
        'SearchMonth
        '
        Me.SearchMonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchMonth.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SearchMonth.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SearchMonth.FormattingEnabled = True
        Me.SearchMonth.Location = New System.Drawing.Point(911, 37)
        Me.SearchMonth.Name = "SearchMonth"
        Me.SearchMonth.Size = New System.Drawing.Size(97, 22)
        Me.SearchMonth.TabIndex = 371
        '
        'SearchYear
        '
        Me.SearchYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchYear.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SearchYear.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SearchYear.FormattingEnabled = True
        Me.SearchYear.Location = New System.Drawing.Point(911, 12)
        Me.SearchYear.Name = "SearchYear"
        Me.SearchYear.Size = New System.Drawing.Size(97, 22)
        Me.SearchYear.TabIndex = 369
        '
        'Label108
        '
        Me.Label108.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label108.Location = New System.Drawing.Point(1013, 12)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(104, 22)
        Me.Label108.TabIndex = 370
        Me.Label108.Text = "حسب السنة"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label109
        '
        Me.Label109.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label109.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label109.Location = New System.Drawing.Point(1013, 37)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(104, 22)
        Me.Label109.TabIndex = 368
        Me.Label109.Text = "الشهر"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label110
        '
        Me.Label110.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label110.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label110.Location = New System.Drawing.Point(1013, 62)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(104, 20)
        Me.Label110.TabIndex = 367
        Me.Label110.Text = "الموقع / مركز التكلفة"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Payroll_PayrollID
        '
        Me.Payroll_PayrollID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Payroll_PayrollID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Payroll_PayrollID.Location = New System.Drawing.Point(392, 71)
        Me.Payroll_PayrollID.Name = "Payroll_PayrollID"
        Me.Payroll_PayrollID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Payroll_PayrollID.Size = New System.Drawing.Size(80, 24)
        Me.Payroll_PayrollID.TabIndex = 360
        Me.Payroll_PayrollID.Tag = "Num"
        Me.Payroll_PayrollID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Payroll_PayrollID.Visible = False
        '
        'Payroll_oto
        '
        Me.Payroll_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Payroll_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Payroll_oto.Location = New System.Drawing.Point(476, 71)
        Me.Payroll_oto.Name = "Payroll_oto"
        Me.Payroll_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Payroll_oto.Size = New System.Drawing.Size(80, 24)
        Me.Payroll_oto.TabIndex = 359
        Me.Payroll_oto.Tag = "Num"
        Me.Payroll_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Payroll_oto.Visible = False
        '
        'Button56
        '
        Me.Button56.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button56.BackColor = System.Drawing.SystemColors.Control
        Me.Button56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button56.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button56.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button56.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button56.ImageIndex = 5
        Me.Button56.ImageList = Me.imagelistsmallbutt
        Me.Button56.Location = New System.Drawing.Point(562, 53)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(82, 31)
        Me.Button56.TabIndex = 358
        Me.Button56.Text = "تحديث"
        Me.Button56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button57.BackColor = System.Drawing.SystemColors.Control
        Me.Button57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button57.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button57.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button57.ImageIndex = 4
        Me.Button57.ImageList = Me.imagelistsmallbutt
        Me.Button57.Location = New System.Drawing.Point(1126, 134)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(82, 31)
        Me.Button57.TabIndex = 357
        Me.Button57.Text = "استعراض"
        Me.Button57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button58.BackColor = System.Drawing.SystemColors.Control
        Me.Button58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button58.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button58.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button58.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button58.ImageIndex = 2
        Me.Button58.ImageList = Me.imagelistsmallbutt
        Me.Button58.Location = New System.Drawing.Point(1126, 97)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(82, 31)
        Me.Button58.TabIndex = 356
        Me.Button58.Text = "إضافة"
        Me.Button58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button59.BackColor = System.Drawing.SystemColors.Control
        Me.Button59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button59.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button59.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button59.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button59.ImageIndex = 1
        Me.Button59.ImageList = Me.imagelistsmallbutt
        Me.Button59.Location = New System.Drawing.Point(1126, 171)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(82, 31)
        Me.Button59.TabIndex = 355
        Me.Button59.Text = "حذف"
        Me.Button59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button59.UseVisualStyleBackColor = False
        '
        'ListPayroll
        '
        Me.ListPayroll.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListPayroll.BackColor = System.Drawing.SystemColors.Window
        Me.ListPayroll.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader52, Me.ColumnHeader79, Me.ColumnHeader80, Me.ColumnHeader81, Me.ColumnHeader82, Me.ColumnHeader83, Me.ColumnHeader84, Me.ColumnHeader85, Me.ColumnHeader86, Me.ColumnHeader87, Me.ColumnHeader92})
        Me.ListPayroll.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListPayroll.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListPayroll.FullRowSelect = True
        Me.ListPayroll.GridLines = True
        Me.ListPayroll.HideSelection = False
        Me.ListPayroll.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem44})
        Me.ListPayroll.Location = New System.Drawing.Point(233, 97)
        Me.ListPayroll.MultiSelect = False
        Me.ListPayroll.Name = "ListPayroll"
        Me.ListPayroll.RightToLeftLayout = True
        Me.ListPayroll.Size = New System.Drawing.Size(887, 372)
        Me.ListPayroll.TabIndex = 354
        Me.ListPayroll.UseCompatibleStateImageBehavior = False
        Me.ListPayroll.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader52
        '
        Me.ColumnHeader52.Text = "اوتو"
        Me.ColumnHeader52.Width = 0
        '
        'ColumnHeader79
        '
        Me.ColumnHeader79.Text = "رقم موظف"
        Me.ColumnHeader79.Width = 0
        '
        'ColumnHeader80
        '
        Me.ColumnHeader80.Text = "م"
        Me.ColumnHeader80.Width = 30
        '
        'ColumnHeader81
        '
        Me.ColumnHeader81.Text = "السنة"
        Me.ColumnHeader81.Width = 71
        '
        'ColumnHeader82
        '
        Me.ColumnHeader82.Text = "الشهر"
        Me.ColumnHeader82.Width = 68
        '
        'ColumnHeader83
        '
        Me.ColumnHeader83.Text = "مركز موقع / مركز تكلفة"
        Me.ColumnHeader83.Width = 238
        '
        'ColumnHeader84
        '
        Me.ColumnHeader84.Text = "الراتب"
        Me.ColumnHeader84.Width = 88
        '
        'ColumnHeader85
        '
        Me.ColumnHeader85.Text = "الإضافات"
        Me.ColumnHeader85.Width = 85
        '
        'ColumnHeader86
        '
        Me.ColumnHeader86.Text = "الاستقطاعات"
        Me.ColumnHeader86.Width = 86
        '
        'ColumnHeader87
        '
        Me.ColumnHeader87.Text = "الصافي"
        Me.ColumnHeader87.Width = 100
        '
        'ColumnHeader92
        '
        Me.ColumnHeader92.Text = "ملاحظة"
        Me.ColumnHeader92.Width = 150
        '
        'NavP3
        '
        Me.NavP3.Caption = "الوثائق والرخص الرسمية"
        Me.NavP3.Controls.Add(Me.Label112)
        Me.NavP3.Controls.Add(Me.Attention_AttentionID)
        Me.NavP3.Controls.Add(Me.Attention_oto)
        Me.NavP3.Controls.Add(Me.Button64)
        Me.NavP3.Controls.Add(Me.Button65)
        Me.NavP3.Controls.Add(Me.Button66)
        Me.NavP3.Controls.Add(Me.Button67)
        Me.NavP3.Controls.Add(Me.ListAttention)
        Me.NavP3.ImageOptions.SvgImage = CType(resources.GetObject("NavP3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.NavP3.Name = "NavP3"
        Me.NavP3.Size = New System.Drawing.Size(1219, 553)
        '
        'Label112
        '
        Me.Label112.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label112.BackColor = System.Drawing.Color.Silver
        Me.Label112.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label112.Location = New System.Drawing.Point(171, 11)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(1035, 29)
        Me.Label112.TabIndex = 368
        Me.Label112.Text = "قم بإضافة الوثائق والمستندات والتصاريخ للموظف ( مثال .. الهوية ، جواز السفر , الت" & _
    "أمين ... إلخ"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Attention_AttentionID
        '
        Me.Attention_AttentionID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Attention_AttentionID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Attention_AttentionID.Location = New System.Drawing.Point(390, 55)
        Me.Attention_AttentionID.Name = "Attention_AttentionID"
        Me.Attention_AttentionID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Attention_AttentionID.Size = New System.Drawing.Size(80, 24)
        Me.Attention_AttentionID.TabIndex = 367
        Me.Attention_AttentionID.Tag = "Num"
        Me.Attention_AttentionID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Attention_AttentionID.Visible = False
        '
        'Attention_oto
        '
        Me.Attention_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Attention_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Attention_oto.Location = New System.Drawing.Point(474, 55)
        Me.Attention_oto.Name = "Attention_oto"
        Me.Attention_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Attention_oto.Size = New System.Drawing.Size(80, 24)
        Me.Attention_oto.TabIndex = 366
        Me.Attention_oto.Tag = "Num"
        Me.Attention_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Attention_oto.Visible = False
        '
        'Button64
        '
        Me.Button64.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button64.BackColor = System.Drawing.SystemColors.Control
        Me.Button64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button64.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button64.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button64.ImageIndex = 5
        Me.Button64.ImageList = Me.imagelistsmallbutt
        Me.Button64.Location = New System.Drawing.Point(1124, 81)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(82, 31)
        Me.Button64.TabIndex = 365
        Me.Button64.Text = "تحديث"
        Me.Button64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button65.BackColor = System.Drawing.SystemColors.Control
        Me.Button65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button65.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button65.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button65.ImageIndex = 4
        Me.Button65.ImageList = Me.imagelistsmallbutt
        Me.Button65.Location = New System.Drawing.Point(1124, 155)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(82, 31)
        Me.Button65.TabIndex = 364
        Me.Button65.Text = "تعديل"
        Me.Button65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button66.BackColor = System.Drawing.SystemColors.Control
        Me.Button66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button66.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button66.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button66.ImageIndex = 2
        Me.Button66.ImageList = Me.imagelistsmallbutt
        Me.Button66.Location = New System.Drawing.Point(1124, 118)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(82, 31)
        Me.Button66.TabIndex = 363
        Me.Button66.Text = "إضافة"
        Me.Button66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button67.BackColor = System.Drawing.SystemColors.Control
        Me.Button67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button67.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button67.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button67.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button67.ImageIndex = 1
        Me.Button67.ImageList = Me.imagelistsmallbutt
        Me.Button67.Location = New System.Drawing.Point(1124, 192)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(82, 31)
        Me.Button67.TabIndex = 362
        Me.Button67.Text = "حذف"
        Me.Button67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button67.UseVisualStyleBackColor = False
        '
        'ListAttention
        '
        Me.ListAttention.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListAttention.BackColor = System.Drawing.SystemColors.Window
        Me.ListAttention.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader93, Me.ColumnHeader94, Me.ColumnHeader95, Me.ColumnHeader96, Me.ColumnHeader97, Me.ColumnHeader98, Me.ColumnHeader99, Me.ColumnHeader100, Me.ColumnHeader101})
        Me.ListAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListAttention.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListAttention.FullRowSelect = True
        Me.ListAttention.GridLines = True
        Me.ListAttention.HideSelection = False
        Me.ListAttention.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem45})
        Me.ListAttention.Location = New System.Drawing.Point(169, 81)
        Me.ListAttention.MultiSelect = False
        Me.ListAttention.Name = "ListAttention"
        Me.ListAttention.RightToLeftLayout = True
        Me.ListAttention.Size = New System.Drawing.Size(949, 372)
        Me.ListAttention.TabIndex = 361
        Me.ListAttention.UseCompatibleStateImageBehavior = False
        Me.ListAttention.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader93
        '
        Me.ColumnHeader93.Text = "اوتو"
        Me.ColumnHeader93.Width = 0
        '
        'ColumnHeader94
        '
        Me.ColumnHeader94.Text = "رقم موظف"
        Me.ColumnHeader94.Width = 0
        '
        'ColumnHeader95
        '
        Me.ColumnHeader95.Text = "م"
        Me.ColumnHeader95.Width = 30
        '
        'ColumnHeader96
        '
        Me.ColumnHeader96.Text = "الوثيقة - المستند - التصريح"
        Me.ColumnHeader96.Width = 190
        '
        'ColumnHeader97
        '
        Me.ColumnHeader97.Text = "رقم خاص"
        Me.ColumnHeader97.Width = 115
        '
        'ColumnHeader98
        '
        Me.ColumnHeader98.Text = "تاريخ الإصدار"
        Me.ColumnHeader98.Width = 97
        '
        'ColumnHeader99
        '
        Me.ColumnHeader99.Text = "تاريخ الإنتهاء"
        Me.ColumnHeader99.Width = 88
        '
        'ColumnHeader100
        '
        Me.ColumnHeader100.Text = "إيقاف التنبيه"
        Me.ColumnHeader100.Width = 73
        '
        'ColumnHeader101
        '
        Me.ColumnHeader101.Text = "ملاحظات "
        Me.ColumnHeader101.Width = 312
        '
        'Navp14
        '
        Me.Navp14.Caption = "المصروفات المُحملة والخدمة"
        Me.Navp14.Controls.Add(Me.Label30)
        Me.Navp14.Controls.Add(Me.SpendBalance)
        Me.Navp14.Controls.Add(Me.Label32)
        Me.Navp14.Controls.Add(Me.TotalBind)
        Me.Navp14.Controls.Add(Me.Label38)
        Me.Navp14.Controls.Add(Me.TotalSpend)
        Me.Navp14.Controls.Add(Me.LabelControl12)
        Me.Navp14.Controls.Add(Me.LabelControl13)
        Me.Navp14.Controls.Add(Me.TextBox3)
        Me.Navp14.Controls.Add(Me.TextBox4)
        Me.Navp14.Controls.Add(Me.Button72)
        Me.Navp14.Controls.Add(Me.Button73)
        Me.Navp14.Controls.Add(Me.Button74)
        Me.Navp14.Controls.Add(Me.Button75)
        Me.Navp14.Controls.Add(Me.ListView2)
        Me.Navp14.Controls.Add(Me.Spend_oto)
        Me.Navp14.Controls.Add(Me.Button76)
        Me.Navp14.Controls.Add(Me.Button78)
        Me.Navp14.Controls.Add(Me.ListGovSpending)
        Me.Navp14.ImageOptions.SvgImage = CType(resources.GetObject("Navp14.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Navp14.Name = "Navp14"
        Me.Navp14.Size = New System.Drawing.Size(1219, 553)
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(335, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 24)
        Me.Label30.TabIndex = 372
        Me.Label30.Text = "الرصيد"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SpendBalance
        '
        Me.SpendBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpendBalance.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SpendBalance.Enabled = False
        Me.SpendBalance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.SpendBalance.Location = New System.Drawing.Point(335, 37)
        Me.SpendBalance.Name = "SpendBalance"
        Me.SpendBalance.ReadOnly = True
        Me.SpendBalance.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SpendBalance.Size = New System.Drawing.Size(80, 24)
        Me.SpendBalance.TabIndex = 371
        Me.SpendBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(418, 10)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 24)
        Me.Label32.TabIndex = 370
        Me.Label32.Text = "مُحمل"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotalBind
        '
        Me.TotalBind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalBind.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TotalBind.Enabled = False
        Me.TotalBind.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TotalBind.Location = New System.Drawing.Point(418, 37)
        Me.TotalBind.Name = "TotalBind"
        Me.TotalBind.ReadOnly = True
        Me.TotalBind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TotalBind.Size = New System.Drawing.Size(80, 24)
        Me.TotalBind.TabIndex = 369
        Me.TotalBind.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(499, 10)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(78, 24)
        Me.Label38.TabIndex = 368
        Me.Label38.Text = "منصرف"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub
End Class

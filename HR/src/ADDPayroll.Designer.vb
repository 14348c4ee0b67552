Partial Class ADDPayroll
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ADDPayroll))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button10 = New System.Windows.Forms.Button()
        Me.atoz = New System.Windows.Forms.Button()
        Me.ListPayroll = New System.Windows.Forms.ListView()
        Me.oto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.s = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LEmploGID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LEmploName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LPayrollCostCenterName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LPayrollYear = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LPayrollMonthNum = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LPayrollMonthName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LPayrollInDayes = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LPayrollTotalSalary = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LPayrollTotalAdds = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LPayrollTotalCut = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LPayrollNet = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LBindAmount = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LPayrollMemo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Aproved = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.S_GID = New System.Windows.Forms.TextBox()
        Me.HeKind = New System.Windows.Forms.TextBox()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.S_ArName = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.List1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.S_MonthID = New System.Windows.Forms.TextBox()
        Me.S_EOrgArName = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.S_EOrgID = New System.Windows.Forms.TextBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.S_MonthName = New System.Windows.Forms.ComboBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.S_Year = New System.Windows.Forms.ComboBox()
        Me.Group01 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PayrollLoans = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PayrollDelay = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PayrollTotalSalary = New System.Windows.Forms.TextBox()
        Me.PayrollOtherCut = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PayrollCompSocialSecurity = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.SeparatorControl3 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PayrollTotalCut = New System.Windows.Forms.TextBox()
        Me.PayrollPunishment = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PayrollEmploSocialSecurity = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PayrollEmploAbsenceDay = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PayrollEmploAbsenceAmount = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PayrollInDayes = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PayrollTotalAdds = New System.Windows.Forms.TextBox()
        Me.PayrollReward = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PayrollOtherAdds = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PayrollOvertimeHours = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PayrollOvertimeAmount = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PayrollSalaryBasic = New System.Windows.Forms.TextBox()
        Me.PayrollSalaryContact = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PayrollSalaryHousing = New System.Windows.Forms.TextBox()
        Me.PayrollSalaryFood = New System.Windows.Forms.TextBox()
        Me.PayrollSalaryOther = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PayrollSalaryTransportation = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PayrollMemo = New System.Windows.Forms.TextBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.ArName = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GID = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BPayrollSalaryBasic = New System.Windows.Forms.Label()
        Me.PayrollNet = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ListVac = New System.Windows.Forms.ListView()
        Me.EmploGID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.VacationDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.kind = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.VacDayesCout = New System.Windows.Forms.TextBox()
        Me.PayrollIDS = New System.Windows.Forms.TextBox()
        Me.PayrollEmploSeqS = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.BindAmount = New System.Windows.Forms.TextBox()
        Me.coo = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.EmploPayroll_oto = New System.Windows.Forms.TextBox()
        Me.PayrollTotalLoans = New System.Windows.Forms.TextBox()
        Me.LPayrollLoans = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LoanID = New System.Windows.Forms.TextBox()
        Me.LoanEmploSeq = New System.Windows.Forms.TextBox()
        Me.EmploGIDForLoan = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Group01.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1442, 36)
        Me.Panel1.TabIndex = 151
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("justagain DIN", 13.0!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(1092, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 27)
        Me.Label4.TabIndex = 244
        Me.Label4.Text = "يدوي - آلي"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(1185, -3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(257, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "إعداد الرواتب الشهرية"
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Search-522525.png")
        Me.ImageList2.Images.SetKeyName(1, "SortAsc_32x32.png")
        Me.ImageList2.Images.SetKeyName(2, "SortDesc_32x32.png")
        Me.ImageList2.Images.SetKeyName(3, "icons8-open-view-40.png")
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
        Me.Button10.TabStop = False
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'atoz
        '
        Me.atoz.BackColor = System.Drawing.Color.Transparent
        Me.atoz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.atoz.FlatAppearance.BorderSize = 0
        Me.atoz.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.atoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.atoz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.atoz.ImageIndex = 2
        Me.atoz.ImageList = Me.ImageList2
        Me.atoz.Location = New System.Drawing.Point(5, 394)
        Me.atoz.Name = "atoz"
        Me.atoz.Size = New System.Drawing.Size(35, 33)
        Me.atoz.TabIndex = 294
        Me.atoz.TabStop = False
        Me.atoz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.atoz.UseVisualStyleBackColor = False
        '
        'ListPayroll
        '
        Me.ListPayroll.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListPayroll.BackColor = System.Drawing.SystemColors.Window
        Me.ListPayroll.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.oto, Me.s, Me.LEmploGID, Me.LEmploName, Me.LPayrollCostCenterName, Me.LPayrollYear, Me.LPayrollMonthNum, Me.LPayrollMonthName, Me.LPayrollInDayes, Me.LPayrollTotalSalary, Me.LPayrollTotalAdds, Me.LPayrollTotalCut, Me.LPayrollNet, Me.LBindAmount, Me.LPayrollMemo, Me.Aproved, Me.LPayrollLoans})
        Me.ListPayroll.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListPayroll.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListPayroll.FullRowSelect = True
        Me.ListPayroll.GridLines = True
        Me.ListPayroll.HideSelection = False
        Me.ListPayroll.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.ListPayroll.Location = New System.Drawing.Point(0, 431)
        Me.ListPayroll.MultiSelect = False
        Me.ListPayroll.Name = "ListPayroll"
        Me.ListPayroll.RightToLeftLayout = True
        Me.ListPayroll.Size = New System.Drawing.Size(1005, 207)
        Me.ListPayroll.TabIndex = 355
        Me.ListPayroll.TabStop = False
        Me.ListPayroll.UseCompatibleStateImageBehavior = False
        Me.ListPayroll.View = System.Windows.Forms.View.Details
        '
        'oto
        '
        Me.oto.Text = "اوتو"
        Me.oto.Width = 0
        '
        's
        '
        Me.s.Text = "م"
        Me.s.Width = 30
        '
        'LEmploGID
        '
        Me.LEmploGID.Text = "رقم موظف"
        Me.LEmploGID.Width = 73
        '
        'LEmploName
        '
        Me.LEmploName.Text = "اسم الموظف"
        Me.LEmploName.Width = 164
        '
        'LPayrollCostCenterName
        '
        Me.LPayrollCostCenterName.Text = "مركز موقع / مركز تكلفة"
        Me.LPayrollCostCenterName.Width = 191
        '
        'LPayrollYear
        '
        Me.LPayrollYear.Text = "السنة"
        Me.LPayrollYear.Width = 47
        '
        'LPayrollMonthNum
        '
        Me.LPayrollMonthNum.Text = "الشهر"
        Me.LPayrollMonthNum.Width = 47
        '
        'LPayrollMonthName
        '
        Me.LPayrollMonthName.Text = "اسم الشهر"
        Me.LPayrollMonthName.Width = 71
        '
        'LPayrollInDayes
        '
        Me.LPayrollInDayes.Text = "الأيام"
        Me.LPayrollInDayes.Width = 38
        '
        'LPayrollTotalSalary
        '
        Me.LPayrollTotalSalary.Text = "إجمالي الراتب"
        Me.LPayrollTotalSalary.Width = 81
        '
        'LPayrollTotalAdds
        '
        Me.LPayrollTotalAdds.Text = "الإضافات"
        Me.LPayrollTotalAdds.Width = 64
        '
        'LPayrollTotalCut
        '
        Me.LPayrollTotalCut.Text = "الاستقطاعات"
        Me.LPayrollTotalCut.Width = 77
        '
        'LPayrollNet
        '
        Me.LPayrollNet.Text = "الصافي"
        Me.LPayrollNet.Width = 69
        '
        'LBindAmount
        '
        Me.LBindAmount.Text = "رسوم مٌحلمة"
        Me.LBindAmount.Width = 77
        '
        'LPayrollMemo
        '
        Me.LPayrollMemo.Text = "ملاحظة"
        Me.LPayrollMemo.Width = 230
        '
        'Aproved
        '
        Me.Aproved.Text = "مؤقت/معتمد"
        Me.Aproved.Width = 85
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.RadioButton1)
        Me.GroupControl1.Controls.Add(Me.Button4)
        Me.GroupControl1.Controls.Add(Me.Label36)
        Me.GroupControl1.Controls.Add(Me.Label34)
        Me.GroupControl1.Controls.Add(Me.S_GID)
        Me.GroupControl1.Controls.Add(Me.HeKind)
        Me.GroupControl1.Controls.Add(Me.Button54)
        Me.GroupControl1.Controls.Add(Me.Label38)
        Me.GroupControl1.Controls.Add(Me.S_ArName)
        Me.GroupControl1.Controls.Add(Me.Button2)
        Me.GroupControl1.Controls.Add(Me.List1)
        Me.GroupControl1.Controls.Add(Me.S_MonthID)
        Me.GroupControl1.Controls.Add(Me.S_EOrgArName)
        Me.GroupControl1.Controls.Add(Me.Button11)
        Me.GroupControl1.Controls.Add(Me.S_EOrgID)
        Me.GroupControl1.Controls.Add(Me.Button16)
        Me.GroupControl1.Controls.Add(Me.Label17)
        Me.GroupControl1.Controls.Add(Me.Button1)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.S_MonthName)
        Me.GroupControl1.Controls.Add(Me.Button13)
        Me.GroupControl1.Controls.Add(Me.Label18)
        Me.GroupControl1.Controls.Add(Me.S_Year)
        Me.GroupControl1.Controls.Add(Me.Group01)
        Me.GroupControl1.Location = New System.Drawing.Point(1011, 47)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(419, 591)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "معايير العرض والإعداد"
        '
        'RadioButton1
        '
        Me.RadioButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.RadioButton1.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.RadioButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.RadioButton1.Image = CType(resources.GetObject("RadioButton1.Image"), System.Drawing.Image)
        Me.RadioButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton1.Location = New System.Drawing.Point(5, 548)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(283, 38)
        Me.RadioButton1.TabIndex = 381
        Me.RadioButton1.Text = "اعتماد وترحيل الرواتب المؤقتة إلى ملفات الموظفين"
        Me.RadioButton1.UseVisualStyleBackColor = True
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
        Me.Button4.Location = New System.Drawing.Point(263, 170)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 21)
        Me.Button4.TabIndex = 380
        Me.Button4.TabStop = False
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label36.Location = New System.Drawing.Point(376, 199)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(36, 13)
        Me.Label36.TabIndex = 379
        Me.Label36.Text = "الاسم"
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label34.Location = New System.Drawing.Point(377, 178)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(31, 13)
        Me.Label34.TabIndex = 378
        Me.Label34.Text = "الرقم"
        '
        'S_GID
        '
        Me.S_GID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_GID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_GID.Location = New System.Drawing.Point(292, 172)
        Me.S_GID.Name = "S_GID"
        Me.S_GID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_GID.Size = New System.Drawing.Size(81, 20)
        Me.S_GID.TabIndex = 0
        '
        'HeKind
        '
        Me.HeKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeKind.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.HeKind.Location = New System.Drawing.Point(240, 110)
        Me.HeKind.Name = "HeKind"
        Me.HeKind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.HeKind.Size = New System.Drawing.Size(80, 24)
        Me.HeKind.TabIndex = 376
        Me.HeKind.Tag = "Num"
        Me.HeKind.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HeKind.Visible = False
        '
        'Button54
        '
        Me.Button54.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button54.BackColor = System.Drawing.Color.Gainsboro
        Me.Button54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button54.FlatAppearance.BorderSize = 0
        Me.Button54.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button54.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button54.ImageIndex = 0
        Me.Button54.ImageList = Me.ImageList3
        Me.Button54.Location = New System.Drawing.Point(219, 194)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(25, 21)
        Me.Button54.TabIndex = 362
        Me.Button54.TabStop = False
        Me.Button54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label38.Location = New System.Drawing.Point(349, 154)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(59, 13)
        Me.Label38.TabIndex = 361
        Me.Label38.Text = "بحث حسب"
        '
        'S_ArName
        '
        Me.S_ArName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_ArName.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_ArName.Location = New System.Drawing.Point(250, 194)
        Me.S_ArName.Name = "S_ArName"
        Me.S_ArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_ArName.Size = New System.Drawing.Size(123, 20)
        Me.S_ArName.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageKey = "Search-522525.png"
        Me.Button2.ImageList = Me.ImageList2
        Me.Button2.Location = New System.Drawing.Point(136, 184)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(78, 30)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "1- بحث"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'List1
        '
        Me.List1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.List1.BackColor = System.Drawing.SystemColors.Window
        Me.List1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader14})
        Me.List1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.List1.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.List1.FullRowSelect = True
        Me.List1.GridLines = True
        Me.List1.HideSelection = False
        Me.List1.Location = New System.Drawing.Point(2, 219)
        Me.List1.MultiSelect = False
        Me.List1.Name = "List1"
        Me.List1.RightToLeftLayout = True
        Me.List1.Size = New System.Drawing.Size(415, 323)
        Me.List1.TabIndex = 358
        Me.List1.UseCompatibleStateImageBehavior = False
        Me.List1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "اوتو"
        Me.ColumnHeader3.Width = 0
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "رقم موظف"
        Me.ColumnHeader4.Width = 100
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "اسم الموظف"
        Me.ColumnHeader14.Width = 298
        '
        'S_MonthID
        '
        Me.S_MonthID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_MonthID.Enabled = False
        Me.S_MonthID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_MonthID.Location = New System.Drawing.Point(227, 57)
        Me.S_MonthID.Name = "S_MonthID"
        Me.S_MonthID.ReadOnly = True
        Me.S_MonthID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_MonthID.Size = New System.Drawing.Size(41, 20)
        Me.S_MonthID.TabIndex = 341
        '
        'S_EOrgArName
        '
        Me.S_EOrgArName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_EOrgArName.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_EOrgArName.Location = New System.Drawing.Point(187, 84)
        Me.S_EOrgArName.Name = "S_EOrgArName"
        Me.S_EOrgArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_EOrgArName.Size = New System.Drawing.Size(185, 20)
        Me.S_EOrgArName.TabIndex = 336
        Me.S_EOrgArName.TabStop = False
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
        Me.Button11.Location = New System.Drawing.Point(160, 105)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(25, 21)
        Me.Button11.TabIndex = 340
        Me.Button11.TabStop = False
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'S_EOrgID
        '
        Me.S_EOrgID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_EOrgID.Enabled = False
        Me.S_EOrgID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_EOrgID.Location = New System.Drawing.Point(187, 105)
        Me.S_EOrgID.Name = "S_EOrgID"
        Me.S_EOrgID.ReadOnly = True
        Me.S_EOrgID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_EOrgID.Size = New System.Drawing.Size(41, 20)
        Me.S_EOrgID.TabIndex = 339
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
        Me.Button16.Location = New System.Drawing.Point(160, 84)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(25, 21)
        Me.Button16.TabIndex = 338
        Me.Button16.TabStop = False
        Me.Button16.Text = "...."
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label17.Location = New System.Drawing.Point(378, 88)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 13)
        Me.Label17.TabIndex = 337
        Me.Label17.Text = "الموقع"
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
        Me.Button1.Location = New System.Drawing.Point(198, 57)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 21)
        Me.Button1.TabIndex = 291
        Me.Button1.TabStop = False
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label2.Location = New System.Drawing.Point(377, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 290
        Me.Label2.Text = "الشهر"
        '
        'S_MonthName
        '
        Me.S_MonthName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_MonthName.BackColor = System.Drawing.SystemColors.Control
        Me.S_MonthName.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_MonthName.FormattingEnabled = True
        Me.S_MonthName.Location = New System.Drawing.Point(271, 57)
        Me.S_MonthName.Name = "S_MonthName"
        Me.S_MonthName.Size = New System.Drawing.Size(101, 21)
        Me.S_MonthName.TabIndex = 289
        Me.S_MonthName.TabStop = False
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
        Me.Button13.Location = New System.Drawing.Point(240, 30)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(25, 21)
        Me.Button13.TabIndex = 288
        Me.Button13.TabStop = False
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label18.Location = New System.Drawing.Point(377, 34)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 13)
        Me.Label18.TabIndex = 287
        Me.Label18.Text = "السنة"
        '
        'S_Year
        '
        Me.S_Year.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_Year.BackColor = System.Drawing.SystemColors.Control
        Me.S_Year.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_Year.FormattingEnabled = True
        Me.S_Year.Location = New System.Drawing.Point(271, 30)
        Me.S_Year.Name = "S_Year"
        Me.S_Year.Size = New System.Drawing.Size(101, 21)
        Me.S_Year.TabIndex = 286
        Me.S_Year.TabStop = False
        '
        'Group01
        '
        Me.Group01.Controls.Add(Me.RadioButton5)
        Me.Group01.Controls.Add(Me.RadioButton4)
        Me.Group01.Location = New System.Drawing.Point(3, 111)
        Me.Group01.Name = "Group01"
        Me.Group01.Size = New System.Drawing.Size(127, 105)
        Me.Group01.TabIndex = 375
        Me.Group01.TabStop = False
        '
        'RadioButton5
        '
        Me.RadioButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton5.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.RadioButton5.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.RadioButton5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.RadioButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.RadioButton5.Image = CType(resources.GetObject("RadioButton5.Image"), System.Drawing.Image)
        Me.RadioButton5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton5.Location = New System.Drawing.Point(8, 58)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(110, 38)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.Text = "3-حساب الكل"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioButton4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.RadioButton4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.RadioButton4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.RadioButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.RadioButton4.Image = CType(resources.GetObject("RadioButton4.Image"), System.Drawing.Image)
        Me.RadioButton4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton4.Location = New System.Drawing.Point(8, 13)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(110, 38)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.Text = "2-المحدد فقط"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.PayrollLoans)
        Me.PanelControl1.Controls.Add(Me.Label33)
        Me.PanelControl1.Controls.Add(Me.PayrollDelay)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Controls.Add(Me.Label35)
        Me.PanelControl1.Controls.Add(Me.PayrollTotalSalary)
        Me.PanelControl1.Controls.Add(Me.PayrollOtherCut)
        Me.PanelControl1.Controls.Add(Me.Label32)
        Me.PanelControl1.Controls.Add(Me.PayrollCompSocialSecurity)
        Me.PanelControl1.Controls.Add(Me.Label31)
        Me.PanelControl1.Controls.Add(Me.Label25)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl3)
        Me.PanelControl1.Controls.Add(Me.Label26)
        Me.PanelControl1.Controls.Add(Me.PayrollTotalCut)
        Me.PanelControl1.Controls.Add(Me.PayrollPunishment)
        Me.PanelControl1.Controls.Add(Me.Label27)
        Me.PanelControl1.Controls.Add(Me.PayrollEmploSocialSecurity)
        Me.PanelControl1.Controls.Add(Me.Label28)
        Me.PanelControl1.Controls.Add(Me.PayrollEmploAbsenceDay)
        Me.PanelControl1.Controls.Add(Me.Label29)
        Me.PanelControl1.Controls.Add(Me.PayrollEmploAbsenceAmount)
        Me.PanelControl1.Controls.Add(Me.Label30)
        Me.PanelControl1.Controls.Add(Me.Label24)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl2)
        Me.PanelControl1.Controls.Add(Me.PayrollInDayes)
        Me.PanelControl1.Controls.Add(Me.Label22)
        Me.PanelControl1.Controls.Add(Me.Label20)
        Me.PanelControl1.Controls.Add(Me.PayrollTotalAdds)
        Me.PanelControl1.Controls.Add(Me.PayrollReward)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.PayrollOtherAdds)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.PayrollOvertimeHours)
        Me.PanelControl1.Controls.Add(Me.Label11)
        Me.PanelControl1.Controls.Add(Me.PayrollOvertimeAmount)
        Me.PanelControl1.Controls.Add(Me.Label14)
        Me.PanelControl1.Controls.Add(Me.PayrollSalaryBasic)
        Me.PanelControl1.Controls.Add(Me.PayrollSalaryContact)
        Me.PanelControl1.Controls.Add(Me.Label19)
        Me.PanelControl1.Controls.Add(Me.Label7)
        Me.PanelControl1.Controls.Add(Me.Label21)
        Me.PanelControl1.Controls.Add(Me.PayrollSalaryHousing)
        Me.PanelControl1.Controls.Add(Me.PayrollSalaryFood)
        Me.PanelControl1.Controls.Add(Me.PayrollSalaryOther)
        Me.PanelControl1.Controls.Add(Me.Label8)
        Me.PanelControl1.Controls.Add(Me.PayrollSalaryTransportation)
        Me.PanelControl1.Controls.Add(Me.Label16)
        Me.PanelControl1.Controls.Add(Me.Label23)
        Me.PanelControl1.Controls.Add(Me.Label12)
        Me.PanelControl1.Controls.Add(Me.PayrollMemo)
        Me.PanelControl1.Location = New System.Drawing.Point(323, 112)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(682, 313)
        Me.PanelControl1.TabIndex = 1
        '
        'PayrollLoans
        '
        Me.PayrollLoans.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollLoans.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollLoans.Location = New System.Drawing.Point(12, 154)
        Me.PayrollLoans.Name = "PayrollLoans"
        Me.PayrollLoans.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollLoans.Size = New System.Drawing.Size(80, 24)
        Me.PayrollLoans.TabIndex = 13
        Me.PayrollLoans.Tag = "Num"
        Me.PayrollLoans.Text = "0"
        Me.PayrollLoans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label33.Location = New System.Drawing.Point(98, 154)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(124, 24)
        Me.Label33.TabIndex = 387
        Me.Label33.Text = "قسط سلفة/قرض"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollDelay
        '
        Me.PayrollDelay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollDelay.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollDelay.Location = New System.Drawing.Point(12, 124)
        Me.PayrollDelay.Name = "PayrollDelay"
        Me.PayrollDelay.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollDelay.Size = New System.Drawing.Size(80, 24)
        Me.PayrollDelay.TabIndex = 12
        Me.PayrollDelay.Tag = "Num"
        Me.PayrollDelay.Text = "0"
        Me.PayrollDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(98, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 24)
        Me.Label3.TabIndex = 386
        Me.Label3.Text = "تأخير"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label35.Location = New System.Drawing.Point(545, 212)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(124, 28)
        Me.Label35.TabIndex = 385
        Me.Label35.Text = "الراتب + البدلات"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollTotalSalary
        '
        Me.PayrollTotalSalary.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollTotalSalary.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PayrollTotalSalary.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.PayrollTotalSalary.Location = New System.Drawing.Point(459, 212)
        Me.PayrollTotalSalary.Name = "PayrollTotalSalary"
        Me.PayrollTotalSalary.ReadOnly = True
        Me.PayrollTotalSalary.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollTotalSalary.Size = New System.Drawing.Size(80, 28)
        Me.PayrollTotalSalary.TabIndex = 359
        Me.PayrollTotalSalary.TabStop = False
        Me.PayrollTotalSalary.Tag = ""
        Me.PayrollTotalSalary.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayrollOtherCut
        '
        Me.PayrollOtherCut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollOtherCut.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollOtherCut.Location = New System.Drawing.Point(12, 244)
        Me.PayrollOtherCut.Name = "PayrollOtherCut"
        Me.PayrollOtherCut.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollOtherCut.Size = New System.Drawing.Size(80, 24)
        Me.PayrollOtherCut.TabIndex = 358
        Me.PayrollOtherCut.Tag = "Num"
        Me.PayrollOtherCut.Text = "0"
        Me.PayrollOtherCut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label32.Location = New System.Drawing.Point(98, 244)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(124, 24)
        Me.Label32.TabIndex = 384
        Me.Label32.Text = "خصومات أخرى"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollCompSocialSecurity
        '
        Me.PayrollCompSocialSecurity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollCompSocialSecurity.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollCompSocialSecurity.Location = New System.Drawing.Point(12, 214)
        Me.PayrollCompSocialSecurity.Name = "PayrollCompSocialSecurity"
        Me.PayrollCompSocialSecurity.ReadOnly = True
        Me.PayrollCompSocialSecurity.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollCompSocialSecurity.Size = New System.Drawing.Size(80, 24)
        Me.PayrollCompSocialSecurity.TabIndex = 15
        Me.PayrollCompSocialSecurity.TabStop = False
        Me.PayrollCompSocialSecurity.Tag = "Num"
        Me.PayrollCompSocialSecurity.Text = "0"
        Me.PayrollCompSocialSecurity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label31.Location = New System.Drawing.Point(98, 214)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(124, 24)
        Me.Label31.TabIndex = 383
        Me.Label31.Text = "تأمين الشركة"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(169, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 14)
        Me.Label25.TabIndex = 382
        Me.Label25.Text = "الخصومات"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeparatorControl3
        '
        Me.SeparatorControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl3.Location = New System.Drawing.Point(12, 6)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Size = New System.Drawing.Size(151, 23)
        Me.SeparatorControl3.TabIndex = 381
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label26.Location = New System.Drawing.Point(98, 274)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(124, 28)
        Me.Label26.TabIndex = 380
        Me.Label26.Text = "إجمالي الخصومات"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollTotalCut
        '
        Me.PayrollTotalCut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollTotalCut.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PayrollTotalCut.Enabled = False
        Me.PayrollTotalCut.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.PayrollTotalCut.Location = New System.Drawing.Point(12, 274)
        Me.PayrollTotalCut.Name = "PayrollTotalCut"
        Me.PayrollTotalCut.ReadOnly = True
        Me.PayrollTotalCut.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollTotalCut.Size = New System.Drawing.Size(80, 28)
        Me.PayrollTotalCut.TabIndex = 361
        Me.PayrollTotalCut.TabStop = False
        Me.PayrollTotalCut.Tag = "Num"
        Me.PayrollTotalCut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayrollPunishment
        '
        Me.PayrollPunishment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollPunishment.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollPunishment.Location = New System.Drawing.Point(12, 94)
        Me.PayrollPunishment.Name = "PayrollPunishment"
        Me.PayrollPunishment.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollPunishment.Size = New System.Drawing.Size(80, 24)
        Me.PayrollPunishment.TabIndex = 11
        Me.PayrollPunishment.Tag = "Num"
        Me.PayrollPunishment.Text = "0"
        Me.PayrollPunishment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label27.Location = New System.Drawing.Point(98, 94)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(124, 24)
        Me.Label27.TabIndex = 378
        Me.Label27.Text = "جزاءات"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollEmploSocialSecurity
        '
        Me.PayrollEmploSocialSecurity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollEmploSocialSecurity.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollEmploSocialSecurity.Location = New System.Drawing.Point(12, 184)
        Me.PayrollEmploSocialSecurity.Name = "PayrollEmploSocialSecurity"
        Me.PayrollEmploSocialSecurity.ReadOnly = True
        Me.PayrollEmploSocialSecurity.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollEmploSocialSecurity.Size = New System.Drawing.Size(80, 24)
        Me.PayrollEmploSocialSecurity.TabIndex = 14
        Me.PayrollEmploSocialSecurity.TabStop = False
        Me.PayrollEmploSocialSecurity.Tag = "Num"
        Me.PayrollEmploSocialSecurity.Text = "0"
        Me.PayrollEmploSocialSecurity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label28.Location = New System.Drawing.Point(98, 184)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(124, 24)
        Me.Label28.TabIndex = 379
        Me.Label28.Text = "تأمين الموظف"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollEmploAbsenceDay
        '
        Me.PayrollEmploAbsenceDay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollEmploAbsenceDay.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollEmploAbsenceDay.Location = New System.Drawing.Point(12, 35)
        Me.PayrollEmploAbsenceDay.Name = "PayrollEmploAbsenceDay"
        Me.PayrollEmploAbsenceDay.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollEmploAbsenceDay.Size = New System.Drawing.Size(80, 24)
        Me.PayrollEmploAbsenceDay.TabIndex = 10
        Me.PayrollEmploAbsenceDay.Tag = "Num"
        Me.PayrollEmploAbsenceDay.Text = "0"
        Me.PayrollEmploAbsenceDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label29.Location = New System.Drawing.Point(98, 35)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(124, 24)
        Me.Label29.TabIndex = 376
        Me.Label29.Text = "أيام الغياب"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollEmploAbsenceAmount
        '
        Me.PayrollEmploAbsenceAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollEmploAbsenceAmount.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollEmploAbsenceAmount.Location = New System.Drawing.Point(12, 64)
        Me.PayrollEmploAbsenceAmount.Name = "PayrollEmploAbsenceAmount"
        Me.PayrollEmploAbsenceAmount.ReadOnly = True
        Me.PayrollEmploAbsenceAmount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollEmploAbsenceAmount.Size = New System.Drawing.Size(80, 24)
        Me.PayrollEmploAbsenceAmount.TabIndex = 11
        Me.PayrollEmploAbsenceAmount.TabStop = False
        Me.PayrollEmploAbsenceAmount.Tag = "Num"
        Me.PayrollEmploAbsenceAmount.Text = "0"
        Me.PayrollEmploAbsenceAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label30.Location = New System.Drawing.Point(98, 64)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(124, 24)
        Me.Label30.TabIndex = 377
        Me.Label30.Text = "قيمة الغياب"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label24.Location = New System.Drawing.Point(398, 7)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 14)
        Me.Label24.TabIndex = 375
        Me.Label24.Text = "الإضافات"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl2.Location = New System.Drawing.Point(229, 7)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Size = New System.Drawing.Size(163, 23)
        Me.SeparatorControl2.TabIndex = 374
        '
        'PayrollInDayes
        '
        Me.PayrollInDayes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollInDayes.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PayrollInDayes.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollInDayes.Location = New System.Drawing.Point(459, 8)
        Me.PayrollInDayes.Name = "PayrollInDayes"
        Me.PayrollInDayes.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollInDayes.Size = New System.Drawing.Size(80, 24)
        Me.PayrollInDayes.TabIndex = 0
        Me.PayrollInDayes.Tag = "Num"
        Me.PayrollInDayes.Text = "0"
        Me.PayrollInDayes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label22.Location = New System.Drawing.Point(545, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(124, 24)
        Me.Label22.TabIndex = 373
        Me.Label22.Text = "عدد أيام الشهر"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label20.Location = New System.Drawing.Point(323, 213)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(124, 28)
        Me.Label20.TabIndex = 372
        Me.Label20.Text = "إجمالي الإضافات"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollTotalAdds
        '
        Me.PayrollTotalAdds.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollTotalAdds.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PayrollTotalAdds.Enabled = False
        Me.PayrollTotalAdds.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.PayrollTotalAdds.Location = New System.Drawing.Point(237, 213)
        Me.PayrollTotalAdds.Name = "PayrollTotalAdds"
        Me.PayrollTotalAdds.ReadOnly = True
        Me.PayrollTotalAdds.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollTotalAdds.Size = New System.Drawing.Size(80, 28)
        Me.PayrollTotalAdds.TabIndex = 360
        Me.PayrollTotalAdds.TabStop = False
        Me.PayrollTotalAdds.Tag = "Num"
        Me.PayrollTotalAdds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayrollReward
        '
        Me.PayrollReward.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollReward.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollReward.Location = New System.Drawing.Point(237, 95)
        Me.PayrollReward.Name = "PayrollReward"
        Me.PayrollReward.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollReward.Size = New System.Drawing.Size(80, 24)
        Me.PayrollReward.TabIndex = 8
        Me.PayrollReward.Tag = "Num"
        Me.PayrollReward.Text = "0"
        Me.PayrollReward.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(323, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 24)
        Me.Label5.TabIndex = 370
        Me.Label5.Text = "مكافآت"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollOtherAdds
        '
        Me.PayrollOtherAdds.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollOtherAdds.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollOtherAdds.Location = New System.Drawing.Point(237, 124)
        Me.PayrollOtherAdds.Name = "PayrollOtherAdds"
        Me.PayrollOtherAdds.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollOtherAdds.Size = New System.Drawing.Size(80, 24)
        Me.PayrollOtherAdds.TabIndex = 9
        Me.PayrollOtherAdds.Tag = "Num"
        Me.PayrollOtherAdds.Text = "0"
        Me.PayrollOtherAdds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(323, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(124, 24)
        Me.Label6.TabIndex = 371
        Me.Label6.Text = "إضافات أحرى"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollOvertimeHours
        '
        Me.PayrollOvertimeHours.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollOvertimeHours.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollOvertimeHours.Location = New System.Drawing.Point(237, 36)
        Me.PayrollOvertimeHours.Name = "PayrollOvertimeHours"
        Me.PayrollOvertimeHours.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollOvertimeHours.Size = New System.Drawing.Size(80, 24)
        Me.PayrollOvertimeHours.TabIndex = 7
        Me.PayrollOvertimeHours.Tag = "Num"
        Me.PayrollOvertimeHours.Text = "0"
        Me.PayrollOvertimeHours.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(323, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(124, 24)
        Me.Label11.TabIndex = 368
        Me.Label11.Text = "ساعات إضافي"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollOvertimeAmount
        '
        Me.PayrollOvertimeAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollOvertimeAmount.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollOvertimeAmount.Location = New System.Drawing.Point(237, 65)
        Me.PayrollOvertimeAmount.Name = "PayrollOvertimeAmount"
        Me.PayrollOvertimeAmount.ReadOnly = True
        Me.PayrollOvertimeAmount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollOvertimeAmount.Size = New System.Drawing.Size(80, 24)
        Me.PayrollOvertimeAmount.TabIndex = 348
        Me.PayrollOvertimeAmount.TabStop = False
        Me.PayrollOvertimeAmount.Tag = "Num"
        Me.PayrollOvertimeAmount.Text = "0"
        Me.PayrollOvertimeAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label14.Location = New System.Drawing.Point(323, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(124, 24)
        Me.Label14.TabIndex = 369
        Me.Label14.Text = "قيمة الإضافي"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollSalaryBasic
        '
        Me.PayrollSalaryBasic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollSalaryBasic.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PayrollSalaryBasic.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollSalaryBasic.Location = New System.Drawing.Point(459, 36)
        Me.PayrollSalaryBasic.Name = "PayrollSalaryBasic"
        Me.PayrollSalaryBasic.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollSalaryBasic.Size = New System.Drawing.Size(80, 24)
        Me.PayrollSalaryBasic.TabIndex = 1
        Me.PayrollSalaryBasic.Tag = "Num"
        Me.PayrollSalaryBasic.Text = "0"
        Me.PayrollSalaryBasic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayrollSalaryContact
        '
        Me.PayrollSalaryContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollSalaryContact.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollSalaryContact.Location = New System.Drawing.Point(459, 154)
        Me.PayrollSalaryContact.Name = "PayrollSalaryContact"
        Me.PayrollSalaryContact.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollSalaryContact.Size = New System.Drawing.Size(80, 24)
        Me.PayrollSalaryContact.TabIndex = 5
        Me.PayrollSalaryContact.Tag = "Num"
        Me.PayrollSalaryContact.Text = "0"
        Me.PayrollSalaryContact.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(545, 125)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(124, 24)
        Me.Label19.TabIndex = 365
        Me.Label19.Text = "بدل إعاشة"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(545, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(124, 24)
        Me.Label7.TabIndex = 362
        Me.Label7.Text = "الراتب الأساسي"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label21.Location = New System.Drawing.Point(545, 154)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(124, 24)
        Me.Label21.TabIndex = 366
        Me.Label21.Text = "بدل إتصال"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollSalaryHousing
        '
        Me.PayrollSalaryHousing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollSalaryHousing.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollSalaryHousing.Location = New System.Drawing.Point(459, 66)
        Me.PayrollSalaryHousing.Name = "PayrollSalaryHousing"
        Me.PayrollSalaryHousing.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollSalaryHousing.Size = New System.Drawing.Size(80, 24)
        Me.PayrollSalaryHousing.TabIndex = 2
        Me.PayrollSalaryHousing.Tag = "Num"
        Me.PayrollSalaryHousing.Text = "0"
        Me.PayrollSalaryHousing.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayrollSalaryFood
        '
        Me.PayrollSalaryFood.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollSalaryFood.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollSalaryFood.Location = New System.Drawing.Point(459, 125)
        Me.PayrollSalaryFood.Name = "PayrollSalaryFood"
        Me.PayrollSalaryFood.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollSalaryFood.Size = New System.Drawing.Size(80, 24)
        Me.PayrollSalaryFood.TabIndex = 4
        Me.PayrollSalaryFood.Tag = "Num"
        Me.PayrollSalaryFood.Text = "0"
        Me.PayrollSalaryFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayrollSalaryOther
        '
        Me.PayrollSalaryOther.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollSalaryOther.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollSalaryOther.Location = New System.Drawing.Point(459, 183)
        Me.PayrollSalaryOther.Name = "PayrollSalaryOther"
        Me.PayrollSalaryOther.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollSalaryOther.Size = New System.Drawing.Size(80, 24)
        Me.PayrollSalaryOther.TabIndex = 6
        Me.PayrollSalaryOther.Tag = "Num"
        Me.PayrollSalaryOther.Text = "0"
        Me.PayrollSalaryOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(545, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(124, 24)
        Me.Label8.TabIndex = 363
        Me.Label8.Text = "بدل سكن"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollSalaryTransportation
        '
        Me.PayrollSalaryTransportation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollSalaryTransportation.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollSalaryTransportation.Location = New System.Drawing.Point(459, 96)
        Me.PayrollSalaryTransportation.Name = "PayrollSalaryTransportation"
        Me.PayrollSalaryTransportation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollSalaryTransportation.Size = New System.Drawing.Size(80, 24)
        Me.PayrollSalaryTransportation.TabIndex = 3
        Me.PayrollSalaryTransportation.Tag = "Num"
        Me.PayrollSalaryTransportation.Text = "0"
        Me.PayrollSalaryTransportation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(545, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(124, 24)
        Me.Label16.TabIndex = 364
        Me.Label16.Text = "بدل مواصلات"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label23.Location = New System.Drawing.Point(545, 183)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(124, 24)
        Me.Label23.TabIndex = 367
        Me.Label23.Text = "بدلات أخرى"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(545, 247)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(124, 28)
        Me.Label12.TabIndex = 389
        Me.Label12.Text = "ملاحظات"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollMemo
        '
        Me.PayrollMemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollMemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollMemo.Location = New System.Drawing.Point(237, 247)
        Me.PayrollMemo.Multiline = True
        Me.PayrollMemo.Name = "PayrollMemo"
        Me.PayrollMemo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PayrollMemo.Size = New System.Drawing.Size(302, 55)
        Me.PayrollMemo.TabIndex = 388
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(868, 73)
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(137, 35)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "3- حساب فردي"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.AppearanceHovered.BackColor = System.Drawing.SystemColors.Control
        Me.SimpleButton2.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton2.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.SimpleButton2.AppearancePressed.Options.UseBackColor = True
        Me.SimpleButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton2.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton2.Location = New System.Drawing.Point(110, 391)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(208, 35)
        Me.SimpleButton2.TabIndex = 2
        Me.SimpleButton2.Text = "4 - تسجيل    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ArName
        '
        Me.ArName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ArName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ArName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ArName.Location = New System.Drawing.Point(603, 85)
        Me.ArName.Name = "ArName"
        Me.ArName.Size = New System.Drawing.Size(211, 24)
        Me.ArName.TabIndex = 370
        Me.ArName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label10.Location = New System.Drawing.Point(387, 85)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 24)
        Me.Label10.TabIndex = 371
        Me.Label10.Text = "رصيد السلف"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GID
        '
        Me.GID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GID.Location = New System.Drawing.Point(816, 85)
        Me.GID.Name = "GID"
        Me.GID.Size = New System.Drawing.Size(46, 24)
        Me.GID.TabIndex = 373
        Me.GID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label9.Location = New System.Drawing.Point(527, 85)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 24)
        Me.Label9.TabIndex = 374
        Me.Label9.Text = "راتب أساسي"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BPayrollSalaryBasic
        '
        Me.BPayrollSalaryBasic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BPayrollSalaryBasic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BPayrollSalaryBasic.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.BPayrollSalaryBasic.Location = New System.Drawing.Point(459, 85)
        Me.BPayrollSalaryBasic.Name = "BPayrollSalaryBasic"
        Me.BPayrollSalaryBasic.Size = New System.Drawing.Size(65, 24)
        Me.BPayrollSalaryBasic.TabIndex = 376
        Me.BPayrollSalaryBasic.Text = "0"
        Me.BPayrollSalaryBasic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PayrollNet
        '
        Me.PayrollNet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollNet.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PayrollNet.Enabled = False
        Me.PayrollNet.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.PayrollNet.Location = New System.Drawing.Point(196, 356)
        Me.PayrollNet.Name = "PayrollNet"
        Me.PayrollNet.ReadOnly = True
        Me.PayrollNet.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollNet.Size = New System.Drawing.Size(121, 28)
        Me.PayrollNet.TabIndex = 378
        Me.PayrollNet.TabStop = False
        Me.PayrollNet.Tag = "Num"
        Me.PayrollNet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(196, 325)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(124, 28)
        Me.Label13.TabIndex = 381
        Me.Label13.Text = "صافي الراتب الشهري"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListVac
        '
        Me.ListVac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListVac.BackColor = System.Drawing.SystemColors.Window
        Me.ListVac.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.EmploGID, Me.VacationDate, Me.kind})
        Me.ListVac.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListVac.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListVac.FullRowSelect = True
        Me.ListVac.GridLines = True
        Me.ListVac.HideSelection = False
        Me.ListVac.Location = New System.Drawing.Point(130, 133)
        Me.ListVac.MultiSelect = False
        Me.ListVac.Name = "ListVac"
        Me.ListVac.RightToLeftLayout = True
        Me.ListVac.Size = New System.Drawing.Size(187, 145)
        Me.ListVac.TabIndex = 382
        Me.ListVac.UseCompatibleStateImageBehavior = False
        Me.ListVac.View = System.Windows.Forms.View.Details
        Me.ListVac.Visible = False
        '
        'EmploGID
        '
        Me.EmploGID.Text = "EmploGID"
        Me.EmploGID.Width = 80
        '
        'VacationDate
        '
        Me.VacationDate.Text = "VacationDate"
        Me.VacationDate.Width = 150
        '
        'kind
        '
        Me.kind.Text = "kind"
        Me.kind.Width = 80
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(200, 102)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 383
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'VacDayesCout
        '
        Me.VacDayesCout.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacDayesCout.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.VacDayesCout.Location = New System.Drawing.Point(281, 104)
        Me.VacDayesCout.Name = "VacDayesCout"
        Me.VacDayesCout.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VacDayesCout.Size = New System.Drawing.Size(36, 24)
        Me.VacDayesCout.TabIndex = 384
        Me.VacDayesCout.Tag = "Num"
        Me.VacDayesCout.Text = "0"
        Me.VacDayesCout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.VacDayesCout.Visible = False
        '
        'PayrollIDS
        '
        Me.PayrollIDS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollIDS.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollIDS.Location = New System.Drawing.Point(281, 298)
        Me.PayrollIDS.Name = "PayrollIDS"
        Me.PayrollIDS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollIDS.Size = New System.Drawing.Size(36, 24)
        Me.PayrollIDS.TabIndex = 385
        Me.PayrollIDS.Tag = "Num"
        Me.PayrollIDS.Text = "0"
        Me.PayrollIDS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PayrollIDS.Visible = False
        '
        'PayrollEmploSeqS
        '
        Me.PayrollEmploSeqS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollEmploSeqS.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollEmploSeqS.Location = New System.Drawing.Point(239, 296)
        Me.PayrollEmploSeqS.Name = "PayrollEmploSeqS"
        Me.PayrollEmploSeqS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollEmploSeqS.Size = New System.Drawing.Size(36, 24)
        Me.PayrollEmploSeqS.TabIndex = 386
        Me.PayrollEmploSeqS.Tag = "Num"
        Me.PayrollEmploSeqS.Text = "0"
        Me.PayrollEmploSeqS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PayrollEmploSeqS.Visible = False
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label15.Location = New System.Drawing.Point(110, 325)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 28)
        Me.Label15.TabIndex = 391
        Me.Label15.Text = "رسوم محملة"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BindAmount
        '
        Me.BindAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BindAmount.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BindAmount.Enabled = False
        Me.BindAmount.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.BindAmount.Location = New System.Drawing.Point(110, 356)
        Me.BindAmount.Name = "BindAmount"
        Me.BindAmount.ReadOnly = True
        Me.BindAmount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BindAmount.Size = New System.Drawing.Size(80, 28)
        Me.BindAmount.TabIndex = 390
        Me.BindAmount.TabStop = False
        Me.BindAmount.Tag = "Num"
        Me.BindAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'coo
        '
        Me.coo.AutoSize = True
        Me.coo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.coo.Location = New System.Drawing.Point(42, 408)
        Me.coo.Name = "coo"
        Me.coo.Size = New System.Drawing.Size(16, 17)
        Me.coo.TabIndex = 392
        Me.coo.Text = "0"
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button5.ImageIndex = 30
        Me.Button5.ImageList = Me.ImageList1
        Me.Button5.Location = New System.Drawing.Point(61, 393)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(43, 33)
        Me.Button5.TabIndex = 393
        Me.Button5.TabStop = False
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'EmploPayroll_oto
        '
        Me.EmploPayroll_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPayroll_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EmploPayroll_oto.Location = New System.Drawing.Point(110, 298)
        Me.EmploPayroll_oto.Name = "EmploPayroll_oto"
        Me.EmploPayroll_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EmploPayroll_oto.Size = New System.Drawing.Size(36, 24)
        Me.EmploPayroll_oto.TabIndex = 394
        Me.EmploPayroll_oto.Tag = ""
        Me.EmploPayroll_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EmploPayroll_oto.Visible = False
        '
        'PayrollTotalLoans
        '
        Me.PayrollTotalLoans.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollTotalLoans.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollTotalLoans.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollTotalLoans.Location = New System.Drawing.Point(323, 85)
        Me.PayrollTotalLoans.Name = "PayrollTotalLoans"
        Me.PayrollTotalLoans.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollTotalLoans.Size = New System.Drawing.Size(62, 24)
        Me.PayrollTotalLoans.TabIndex = 395
        Me.PayrollTotalLoans.TabStop = False
        Me.PayrollTotalLoans.Tag = "Num"
        Me.PayrollTotalLoans.Text = "0"
        Me.PayrollTotalLoans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LPayrollLoans
        '
        Me.LPayrollLoans.Text = "LPayrollLoans"
        Me.LPayrollLoans.Width = 0
        '
        'LoanID
        '
        Me.LoanID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LoanID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LoanID.Location = New System.Drawing.Point(42, 286)
        Me.LoanID.Name = "LoanID"
        Me.LoanID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LoanID.Size = New System.Drawing.Size(36, 24)
        Me.LoanID.TabIndex = 396
        Me.LoanID.Tag = ""
        Me.LoanID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LoanID.Visible = False
        '
        'LoanEmploSeq
        '
        Me.LoanEmploSeq.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LoanEmploSeq.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LoanEmploSeq.Location = New System.Drawing.Point(42, 316)
        Me.LoanEmploSeq.Name = "LoanEmploSeq"
        Me.LoanEmploSeq.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LoanEmploSeq.Size = New System.Drawing.Size(36, 24)
        Me.LoanEmploSeq.TabIndex = 397
        Me.LoanEmploSeq.Tag = ""
        Me.LoanEmploSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LoanEmploSeq.Visible = False
        '
        'EmploGIDForLoan
        '
        Me.EmploGIDForLoan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploGIDForLoan.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EmploGIDForLoan.Location = New System.Drawing.Point(42, 346)
        Me.EmploGIDForLoan.Name = "EmploGIDForLoan"
        Me.EmploGIDForLoan.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EmploGIDForLoan.Size = New System.Drawing.Size(36, 24)
        Me.EmploGIDForLoan.TabIndex = 398
        Me.EmploGIDForLoan.Tag = ""
        Me.EmploGIDForLoan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EmploGIDForLoan.Visible = False
        '
        'ADDPayroll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1442, 639)
        Me.Controls.Add(Me.EmploGIDForLoan)
        Me.Controls.Add(Me.LoanEmploSeq)
        Me.Controls.Add(Me.LoanID)
        Me.Controls.Add(Me.PayrollTotalLoans)
        Me.Controls.Add(Me.EmploPayroll_oto)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.coo)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PayrollEmploSeqS)
        Me.Controls.Add(Me.BindAmount)
        Me.Controls.Add(Me.PayrollIDS)
        Me.Controls.Add(Me.VacDayesCout)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ListVac)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.PayrollNet)
        Me.Controls.Add(Me.BPayrollSalaryBasic)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.GID)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ArName)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.ListPayroll)
        Me.Controls.Add(Me.atoz)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ADDPayroll"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "إعداد الرواتب الشهرية"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.Group01.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

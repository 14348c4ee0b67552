Partial Class EmploEndFinal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmploEndFinal))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.hala = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DT3 = New System.Windows.Forms.DateTimePicker()
        Me.EndEditDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.VacationCalculationID = New System.Windows.Forms.TextBox()
        Me.VacationTtypeID = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ContractImageID = New System.Windows.Forms.TextBox()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.VacationServiceDuration = New System.Windows.Forms.TextBox()
        Me.VacationHiringDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.VacationCalc = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EndVacationAmount = New System.Windows.Forms.TextBox()
        Me.NormalVacationBalance = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.NormalVacationBalanceCut = New System.Windows.Forms.TextBox()
        Me.NormalVacationTaken = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.NormalVacationTakenBefor = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.NormalVacationDeserv = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.EmploGID = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ArName = New System.Windows.Forms.TextBox()
        Me.EndTtype = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.GeneralServiceDuration = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GenerakHiringDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.EndTargetDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Policy = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.DayMorThan10 = New System.Windows.Forms.TextBox()
        Me.DayFrom5To10 = New System.Windows.Forms.TextBox()
        Me.DayLesthan5 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.EndTotal = New System.Windows.Forms.TextBox()
        Me.EndServiceDuration = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.EndHiringDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.EndCalc = New System.Windows.Forms.CheckBox()
        Me.EndAmount = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EndServiceAdvancePayment = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.EndDeserv = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TicketTotal = New System.Windows.Forms.TextBox()
        Me.TicketCalc = New System.Windows.Forms.CheckBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TicketsHalf = New System.Windows.Forms.TextBox()
        Me.TicketValue = New System.Windows.Forms.TextBox()
        Me.TicketsFull = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.EmploPayroll_oto = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PayrollEmploSeqS = New System.Windows.Forms.TextBox()
        Me.BindAmount = New System.Windows.Forms.TextBox()
        Me.PayrollIDS = New System.Windows.Forms.TextBox()
        Me.VacDayesCout = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.ListVac = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.VacationDate = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.kind = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PayrollNet = New System.Windows.Forms.TextBox()
        Me.PayrollTotalLoans = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PayrollLoans = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PayrollDelay = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PayrollTotalSalary = New System.Windows.Forms.TextBox()
        Me.PayrollOtherCut = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PayrollCompSocialSecurity = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.SeparatorControl3 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.PayrollTotalCut = New System.Windows.Forms.TextBox()
        Me.PayrollPunishment = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.PayrollEmploSocialSecurity = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.PayrollEmploAbsenceDay = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.PayrollEmploAbsenceAmount = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PayrollInDayes = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.PayrollTotalAdds = New System.Windows.Forms.TextBox()
        Me.PayrollReward = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.PayrollOtherAdds = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.PayrollOvertimeHours = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.PayrollOvertimeAmount = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.PayrollSalaryBasic = New System.Windows.Forms.TextBox()
        Me.PayrollSalaryContact = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.PayrollSalaryHousing = New System.Windows.Forms.TextBox()
        Me.PayrollSalaryFood = New System.Windows.Forms.TextBox()
        Me.PayrollSalaryOther = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.PayrollSalaryTransportation = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.PayrollMemo = New System.Windows.Forms.TextBox()
        Me.PayRollCalc = New System.Windows.Forms.CheckBox()
        Me.PayrollCostCenterName = New System.Windows.Forms.TextBox()
        Me.PayrollYear = New System.Windows.Forms.TextBox()
        Me.PayrollMonthNum = New System.Windows.Forms.TextBox()
        Me.PayrollMonthName = New System.Windows.Forms.TextBox()
        Me.PayrollCostCenterID = New System.Windows.Forms.TextBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.EndEmploSeq = New System.Windows.Forms.TextBox()
        Me.EndRequestID = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.EndID = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.FinalEndMemo = New System.Windows.Forms.TextBox()
        Me.FinalEndNet = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.OtherAddsMemo = New System.Windows.Forms.TextBox()
        Me.OtherCutsMemo = New System.Windows.Forms.TextBox()
        Me.SpendCutMemo = New System.Windows.Forms.TextBox()
        Me.PaymentHousingCutMemo = New System.Windows.Forms.TextBox()
        Me.OtherAdds = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.OtherCuts = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SpendCut = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PaymentHousingCut = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.EndTtypeID = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.ContractTypeEnd = New System.Windows.Forms.ComboBox()
        Me.TurnOffAlerts = New System.Windows.Forms.CheckBox()
        Me.StopEmployeeSalary = New System.Windows.Forms.CheckBox()
        Me.EmploStatus = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1496, 36)
        Me.Panel1.TabIndex = 19
        '
        'hala2
        '
        Me.hala2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.hala2.ForeColor = System.Drawing.Color.White
        Me.hala2.Location = New System.Drawing.Point(18, 2)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(133, 32)
        Me.hala2.TabIndex = 125
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(1199, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(297, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "تصفية نهاية خدمة لموظف"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Shutdown-4823.png")
        Me.ImageList1.Images.SetKeyName(1, "Apply_32x32.png")
        Me.ImageList1.Images.SetKeyName(2, "Preview_32x32.png")
        Me.ImageList1.Images.SetKeyName(3, "Print_32x32.png")
        Me.ImageList1.Images.SetKeyName(4, "Replace_32x32.png")
        '
        'hala
        '
        Me.hala.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.hala.Location = New System.Drawing.Point(42, 215)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 22)
        Me.hala.TabIndex = 171
        Me.hala.Text = "new"
        '
        'oto
        '
        Me.oto.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.oto.Location = New System.Drawing.Point(95, 218)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(26, 22)
        Me.oto.TabIndex = 170
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 1
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(127, 42)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 40)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "حفظ"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(10, 42)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 40)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "إغلاق"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DT3
        '
        Me.DT3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DT3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DT3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DT3.Location = New System.Drawing.Point(1257, 93)
        Me.DT3.Name = "DT3"
        Me.DT3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DT3.RightToLeftLayout = True
        Me.DT3.Size = New System.Drawing.Size(20, 24)
        Me.DT3.TabIndex = 341
        Me.DT3.TabStop = False
        '
        'EndEditDate
        '
        Me.EndEditDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndEditDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EndEditDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EndEditDate.Location = New System.Drawing.Point(1280, 93)
        Me.EndEditDate.Mask = "00/00/0000"
        Me.EndEditDate.Name = "EndEditDate"
        Me.EndEditDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EndEditDate.Size = New System.Drawing.Size(85, 24)
        Me.EndEditDate.TabIndex = 3
        Me.EndEditDate.ValidatingType = GetType(Date)
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(1370, 100)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(87, 17)
        Me.Label14.TabIndex = 340
        Me.Label14.Text = "تاريخ التحرير"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VacationCalculationID
        '
        Me.VacationCalculationID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationCalculationID.Location = New System.Drawing.Point(61, 234)
        Me.VacationCalculationID.Name = "VacationCalculationID"
        Me.VacationCalculationID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VacationCalculationID.Size = New System.Drawing.Size(33, 22)
        Me.VacationCalculationID.TabIndex = 296
        Me.VacationCalculationID.Tag = "Num"
        '
        'VacationTtypeID
        '
        Me.VacationTtypeID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationTtypeID.Location = New System.Drawing.Point(65, 227)
        Me.VacationTtypeID.Name = "VacationTtypeID"
        Me.VacationTtypeID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VacationTtypeID.Size = New System.Drawing.Size(33, 22)
        Me.VacationTtypeID.TabIndex = 293
        Me.VacationTtypeID.Tag = "Num"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageIndex = 2
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(377, 85)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(151, 32)
        Me.Button3.TabIndex = 307
        Me.Button3.Text = "استعراض الطلب"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'ContractImageID
        '
        Me.ContractImageID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ContractImageID.Location = New System.Drawing.Point(38, 219)
        Me.ContractImageID.Name = "ContractImageID"
        Me.ContractImageID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContractImageID.Size = New System.Drawing.Size(26, 22)
        Me.ContractImageID.TabIndex = 174
        Me.ContractImageID.Tag = "Num"
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "icons8-attach-32.png")
        Me.ImageList4.Images.SetKeyName(1, "ImportImage_32x32.png")
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.Enabled = False
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.ImageIndex = 0
        Me.Button16.ImageList = Me.ImageList4
        Me.Button16.Location = New System.Drawing.Point(10, 124)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(129, 32)
        Me.Button16.TabIndex = 373
        Me.Button16.Text = "ارفاق مستند"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.Enabled = False
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button17.ImageIndex = 1
        Me.Button17.ImageList = Me.ImageList4
        Me.Button17.Location = New System.Drawing.Point(10, 162)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(129, 32)
        Me.Button17.TabIndex = 372
        Me.Button17.Text = "استعراض المرفق"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(24, 211)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(97, 70)
        Me.Panel2.TabIndex = 375
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.VacationServiceDuration)
        Me.GroupControl2.Controls.Add(Me.VacationHiringDate)
        Me.GroupControl2.Controls.Add(Me.Label40)
        Me.GroupControl2.Controls.Add(Me.VacationCalc)
        Me.GroupControl2.Controls.Add(Me.Label13)
        Me.GroupControl2.Controls.Add(Me.EndVacationAmount)
        Me.GroupControl2.Controls.Add(Me.NormalVacationBalance)
        Me.GroupControl2.Controls.Add(Me.Label23)
        Me.GroupControl2.Controls.Add(Me.Label54)
        Me.GroupControl2.Controls.Add(Me.NormalVacationBalanceCut)
        Me.GroupControl2.Controls.Add(Me.NormalVacationTaken)
        Me.GroupControl2.Controls.Add(Me.Label22)
        Me.GroupControl2.Controls.Add(Me.Label55)
        Me.GroupControl2.Controls.Add(Me.NormalVacationTakenBefor)
        Me.GroupControl2.Controls.Add(Me.Label53)
        Me.GroupControl2.Controls.Add(Me.NormalVacationDeserv)
        Me.GroupControl2.Controls.Add(Me.Label44)
        Me.GroupControl2.Location = New System.Drawing.Point(915, 331)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(450, 263)
        Me.GroupControl2.TabIndex = 376
        Me.GroupControl2.Text = "حالة الأرصدة في تاريخ بدء الأجازة"
        '
        'VacationServiceDuration
        '
        Me.VacationServiceDuration.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationServiceDuration.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.VacationServiceDuration.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.VacationServiceDuration.Location = New System.Drawing.Point(55, 80)
        Me.VacationServiceDuration.Name = "VacationServiceDuration"
        Me.VacationServiceDuration.ReadOnly = True
        Me.VacationServiceDuration.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VacationServiceDuration.Size = New System.Drawing.Size(262, 24)
        Me.VacationServiceDuration.TabIndex = 388
        '
        'VacationHiringDate
        '
        Me.VacationHiringDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationHiringDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.VacationHiringDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.VacationHiringDate.Location = New System.Drawing.Point(232, 54)
        Me.VacationHiringDate.Mask = "00/00/0000"
        Me.VacationHiringDate.Name = "VacationHiringDate"
        Me.VacationHiringDate.ReadOnly = True
        Me.VacationHiringDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VacationHiringDate.Size = New System.Drawing.Size(85, 24)
        Me.VacationHiringDate.TabIndex = 397
        Me.VacationHiringDate.ValidatingType = GetType(Date)
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(323, 79)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(116, 24)
        Me.Label40.TabIndex = 387
        Me.Label40.Text = "مدة الإستحقاق"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VacationCalc
        '
        Me.VacationCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationCalc.AutoSize = True
        Me.VacationCalc.Checked = True
        Me.VacationCalc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.VacationCalc.Location = New System.Drawing.Point(288, 30)
        Me.VacationCalc.Name = "VacationCalc"
        Me.VacationCalc.Size = New System.Drawing.Size(153, 17)
        Me.VacationCalc.TabIndex = 401
        Me.VacationCalc.Text = "احتساب تصفية بدل الأجازات"
        Me.VacationCalc.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(323, 54)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(116, 24)
        Me.Label13.TabIndex = 398
        Me.Label13.Text = "تاريخ التعيين"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndVacationAmount
        '
        Me.EndVacationAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndVacationAmount.BackColor = System.Drawing.Color.Teal
        Me.EndVacationAmount.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EndVacationAmount.ForeColor = System.Drawing.Color.White
        Me.EndVacationAmount.Location = New System.Drawing.Point(55, 235)
        Me.EndVacationAmount.Name = "EndVacationAmount"
        Me.EndVacationAmount.ReadOnly = True
        Me.EndVacationAmount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EndVacationAmount.Size = New System.Drawing.Size(66, 24)
        Me.EndVacationAmount.TabIndex = 400
        Me.EndVacationAmount.Tag = "Num"
        Me.EndVacationAmount.Text = "0"
        Me.EndVacationAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NormalVacationBalance
        '
        Me.NormalVacationBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NormalVacationBalance.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.NormalVacationBalance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NormalVacationBalance.Location = New System.Drawing.Point(55, 184)
        Me.NormalVacationBalance.Name = "NormalVacationBalance"
        Me.NormalVacationBalance.ReadOnly = True
        Me.NormalVacationBalance.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NormalVacationBalance.Size = New System.Drawing.Size(66, 24)
        Me.NormalVacationBalance.TabIndex = 396
        Me.NormalVacationBalance.Tag = "Num"
        Me.NormalVacationBalance.Text = "0"
        Me.NormalVacationBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(127, 235)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 24)
        Me.Label23.TabIndex = 399
        Me.Label23.Text = "قيمة الرصيد"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(127, 184)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(129, 24)
        Me.Label54.TabIndex = 395
        Me.Label54.Text = "الرصيد الحالي"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NormalVacationBalanceCut
        '
        Me.NormalVacationBalanceCut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NormalVacationBalanceCut.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.NormalVacationBalanceCut.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NormalVacationBalanceCut.Location = New System.Drawing.Point(55, 210)
        Me.NormalVacationBalanceCut.Name = "NormalVacationBalanceCut"
        Me.NormalVacationBalanceCut.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NormalVacationBalanceCut.Size = New System.Drawing.Size(66, 24)
        Me.NormalVacationBalanceCut.TabIndex = 398
        Me.NormalVacationBalanceCut.Tag = "Num"
        Me.NormalVacationBalanceCut.Text = "0"
        Me.NormalVacationBalanceCut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NormalVacationTaken
        '
        Me.NormalVacationTaken.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NormalVacationTaken.BackColor = System.Drawing.Color.LightPink
        Me.NormalVacationTaken.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NormalVacationTaken.Location = New System.Drawing.Point(55, 132)
        Me.NormalVacationTaken.Name = "NormalVacationTaken"
        Me.NormalVacationTaken.ReadOnly = True
        Me.NormalVacationTaken.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NormalVacationTaken.Size = New System.Drawing.Size(66, 24)
        Me.NormalVacationTaken.TabIndex = 394
        Me.NormalVacationTaken.Tag = "Num"
        Me.NormalVacationTaken.Text = "0"
        Me.NormalVacationTaken.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(127, 210)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(159, 24)
        Me.Label22.TabIndex = 397
        Me.Label22.Text = "الرصيد الذي سيتم تصفيته"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(127, 132)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(129, 24)
        Me.Label55.TabIndex = 393
        Me.Label55.Text = "الاستهلاك المحسوب"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NormalVacationTakenBefor
        '
        Me.NormalVacationTakenBefor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NormalVacationTakenBefor.BackColor = System.Drawing.Color.LightPink
        Me.NormalVacationTakenBefor.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NormalVacationTakenBefor.Location = New System.Drawing.Point(55, 158)
        Me.NormalVacationTakenBefor.Name = "NormalVacationTakenBefor"
        Me.NormalVacationTakenBefor.ReadOnly = True
        Me.NormalVacationTakenBefor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NormalVacationTakenBefor.Size = New System.Drawing.Size(66, 24)
        Me.NormalVacationTakenBefor.TabIndex = 392
        Me.NormalVacationTakenBefor.Tag = "Num"
        Me.NormalVacationTakenBefor.Text = "0"
        Me.NormalVacationTakenBefor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(127, 158)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(199, 24)
        Me.Label53.TabIndex = 391
        Me.Label53.Text = "رصيد مستهلك قبل تشغيل البرنامج"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NormalVacationDeserv
        '
        Me.NormalVacationDeserv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NormalVacationDeserv.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.NormalVacationDeserv.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NormalVacationDeserv.Location = New System.Drawing.Point(55, 106)
        Me.NormalVacationDeserv.Name = "NormalVacationDeserv"
        Me.NormalVacationDeserv.ReadOnly = True
        Me.NormalVacationDeserv.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NormalVacationDeserv.Size = New System.Drawing.Size(66, 24)
        Me.NormalVacationDeserv.TabIndex = 390
        Me.NormalVacationDeserv.Tag = "Num"
        Me.NormalVacationDeserv.Text = "0"
        Me.NormalVacationDeserv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(127, 106)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(312, 24)
        Me.Label44.TabIndex = 389
        Me.Label44.Text = "المستحق من تاريخ التعيين حتى التاريخ المستهدف"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.Location = New System.Drawing.Point(14, 35)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(299, 40)
        Me.Button5.TabIndex = 309
        Me.Button5.Text = "حساب الأرصدة حتى التاريخ المستهدف للتصفية"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageKey = "Print_32x32.png"
        Me.Button4.ImageList = Me.ImageList1
        Me.Button4.Location = New System.Drawing.Point(377, 42)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(151, 40)
        Me.Button4.TabIndex = 308
        Me.Button4.Text = "طباعة البيان"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'EmploGID
        '
        Me.EmploGID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploGID.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EmploGID.Enabled = False
        Me.EmploGID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploGID.Location = New System.Drawing.Point(1280, 123)
        Me.EmploGID.Name = "EmploGID"
        Me.EmploGID.ReadOnly = True
        Me.EmploGID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EmploGID.Size = New System.Drawing.Size(85, 22)
        Me.EmploGID.TabIndex = 407
        Me.EmploGID.TabStop = False
        Me.EmploGID.Tag = "Num"
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(1257, 124)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(20, 21)
        Me.Button6.TabIndex = 406
        Me.Button6.TabStop = False
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(1371, 128)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(87, 14)
        Me.Label25.TabIndex = 405
        Me.Label25.Text = "اختر الموظف"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ArName
        '
        Me.ArName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ArName.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ArName.Enabled = False
        Me.ArName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ArName.Location = New System.Drawing.Point(1027, 123)
        Me.ArName.Name = "ArName"
        Me.ArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ArName.Size = New System.Drawing.Size(227, 22)
        Me.ArName.TabIndex = 404
        Me.ArName.TabStop = False
        '
        'EndTtype
        '
        Me.EndTtype.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndTtype.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EndTtype.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EndTtype.FormattingEnabled = True
        Me.EndTtype.Items.AddRange(New Object() {"طلب استقالة من الموظف", "إنهاء خدمات من الشركة"})
        Me.EndTtype.Location = New System.Drawing.Point(939, 176)
        Me.EndTtype.Name = "EndTtype"
        Me.EndTtype.Size = New System.Drawing.Size(426, 24)
        Me.EndTtype.TabIndex = 408
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(1370, 182)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(87, 17)
        Me.Label26.TabIndex = 409
        Me.Label26.Text = "نوع الإنهاء"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.GeneralServiceDuration)
        Me.GroupControl4.Controls.Add(Me.Label12)
        Me.GroupControl4.Controls.Add(Me.GenerakHiringDate)
        Me.GroupControl4.Controls.Add(Me.Label17)
        Me.GroupControl4.Controls.Add(Me.Button5)
        Me.GroupControl4.Location = New System.Drawing.Point(564, 234)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(801, 91)
        Me.GroupControl4.TabIndex = 411
        Me.GroupControl4.Text = "مدة الخدمة"
        '
        'GeneralServiceDuration
        '
        Me.GeneralServiceDuration.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GeneralServiceDuration.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.GeneralServiceDuration.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GeneralServiceDuration.Location = New System.Drawing.Point(406, 59)
        Me.GeneralServiceDuration.Name = "GeneralServiceDuration"
        Me.GeneralServiceDuration.ReadOnly = True
        Me.GeneralServiceDuration.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GeneralServiceDuration.Size = New System.Drawing.Size(262, 24)
        Me.GeneralServiceDuration.TabIndex = 410
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(674, 58)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(116, 24)
        Me.Label12.TabIndex = 409
        Me.Label12.Text = "مدة الخدمة"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GenerakHiringDate
        '
        Me.GenerakHiringDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GenerakHiringDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.GenerakHiringDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GenerakHiringDate.Location = New System.Drawing.Point(582, 30)
        Me.GenerakHiringDate.Mask = "00/00/0000"
        Me.GenerakHiringDate.Name = "GenerakHiringDate"
        Me.GenerakHiringDate.ReadOnly = True
        Me.GenerakHiringDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GenerakHiringDate.Size = New System.Drawing.Size(85, 24)
        Me.GenerakHiringDate.TabIndex = 407
        Me.GenerakHiringDate.ValidatingType = GetType(Date)
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(673, 30)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(116, 24)
        Me.Label17.TabIndex = 408
        Me.Label17.Text = "تاريخ التعيين"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(1257, 204)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DateTimePicker1.RightToLeftLayout = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(20, 24)
        Me.DateTimePicker1.TabIndex = 414
        Me.DateTimePicker1.TabStop = False
        '
        'EndTargetDate
        '
        Me.EndTargetDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndTargetDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EndTargetDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EndTargetDate.Location = New System.Drawing.Point(1280, 204)
        Me.EndTargetDate.Mask = "00/00/0000"
        Me.EndTargetDate.Name = "EndTargetDate"
        Me.EndTargetDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EndTargetDate.Size = New System.Drawing.Size(85, 24)
        Me.EndTargetDate.TabIndex = 412
        Me.EndTargetDate.ValidatingType = GetType(Date)
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.Location = New System.Drawing.Point(1370, 211)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(94, 17)
        Me.Label30.TabIndex = 413
        Me.Label30.Text = "التاريخ المستهدف"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.Policy)
        Me.GroupControl1.Controls.Add(Me.Label35)
        Me.GroupControl1.Controls.Add(Me.Label33)
        Me.GroupControl1.Controls.Add(Me.Label31)
        Me.GroupControl1.Controls.Add(Me.Label27)
        Me.GroupControl1.Controls.Add(Me.DayMorThan10)
        Me.GroupControl1.Controls.Add(Me.DayFrom5To10)
        Me.GroupControl1.Controls.Add(Me.DayLesthan5)
        Me.GroupControl1.Controls.Add(Me.Label15)
        Me.GroupControl1.Controls.Add(Me.EndTotal)
        Me.GroupControl1.Controls.Add(Me.EndServiceDuration)
        Me.GroupControl1.Controls.Add(Me.Label11)
        Me.GroupControl1.Controls.Add(Me.EndHiringDate)
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.EndCalc)
        Me.GroupControl1.Controls.Add(Me.EndAmount)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.EndServiceAdvancePayment)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.EndDeserv)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Location = New System.Drawing.Point(195, 331)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(714, 190)
        Me.GroupControl1.TabIndex = 416
        Me.GroupControl1.Text = "حالة الأرصدة في التاريخ المستهدف"
        '
        'Policy
        '
        Me.Policy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Policy.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Policy.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Policy.Location = New System.Drawing.Point(495, 161)
        Me.Policy.Name = "Policy"
        Me.Policy.ReadOnly = True
        Me.Policy.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Policy.Size = New System.Drawing.Size(91, 24)
        Me.Policy.TabIndex = 420
        Me.Policy.Tag = ""
        Me.Policy.Text = "0"
        Me.Policy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(589, 106)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(116, 24)
        Me.Label35.TabIndex = 419
        Me.Label35.Text = "شرائح مدة الخدمة"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.BackColor = System.Drawing.Color.Silver
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label33.Location = New System.Drawing.Point(272, 106)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(91, 24)
        Me.Label33.TabIndex = 418
        Me.Label33.Text = "< 10سنوات"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.BackColor = System.Drawing.Color.Silver
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label31.Location = New System.Drawing.Point(383, 106)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(91, 24)
        Me.Label31.TabIndex = 417
        Me.Label31.Text = "5 : 10 سنوات"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.BackColor = System.Drawing.Color.Silver
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label27.Location = New System.Drawing.Point(495, 106)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(91, 24)
        Me.Label27.TabIndex = 416
        Me.Label27.Text = "< 5 سنوات"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DayMorThan10
        '
        Me.DayMorThan10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DayMorThan10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DayMorThan10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DayMorThan10.Location = New System.Drawing.Point(272, 133)
        Me.DayMorThan10.Name = "DayMorThan10"
        Me.DayMorThan10.ReadOnly = True
        Me.DayMorThan10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DayMorThan10.Size = New System.Drawing.Size(91, 24)
        Me.DayMorThan10.TabIndex = 415
        Me.DayMorThan10.Tag = "Num"
        Me.DayMorThan10.Text = "0"
        Me.DayMorThan10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DayFrom5To10
        '
        Me.DayFrom5To10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DayFrom5To10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DayFrom5To10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DayFrom5To10.Location = New System.Drawing.Point(383, 133)
        Me.DayFrom5To10.Name = "DayFrom5To10"
        Me.DayFrom5To10.ReadOnly = True
        Me.DayFrom5To10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DayFrom5To10.Size = New System.Drawing.Size(91, 24)
        Me.DayFrom5To10.TabIndex = 413
        Me.DayFrom5To10.Tag = "Num"
        Me.DayFrom5To10.Text = "0"
        Me.DayFrom5To10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DayLesthan5
        '
        Me.DayLesthan5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DayLesthan5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DayLesthan5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DayLesthan5.Location = New System.Drawing.Point(495, 133)
        Me.DayLesthan5.Name = "DayLesthan5"
        Me.DayLesthan5.ReadOnly = True
        Me.DayLesthan5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DayLesthan5.Size = New System.Drawing.Size(91, 24)
        Me.DayLesthan5.TabIndex = 411
        Me.DayLesthan5.Tag = "Num"
        Me.DayLesthan5.Text = "0"
        Me.DayLesthan5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(95, 104)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(171, 24)
        Me.Label15.TabIndex = 408
        Me.Label15.Text = "المبلغ المستحق"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndTotal
        '
        Me.EndTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndTotal.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EndTotal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EndTotal.Location = New System.Drawing.Point(24, 104)
        Me.EndTotal.Name = "EndTotal"
        Me.EndTotal.ReadOnly = True
        Me.EndTotal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EndTotal.Size = New System.Drawing.Size(66, 24)
        Me.EndTotal.TabIndex = 407
        Me.EndTotal.Tag = "Num"
        Me.EndTotal.Text = "0"
        Me.EndTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EndServiceDuration
        '
        Me.EndServiceDuration.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndServiceDuration.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EndServiceDuration.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EndServiceDuration.Location = New System.Drawing.Point(272, 79)
        Me.EndServiceDuration.Name = "EndServiceDuration"
        Me.EndServiceDuration.ReadOnly = True
        Me.EndServiceDuration.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EndServiceDuration.Size = New System.Drawing.Size(311, 24)
        Me.EndServiceDuration.TabIndex = 406
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(589, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(116, 24)
        Me.Label11.TabIndex = 405
        Me.Label11.Text = "مدة الإستحقاق"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndHiringDate
        '
        Me.EndHiringDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndHiringDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EndHiringDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EndHiringDate.Location = New System.Drawing.Point(497, 53)
        Me.EndHiringDate.Mask = "00/00/0000"
        Me.EndHiringDate.Name = "EndHiringDate"
        Me.EndHiringDate.ReadOnly = True
        Me.EndHiringDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EndHiringDate.Size = New System.Drawing.Size(85, 24)
        Me.EndHiringDate.TabIndex = 399
        Me.EndHiringDate.ValidatingType = GetType(Date)
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(588, 53)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 24)
        Me.Label10.TabIndex = 400
        Me.Label10.Text = "بداية الإحتساب"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndCalc
        '
        Me.EndCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndCalc.AutoSize = True
        Me.EndCalc.Checked = True
        Me.EndCalc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EndCalc.Location = New System.Drawing.Point(552, 30)
        Me.EndCalc.Name = "EndCalc"
        Me.EndCalc.Size = New System.Drawing.Size(153, 17)
        Me.EndCalc.TabIndex = 401
        Me.EndCalc.Text = "احتساب تصفية نهاية الخدمة"
        Me.EndCalc.UseVisualStyleBackColor = True
        '
        'EndAmount
        '
        Me.EndAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndAmount.BackColor = System.Drawing.Color.Teal
        Me.EndAmount.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EndAmount.ForeColor = System.Drawing.Color.White
        Me.EndAmount.Location = New System.Drawing.Point(24, 156)
        Me.EndAmount.Name = "EndAmount"
        Me.EndAmount.ReadOnly = True
        Me.EndAmount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EndAmount.Size = New System.Drawing.Size(66, 24)
        Me.EndAmount.TabIndex = 396
        Me.EndAmount.Tag = "Num"
        Me.EndAmount.Text = "0"
        Me.EndAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(95, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(171, 24)
        Me.Label3.TabIndex = 395
        Me.Label3.Text = "الرصيد الحالي"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndServiceAdvancePayment
        '
        Me.EndServiceAdvancePayment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndServiceAdvancePayment.BackColor = System.Drawing.Color.LightPink
        Me.EndServiceAdvancePayment.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EndServiceAdvancePayment.Location = New System.Drawing.Point(24, 130)
        Me.EndServiceAdvancePayment.Name = "EndServiceAdvancePayment"
        Me.EndServiceAdvancePayment.ReadOnly = True
        Me.EndServiceAdvancePayment.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EndServiceAdvancePayment.Size = New System.Drawing.Size(66, 24)
        Me.EndServiceAdvancePayment.TabIndex = 394
        Me.EndServiceAdvancePayment.Tag = "Num"
        Me.EndServiceAdvancePayment.Text = "0"
        Me.EndServiceAdvancePayment.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(95, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(171, 24)
        Me.Label5.TabIndex = 393
        Me.Label5.Text = "دفعة مقدمة سابقة"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndDeserv
        '
        Me.EndDeserv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndDeserv.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EndDeserv.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EndDeserv.Location = New System.Drawing.Point(24, 78)
        Me.EndDeserv.Name = "EndDeserv"
        Me.EndDeserv.ReadOnly = True
        Me.EndDeserv.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EndDeserv.Size = New System.Drawing.Size(66, 24)
        Me.EndDeserv.TabIndex = 390
        Me.EndDeserv.Tag = "Num"
        Me.EndDeserv.Text = "0"
        Me.EndDeserv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(95, 78)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(171, 24)
        Me.Label8.TabIndex = 389
        Me.Label8.Text = "إجمالي عدد الأيام المستحقة"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.Label77)
        Me.GroupControl3.Controls.Add(Me.TicketTotal)
        Me.GroupControl3.Controls.Add(Me.TicketCalc)
        Me.GroupControl3.Controls.Add(Me.Label78)
        Me.GroupControl3.Controls.Add(Me.TicketsHalf)
        Me.GroupControl3.Controls.Add(Me.TicketValue)
        Me.GroupControl3.Controls.Add(Me.TicketsFull)
        Me.GroupControl3.Controls.Add(Me.Label80)
        Me.GroupControl3.Controls.Add(Me.Label79)
        Me.GroupControl3.Location = New System.Drawing.Point(195, 529)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(714, 65)
        Me.GroupControl3.TabIndex = 417
        Me.GroupControl3.Text = "تذاكر سفر"
        '
        'Label77
        '
        Me.Label77.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(95, 31)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(125, 24)
        Me.Label77.TabIndex = 450
        Me.Label77.Text = "إجمالي قيمة التذاكر"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TicketTotal
        '
        Me.TicketTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TicketTotal.BackColor = System.Drawing.Color.Teal
        Me.TicketTotal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TicketTotal.ForeColor = System.Drawing.Color.White
        Me.TicketTotal.Location = New System.Drawing.Point(24, 31)
        Me.TicketTotal.Name = "TicketTotal"
        Me.TicketTotal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TicketTotal.Size = New System.Drawing.Size(66, 24)
        Me.TicketTotal.TabIndex = 446
        Me.TicketTotal.Tag = "Num"
        Me.TicketTotal.Text = "0"
        Me.TicketTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TicketCalc
        '
        Me.TicketCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TicketCalc.AutoSize = True
        Me.TicketCalc.Checked = True
        Me.TicketCalc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TicketCalc.Location = New System.Drawing.Point(595, 31)
        Me.TicketCalc.Name = "TicketCalc"
        Me.TicketCalc.Size = New System.Drawing.Size(114, 17)
        Me.TicketCalc.TabIndex = 401
        Me.TicketCalc.Text = "احتساب تذاكر سفر"
        Me.TicketCalc.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label78.Location = New System.Drawing.Point(398, 31)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(68, 24)
        Me.Label78.TabIndex = 449
        Me.Label78.Text = "قيمة التذكرة"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TicketsHalf
        '
        Me.TicketsHalf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TicketsHalf.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TicketsHalf.Location = New System.Drawing.Point(224, 31)
        Me.TicketsHalf.Name = "TicketsHalf"
        Me.TicketsHalf.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TicketsHalf.Size = New System.Drawing.Size(45, 24)
        Me.TicketsHalf.TabIndex = 444
        Me.TicketsHalf.Tag = "Num"
        Me.TicketsHalf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TicketValue
        '
        Me.TicketValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TicketValue.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TicketValue.Location = New System.Drawing.Point(347, 31)
        Me.TicketValue.Name = "TicketValue"
        Me.TicketValue.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TicketValue.Size = New System.Drawing.Size(45, 24)
        Me.TicketValue.TabIndex = 445
        Me.TicketValue.Tag = "Num"
        Me.TicketValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TicketsFull
        '
        Me.TicketsFull.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TicketsFull.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TicketsFull.Location = New System.Drawing.Point(469, 31)
        Me.TicketsFull.Name = "TicketsFull"
        Me.TicketsFull.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TicketsFull.Size = New System.Drawing.Size(45, 24)
        Me.TicketsFull.TabIndex = 443
        Me.TicketsFull.Tag = "Num"
        Me.TicketsFull.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(520, 31)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(68, 24)
        Me.Label80.TabIndex = 447
        Me.Label80.Text = "تذاكر كاملة"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(275, 31)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(68, 24)
        Me.Label79.TabIndex = 448
        Me.Label79.Text = "تذاكر نصف"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupControl5
        '
        Me.GroupControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl5.Controls.Add(Me.Panel3)
        Me.GroupControl5.Controls.Add(Me.EmploPayroll_oto)
        Me.GroupControl5.Controls.Add(Me.Label29)
        Me.GroupControl5.Controls.Add(Me.PayrollEmploSeqS)
        Me.GroupControl5.Controls.Add(Me.BindAmount)
        Me.GroupControl5.Controls.Add(Me.PayrollIDS)
        Me.GroupControl5.Controls.Add(Me.VacDayesCout)
        Me.GroupControl5.Controls.Add(Me.Button7)
        Me.GroupControl5.Controls.Add(Me.ListVac)
        Me.GroupControl5.Controls.Add(Me.Label32)
        Me.GroupControl5.Controls.Add(Me.PayrollNet)
        Me.GroupControl5.Controls.Add(Me.PayrollTotalLoans)
        Me.GroupControl5.Controls.Add(Me.Label34)
        Me.GroupControl5.Controls.Add(Me.PanelControl1)
        Me.GroupControl5.Controls.Add(Me.PayRollCalc)
        Me.GroupControl5.Controls.Add(Me.PayrollCostCenterName)
        Me.GroupControl5.Controls.Add(Me.PayrollYear)
        Me.GroupControl5.Controls.Add(Me.PayrollMonthNum)
        Me.GroupControl5.Controls.Add(Me.PayrollMonthName)
        Me.GroupControl5.Controls.Add(Me.PayrollCostCenterID)
        Me.GroupControl5.Controls.Add(Me.SimpleButton1)
        Me.GroupControl5.Location = New System.Drawing.Point(459, 599)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(906, 363)
        Me.GroupControl5.TabIndex = 418
        Me.GroupControl5.Text = "تصفية راتب خلال شهر التصفية"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Location = New System.Drawing.Point(11, 31)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(97, 70)
        Me.Panel3.TabIndex = 426
        '
        'EmploPayroll_oto
        '
        Me.EmploPayroll_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPayroll_oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EmploPayroll_oto.Location = New System.Drawing.Point(72, 138)
        Me.EmploPayroll_oto.Name = "EmploPayroll_oto"
        Me.EmploPayroll_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EmploPayroll_oto.Size = New System.Drawing.Size(36, 24)
        Me.EmploPayroll_oto.TabIndex = 420
        Me.EmploPayroll_oto.Tag = ""
        Me.EmploPayroll_oto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EmploPayroll_oto.Visible = False
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label29.Location = New System.Drawing.Point(6, 294)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 28)
        Me.Label29.TabIndex = 419
        Me.Label29.Text = "رسوم محملة"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollEmploSeqS
        '
        Me.PayrollEmploSeqS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollEmploSeqS.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollEmploSeqS.Location = New System.Drawing.Point(135, 265)
        Me.PayrollEmploSeqS.Name = "PayrollEmploSeqS"
        Me.PayrollEmploSeqS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollEmploSeqS.Size = New System.Drawing.Size(36, 24)
        Me.PayrollEmploSeqS.TabIndex = 417
        Me.PayrollEmploSeqS.Tag = "Num"
        Me.PayrollEmploSeqS.Text = "0"
        Me.PayrollEmploSeqS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PayrollEmploSeqS.Visible = False
        '
        'BindAmount
        '
        Me.BindAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BindAmount.BackColor = System.Drawing.Color.Teal
        Me.BindAmount.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.BindAmount.ForeColor = System.Drawing.Color.White
        Me.BindAmount.Location = New System.Drawing.Point(6, 325)
        Me.BindAmount.Name = "BindAmount"
        Me.BindAmount.ReadOnly = True
        Me.BindAmount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BindAmount.Size = New System.Drawing.Size(80, 28)
        Me.BindAmount.TabIndex = 418
        Me.BindAmount.TabStop = False
        Me.BindAmount.Tag = "Num"
        Me.BindAmount.Text = "0"
        Me.BindAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PayrollIDS
        '
        Me.PayrollIDS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollIDS.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollIDS.Location = New System.Drawing.Point(177, 247)
        Me.PayrollIDS.Name = "PayrollIDS"
        Me.PayrollIDS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollIDS.Size = New System.Drawing.Size(36, 24)
        Me.PayrollIDS.TabIndex = 416
        Me.PayrollIDS.Tag = "Num"
        Me.PayrollIDS.Text = "0"
        Me.PayrollIDS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PayrollIDS.Visible = False
        '
        'VacDayesCout
        '
        Me.VacDayesCout.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacDayesCout.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.VacDayesCout.Location = New System.Drawing.Point(177, 53)
        Me.VacDayesCout.Name = "VacDayesCout"
        Me.VacDayesCout.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VacDayesCout.Size = New System.Drawing.Size(36, 24)
        Me.VacDayesCout.TabIndex = 415
        Me.VacDayesCout.Tag = "Num"
        Me.VacDayesCout.Text = "0"
        Me.VacDayesCout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.VacDayesCout.Visible = False
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.Location = New System.Drawing.Point(96, 51)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 414
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'ListVac
        '
        Me.ListVac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListVac.BackColor = System.Drawing.SystemColors.Window
        Me.ListVac.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.VacationDate, Me.kind})
        Me.ListVac.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListVac.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListVac.FullRowSelect = True
        Me.ListVac.GridLines = True
        Me.ListVac.HideSelection = False
        Me.ListVac.Location = New System.Drawing.Point(72, 82)
        Me.ListVac.MultiSelect = False
        Me.ListVac.Name = "ListVac"
        Me.ListVac.RightToLeftLayout = True
        Me.ListVac.Size = New System.Drawing.Size(141, 50)
        Me.ListVac.TabIndex = 413
        Me.ListVac.UseCompatibleStateImageBehavior = False
        Me.ListVac.View = System.Windows.Forms.View.Details
        Me.ListVac.Visible = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "EmploGID"
        Me.ColumnHeader1.Width = 80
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
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label32.Location = New System.Drawing.Point(92, 294)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(124, 28)
        Me.Label32.TabIndex = 412
        Me.Label32.Text = "صافي الراتب الشهري"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PayrollNet
        '
        Me.PayrollNet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollNet.BackColor = System.Drawing.Color.Teal
        Me.PayrollNet.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.PayrollNet.ForeColor = System.Drawing.Color.White
        Me.PayrollNet.Location = New System.Drawing.Point(92, 325)
        Me.PayrollNet.Name = "PayrollNet"
        Me.PayrollNet.ReadOnly = True
        Me.PayrollNet.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollNet.Size = New System.Drawing.Size(121, 28)
        Me.PayrollNet.TabIndex = 411
        Me.PayrollNet.TabStop = False
        Me.PayrollNet.Tag = "Num"
        Me.PayrollNet.Text = "0"
        Me.PayrollNet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PayrollTotalLoans
        '
        Me.PayrollTotalLoans.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollTotalLoans.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PayrollTotalLoans.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.PayrollTotalLoans.Location = New System.Drawing.Point(219, 34)
        Me.PayrollTotalLoans.Name = "PayrollTotalLoans"
        Me.PayrollTotalLoans.Size = New System.Drawing.Size(61, 24)
        Me.PayrollTotalLoans.TabIndex = 410
        Me.PayrollTotalLoans.Text = "0"
        Me.PayrollTotalLoans.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label34.Location = New System.Drawing.Point(283, 34)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(173, 24)
        Me.Label34.TabIndex = 406
        Me.Label34.Text = "رصيد السلف( سيتم خصمه كاملا )"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.PayrollLoans)
        Me.PanelControl1.Controls.Add(Me.Label36)
        Me.PanelControl1.Controls.Add(Me.PayrollDelay)
        Me.PanelControl1.Controls.Add(Me.Label37)
        Me.PanelControl1.Controls.Add(Me.Label38)
        Me.PanelControl1.Controls.Add(Me.PayrollTotalSalary)
        Me.PanelControl1.Controls.Add(Me.PayrollOtherCut)
        Me.PanelControl1.Controls.Add(Me.Label39)
        Me.PanelControl1.Controls.Add(Me.PayrollCompSocialSecurity)
        Me.PanelControl1.Controls.Add(Me.Label41)
        Me.PanelControl1.Controls.Add(Me.Label42)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl3)
        Me.PanelControl1.Controls.Add(Me.Label43)
        Me.PanelControl1.Controls.Add(Me.PayrollTotalCut)
        Me.PanelControl1.Controls.Add(Me.PayrollPunishment)
        Me.PanelControl1.Controls.Add(Me.Label45)
        Me.PanelControl1.Controls.Add(Me.PayrollEmploSocialSecurity)
        Me.PanelControl1.Controls.Add(Me.Label46)
        Me.PanelControl1.Controls.Add(Me.PayrollEmploAbsenceDay)
        Me.PanelControl1.Controls.Add(Me.Label47)
        Me.PanelControl1.Controls.Add(Me.PayrollEmploAbsenceAmount)
        Me.PanelControl1.Controls.Add(Me.Label48)
        Me.PanelControl1.Controls.Add(Me.Label49)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl2)
        Me.PanelControl1.Controls.Add(Me.PayrollInDayes)
        Me.PanelControl1.Controls.Add(Me.Label50)
        Me.PanelControl1.Controls.Add(Me.Label51)
        Me.PanelControl1.Controls.Add(Me.PayrollTotalAdds)
        Me.PanelControl1.Controls.Add(Me.PayrollReward)
        Me.PanelControl1.Controls.Add(Me.Label52)
        Me.PanelControl1.Controls.Add(Me.PayrollOtherAdds)
        Me.PanelControl1.Controls.Add(Me.Label56)
        Me.PanelControl1.Controls.Add(Me.PayrollOvertimeHours)
        Me.PanelControl1.Controls.Add(Me.Label57)
        Me.PanelControl1.Controls.Add(Me.PayrollOvertimeAmount)
        Me.PanelControl1.Controls.Add(Me.Label58)
        Me.PanelControl1.Controls.Add(Me.PayrollSalaryBasic)
        Me.PanelControl1.Controls.Add(Me.PayrollSalaryContact)
        Me.PanelControl1.Controls.Add(Me.Label59)
        Me.PanelControl1.Controls.Add(Me.Label60)
        Me.PanelControl1.Controls.Add(Me.Label61)
        Me.PanelControl1.Controls.Add(Me.PayrollSalaryHousing)
        Me.PanelControl1.Controls.Add(Me.PayrollSalaryFood)
        Me.PanelControl1.Controls.Add(Me.PayrollSalaryOther)
        Me.PanelControl1.Controls.Add(Me.Label62)
        Me.PanelControl1.Controls.Add(Me.PayrollSalaryTransportation)
        Me.PanelControl1.Controls.Add(Me.Label63)
        Me.PanelControl1.Controls.Add(Me.Label64)
        Me.PanelControl1.Controls.Add(Me.Label65)
        Me.PanelControl1.Controls.Add(Me.PayrollMemo)
        Me.PanelControl1.Location = New System.Drawing.Point(219, 61)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(682, 295)
        Me.PanelControl1.TabIndex = 402
        '
        'PayrollLoans
        '
        Me.PayrollLoans.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollLoans.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollLoans.Location = New System.Drawing.Point(12, 143)
        Me.PayrollLoans.Name = "PayrollLoans"
        Me.PayrollLoans.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollLoans.Size = New System.Drawing.Size(80, 24)
        Me.PayrollLoans.TabIndex = 13
        Me.PayrollLoans.Tag = "Num"
        Me.PayrollLoans.Text = "0"
        Me.PayrollLoans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label36.Location = New System.Drawing.Point(98, 143)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(124, 24)
        Me.Label36.TabIndex = 387
        Me.Label36.Text = "قسط سلفة/قرض"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollDelay
        '
        Me.PayrollDelay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollDelay.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollDelay.Location = New System.Drawing.Point(12, 116)
        Me.PayrollDelay.Name = "PayrollDelay"
        Me.PayrollDelay.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollDelay.Size = New System.Drawing.Size(80, 24)
        Me.PayrollDelay.TabIndex = 12
        Me.PayrollDelay.Tag = "Num"
        Me.PayrollDelay.Text = "0"
        Me.PayrollDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label37.Location = New System.Drawing.Point(98, 116)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(124, 24)
        Me.Label37.TabIndex = 386
        Me.Label37.Text = "تأخير"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label38.Location = New System.Drawing.Point(545, 197)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(124, 28)
        Me.Label38.TabIndex = 385
        Me.Label38.Text = "الراتب + البدلات"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollTotalSalary
        '
        Me.PayrollTotalSalary.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollTotalSalary.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PayrollTotalSalary.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.PayrollTotalSalary.Location = New System.Drawing.Point(459, 197)
        Me.PayrollTotalSalary.Name = "PayrollTotalSalary"
        Me.PayrollTotalSalary.ReadOnly = True
        Me.PayrollTotalSalary.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollTotalSalary.Size = New System.Drawing.Size(80, 28)
        Me.PayrollTotalSalary.TabIndex = 359
        Me.PayrollTotalSalary.TabStop = False
        Me.PayrollTotalSalary.Tag = "Num"
        Me.PayrollTotalSalary.Text = "0"
        Me.PayrollTotalSalary.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayrollOtherCut
        '
        Me.PayrollOtherCut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollOtherCut.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollOtherCut.Location = New System.Drawing.Point(12, 230)
        Me.PayrollOtherCut.Name = "PayrollOtherCut"
        Me.PayrollOtherCut.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollOtherCut.Size = New System.Drawing.Size(80, 24)
        Me.PayrollOtherCut.TabIndex = 358
        Me.PayrollOtherCut.Tag = "Num"
        Me.PayrollOtherCut.Text = "0"
        Me.PayrollOtherCut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label39.Location = New System.Drawing.Point(98, 230)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(124, 24)
        Me.Label39.TabIndex = 384
        Me.Label39.Text = "خصومات أخرى"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollCompSocialSecurity
        '
        Me.PayrollCompSocialSecurity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollCompSocialSecurity.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollCompSocialSecurity.Location = New System.Drawing.Point(12, 201)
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
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label41.Location = New System.Drawing.Point(98, 201)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(124, 24)
        Me.Label41.TabIndex = 383
        Me.Label41.Text = "تأمين الشركة"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label42.Location = New System.Drawing.Point(169, 6)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(55, 14)
        Me.Label42.TabIndex = 382
        Me.Label42.Text = "الخصومات"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeparatorControl3
        '
        Me.SeparatorControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl3.Location = New System.Drawing.Point(12, 6)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Size = New System.Drawing.Size(151, 23)
        Me.SeparatorControl3.TabIndex = 381
        '
        'Label43
        '
        Me.Label43.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label43.Location = New System.Drawing.Point(98, 257)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(124, 28)
        Me.Label43.TabIndex = 380
        Me.Label43.Text = "إجمالي الخصومات"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollTotalCut
        '
        Me.PayrollTotalCut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollTotalCut.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PayrollTotalCut.Enabled = False
        Me.PayrollTotalCut.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.PayrollTotalCut.Location = New System.Drawing.Point(12, 257)
        Me.PayrollTotalCut.Name = "PayrollTotalCut"
        Me.PayrollTotalCut.ReadOnly = True
        Me.PayrollTotalCut.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollTotalCut.Size = New System.Drawing.Size(80, 28)
        Me.PayrollTotalCut.TabIndex = 361
        Me.PayrollTotalCut.TabStop = False
        Me.PayrollTotalCut.Tag = "Num"
        Me.PayrollTotalCut.Text = "0"
        Me.PayrollTotalCut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayrollPunishment
        '
        Me.PayrollPunishment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollPunishment.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollPunishment.Location = New System.Drawing.Point(12, 89)
        Me.PayrollPunishment.Name = "PayrollPunishment"
        Me.PayrollPunishment.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollPunishment.Size = New System.Drawing.Size(80, 24)
        Me.PayrollPunishment.TabIndex = 11
        Me.PayrollPunishment.Tag = "Num"
        Me.PayrollPunishment.Text = "0"
        Me.PayrollPunishment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label45.Location = New System.Drawing.Point(98, 89)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(124, 24)
        Me.Label45.TabIndex = 378
        Me.Label45.Text = "جزاءات"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollEmploSocialSecurity
        '
        Me.PayrollEmploSocialSecurity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollEmploSocialSecurity.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollEmploSocialSecurity.Location = New System.Drawing.Point(12, 170)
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
        'Label46
        '
        Me.Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label46.Location = New System.Drawing.Point(98, 170)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(124, 24)
        Me.Label46.TabIndex = 379
        Me.Label46.Text = "تأمين الموظف"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollEmploAbsenceDay
        '
        Me.PayrollEmploAbsenceDay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollEmploAbsenceDay.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollEmploAbsenceDay.Location = New System.Drawing.Point(12, 34)
        Me.PayrollEmploAbsenceDay.Name = "PayrollEmploAbsenceDay"
        Me.PayrollEmploAbsenceDay.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollEmploAbsenceDay.Size = New System.Drawing.Size(80, 24)
        Me.PayrollEmploAbsenceDay.TabIndex = 10
        Me.PayrollEmploAbsenceDay.Tag = "Num"
        Me.PayrollEmploAbsenceDay.Text = "0"
        Me.PayrollEmploAbsenceDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label47.Location = New System.Drawing.Point(98, 34)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(124, 24)
        Me.Label47.TabIndex = 376
        Me.Label47.Text = "أيام الغياب"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollEmploAbsenceAmount
        '
        Me.PayrollEmploAbsenceAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollEmploAbsenceAmount.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollEmploAbsenceAmount.Location = New System.Drawing.Point(12, 61)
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
        'Label48
        '
        Me.Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label48.Location = New System.Drawing.Point(98, 61)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(124, 24)
        Me.Label48.TabIndex = 377
        Me.Label48.Text = "قيمة الغياب"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label49.Location = New System.Drawing.Point(398, 7)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(49, 14)
        Me.Label49.TabIndex = 375
        Me.Label49.Text = "الإضافات"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'Label50
        '
        Me.Label50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label50.Location = New System.Drawing.Point(545, 8)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(124, 24)
        Me.Label50.TabIndex = 373
        Me.Label50.Text = "عدد أيام الشهر"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label51.Location = New System.Drawing.Point(323, 197)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(124, 28)
        Me.Label51.TabIndex = 372
        Me.Label51.Text = "إجمالي الإضافات"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollTotalAdds
        '
        Me.PayrollTotalAdds.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollTotalAdds.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PayrollTotalAdds.Enabled = False
        Me.PayrollTotalAdds.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.PayrollTotalAdds.Location = New System.Drawing.Point(237, 197)
        Me.PayrollTotalAdds.Name = "PayrollTotalAdds"
        Me.PayrollTotalAdds.ReadOnly = True
        Me.PayrollTotalAdds.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollTotalAdds.Size = New System.Drawing.Size(80, 28)
        Me.PayrollTotalAdds.TabIndex = 360
        Me.PayrollTotalAdds.TabStop = False
        Me.PayrollTotalAdds.Tag = "Num"
        Me.PayrollTotalAdds.Text = "0"
        Me.PayrollTotalAdds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayrollReward
        '
        Me.PayrollReward.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollReward.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollReward.Location = New System.Drawing.Point(237, 89)
        Me.PayrollReward.Name = "PayrollReward"
        Me.PayrollReward.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollReward.Size = New System.Drawing.Size(80, 24)
        Me.PayrollReward.TabIndex = 8
        Me.PayrollReward.Tag = "Num"
        Me.PayrollReward.Text = "0"
        Me.PayrollReward.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label52.Location = New System.Drawing.Point(323, 89)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(124, 24)
        Me.Label52.TabIndex = 370
        Me.Label52.Text = "مكافآت"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollOtherAdds
        '
        Me.PayrollOtherAdds.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollOtherAdds.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollOtherAdds.Location = New System.Drawing.Point(237, 116)
        Me.PayrollOtherAdds.Name = "PayrollOtherAdds"
        Me.PayrollOtherAdds.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollOtherAdds.Size = New System.Drawing.Size(80, 24)
        Me.PayrollOtherAdds.TabIndex = 9
        Me.PayrollOtherAdds.Tag = "Num"
        Me.PayrollOtherAdds.Text = "0"
        Me.PayrollOtherAdds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label56.Location = New System.Drawing.Point(323, 116)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(124, 24)
        Me.Label56.TabIndex = 371
        Me.Label56.Text = "إضافات أحرى"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollOvertimeHours
        '
        Me.PayrollOvertimeHours.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollOvertimeHours.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollOvertimeHours.Location = New System.Drawing.Point(237, 34)
        Me.PayrollOvertimeHours.Name = "PayrollOvertimeHours"
        Me.PayrollOvertimeHours.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollOvertimeHours.Size = New System.Drawing.Size(80, 24)
        Me.PayrollOvertimeHours.TabIndex = 7
        Me.PayrollOvertimeHours.Tag = "Num"
        Me.PayrollOvertimeHours.Text = "0"
        Me.PayrollOvertimeHours.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label57.Location = New System.Drawing.Point(323, 34)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(124, 24)
        Me.Label57.TabIndex = 368
        Me.Label57.Text = "ساعات إضافي"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollOvertimeAmount
        '
        Me.PayrollOvertimeAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollOvertimeAmount.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollOvertimeAmount.Location = New System.Drawing.Point(237, 61)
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
        'Label58
        '
        Me.Label58.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label58.Location = New System.Drawing.Point(323, 61)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(124, 24)
        Me.Label58.TabIndex = 369
        Me.Label58.Text = "قيمة الإضافي"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollSalaryBasic
        '
        Me.PayrollSalaryBasic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollSalaryBasic.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PayrollSalaryBasic.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollSalaryBasic.Location = New System.Drawing.Point(459, 34)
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
        Me.PayrollSalaryContact.Location = New System.Drawing.Point(459, 143)
        Me.PayrollSalaryContact.Name = "PayrollSalaryContact"
        Me.PayrollSalaryContact.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollSalaryContact.Size = New System.Drawing.Size(80, 24)
        Me.PayrollSalaryContact.TabIndex = 5
        Me.PayrollSalaryContact.Tag = "Num"
        Me.PayrollSalaryContact.Text = "0"
        Me.PayrollSalaryContact.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label59
        '
        Me.Label59.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label59.Location = New System.Drawing.Point(545, 116)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(124, 24)
        Me.Label59.TabIndex = 365
        Me.Label59.Text = "بدل إعاشة"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label60.Location = New System.Drawing.Point(545, 34)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(124, 24)
        Me.Label60.TabIndex = 362
        Me.Label60.Text = "الراتب الأساسي"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label61.Location = New System.Drawing.Point(545, 143)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(124, 24)
        Me.Label61.TabIndex = 366
        Me.Label61.Text = "بدل إتصال"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollSalaryHousing
        '
        Me.PayrollSalaryHousing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollSalaryHousing.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollSalaryHousing.Location = New System.Drawing.Point(459, 61)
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
        Me.PayrollSalaryFood.Location = New System.Drawing.Point(459, 116)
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
        Me.PayrollSalaryOther.Location = New System.Drawing.Point(459, 170)
        Me.PayrollSalaryOther.Name = "PayrollSalaryOther"
        Me.PayrollSalaryOther.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollSalaryOther.Size = New System.Drawing.Size(80, 24)
        Me.PayrollSalaryOther.TabIndex = 6
        Me.PayrollSalaryOther.Tag = "Num"
        Me.PayrollSalaryOther.Text = "0"
        Me.PayrollSalaryOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label62
        '
        Me.Label62.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label62.Location = New System.Drawing.Point(545, 61)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(124, 24)
        Me.Label62.TabIndex = 363
        Me.Label62.Text = "بدل سكن"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollSalaryTransportation
        '
        Me.PayrollSalaryTransportation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollSalaryTransportation.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollSalaryTransportation.Location = New System.Drawing.Point(459, 89)
        Me.PayrollSalaryTransportation.Name = "PayrollSalaryTransportation"
        Me.PayrollSalaryTransportation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollSalaryTransportation.Size = New System.Drawing.Size(80, 24)
        Me.PayrollSalaryTransportation.TabIndex = 3
        Me.PayrollSalaryTransportation.Tag = "Num"
        Me.PayrollSalaryTransportation.Text = "0"
        Me.PayrollSalaryTransportation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label63
        '
        Me.Label63.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label63.Location = New System.Drawing.Point(545, 89)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(124, 24)
        Me.Label63.TabIndex = 364
        Me.Label63.Text = "بدل مواصلات"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label64.Location = New System.Drawing.Point(545, 170)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(124, 24)
        Me.Label64.TabIndex = 367
        Me.Label64.Text = "بدلات أخرى"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label65.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label65.Location = New System.Drawing.Point(545, 230)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(124, 28)
        Me.Label65.TabIndex = 389
        Me.Label65.Text = "ملاحظات"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayrollMemo
        '
        Me.PayrollMemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollMemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollMemo.Location = New System.Drawing.Point(237, 230)
        Me.PayrollMemo.Multiline = True
        Me.PayrollMemo.Name = "PayrollMemo"
        Me.PayrollMemo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PayrollMemo.Size = New System.Drawing.Size(302, 55)
        Me.PayrollMemo.TabIndex = 388
        '
        'PayRollCalc
        '
        Me.PayRollCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayRollCalc.AutoSize = True
        Me.PayRollCalc.Checked = True
        Me.PayRollCalc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PayRollCalc.Location = New System.Drawing.Point(701, 34)
        Me.PayRollCalc.Name = "PayRollCalc"
        Me.PayRollCalc.Size = New System.Drawing.Size(196, 17)
        Me.PayRollCalc.TabIndex = 401
        Me.PayRollCalc.Text = "احتساب راتب مدة داخل شهر التصفية"
        Me.PayRollCalc.UseVisualStyleBackColor = True
        '
        'PayrollCostCenterName
        '
        Me.PayrollCostCenterName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollCostCenterName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollCostCenterName.Location = New System.Drawing.Point(20, 42)
        Me.PayrollCostCenterName.Name = "PayrollCostCenterName"
        Me.PayrollCostCenterName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollCostCenterName.Size = New System.Drawing.Size(36, 24)
        Me.PayrollCostCenterName.TabIndex = 425
        Me.PayrollCostCenterName.Tag = ""
        Me.PayrollCostCenterName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayrollYear
        '
        Me.PayrollYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollYear.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollYear.Location = New System.Drawing.Point(22, 76)
        Me.PayrollYear.Name = "PayrollYear"
        Me.PayrollYear.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollYear.Size = New System.Drawing.Size(36, 24)
        Me.PayrollYear.TabIndex = 421
        Me.PayrollYear.Tag = "Num"
        Me.PayrollYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayrollMonthNum
        '
        Me.PayrollMonthNum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollMonthNum.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollMonthNum.Location = New System.Drawing.Point(57, 42)
        Me.PayrollMonthNum.Name = "PayrollMonthNum"
        Me.PayrollMonthNum.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollMonthNum.Size = New System.Drawing.Size(36, 24)
        Me.PayrollMonthNum.TabIndex = 422
        Me.PayrollMonthNum.Tag = "Num"
        Me.PayrollMonthNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayrollMonthName
        '
        Me.PayrollMonthName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollMonthName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollMonthName.Location = New System.Drawing.Point(51, 65)
        Me.PayrollMonthName.Name = "PayrollMonthName"
        Me.PayrollMonthName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollMonthName.Size = New System.Drawing.Size(36, 24)
        Me.PayrollMonthName.TabIndex = 423
        Me.PayrollMonthName.Tag = ""
        Me.PayrollMonthName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PayrollCostCenterID
        '
        Me.PayrollCostCenterID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PayrollCostCenterID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PayrollCostCenterID.Location = New System.Drawing.Point(18, 65)
        Me.PayrollCostCenterID.Name = "PayrollCostCenterID"
        Me.PayrollCostCenterID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PayrollCostCenterID.Size = New System.Drawing.Size(36, 24)
        Me.PayrollCostCenterID.TabIndex = 424
        Me.PayrollCostCenterID.Tag = "Num"
        Me.PayrollCostCenterID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SimpleButton1.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.RightCenter
        Me.SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton1.Location = New System.Drawing.Point(23, 62)
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(45, 35)
        Me.SimpleButton1.TabIndex = 403
        Me.SimpleButton1.Text = "3- حساب فردي"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(1370, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(87, 17)
        Me.Label18.TabIndex = 432
        Me.Label18.Text = "مسلسل"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndEmploSeq
        '
        Me.EndEmploSeq.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndEmploSeq.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EndEmploSeq.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EndEmploSeq.Location = New System.Drawing.Point(1311, 67)
        Me.EndEmploSeq.Name = "EndEmploSeq"
        Me.EndEmploSeq.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EndEmploSeq.Size = New System.Drawing.Size(54, 22)
        Me.EndEmploSeq.TabIndex = 428
        Me.EndEmploSeq.TabStop = False
        Me.EndEmploSeq.Tag = "Num"
        Me.EndEmploSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EndRequestID
        '
        Me.EndRequestID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndRequestID.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EndRequestID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EndRequestID.Location = New System.Drawing.Point(1257, 67)
        Me.EndRequestID.Name = "EndRequestID"
        Me.EndRequestID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EndRequestID.Size = New System.Drawing.Size(54, 22)
        Me.EndRequestID.TabIndex = 429
        Me.EndRequestID.TabStop = False
        Me.EndRequestID.Tag = "Num"
        Me.EndRequestID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(1370, 47)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(87, 17)
        Me.Label20.TabIndex = 430
        Me.Label20.Text = "رقم التصفية"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndID
        '
        Me.EndID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndID.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EndID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EndID.Location = New System.Drawing.Point(1311, 42)
        Me.EndID.Name = "EndID"
        Me.EndID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EndID.Size = New System.Drawing.Size(54, 22)
        Me.EndID.TabIndex = 427
        Me.EndID.TabStop = False
        Me.EndID.Tag = "Num"
        Me.EndID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(343, 174)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(130, 24)
        Me.Label28.TabIndex = 458
        Me.Label28.Text = "شرح / ملاحظات"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FinalEndMemo
        '
        Me.FinalEndMemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FinalEndMemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.FinalEndMemo.Location = New System.Drawing.Point(8, 173)
        Me.FinalEndMemo.Multiline = True
        Me.FinalEndMemo.Name = "FinalEndMemo"
        Me.FinalEndMemo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FinalEndMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FinalEndMemo.Size = New System.Drawing.Size(329, 116)
        Me.FinalEndMemo.TabIndex = 457
        '
        'FinalEndNet
        '
        Me.FinalEndNet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FinalEndNet.BackColor = System.Drawing.Color.Teal
        Me.FinalEndNet.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FinalEndNet.ForeColor = System.Drawing.Color.White
        Me.FinalEndNet.Location = New System.Drawing.Point(271, 146)
        Me.FinalEndNet.Name = "FinalEndNet"
        Me.FinalEndNet.ReadOnly = True
        Me.FinalEndNet.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FinalEndNet.Size = New System.Drawing.Size(66, 24)
        Me.FinalEndNet.TabIndex = 455
        Me.FinalEndNet.Tag = "Num"
        Me.FinalEndNet.Text = "0"
        Me.FinalEndNet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(343, 146)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(130, 24)
        Me.Label21.TabIndex = 454
        Me.Label21.Text = "الرصيد النهائي"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OtherAddsMemo
        '
        Me.OtherAddsMemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OtherAddsMemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.OtherAddsMemo.Location = New System.Drawing.Point(8, 115)
        Me.OtherAddsMemo.Name = "OtherAddsMemo"
        Me.OtherAddsMemo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OtherAddsMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OtherAddsMemo.Size = New System.Drawing.Size(257, 22)
        Me.OtherAddsMemo.TabIndex = 453
        Me.OtherAddsMemo.Text = "شرح"
        '
        'OtherCutsMemo
        '
        Me.OtherCutsMemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OtherCutsMemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.OtherCutsMemo.Location = New System.Drawing.Point(8, 87)
        Me.OtherCutsMemo.Name = "OtherCutsMemo"
        Me.OtherCutsMemo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OtherCutsMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OtherCutsMemo.Size = New System.Drawing.Size(257, 22)
        Me.OtherCutsMemo.TabIndex = 452
        Me.OtherCutsMemo.Text = "شرح"
        '
        'SpendCutMemo
        '
        Me.SpendCutMemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpendCutMemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SpendCutMemo.Location = New System.Drawing.Point(8, 56)
        Me.SpendCutMemo.Name = "SpendCutMemo"
        Me.SpendCutMemo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SpendCutMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SpendCutMemo.Size = New System.Drawing.Size(257, 22)
        Me.SpendCutMemo.TabIndex = 451
        Me.SpendCutMemo.Text = "شرح"
        '
        'PaymentHousingCutMemo
        '
        Me.PaymentHousingCutMemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentHousingCutMemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PaymentHousingCutMemo.Location = New System.Drawing.Point(8, 26)
        Me.PaymentHousingCutMemo.Name = "PaymentHousingCutMemo"
        Me.PaymentHousingCutMemo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PaymentHousingCutMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PaymentHousingCutMemo.Size = New System.Drawing.Size(257, 22)
        Me.PaymentHousingCutMemo.TabIndex = 450
        Me.PaymentHousingCutMemo.Text = "شرح"
        '
        'OtherAdds
        '
        Me.OtherAdds.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OtherAdds.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.OtherAdds.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OtherAdds.Location = New System.Drawing.Point(271, 116)
        Me.OtherAdds.Name = "OtherAdds"
        Me.OtherAdds.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OtherAdds.Size = New System.Drawing.Size(66, 24)
        Me.OtherAdds.TabIndex = 449
        Me.OtherAdds.Tag = "Num"
        Me.OtherAdds.Text = "0"
        Me.OtherAdds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(343, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(130, 24)
        Me.Label7.TabIndex = 448
        Me.Label7.Text = "إضافات أخرى"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OtherCuts
        '
        Me.OtherCuts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OtherCuts.BackColor = System.Drawing.Color.LightPink
        Me.OtherCuts.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OtherCuts.Location = New System.Drawing.Point(271, 86)
        Me.OtherCuts.Name = "OtherCuts"
        Me.OtherCuts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OtherCuts.Size = New System.Drawing.Size(66, 24)
        Me.OtherCuts.TabIndex = 447
        Me.OtherCuts.Tag = "Num"
        Me.OtherCuts.Text = "0"
        Me.OtherCuts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(343, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 24)
        Me.Label6.TabIndex = 446
        Me.Label6.Text = "خصومات إضافية"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SpendCut
        '
        Me.SpendCut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpendCut.BackColor = System.Drawing.Color.LightPink
        Me.SpendCut.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.SpendCut.Location = New System.Drawing.Point(271, 56)
        Me.SpendCut.Name = "SpendCut"
        Me.SpendCut.ReadOnly = True
        Me.SpendCut.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SpendCut.Size = New System.Drawing.Size(66, 24)
        Me.SpendCut.TabIndex = 445
        Me.SpendCut.Tag = "Num"
        Me.SpendCut.Text = "0"
        Me.SpendCut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(343, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 24)
        Me.Label4.TabIndex = 444
        Me.Label4.Text = "تسوية رسوم حكومية"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PaymentHousingCut
        '
        Me.PaymentHousingCut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PaymentHousingCut.BackColor = System.Drawing.Color.LightPink
        Me.PaymentHousingCut.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PaymentHousingCut.Location = New System.Drawing.Point(271, 26)
        Me.PaymentHousingCut.Name = "PaymentHousingCut"
        Me.PaymentHousingCut.ReadOnly = True
        Me.PaymentHousingCut.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PaymentHousingCut.Size = New System.Drawing.Size(66, 24)
        Me.PaymentHousingCut.TabIndex = 443
        Me.PaymentHousingCut.Tag = "Num"
        Me.PaymentHousingCut.Text = "0"
        Me.PaymentHousingCut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(343, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 24)
        Me.Label2.TabIndex = 442
        Me.Label2.Text = "تسوية بدل سكن مقدم"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupControl6
        '
        Me.GroupControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl6.Controls.Add(Me.Label28)
        Me.GroupControl6.Controls.Add(Me.PaymentHousingCut)
        Me.GroupControl6.Controls.Add(Me.FinalEndMemo)
        Me.GroupControl6.Controls.Add(Me.Label2)
        Me.GroupControl6.Controls.Add(Me.Label4)
        Me.GroupControl6.Controls.Add(Me.FinalEndNet)
        Me.GroupControl6.Controls.Add(Me.SpendCut)
        Me.GroupControl6.Controls.Add(Me.Label21)
        Me.GroupControl6.Controls.Add(Me.Label6)
        Me.GroupControl6.Controls.Add(Me.OtherAddsMemo)
        Me.GroupControl6.Controls.Add(Me.OtherCuts)
        Me.GroupControl6.Controls.Add(Me.OtherCutsMemo)
        Me.GroupControl6.Controls.Add(Me.Label7)
        Me.GroupControl6.Controls.Add(Me.SpendCutMemo)
        Me.GroupControl6.Controls.Add(Me.OtherAdds)
        Me.GroupControl6.Controls.Add(Me.PaymentHousingCutMemo)
        Me.GroupControl6.Location = New System.Drawing.Point(-24, 599)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(477, 300)
        Me.GroupControl6.TabIndex = 443
        Me.GroupControl6.Text = "خصومات وإضافات والصافي"
        '
        'EndTtypeID
        '
        Me.EndTtypeID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndTtypeID.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EndTtypeID.Enabled = False
        Me.EndTtypeID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EndTtypeID.Location = New System.Drawing.Point(915, 177)
        Me.EndTtypeID.Name = "EndTtypeID"
        Me.EndTtypeID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EndTtypeID.Size = New System.Drawing.Size(21, 22)
        Me.EndTtypeID.TabIndex = 444
        Me.EndTtypeID.TabStop = False
        Me.EndTtypeID.Tag = "Num"
        '
        'Label67
        '
        Me.Label67.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label67.Location = New System.Drawing.Point(1371, 154)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(96, 14)
        Me.Label67.TabIndex = 447
        Me.Label67.Text = "محدد / غير محدد"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label68.Location = New System.Drawing.Point(907, 153)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(348, 12)
        Me.Label68.TabIndex = 449
        Me.Label68.Text = "في حالة عدم التحديد في ملف الموظف سيتم وضع غير محدد المدة بشكل إفتراضي"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ContractTypeEnd
        '
        Me.ContractTypeEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ContractTypeEnd.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ContractTypeEnd.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ContractTypeEnd.FormattingEnabled = True
        Me.ContractTypeEnd.Items.AddRange(New Object() {"محدد المدة", "غير محدد المدة"})
        Me.ContractTypeEnd.Location = New System.Drawing.Point(1254, 148)
        Me.ContractTypeEnd.Name = "ContractTypeEnd"
        Me.ContractTypeEnd.Size = New System.Drawing.Size(111, 24)
        Me.ContractTypeEnd.TabIndex = 450
        '
        'TurnOffAlerts
        '
        Me.TurnOffAlerts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TurnOffAlerts.AutoSize = True
        Me.TurnOffAlerts.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TurnOffAlerts.ForeColor = System.Drawing.Color.Black
        Me.TurnOffAlerts.Location = New System.Drawing.Point(149, 75)
        Me.TurnOffAlerts.Name = "TurnOffAlerts"
        Me.TurnOffAlerts.Size = New System.Drawing.Size(179, 20)
        Me.TurnOffAlerts.TabIndex = 451
        Me.TurnOffAlerts.Text = "إيقاف التنبيهات لهذا الموظف"
        Me.TurnOffAlerts.UseVisualStyleBackColor = True
        '
        'StopEmployeeSalary
        '
        Me.StopEmployeeSalary.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StopEmployeeSalary.AutoSize = True
        Me.StopEmployeeSalary.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.StopEmployeeSalary.Location = New System.Drawing.Point(158, 96)
        Me.StopEmployeeSalary.Name = "StopEmployeeSalary"
        Me.StopEmployeeSalary.Size = New System.Drawing.Size(170, 20)
        Me.StopEmployeeSalary.TabIndex = 452
        Me.StopEmployeeSalary.Text = "إيقاف إنشاء رواتب للموظف"
        Me.StopEmployeeSalary.UseVisualStyleBackColor = True
        '
        'EmploStatus
        '
        Me.EmploStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploStatus.BackColor = System.Drawing.SystemColors.Control
        Me.EmploStatus.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EmploStatus.FormattingEnabled = True
        Me.EmploStatus.Location = New System.Drawing.Point(67, 45)
        Me.EmploStatus.Name = "EmploStatus"
        Me.EmploStatus.Size = New System.Drawing.Size(261, 24)
        Me.EmploStatus.TabIndex = 453
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(186, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(148, 24)
        Me.Label9.TabIndex = 454
        Me.Label9.Text = "تحديث حالة الموظف إلى"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.Control
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.ImageIndex = 4
        Me.Button8.ImageList = Me.ImageList1
        Me.Button8.Location = New System.Drawing.Point(10, 79)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(90, 32)
        Me.Button8.TabIndex = 455
        Me.Button8.Text = "تحديث"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.EmploStatus)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.TurnOffAlerts)
        Me.GroupBox1.Controls.Add(Me.StopEmployeeSalary)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(198, 206)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 119)
        Me.GroupBox1.TabIndex = 456
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "تحديث حالة الموظف بعد التصفية"
        '
        'EmploEndFinal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1513, 881)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ContractTypeEnd)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.EndTtypeID)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.EndEmploSeq)
        Me.Controls.Add(Me.EndRequestID)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.EndID)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.EndTargetDate)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.EndTtype)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.DT3)
        Me.Controls.Add(Me.EmploGID)
        Me.Controls.Add(Me.EndEditDate)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.ArName)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.ContractImageID)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.VacationCalculationID)
        Me.Controls.Add(Me.VacationTtypeID)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "EmploEndFinal"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تصفية نهاية الخدمة"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

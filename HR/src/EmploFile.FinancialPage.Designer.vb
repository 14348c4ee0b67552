Partial Class EmploFile
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        CostCenterName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CostCenterName.BackColor = System.Drawing.SystemColors.InactiveCaption
        CostCenterName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        CostCenterName.Location = New System.Drawing.Point(596, 385)
        CostCenterName.Name = "CostCenterName"
        CostCenterName.ReadOnly = True
        CostCenterName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        CostCenterName.Size = New System.Drawing.Size(222, 24)
        CostCenterName.TabIndex = 308
        CostCenterName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label103
        '
        Label103.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label103.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label103.Location = New System.Drawing.Point(824, 385)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(124, 24)
        Label103.TabIndex = 309
        Label103.Text = "مركز تكلفة الرواتب"
        Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndServiceLessYears
        '
        EndServiceLessYears.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        EndServiceLessYears.Font = New System.Drawing.Font("Tahoma", 10.0!)
        EndServiceLessYears.Location = New System.Drawing.Point(596, 179)
        EndServiceLessYears.Name = "EndServiceLessYears"
        EndServiceLessYears.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        EndServiceLessYears.Size = New System.Drawing.Size(46, 24)
        EndServiceLessYears.TabIndex = 306
        EndServiceLessYears.Tag = "Num"
        EndServiceLessYears.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Label102.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label102.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label102.Location = New System.Drawing.Point(648, 179)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(300, 24)
        Label102.TabIndex = 307
        Label102.Text = "سنوات الخدمة للحصول على مكافأة نهاية الخدمة"
        Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VacationLessYears
        '
        VacationLessYears.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VacationLessYears.Font = New System.Drawing.Font("Tahoma", 10.0!)
        VacationLessYears.Location = New System.Drawing.Point(596, 151)
        VacationLessYears.Name = "VacationLessYears"
        VacationLessYears.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        VacationLessYears.Size = New System.Drawing.Size(46, 24)
        VacationLessYears.TabIndex = 304
        VacationLessYears.Tag = "Num"
        VacationLessYears.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.Location = New System.Drawing.Point(648, 151)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(300, 24)
        Label15.TabIndex = 305
        Label15.Text = "سنوات الخدمة للحصول على بدل الأجازة"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NotPayrollAppearing
        '
        NotPayrollAppearing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        NotPayrollAppearing.AutoSize = True
        NotPayrollAppearing.Font = New System.Drawing.Font("Tahoma", 9.75!)
        NotPayrollAppearing.Location = New System.Drawing.Point(1018, 417)
        NotPayrollAppearing.Name = "NotPayrollAppearing"
        NotPayrollAppearing.Size = New System.Drawing.Size(187, 20)
        NotPayrollAppearing.TabIndex = 303
        NotPayrollAppearing.Text = "عدم إظهار في كشوف الراواتب"
        NotPayrollAppearing.UseVisualStyleBackColor = True
        '
        'StopEmployeeSalary
        '
        StopEmployeeSalary.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        StopEmployeeSalary.AutoSize = True
        StopEmployeeSalary.Font = New System.Drawing.Font("Tahoma", 9.75!)
        StopEmployeeSalary.Location = New System.Drawing.Point(1035, 391)
        StopEmployeeSalary.Name = "StopEmployeeSalary"
        StopEmployeeSalary.Size = New System.Drawing.Size(170, 20)
        StopEmployeeSalary.TabIndex = 302
        StopEmployeeSalary.Text = "إيقاف إنشاء رواتب للموظف"
        StopEmployeeSalary.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox1.Controls.Add(Label26)
        GroupBox1.Controls.Add(OvertimeAverage)
        GroupBox1.Controls.Add(OvertimeSalaryOther)
        GroupBox1.Controls.Add(OvertimeSalaryContact)
        GroupBox1.Controls.Add(OvertimeSalaryFood)
        GroupBox1.Controls.Add(OvertimeSalaryTransportation)
        GroupBox1.Controls.Add(OvertimeSalaryHousing)
        GroupBox1.Controls.Add(CheckBox4)
        GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        GroupBox1.Location = New System.Drawing.Point(711, 13)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(237, 136)
        GroupBox1.TabIndex = 1
        GroupBox1.TabStop = False
        GroupBox1.Text = "احتساب الإضافي"
        '
        'Label26
        '
        Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label26.Location = New System.Drawing.Point(163, 26)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(65, 24)
        Label26.TabIndex = 283
        Label26.Text = "المعدل"
        Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OvertimeAverage
        '
        OvertimeAverage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        OvertimeAverage.DecimalPlaces = 2
        OvertimeAverage.Location = New System.Drawing.Point(111, 26)
        OvertimeAverage.Name = "OvertimeAverage"
        OvertimeAverage.Size = New System.Drawing.Size(48, 22)
        OvertimeAverage.TabIndex = 0
        OvertimeAverage.Tag = "Num"
        OvertimeAverage.Value = New Decimal(New Integer() {15, 0, 0, 65536})
        '
        'OvertimeSalaryOther
        '
        OvertimeSalaryOther.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        OvertimeSalaryOther.AutoSize = True
        OvertimeSalaryOther.Location = New System.Drawing.Point(10, 98)
        OvertimeSalaryOther.Name = "OvertimeSalaryOther"
        OvertimeSalaryOther.Size = New System.Drawing.Size(83, 18)
        OvertimeSalaryOther.TabIndex = 5
        OvertimeSalaryOther.Text = "بدلات أخرى"
        OvertimeSalaryOther.UseVisualStyleBackColor = True
        '
        'OvertimeSalaryContact
        '
        OvertimeSalaryContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        OvertimeSalaryContact.AutoSize = True
        OvertimeSalaryContact.Location = New System.Drawing.Point(141, 99)
        OvertimeSalaryContact.Name = "OvertimeSalaryContact"
        OvertimeSalaryContact.Size = New System.Drawing.Size(75, 18)
        OvertimeSalaryContact.TabIndex = 4
        OvertimeSalaryContact.Text = "بدل إتصال"
        OvertimeSalaryContact.UseVisualStyleBackColor = True
        '
        'OvertimeSalaryFood
        '
        OvertimeSalaryFood.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        OvertimeSalaryFood.AutoSize = True
        OvertimeSalaryFood.Location = New System.Drawing.Point(12, 76)
        OvertimeSalaryFood.Name = "OvertimeSalaryFood"
        OvertimeSalaryFood.Size = New System.Drawing.Size(81, 18)
        OvertimeSalaryFood.TabIndex = 3
        OvertimeSalaryFood.Text = "بدل إعاشة"
        OvertimeSalaryFood.UseVisualStyleBackColor = True
        '
        'OvertimeSalaryTransportation
        '
        OvertimeSalaryTransportation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        OvertimeSalaryTransportation.AutoSize = True
        OvertimeSalaryTransportation.Location = New System.Drawing.Point(126, 77)
        OvertimeSalaryTransportation.Name = "OvertimeSalaryTransportation"
        OvertimeSalaryTransportation.Size = New System.Drawing.Size(90, 18)
        OvertimeSalaryTransportation.TabIndex = 2
        OvertimeSalaryTransportation.Text = "بدل مواصلات"
        OvertimeSalaryTransportation.UseVisualStyleBackColor = True
        '
        'OvertimeSalaryHousing
        '
        OvertimeSalaryHousing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        OvertimeSalaryHousing.AutoSize = True
        OvertimeSalaryHousing.Location = New System.Drawing.Point(18, 54)
        OvertimeSalaryHousing.Name = "OvertimeSalaryHousing"
        OvertimeSalaryHousing.Size = New System.Drawing.Size(75, 18)
        OvertimeSalaryHousing.TabIndex = 1
        OvertimeSalaryHousing.Text = "بدل سكن"
        OvertimeSalaryHousing.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        CheckBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CheckBox4.AutoSize = True
        CheckBox4.Checked = True
        CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox4.Enabled = False
        CheckBox4.Location = New System.Drawing.Point(108, 54)
        CheckBox4.Name = "CheckBox4"
        CheckBox4.Size = New System.Drawing.Size(108, 18)
        CheckBox4.TabIndex = 0
        CheckBox4.Text = "الراتب الأساسي"
        CheckBox4.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox2.Controls.Add(Label5)
        GroupBox2.Controls.Add(AbsenceAverage)
        GroupBox2.Controls.Add(AbsenceSalaryOther)
        GroupBox2.Controls.Add(AbsenceSalaryContact)
        GroupBox2.Controls.Add(AbsenceSalaryFood)
        GroupBox2.Controls.Add(AbsenceSalaryTransportation)
        GroupBox2.Controls.Add(AbsenceSalaryHousing)
        GroupBox2.Controls.Add(CheckBox17)
        GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        GroupBox2.Location = New System.Drawing.Point(463, 13)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(237, 136)
        GroupBox2.TabIndex = 2
        GroupBox2.TabStop = False
        GroupBox2.Text = "احتساب الغياب"
        '
        'Label5
        '
        Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(163, 26)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(65, 24)
        Label5.TabIndex = 283
        Label5.Text = "المعدل"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AbsenceAverage
        '
        AbsenceAverage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        AbsenceAverage.DecimalPlaces = 2
        AbsenceAverage.Location = New System.Drawing.Point(111, 26)
        AbsenceAverage.Name = "AbsenceAverage"
        AbsenceAverage.Size = New System.Drawing.Size(48, 22)
        AbsenceAverage.TabIndex = 0
        AbsenceAverage.Tag = "Num"
        AbsenceAverage.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'AbsenceSalaryOther
        '
        AbsenceSalaryOther.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        AbsenceSalaryOther.AutoSize = True
        AbsenceSalaryOther.Location = New System.Drawing.Point(17, 93)
        AbsenceSalaryOther.Name = "AbsenceSalaryOther"
        AbsenceSalaryOther.Size = New System.Drawing.Size(83, 18)
        AbsenceSalaryOther.TabIndex = 5
        AbsenceSalaryOther.Text = "بدلات أخرى"
        AbsenceSalaryOther.UseVisualStyleBackColor = True
        '
        'AbsenceSalaryContact
        '
        AbsenceSalaryContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        AbsenceSalaryContact.AutoSize = True
        AbsenceSalaryContact.Location = New System.Drawing.Point(146, 93)
        AbsenceSalaryContact.Name = "AbsenceSalaryContact"
        AbsenceSalaryContact.Size = New System.Drawing.Size(75, 18)
        AbsenceSalaryContact.TabIndex = 4
        AbsenceSalaryContact.Text = "بدل إتصال"
        AbsenceSalaryContact.UseVisualStyleBackColor = True
        '
        'AbsenceSalaryFood
        '
        AbsenceSalaryFood.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        AbsenceSalaryFood.AutoSize = True
        AbsenceSalaryFood.Location = New System.Drawing.Point(19, 74)
        AbsenceSalaryFood.Name = "AbsenceSalaryFood"
        AbsenceSalaryFood.Size = New System.Drawing.Size(81, 18)
        AbsenceSalaryFood.TabIndex = 3
        AbsenceSalaryFood.Text = "بدل إعاشة"
        AbsenceSalaryFood.UseVisualStyleBackColor = True
        '
        'AbsenceSalaryTransportation
        '
        AbsenceSalaryTransportation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        AbsenceSalaryTransportation.AutoSize = True
        AbsenceSalaryTransportation.Location = New System.Drawing.Point(131, 74)
        AbsenceSalaryTransportation.Name = "AbsenceSalaryTransportation"
        AbsenceSalaryTransportation.Size = New System.Drawing.Size(90, 18)
        AbsenceSalaryTransportation.TabIndex = 2
        AbsenceSalaryTransportation.Text = "بدل مواصلات"
        AbsenceSalaryTransportation.UseVisualStyleBackColor = True
        '
        'AbsenceSalaryHousing
        '
        AbsenceSalaryHousing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        AbsenceSalaryHousing.AutoSize = True
        AbsenceSalaryHousing.Location = New System.Drawing.Point(25, 54)
        AbsenceSalaryHousing.Name = "AbsenceSalaryHousing"
        AbsenceSalaryHousing.Size = New System.Drawing.Size(75, 18)
        AbsenceSalaryHousing.TabIndex = 1
        AbsenceSalaryHousing.Text = "بدل سكن"
        AbsenceSalaryHousing.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        CheckBox17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CheckBox17.AutoSize = True
        CheckBox17.Checked = True
        CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox17.Enabled = False
        CheckBox17.Location = New System.Drawing.Point(113, 54)
        CheckBox17.Name = "CheckBox17"
        CheckBox17.Size = New System.Drawing.Size(108, 18)
        CheckBox17.TabIndex = 0
        CheckBox17.Text = "الراتب الأساسي"
        CheckBox17.UseVisualStyleBackColor = True
        '
        'BankIBAN
        '
        BankIBAN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        BankIBAN.Font = New System.Drawing.Font("Tahoma", 10.0!)
        BankIBAN.Location = New System.Drawing.Point(648, 355)
        BankIBAN.Name = "BankIBAN"
        BankIBAN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        BankIBAN.Size = New System.Drawing.Size(170, 24)
        BankIBAN.TabIndex = 5
        BankIBAN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Label90.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label90.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label90.Location = New System.Drawing.Point(824, 355)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(124, 24)
        Label90.TabIndex = 299
        Label90.Text = "أي بان"
        Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BankAccountNumber
        '
        BankAccountNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        BankAccountNumber.Font = New System.Drawing.Font("Tahoma", 10.0!)
        BankAccountNumber.Location = New System.Drawing.Point(648, 325)
        BankAccountNumber.Name = "BankAccountNumber"
        BankAccountNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        BankAccountNumber.Size = New System.Drawing.Size(170, 24)
        BankAccountNumber.TabIndex = 4
        BankAccountNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label89
        '
        Label89.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label89.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.Location = New System.Drawing.Point(824, 325)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(124, 24)
        Label89.TabIndex = 297
        Label89.Text = "رقم الحساب"
        Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BankCode
        '
        BankCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        BankCode.Font = New System.Drawing.Font("Tahoma", 10.0!)
        BankCode.Location = New System.Drawing.Point(690, 296)
        BankCode.Name = "BankCode"
        BankCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        BankCode.Size = New System.Drawing.Size(128, 24)
        BankCode.TabIndex = 3
        BankCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label88
        '
        Label88.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label88.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label88.Location = New System.Drawing.Point(824, 296)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(124, 24)
        Label88.TabIndex = 295
        Label88.Text = "كود البنك"
        Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BankName
        '
        BankName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        BankName.BackColor = System.Drawing.SystemColors.Control
        BankName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        BankName.FormattingEnabled = True
        BankName.Location = New System.Drawing.Point(690, 267)
        BankName.Name = "BankName"
        BankName.Size = New System.Drawing.Size(128, 24)
        BankName.TabIndex = 2
        '
        'Label87
        '
        Label87.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label87.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label87.Location = New System.Drawing.Point(824, 267)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(124, 24)
        Label87.TabIndex = 293
        Label87.Text = "اسم البنك"
        Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox16
        '
        GroupBox16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox16.Controls.Add(DTP3)
        GroupBox16.Controls.Add(EndServiceStart)
        GroupBox16.Controls.Add(GroupBox17)
        GroupBox16.Controls.Add(Label85)
        GroupBox16.Controls.Add(EndServiceAdvancePayment)
        GroupBox16.Controls.Add(Label86)
        GroupBox16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        GroupBox16.Location = New System.Drawing.Point(171, 289)
        GroupBox16.Name = "GroupBox16"
        GroupBox16.Size = New System.Drawing.Size(283, 187)
        GroupBox16.TabIndex = 6
        GroupBox16.TabStop = False
        GroupBox16.Text = "سياسة نهاية الخدمة"
        '
        'DTP3
        '
        DTP3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DTP3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DTP3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        DTP3.Location = New System.Drawing.Point(30, 22)
        DTP3.Name = "DTP3"
        DTP3.RightToLeft = System.Windows.Forms.RightToLeft.No
        DTP3.RightToLeftLayout = True
        DTP3.Size = New System.Drawing.Size(20, 24)
        DTP3.TabIndex = 294
        DTP3.TabStop = False
        '
        'EndServiceStart
        '
        EndServiceStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        EndServiceStart.BackColor = System.Drawing.SystemColors.InactiveCaption
        EndServiceStart.Font = New System.Drawing.Font("Tahoma", 10.0!)
        EndServiceStart.Location = New System.Drawing.Point(51, 22)
        EndServiceStart.Mask = "00/00/0000"
        EndServiceStart.Name = "EndServiceStart"
        EndServiceStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        EndServiceStart.Size = New System.Drawing.Size(80, 24)
        EndServiceStart.TabIndex = 0
        EndServiceStart.ValidatingType = GetType(Date)
        '
        'GroupBox17
        '
        GroupBox17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox17.Controls.Add(EndServiceSalaryOther)
        GroupBox17.Controls.Add(EndServiceSalaryContact)
        GroupBox17.Controls.Add(EndServiceSalaryFood)
        GroupBox17.Controls.Add(EndServiceSalaryTransportation)
        GroupBox17.Controls.Add(EndServiceSalaryHousing)
        GroupBox17.Controls.Add(CheckBox41)
        GroupBox17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        GroupBox17.Location = New System.Drawing.Point(27, 83)
        GroupBox17.Name = "GroupBox17"
        GroupBox17.Size = New System.Drawing.Size(251, 96)
        GroupBox17.TabIndex = 2
        GroupBox17.TabStop = False
        GroupBox17.Text = "احتساب بدل نهاية الخدمة"
        '
        'EndServiceSalaryOther
        '
        EndServiceSalaryOther.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        EndServiceSalaryOther.AutoSize = True
        EndServiceSalaryOther.Location = New System.Drawing.Point(21, 66)
        EndServiceSalaryOther.Name = "EndServiceSalaryOther"
        EndServiceSalaryOther.Size = New System.Drawing.Size(83, 18)
        EndServiceSalaryOther.TabIndex = 2
        EndServiceSalaryOther.Text = "بدلات أخرى"
        EndServiceSalaryOther.UseVisualStyleBackColor = True
        '
        'EndServiceSalaryContact
        '
        EndServiceSalaryContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        EndServiceSalaryContact.AutoSize = True
        EndServiceSalaryContact.Location = New System.Drawing.Point(170, 68)
        EndServiceSalaryContact.Name = "EndServiceSalaryContact"
        EndServiceSalaryContact.Size = New System.Drawing.Size(75, 18)
        EndServiceSalaryContact.TabIndex = 5
        EndServiceSalaryContact.Text = "بدل إتصال"
        EndServiceSalaryContact.UseVisualStyleBackColor = True
        '
        'EndServiceSalaryFood
        '
        EndServiceSalaryFood.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        EndServiceSalaryFood.AutoSize = True
        EndServiceSalaryFood.Location = New System.Drawing.Point(23, 47)
        EndServiceSalaryFood.Name = "EndServiceSalaryFood"
        EndServiceSalaryFood.Size = New System.Drawing.Size(81, 18)
        EndServiceSalaryFood.TabIndex = 1
        EndServiceSalaryFood.Text = "بدل إعاشة"
        EndServiceSalaryFood.UseVisualStyleBackColor = True
        '
        'EndServiceSalaryTransportation
        '
        EndServiceSalaryTransportation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        EndServiceSalaryTransportation.AutoSize = True
        EndServiceSalaryTransportation.Location = New System.Drawing.Point(155, 47)
        EndServiceSalaryTransportation.Name = "EndServiceSalaryTransportation"
        EndServiceSalaryTransportation.Size = New System.Drawing.Size(90, 18)
        EndServiceSalaryTransportation.TabIndex = 3
        EndServiceSalaryTransportation.Text = "بدل مواصلات"
        EndServiceSalaryTransportation.UseVisualStyleBackColor = True
        '
        'EndServiceSalaryHousing
        '
        EndServiceSalaryHousing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        EndServiceSalaryHousing.AutoSize = True
        EndServiceSalaryHousing.Location = New System.Drawing.Point(29, 27)
        EndServiceSalaryHousing.Name = "EndServiceSalaryHousing"
        EndServiceSalaryHousing.Size = New System.Drawing.Size(75, 18)
        EndServiceSalaryHousing.TabIndex = 0
        EndServiceSalaryHousing.Text = "بدل سكن"
        EndServiceSalaryHousing.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        CheckBox41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CheckBox41.AutoSize = True
        CheckBox41.Checked = True
        CheckBox41.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox41.Enabled = False
        CheckBox41.Location = New System.Drawing.Point(137, 27)
        CheckBox41.Name = "CheckBox41"
        CheckBox41.Size = New System.Drawing.Size(108, 18)
        CheckBox41.TabIndex = 4
        CheckBox41.Text = "الراتب الأساسي"
        CheckBox41.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Label85.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label85.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label85.Location = New System.Drawing.Point(137, 53)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(141, 24)
        Label85.TabIndex = 270
        Label85.Text = "دفعة مقدمة تخصم"
        Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndServiceAdvancePayment
        '
        EndServiceAdvancePayment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        EndServiceAdvancePayment.Font = New System.Drawing.Font("Tahoma", 10.0!)
        EndServiceAdvancePayment.Location = New System.Drawing.Point(51, 53)
        EndServiceAdvancePayment.Name = "EndServiceAdvancePayment"
        EndServiceAdvancePayment.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        EndServiceAdvancePayment.Size = New System.Drawing.Size(80, 24)
        EndServiceAdvancePayment.TabIndex = 1
        EndServiceAdvancePayment.Tag = "Num"
        EndServiceAdvancePayment.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Label86.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label86.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label86.Location = New System.Drawing.Point(137, 23)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(141, 24)
        Label86.TabIndex = 268
        Label86.Text = "تاريخ بداية الاحتساب"
        Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox14
        '
        GroupBox14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox14.Controls.Add(GroupBox15)
        GroupBox14.Controls.Add(Label77)
        GroupBox14.Controls.Add(TicketTotal)
        GroupBox14.Controls.Add(Label78)
        GroupBox14.Controls.Add(TicketValue)
        GroupBox14.Controls.Add(Label79)
        GroupBox14.Controls.Add(TicketsHalf)
        GroupBox14.Controls.Add(Label80)
        GroupBox14.Controls.Add(TicketsFull)
        GroupBox14.Controls.Add(Label83)
        GroupBox14.Controls.Add(VacationForAfter5year)
        GroupBox14.Controls.Add(Label84)
        GroupBox14.Controls.Add(VacationFor5year)
        GroupBox14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        GroupBox14.Location = New System.Drawing.Point(171, 12)
        GroupBox14.Name = "GroupBox14"
        GroupBox14.Size = New System.Drawing.Size(283, 279)
        GroupBox14.TabIndex = 290
        GroupBox14.TabStop = False
        GroupBox14.Text = "سياسة الأجازات"
        '
        'GroupBox15
        '
        GroupBox15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox15.Controls.Add(VacationSalaryOther)
        GroupBox15.Controls.Add(VacationSalaryContact)
        GroupBox15.Controls.Add(VacationSalaryFood)
        GroupBox15.Controls.Add(VacationSalaryTransportation)
        GroupBox15.Controls.Add(VacationSalaryHousing)
        GroupBox15.Controls.Add(CheckBox35)
        GroupBox15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        GroupBox15.Location = New System.Drawing.Point(17, 178)
        GroupBox15.Name = "GroupBox15"
        GroupBox15.Size = New System.Drawing.Size(251, 95)
        GroupBox15.TabIndex = 6
        GroupBox15.TabStop = False
        GroupBox15.Text = "احتساب بدل الأجازة على "
        '
        'VacationSalaryOther
        '
        VacationSalaryOther.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VacationSalaryOther.AutoSize = True
        VacationSalaryOther.Location = New System.Drawing.Point(48, 66)
        VacationSalaryOther.Name = "VacationSalaryOther"
        VacationSalaryOther.Size = New System.Drawing.Size(83, 18)
        VacationSalaryOther.TabIndex = 2
        VacationSalaryOther.Text = "بدلات أخرى"
        VacationSalaryOther.UseVisualStyleBackColor = True
        '
        'VacationSalaryContact
        '
        VacationSalaryContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VacationSalaryContact.AutoSize = True
        VacationSalaryContact.Location = New System.Drawing.Point(170, 66)
        VacationSalaryContact.Name = "VacationSalaryContact"
        VacationSalaryContact.Size = New System.Drawing.Size(75, 18)
        VacationSalaryContact.TabIndex = 4
        VacationSalaryContact.Text = "بدل إتصال"
        VacationSalaryContact.UseVisualStyleBackColor = True
        '
        'VacationSalaryFood
        '
        VacationSalaryFood.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VacationSalaryFood.AutoSize = True
        VacationSalaryFood.Location = New System.Drawing.Point(50, 43)
        VacationSalaryFood.Name = "VacationSalaryFood"
        VacationSalaryFood.Size = New System.Drawing.Size(81, 18)
        VacationSalaryFood.TabIndex = 1
        VacationSalaryFood.Text = "بدل إعاشة"
        VacationSalaryFood.UseVisualStyleBackColor = True
        '
        'VacationSalaryTransportation
        '
        VacationSalaryTransportation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VacationSalaryTransportation.AutoSize = True
        VacationSalaryTransportation.Location = New System.Drawing.Point(155, 43)
        VacationSalaryTransportation.Name = "VacationSalaryTransportation"
        VacationSalaryTransportation.Size = New System.Drawing.Size(90, 18)
        VacationSalaryTransportation.TabIndex = 2
        VacationSalaryTransportation.Text = "بدل مواصلات"
        VacationSalaryTransportation.UseVisualStyleBackColor = True
        '
        'VacationSalaryHousing
        '
        VacationSalaryHousing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VacationSalaryHousing.AutoSize = True
        VacationSalaryHousing.Location = New System.Drawing.Point(56, 22)
        VacationSalaryHousing.Name = "VacationSalaryHousing"
        VacationSalaryHousing.Size = New System.Drawing.Size(75, 18)
        VacationSalaryHousing.TabIndex = 0
        VacationSalaryHousing.Text = "بدل سكن"
        VacationSalaryHousing.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        CheckBox35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CheckBox35.AutoSize = True
        CheckBox35.Checked = True
        CheckBox35.CheckState = System.Windows.Forms.CheckState.Checked
        CheckBox35.Enabled = False
        CheckBox35.Location = New System.Drawing.Point(137, 22)
        CheckBox35.Name = "CheckBox35"
        CheckBox35.Size = New System.Drawing.Size(108, 18)
        CheckBox35.TabIndex = 0
        CheckBox35.Text = "الراتب الأساسي"
        CheckBox35.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Label77.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label77.Location = New System.Drawing.Point(103, 151)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(141, 24)
        Label77.TabIndex = 278
        Label77.Text = "إجمالي قيمة التذاكر"
        Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TicketTotal
        '
        TicketTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TicketTotal.BackColor = System.Drawing.SystemColors.InactiveCaption
        TicketTotal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TicketTotal.Location = New System.Drawing.Point(17, 151)
        TicketTotal.Name = "TicketTotal"
        TicketTotal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TicketTotal.Size = New System.Drawing.Size(80, 24)
        TicketTotal.TabIndex = 5
        TicketTotal.Tag = "Num"
        TicketTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Label78.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label78.Location = New System.Drawing.Point(103, 125)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(141, 24)
        Label78.TabIndex = 276
        Label78.Text = "قيمة التذكرة"
        Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TicketValue
        '
        TicketValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TicketValue.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TicketValue.Location = New System.Drawing.Point(17, 125)
        TicketValue.Name = "TicketValue"
        TicketValue.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TicketValue.Size = New System.Drawing.Size(80, 24)
        TicketValue.TabIndex = 4
        TicketValue.Tag = "Num"
        TicketValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Label79.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label79.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.Location = New System.Drawing.Point(103, 99)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(141, 24)
        Label79.TabIndex = 274
        Label79.Text = "عدد التذاكر النصف"
        Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TicketsHalf
        '
        TicketsHalf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TicketsHalf.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TicketsHalf.Location = New System.Drawing.Point(17, 99)
        TicketsHalf.Name = "TicketsHalf"
        TicketsHalf.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TicketsHalf.Size = New System.Drawing.Size(80, 24)
        TicketsHalf.TabIndex = 3
        TicketsHalf.Tag = "Num"
        TicketsHalf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Label80.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label80.Location = New System.Drawing.Point(103, 73)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(141, 24)
        Label80.TabIndex = 272
        Label80.Text = "عدد التذاكر الكاملة"
        Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TicketsFull
        '
        TicketsFull.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TicketsFull.Font = New System.Drawing.Font("Tahoma", 10.0!)
        TicketsFull.Location = New System.Drawing.Point(17, 73)
        TicketsFull.Name = "TicketsFull"
        TicketsFull.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        TicketsFull.Size = New System.Drawing.Size(80, 24)
        TicketsFull.TabIndex = 2
        TicketsFull.Tag = "Num"
        TicketsFull.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Label83.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label83.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.Location = New System.Drawing.Point(103, 47)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(141, 24)
        Label83.TabIndex = 270
        Label83.Text = "بدل بعد 5 سنوات الأولى"
        Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VacationForAfter5year
        '
        VacationForAfter5year.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VacationForAfter5year.Font = New System.Drawing.Font("Tahoma", 10.0!)
        VacationForAfter5year.Location = New System.Drawing.Point(17, 47)
        VacationForAfter5year.Name = "VacationForAfter5year"
        VacationForAfter5year.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        VacationForAfter5year.Size = New System.Drawing.Size(80, 24)
        VacationForAfter5year.TabIndex = 1
        VacationForAfter5year.Tag = "Num"
        VacationForAfter5year.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Label84.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label84.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label84.Location = New System.Drawing.Point(103, 21)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(141, 24)
        Label84.TabIndex = 268
        Label84.Text = "بدل لـ 5 سنوات الأولى"
        Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VacationFor5year
        '
        VacationFor5year.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        VacationFor5year.Font = New System.Drawing.Font("Tahoma", 10.0!)
        VacationFor5year.Location = New System.Drawing.Point(17, 21)
        VacationFor5year.Name = "VacationFor5year"
        VacationFor5year.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        VacationFor5year.Size = New System.Drawing.Size(80, 24)
        VacationFor5year.TabIndex = 0
        VacationFor5year.Tag = "Num"
        VacationFor5year.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HousingPolicyPayed
        '
        HousingPolicyPayed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        HousingPolicyPayed.BackColor = System.Drawing.SystemColors.Control
        HousingPolicyPayed.Font = New System.Drawing.Font("Tahoma", 10.0!)
        HousingPolicyPayed.FormattingEnabled = True
        HousingPolicyPayed.Items.AddRange(New Object() {"يضاف إلى الراتب - إستلام شهري", "لا يضاف إلى الراتب - دفعة مقدمة"})
        HousingPolicyPayed.Location = New System.Drawing.Point(596, 238)
        HousingPolicyPayed.Name = "HousingPolicyPayed"
        HousingPolicyPayed.Size = New System.Drawing.Size(222, 24)
        HousingPolicyPayed.TabIndex = 1
        '
        'Label34
        '
        Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label34.Location = New System.Drawing.Point(824, 238)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(124, 24)
        Label34.TabIndex = 286
        Label34.Text = "نظام دفع بدل السكن"
        Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HousingPolicy
        '
        HousingPolicy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        HousingPolicy.BackColor = System.Drawing.SystemColors.Control
        HousingPolicy.Font = New System.Drawing.Font("Tahoma", 10.0!)
        HousingPolicy.FormattingEnabled = True
        HousingPolicy.Items.AddRange(New Object() {"بدون", "شهر من الأساسي", "شهرين من الأساسي", "ثلاث أشهر من الأساسي", "أربع أشهر من الأساسي", "خمس أشهر من من الأساسي"})
        HousingPolicy.Location = New System.Drawing.Point(596, 208)
        HousingPolicy.Name = "HousingPolicy"
        HousingPolicy.Size = New System.Drawing.Size(222, 24)
        HousingPolicy.TabIndex = 0
        '
        'Label33
        '
        Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.Location = New System.Drawing.Point(824, 208)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(124, 24)
        Label33.TabIndex = 284
        Label33.Text = "سياسة بدل السكن"
        Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupControl1
        '
        GroupControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupControl1.Controls.Add(Label35)
        GroupControl1.Controls.Add(SalaryAll)
        GroupControl1.Controls.Add(Label31)
        GroupControl1.Controls.Add(SalaryInsurance)
        GroupControl1.Controls.Add(Label29)
        GroupControl1.Controls.Add(WorkingHours)
        GroupControl1.Controls.Add(ContractType)
        GroupControl1.Controls.Add(Label28)
        GroupControl1.Controls.Add(SalaryOther)
        GroupControl1.Controls.Add(SalaryTransportation)
        GroupControl1.Controls.Add(Label25)
        GroupControl1.Controls.Add(Label23)
        GroupControl1.Controls.Add(SalaryTransportationPer)
        GroupControl1.Controls.Add(Label16)
        GroupControl1.Controls.Add(Label8)
        GroupControl1.Controls.Add(SalaryFood)
        GroupControl1.Controls.Add(SalaryHousing)
        GroupControl1.Controls.Add(Label21)
        GroupControl1.Controls.Add(Label6)
        GroupControl1.Controls.Add(Label19)
        GroupControl1.Controls.Add(SalaryBasic)
        GroupControl1.Controls.Add(SalaryContact)
        GroupControl1.Location = New System.Drawing.Point(960, 13)
        GroupControl1.Name = "GroupControl1"
        GroupControl1.Size = New System.Drawing.Size(245, 366)
        GroupControl1.TabIndex = 0
        GroupControl1.Text = "الراتب والبدلات"
        '
        'Label35
        '
        Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.Location = New System.Drawing.Point(104, 297)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(124, 28)
        Label35.TabIndex = 288
        Label35.Text = "الراتب + البدلات"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SalaryAll
        '
        SalaryAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SalaryAll.BackColor = System.Drawing.SystemColors.InactiveCaption
        SalaryAll.Enabled = False
        SalaryAll.Font = New System.Drawing.Font("Tahoma", 13.0!)
        SalaryAll.Location = New System.Drawing.Point(18, 297)
        SalaryAll.Name = "SalaryAll"
        SalaryAll.ReadOnly = True
        SalaryAll.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        SalaryAll.Size = New System.Drawing.Size(80, 28)
        SalaryAll.TabIndex = 9
        SalaryAll.Tag = "Num"
        SalaryAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.Location = New System.Drawing.Point(104, 94)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(124, 24)
        Label31.TabIndex = 286
        Label31.Text = "الراتب التأميني"
        Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SalaryInsurance
        '
        SalaryInsurance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SalaryInsurance.BackColor = System.Drawing.SystemColors.InactiveCaption
        SalaryInsurance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        SalaryInsurance.Location = New System.Drawing.Point(18, 94)
        SalaryInsurance.Name = "SalaryInsurance"
        SalaryInsurance.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        SalaryInsurance.Size = New System.Drawing.Size(80, 24)
        SalaryInsurance.TabIndex = 2
        SalaryInsurance.Tag = "Num"
        SalaryInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.Location = New System.Drawing.Point(104, 331)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(124, 24)
        Label29.TabIndex = 284
        Label29.Text = "عدد ساعات الدوام"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WorkingHours
        '
        WorkingHours.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        WorkingHours.BackColor = System.Drawing.SystemColors.InactiveCaption
        WorkingHours.Font = New System.Drawing.Font("Tahoma", 10.0!)
        WorkingHours.Location = New System.Drawing.Point(18, 331)
        WorkingHours.Name = "WorkingHours"
        WorkingHours.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        WorkingHours.Size = New System.Drawing.Size(80, 24)
        WorkingHours.TabIndex = 10
        WorkingHours.Tag = "Num"
        WorkingHours.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContractType
        '
        ContractType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ContractType.BackColor = System.Drawing.SystemColors.Control
        ContractType.Font = New System.Drawing.Font("Tahoma", 10.0!)
        ContractType.FormattingEnabled = True
        ContractType.Items.AddRange(New Object() {"أعزب", "عائلي"})
        ContractType.Location = New System.Drawing.Point(18, 36)
        ContractType.Name = "ContractType"
        ContractType.Size = New System.Drawing.Size(80, 24)
        ContractType.TabIndex = 0
        '
        'Label28
        '
        Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.Location = New System.Drawing.Point(104, 36)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(124, 24)
        Label28.TabIndex = 282
        Label28.Text = "نوع التعاقد"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SalaryOther
        '
        SalaryOther.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SalaryOther.Font = New System.Drawing.Font("Tahoma", 10.0!)
        SalaryOther.Location = New System.Drawing.Point(18, 267)
        SalaryOther.Name = "SalaryOther"
        SalaryOther.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        SalaryOther.Size = New System.Drawing.Size(80, 24)
        SalaryOther.TabIndex = 8
        SalaryOther.Tag = "Num"
        SalaryOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SalaryTransportation
        '
        SalaryTransportation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SalaryTransportation.Font = New System.Drawing.Font("Tahoma", 10.0!)
        SalaryTransportation.Location = New System.Drawing.Point(18, 180)
        SalaryTransportation.Name = "SalaryTransportation"
        SalaryTransportation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        SalaryTransportation.Size = New System.Drawing.Size(80, 24)
        SalaryTransportation.TabIndex = 5
        SalaryTransportation.Tag = "Num"
        SalaryTransportation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label25.Location = New System.Drawing.Point(104, 151)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(124, 24)
        Label25.TabIndex = 276
        Label25.Text = "بدل المواصلات نسبة"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label23.Location = New System.Drawing.Point(104, 267)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(124, 24)
        Label23.TabIndex = 274
        Label23.Text = "بدلات أخرى"
        Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SalaryTransportationPer
        '
        SalaryTransportationPer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SalaryTransportationPer.Font = New System.Drawing.Font("Tahoma", 10.0!)
        SalaryTransportationPer.Location = New System.Drawing.Point(18, 151)
        SalaryTransportationPer.Name = "SalaryTransportationPer"
        SalaryTransportationPer.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        SalaryTransportationPer.Size = New System.Drawing.Size(80, 24)
        SalaryTransportationPer.TabIndex = 4
        SalaryTransportationPer.Tag = "Num"
        SalaryTransportationPer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.Location = New System.Drawing.Point(104, 180)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(124, 24)
        Label16.TabIndex = 268
        Label16.Text = "بدل مواصلات"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(104, 122)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(124, 24)
        Label8.TabIndex = 266
        Label8.Text = "بدل سكن"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SalaryFood
        '
        SalaryFood.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SalaryFood.Font = New System.Drawing.Font("Tahoma", 10.0!)
        SalaryFood.Location = New System.Drawing.Point(18, 209)
        SalaryFood.Name = "SalaryFood"
        SalaryFood.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        SalaryFood.Size = New System.Drawing.Size(80, 24)
        SalaryFood.TabIndex = 6
        SalaryFood.Tag = "Num"
        SalaryFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SalaryHousing
        '
        SalaryHousing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SalaryHousing.Font = New System.Drawing.Font("Tahoma", 10.0!)
        SalaryHousing.Location = New System.Drawing.Point(18, 122)
        SalaryHousing.Name = "SalaryHousing"
        SalaryHousing.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        SalaryHousing.Size = New System.Drawing.Size(80, 24)
        SalaryHousing.TabIndex = 3
        SalaryHousing.Tag = "Num"
        SalaryHousing.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.Location = New System.Drawing.Point(104, 238)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(124, 24)
        Label21.TabIndex = 272
        Label21.Text = "بدل إتصال"
        Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(104, 65)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(124, 24)
        Label6.TabIndex = 264
        Label6.Text = "الراتب الأساسي"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub

End Class

Partial Class props
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(props))
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label32.Location = New System.Drawing.Point(76, 398)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(134, 23)
        Me.Label32.TabIndex = 67
        Me.Label32.Text = "رخصة عبور"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label17.Location = New System.Drawing.Point(221, 306)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 14)
        Me.Label17.TabIndex = 66
        Me.Label17.Text = "السيارات"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Location = New System.Drawing.Point(7, 303)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Size = New System.Drawing.Size(213, 23)
        Me.SeparatorControl2.TabIndex = 65
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label15.Location = New System.Drawing.Point(224, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 14)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "الموظفين"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(10, 36)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(213, 23)
        Me.SeparatorControl1.TabIndex = 63
        '
        'PropOtherLicensesAttention
        '
        Me.PropOtherLicensesAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropOtherLicensesAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropOtherLicensesAttention.Location = New System.Drawing.Point(23, 273)
        Me.PropOtherLicensesAttention.Name = "PropOtherLicensesAttention"
        Me.PropOtherLicensesAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropOtherLicensesAttention.TabIndex = 9
        Me.PropOtherLicensesAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(76, 273)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(134, 23)
        Me.Label19.TabIndex = 61
        Me.Label19.Text = "دفعات بدل السكن"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropGovernmentLicensesAttention
        '
        Me.PropGovernmentLicensesAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropGovernmentLicensesAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropGovernmentLicensesAttention.Location = New System.Drawing.Point(23, 450)
        Me.PropGovernmentLicensesAttention.Name = "PropGovernmentLicensesAttention"
        Me.PropGovernmentLicensesAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropGovernmentLicensesAttention.TabIndex = 14
        Me.PropGovernmentLicensesAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label20.Location = New System.Drawing.Point(76, 450)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(134, 23)
        Me.Label20.TabIndex = 59
        Me.Label20.Text = "السجلات والتراخيص"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropCarMedicalAttention
        '
        Me.PropCarMedicalAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropCarMedicalAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropCarMedicalAttention.Location = New System.Drawing.Point(23, 375)
        Me.PropCarMedicalAttention.Name = "PropCarMedicalAttention"
        Me.PropCarMedicalAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropCarMedicalAttention.TabIndex = 12
        Me.PropCarMedicalAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label21.Location = New System.Drawing.Point(76, 375)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(134, 23)
        Me.Label21.TabIndex = 57
        Me.Label21.Text = "تأمين طبي السيارة"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropCarCheckAttention
        '
        Me.PropCarCheckAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropCarCheckAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropCarCheckAttention.Location = New System.Drawing.Point(23, 352)
        Me.PropCarCheckAttention.Name = "PropCarCheckAttention"
        Me.PropCarCheckAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropCarCheckAttention.TabIndex = 11
        Me.PropCarCheckAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label22.Location = New System.Drawing.Point(76, 352)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(134, 23)
        Me.Label22.TabIndex = 55
        Me.Label22.Text = "فحص السيارة"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropCarLicenseAttention
        '
        Me.PropCarLicenseAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropCarLicenseAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropCarLicenseAttention.Location = New System.Drawing.Point(23, 329)
        Me.PropCarLicenseAttention.Name = "PropCarLicenseAttention"
        Me.PropCarLicenseAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropCarLicenseAttention.TabIndex = 10
        Me.PropCarLicenseAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label30.Location = New System.Drawing.Point(76, 329)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(134, 23)
        Me.Label30.TabIndex = 53
        Me.Label30.Text = "رخصة تسيير السيارة"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropVacationAttention
        '
        Me.PropVacationAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropVacationAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropVacationAttention.Location = New System.Drawing.Point(23, 250)
        Me.PropVacationAttention.Name = "PropVacationAttention"
        Me.PropVacationAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropVacationAttention.TabIndex = 8
        Me.PropVacationAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label31.Location = New System.Drawing.Point(76, 250)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(134, 23)
        Me.Label31.TabIndex = 51
        Me.Label31.Text = "الأجازاة"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropExtraLicenseAttention
        '
        Me.PropExtraLicenseAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropExtraLicenseAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropExtraLicenseAttention.Location = New System.Drawing.Point(23, 227)
        Me.PropExtraLicenseAttention.Name = "PropExtraLicenseAttention"
        Me.PropExtraLicenseAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropExtraLicenseAttention.TabIndex = 7
        Me.PropExtraLicenseAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(76, 227)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(134, 23)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "رخصة إضافية"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropDrivingLicenseAttention
        '
        Me.PropDrivingLicenseAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropDrivingLicenseAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropDrivingLicenseAttention.Location = New System.Drawing.Point(23, 204)
        Me.PropDrivingLicenseAttention.Name = "PropDrivingLicenseAttention"
        Me.PropDrivingLicenseAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropDrivingLicenseAttention.TabIndex = 6
        Me.PropDrivingLicenseAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(76, 204)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(134, 23)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "رخصة القيادة"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropHealthLicenseAttention
        '
        Me.PropHealthLicenseAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropHealthLicenseAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropHealthLicenseAttention.Location = New System.Drawing.Point(23, 181)
        Me.PropHealthLicenseAttention.Name = "PropHealthLicenseAttention"
        Me.PropHealthLicenseAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropHealthLicenseAttention.TabIndex = 5
        Me.PropHealthLicenseAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(76, 181)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(134, 23)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "الرخصة الصحية"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropMedicalInsuranceAttention
        '
        Me.PropMedicalInsuranceAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropMedicalInsuranceAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropMedicalInsuranceAttention.Location = New System.Drawing.Point(23, 158)
        Me.PropMedicalInsuranceAttention.Name = "PropMedicalInsuranceAttention"
        Me.PropMedicalInsuranceAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropMedicalInsuranceAttention.TabIndex = 4
        Me.PropMedicalInsuranceAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(76, 158)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(134, 23)
        Me.Label13.TabIndex = 43
        Me.Label13.Text = "التأمين الطبي"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropContractAttention
        '
        Me.PropContractAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropContractAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropContractAttention.Location = New System.Drawing.Point(23, 135)
        Me.PropContractAttention.Name = "PropContractAttention"
        Me.PropContractAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropContractAttention.TabIndex = 3
        Me.PropContractAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label23.Location = New System.Drawing.Point(76, 135)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(134, 23)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "عقد العمل"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropWorkeAttention
        '
        Me.PropWorkeAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropWorkeAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropWorkeAttention.Location = New System.Drawing.Point(23, 112)
        Me.PropWorkeAttention.Name = "PropWorkeAttention"
        Me.PropWorkeAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropWorkeAttention.TabIndex = 2
        Me.PropWorkeAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label26.Location = New System.Drawing.Point(76, 112)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(134, 23)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "رخصة العمل"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropPassportAttention
        '
        Me.PropPassportAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropPassportAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropPassportAttention.Location = New System.Drawing.Point(23, 89)
        Me.PropPassportAttention.Name = "PropPassportAttention"
        Me.PropPassportAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropPassportAttention.TabIndex = 1
        Me.PropPassportAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label27.Location = New System.Drawing.Point(76, 89)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(134, 23)
        Me.Label27.TabIndex = 37
        Me.Label27.Text = "جواز السفر"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropIDAttention
        '
        Me.PropIDAttention.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropIDAttention.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropIDAttention.Location = New System.Drawing.Point(23, 66)
        Me.PropIDAttention.Name = "PropIDAttention"
        Me.PropIDAttention.Size = New System.Drawing.Size(53, 22)
        Me.PropIDAttention.TabIndex = 0
        Me.PropIDAttention.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label29.Location = New System.Drawing.Point(76, 66)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(134, 23)
        Me.Label29.TabIndex = 35
        Me.Label29.Text = "الهوية"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Nav3
        '
        Me.Nav3.Caption = "القيم الافتراضية للموظف"
        Me.Nav3.Controls.Add(Me.GroupControl7)
        Me.Nav3.Controls.Add(Me.GroupControl6)
        Me.Nav3.Controls.Add(Me.GroupControl5)
        Me.Nav3.Controls.Add(Me.LabelControl11)
        Me.Nav3.Controls.Add(Me.GroupControl3)
        Me.Nav3.ImageOptions.SvgImage = CType(resources.GetObject("Nav3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Nav3.Name = "Nav3"
        Me.Nav3.Size = New System.Drawing.Size(1035, 548)
        '
        'GroupControl7
        '
        Me.GroupControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl7.Controls.Add(Me.PropHousingPolicyPayed)
        Me.GroupControl7.Controls.Add(Me.Label49)
        Me.GroupControl7.Controls.Add(Me.PropHousingPolicy)
        Me.GroupControl7.Controls.Add(Me.Label50)
        Me.GroupControl7.Controls.Add(Me.PropSalaryTransportationPer)
        Me.GroupControl7.Controls.Add(Me.Label43)
        Me.GroupControl7.Location = New System.Drawing.Point(340, 46)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(384, 135)
        Me.GroupControl7.TabIndex = 103
        Me.GroupControl7.Text = "القيم الإفتراضية للدوام"
        '
        'PropHousingPolicyPayed
        '
        Me.PropHousingPolicyPayed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropHousingPolicyPayed.BackColor = System.Drawing.SystemColors.Control
        Me.PropHousingPolicyPayed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropHousingPolicyPayed.FormattingEnabled = True
        Me.PropHousingPolicyPayed.Items.AddRange(New Object() {"يضاف إلى الراتب - إستلام شهري", "لا يضاف إلى الراتب - دفعة مقدمة"})
        Me.PropHousingPolicyPayed.Location = New System.Drawing.Point(23, 91)
        Me.PropHousingPolicyPayed.Name = "PropHousingPolicyPayed"
        Me.PropHousingPolicyPayed.Size = New System.Drawing.Size(222, 22)
        Me.PropHousingPolicyPayed.TabIndex = 288
        '
        'Label49
        '
        Me.Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label49.Location = New System.Drawing.Point(251, 91)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(124, 24)
        Me.Label49.TabIndex = 290
        Me.Label49.Text = "نظام دفع بدل السكن"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropHousingPolicy
        '
        Me.PropHousingPolicy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropHousingPolicy.BackColor = System.Drawing.SystemColors.Control
        Me.PropHousingPolicy.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropHousingPolicy.FormattingEnabled = True
        Me.PropHousingPolicy.Items.AddRange(New Object() {"بدون", "شهر من الأساسي", "شهرين من الأساسي", "ثلاث أشهر من الأساسي", "أربع أشهر من الأساسي", "خمس أشهر من من الأساسي"})
        Me.PropHousingPolicy.Location = New System.Drawing.Point(23, 65)
        Me.PropHousingPolicy.Name = "PropHousingPolicy"
        Me.PropHousingPolicy.Size = New System.Drawing.Size(222, 22)
        Me.PropHousingPolicy.TabIndex = 287
        '
        'Label50
        '
        Me.Label50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label50.Location = New System.Drawing.Point(251, 65)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(124, 24)
        Me.Label50.TabIndex = 289
        Me.Label50.Text = "سياسة بدل السكن"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropSalaryTransportationPer
        '
        Me.PropSalaryTransportationPer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropSalaryTransportationPer.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropSalaryTransportationPer.Location = New System.Drawing.Point(192, 39)
        Me.PropSalaryTransportationPer.Name = "PropSalaryTransportationPer"
        Me.PropSalaryTransportationPer.Size = New System.Drawing.Size(53, 22)
        Me.PropSalaryTransportationPer.TabIndex = 44
        Me.PropSalaryTransportationPer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label43.Location = New System.Drawing.Point(245, 39)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(134, 23)
        Me.Label43.TabIndex = 43
        Me.Label43.Text = "نسبة بدل المواصلات "
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupControl6
        '
        Me.GroupControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl6.Controls.Add(Me.LabelControl12)
        Me.GroupControl6.Controls.Add(Me.PropEndServiceSalaryOther)
        Me.GroupControl6.Controls.Add(Me.PropEndServiceSalaryContact)
        Me.GroupControl6.Controls.Add(Me.PropEndServiceSalaryFood)
        Me.GroupControl6.Controls.Add(Me.PropEndServiceSalaryTransportation)
        Me.GroupControl6.Controls.Add(Me.PropEndServiceSalaryHousing)
        Me.GroupControl6.Controls.Add(Me.Label45)
        Me.GroupControl6.Controls.Add(Me.SeparatorControl5)
        Me.GroupControl6.Controls.Add(Me.PropEndServiceLessYears)
        Me.GroupControl6.Controls.Add(Me.Label48)
        Me.GroupControl6.Location = New System.Drawing.Point(456, 197)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(268, 222)
        Me.GroupControl6.TabIndex = 102
        Me.GroupControl6.Text = "القيم الافتراضية لسياسية نهاية الخدمة"
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.0!)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Location = New System.Drawing.Point(18, 67)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(245, 32)
        Me.LabelControl12.TabIndex = 101
        Me.LabelControl12.Text = "نسببة بدل نهاية الخدمة لشرائح السنوات يتم تثبيتها في الإعدادات لجميع الموظفين"
        '
        'PropEndServiceSalaryOther
        '
        Me.PropEndServiceSalaryOther.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropEndServiceSalaryOther.AutoSize = True
        Me.PropEndServiceSalaryOther.Location = New System.Drawing.Point(13, 173)
        Me.PropEndServiceSalaryOther.Name = "PropEndServiceSalaryOther"
        Me.PropEndServiceSalaryOther.Size = New System.Drawing.Size(79, 17)
        Me.PropEndServiceSalaryOther.TabIndex = 71
        Me.PropEndServiceSalaryOther.Text = "بدلات أخرى"
        Me.PropEndServiceSalaryOther.UseVisualStyleBackColor = True
        '
        'PropEndServiceSalaryContact
        '
        Me.PropEndServiceSalaryContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropEndServiceSalaryContact.AutoSize = True
        Me.PropEndServiceSalaryContact.Location = New System.Drawing.Point(163, 194)
        Me.PropEndServiceSalaryContact.Name = "PropEndServiceSalaryContact"
        Me.PropEndServiceSalaryContact.Size = New System.Drawing.Size(70, 17)
        Me.PropEndServiceSalaryContact.TabIndex = 73
        Me.PropEndServiceSalaryContact.Text = "بدل إتصال"
        Me.PropEndServiceSalaryContact.UseVisualStyleBackColor = True
        '
        'PropEndServiceSalaryFood
        '
        Me.PropEndServiceSalaryFood.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropEndServiceSalaryFood.AutoSize = True
        Me.PropEndServiceSalaryFood.Location = New System.Drawing.Point(17, 154)
        Me.PropEndServiceSalaryFood.Name = "PropEndServiceSalaryFood"
        Me.PropEndServiceSalaryFood.Size = New System.Drawing.Size(75, 17)
        Me.PropEndServiceSalaryFood.TabIndex = 70
        Me.PropEndServiceSalaryFood.Text = "بدل إعاشة"
        Me.PropEndServiceSalaryFood.UseVisualStyleBackColor = True
        '
        'PropEndServiceSalaryTransportation
        '
        Me.PropEndServiceSalaryTransportation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropEndServiceSalaryTransportation.AutoSize = True
        Me.PropEndServiceSalaryTransportation.Location = New System.Drawing.Point(148, 173)
        Me.PropEndServiceSalaryTransportation.Name = "PropEndServiceSalaryTransportation"
        Me.PropEndServiceSalaryTransportation.Size = New System.Drawing.Size(85, 17)
        Me.PropEndServiceSalaryTransportation.TabIndex = 72
        Me.PropEndServiceSalaryTransportation.Text = "بدل مواصلات"
        Me.PropEndServiceSalaryTransportation.UseVisualStyleBackColor = True
        '
        'PropEndServiceSalaryHousing
        '
        Me.PropEndServiceSalaryHousing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropEndServiceSalaryHousing.AutoSize = True
        Me.PropEndServiceSalaryHousing.Location = New System.Drawing.Point(163, 154)
        Me.PropEndServiceSalaryHousing.Name = "PropEndServiceSalaryHousing"
        Me.PropEndServiceSalaryHousing.Size = New System.Drawing.Size(70, 17)
        Me.PropEndServiceSalaryHousing.TabIndex = 69
        Me.PropEndServiceSalaryHousing.Text = "بدل سكن"
        Me.PropEndServiceSalaryHousing.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label45.Location = New System.Drawing.Point(188, 127)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(73, 14)
        Me.Label45.TabIndex = 68
        Me.Label45.Text = "يحتسب على"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeparatorControl5
        '
        Me.SeparatorControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl5.Location = New System.Drawing.Point(7, 124)
        Me.SeparatorControl5.Name = "SeparatorControl5"
        Me.SeparatorControl5.Size = New System.Drawing.Size(213, 24)
        Me.SeparatorControl5.TabIndex = 67
        '
        'PropEndServiceLessYears
        '
        Me.PropEndServiceLessYears.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropEndServiceLessYears.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropEndServiceLessYears.Location = New System.Drawing.Point(39, 39)
        Me.PropEndServiceLessYears.Name = "PropEndServiceLessYears"
        Me.PropEndServiceLessYears.Size = New System.Drawing.Size(53, 22)
        Me.PropEndServiceLessYears.TabIndex = 38
        Me.PropEndServiceLessYears.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label48.Location = New System.Drawing.Point(92, 39)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(170, 23)
        Me.Label48.TabIndex = 37
        Me.Label48.Text = "حد أدني مدة الخدمة"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupControl5
        '
        Me.GroupControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl5.Controls.Add(Me.PropVacationSalaryOther)
        Me.GroupControl5.Controls.Add(Me.PropVacationSalaryContact)
        Me.GroupControl5.Controls.Add(Me.PropVacationSalaryFood)
        Me.GroupControl5.Controls.Add(Me.PropVacationSalaryTransportation)
        Me.GroupControl5.Controls.Add(Me.PropVacationSalaryHousing)
        Me.GroupControl5.Controls.Add(Me.Label44)
        Me.GroupControl5.Controls.Add(Me.SeparatorControl4)
        Me.GroupControl5.Controls.Add(Me.PropVacationForAfter5year)
        Me.GroupControl5.Controls.Add(Me.Label40)
        Me.GroupControl5.Controls.Add(Me.PropVacationFor5year)
        Me.GroupControl5.Controls.Add(Me.Label41)
        Me.GroupControl5.Controls.Add(Me.PropVacationLessYears)
        Me.GroupControl5.Controls.Add(Me.Label42)
        Me.GroupControl5.Location = New System.Drawing.Point(745, 197)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(268, 222)
        Me.GroupControl5.TabIndex = 101
        Me.GroupControl5.Text = "القيم الافتراضية لسياسية الأجازات"
        '
        'PropVacationSalaryOther
        '
        Me.PropVacationSalaryOther.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropVacationSalaryOther.AutoSize = True
        Me.PropVacationSalaryOther.Location = New System.Drawing.Point(13, 173)
        Me.PropVacationSalaryOther.Name = "PropVacationSalaryOther"
        Me.PropVacationSalaryOther.Size = New System.Drawing.Size(79, 17)
        Me.PropVacationSalaryOther.TabIndex = 71
        Me.PropVacationSalaryOther.Text = "بدلات أخرى"
        Me.PropVacationSalaryOther.UseVisualStyleBackColor = True
        '
        'PropVacationSalaryContact
        '
        Me.PropVacationSalaryContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropVacationSalaryContact.AutoSize = True
        Me.PropVacationSalaryContact.Location = New System.Drawing.Point(163, 194)
        Me.PropVacationSalaryContact.Name = "PropVacationSalaryContact"
        Me.PropVacationSalaryContact.Size = New System.Drawing.Size(70, 17)
        Me.PropVacationSalaryContact.TabIndex = 73
        Me.PropVacationSalaryContact.Text = "بدل إتصال"
        Me.PropVacationSalaryContact.UseVisualStyleBackColor = True
        '
        'PropVacationSalaryFood
        '
        Me.PropVacationSalaryFood.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropVacationSalaryFood.AutoSize = True
        Me.PropVacationSalaryFood.Location = New System.Drawing.Point(17, 154)
        Me.PropVacationSalaryFood.Name = "PropVacationSalaryFood"
        Me.PropVacationSalaryFood.Size = New System.Drawing.Size(75, 17)
        Me.PropVacationSalaryFood.TabIndex = 70
        Me.PropVacationSalaryFood.Text = "بدل إعاشة"
        Me.PropVacationSalaryFood.UseVisualStyleBackColor = True
        '
        'PropVacationSalaryTransportation
        '
        Me.PropVacationSalaryTransportation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropVacationSalaryTransportation.AutoSize = True
        Me.PropVacationSalaryTransportation.Location = New System.Drawing.Point(148, 173)
        Me.PropVacationSalaryTransportation.Name = "PropVacationSalaryTransportation"
        Me.PropVacationSalaryTransportation.Size = New System.Drawing.Size(85, 17)
        Me.PropVacationSalaryTransportation.TabIndex = 72
        Me.PropVacationSalaryTransportation.Text = "بدل مواصلات"
        Me.PropVacationSalaryTransportation.UseVisualStyleBackColor = True
        '
        'PropVacationSalaryHousing
        '
        Me.PropVacationSalaryHousing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropVacationSalaryHousing.AutoSize = True
        Me.PropVacationSalaryHousing.Location = New System.Drawing.Point(163, 154)
        Me.PropVacationSalaryHousing.Name = "PropVacationSalaryHousing"
        Me.PropVacationSalaryHousing.Size = New System.Drawing.Size(70, 17)
        Me.PropVacationSalaryHousing.TabIndex = 69
        Me.PropVacationSalaryHousing.Text = "بدل سكن"
        Me.PropVacationSalaryHousing.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label44.Location = New System.Drawing.Point(188, 127)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(73, 14)
        Me.Label44.TabIndex = 68
        Me.Label44.Text = "يحتسب على"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeparatorControl4
        '
        Me.SeparatorControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl4.Location = New System.Drawing.Point(7, 124)
        Me.SeparatorControl4.Name = "SeparatorControl4"
        Me.SeparatorControl4.Size = New System.Drawing.Size(213, 24)
        Me.SeparatorControl4.TabIndex = 67
        '
        'PropVacationForAfter5year
        '
        Me.PropVacationForAfter5year.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropVacationForAfter5year.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropVacationForAfter5year.Location = New System.Drawing.Point(39, 91)
        Me.PropVacationForAfter5year.Name = "PropVacationForAfter5year"
        Me.PropVacationForAfter5year.Size = New System.Drawing.Size(53, 22)
        Me.PropVacationForAfter5year.TabIndex = 42
        Me.PropVacationForAfter5year.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label40.Location = New System.Drawing.Point(92, 91)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(170, 23)
        Me.Label40.TabIndex = 41
        Me.Label40.Text = "عدد الأيام لأكثر من 5 سنوات "
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropVacationFor5year
        '
        Me.PropVacationFor5year.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropVacationFor5year.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropVacationFor5year.Location = New System.Drawing.Point(39, 65)
        Me.PropVacationFor5year.Name = "PropVacationFor5year"
        Me.PropVacationFor5year.Size = New System.Drawing.Size(53, 22)
        Me.PropVacationFor5year.TabIndex = 40
        Me.PropVacationFor5year.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label41.Location = New System.Drawing.Point(92, 65)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(170, 23)
        Me.Label41.TabIndex = 39
        Me.Label41.Text = "عدد الأيام لـ5 سنوات الأولى"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropVacationLessYears
        '
        Me.PropVacationLessYears.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropVacationLessYears.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropVacationLessYears.Location = New System.Drawing.Point(39, 39)
        Me.PropVacationLessYears.Name = "PropVacationLessYears"
        Me.PropVacationLessYears.Size = New System.Drawing.Size(53, 22)
        Me.PropVacationLessYears.TabIndex = 38
        Me.PropVacationLessYears.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label42.Location = New System.Drawing.Point(92, 39)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(170, 23)
        Me.Label42.TabIndex = 37
        Me.Label42.Text = "حد أدني مدة الخدمة"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl11.Location = New System.Drawing.Point(402, 6)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(615, 20)
        Me.LabelControl11.TabIndex = 100
        Me.LabelControl11.Text = "عند إضافة موظف جديد يتم إضافة هذه القيم للملف بشكل إفتراضي مع إمكانية التعديل لك" &
    "ل موظف "
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.PropAbsenceAverage)
        Me.GroupControl3.Controls.Add(Me.Label37)
        Me.GroupControl3.Controls.Add(Me.PropOvertimeAverage)
        Me.GroupControl3.Controls.Add(Me.Label35)
        Me.GroupControl3.Controls.Add(Me.PropWorkingHours)
        Me.GroupControl3.Controls.Add(Me.Label34)
        Me.GroupControl3.Location = New System.Drawing.Point(745, 46)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(268, 135)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "القيم الإفتراضية للدوام"
        '
        'PropAbsenceAverage
        '
        Me.PropAbsenceAverage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropAbsenceAverage.DecimalPlaces = 2
        Me.PropAbsenceAverage.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropAbsenceAverage.Location = New System.Drawing.Point(75, 91)
        Me.PropAbsenceAverage.Name = "PropAbsenceAverage"
        Me.PropAbsenceAverage.Size = New System.Drawing.Size(53, 22)
        Me.PropAbsenceAverage.TabIndex = 42
        Me.PropAbsenceAverage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label37.Location = New System.Drawing.Point(128, 91)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(134, 23)
        Me.Label37.TabIndex = 41
        Me.Label37.Text = "معدل حساب الغياب"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropOvertimeAverage
        '
        Me.PropOvertimeAverage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropOvertimeAverage.DecimalPlaces = 2
        Me.PropOvertimeAverage.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropOvertimeAverage.Location = New System.Drawing.Point(75, 65)
        Me.PropOvertimeAverage.Name = "PropOvertimeAverage"
        Me.PropOvertimeAverage.Size = New System.Drawing.Size(53, 22)
        Me.PropOvertimeAverage.TabIndex = 40
        Me.PropOvertimeAverage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label35.Location = New System.Drawing.Point(128, 65)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(134, 23)
        Me.Label35.TabIndex = 39
        Me.Label35.Text = "معدل حساب الإضافي"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropWorkingHours
        '
        Me.PropWorkingHours.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropWorkingHours.DecimalPlaces = 2
        Me.PropWorkingHours.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropWorkingHours.Location = New System.Drawing.Point(75, 39)
        Me.PropWorkingHours.Name = "PropWorkingHours"
        Me.PropWorkingHours.Size = New System.Drawing.Size(53, 22)
        Me.PropWorkingHours.TabIndex = 38
        Me.PropWorkingHours.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label34.Location = New System.Drawing.Point(128, 39)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(134, 23)
        Me.Label34.TabIndex = 37
        Me.Label34.Text = "عدد ساعات العمل"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Nav5
        '
        Me.Nav5.Caption = "إعدادات التشغيل الأساسية"
        Me.Nav5.Controls.Add(Me.GroupControl10)
        Me.Nav5.Controls.Add(Me.GroupControl9)
        Me.Nav5.Controls.Add(Me.GroupControl8)
        Me.Nav5.Controls.Add(Me.GroupControl4)
        Me.Nav5.ImageOptions.SvgImage = CType(resources.GetObject("Nav5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Nav5.Name = "Nav5"
        Me.Nav5.Size = New System.Drawing.Size(1035, 548)
        '
        'GroupControl10
        '
        Me.GroupControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl10.Controls.Add(Me.LoadListes)
        Me.GroupControl10.Controls.Add(Me.PropOvertimeDivision)
        Me.GroupControl10.Location = New System.Drawing.Point(408, 3)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(350, 217)
        Me.GroupControl10.TabIndex = 3
        Me.GroupControl10.Text = "إعدادات إضافية"
        '
        'LoadListes
        '
        Me.LoadListes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LoadListes.AutoSize = True
        Me.LoadListes.Location = New System.Drawing.Point(112, 59)
        Me.LoadListes.Name = "LoadListes"
        Me.LoadListes.Size = New System.Drawing.Size(228, 17)
        Me.LoadListes.TabIndex = 5
        Me.LoadListes.Text = "تحميل البيانات الفرعية مع استعراض الموظف"
        Me.LoadListes.UseVisualStyleBackColor = True
        '
        'PropOvertimeDivision
        '
        Me.PropOvertimeDivision.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropOvertimeDivision.AutoSize = True
        Me.PropOvertimeDivision.Location = New System.Drawing.Point(44, 37)
        Me.PropOvertimeDivision.Name = "PropOvertimeDivision"
        Me.PropOvertimeDivision.Size = New System.Drawing.Size(296, 17)
        Me.PropOvertimeDivision.TabIndex = 4
        Me.PropOvertimeDivision.Text = "احتساب ساعات الإضافي ما يزيد عن 1 على الأساسي فقط"
        Me.PropOvertimeDivision.UseVisualStyleBackColor = True
        '
        'GroupControl9
        '
        Me.GroupControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl9.Controls.Add(Me.PropEndServiceForAfter5year)
        Me.GroupControl9.Controls.Add(Me.PropEndServiceFor5year)
        Me.GroupControl9.Controls.Add(Me.Label3)
        Me.GroupControl9.Controls.Add(Me.Label64)
        Me.GroupControl9.Controls.Add(Me.PropMaximumTransportation)
        Me.GroupControl9.Controls.Add(Me.Label62)
        Me.GroupControl9.Controls.Add(Me.PropMinimumTransportation)
        Me.GroupControl9.Controls.Add(Me.Label63)
        Me.GroupControl9.Location = New System.Drawing.Point(408, 378)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(624, 105)
        Me.GroupControl9.TabIndex = 2
        Me.GroupControl9.Text = "أخرى"
        '
        'PropEndServiceForAfter5year
        '
        Me.PropEndServiceForAfter5year.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropEndServiceForAfter5year.DecimalPlaces = 2
        Me.PropEndServiceForAfter5year.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropEndServiceForAfter5year.Location = New System.Drawing.Point(40, 62)
        Me.PropEndServiceForAfter5year.Name = "PropEndServiceForAfter5year"
        Me.PropEndServiceForAfter5year.Size = New System.Drawing.Size(53, 22)
        Me.PropEndServiceForAfter5year.TabIndex = 3
        Me.PropEndServiceForAfter5year.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PropEndServiceForAfter5year.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'PropEndServiceFor5year
        '
        Me.PropEndServiceFor5year.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropEndServiceFor5year.DecimalPlaces = 2
        Me.PropEndServiceFor5year.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropEndServiceFor5year.Location = New System.Drawing.Point(40, 36)
        Me.PropEndServiceFor5year.Name = "PropEndServiceFor5year"
        Me.PropEndServiceFor5year.Size = New System.Drawing.Size(53, 22)
        Me.PropEndServiceFor5year.TabIndex = 2
        Me.PropEndServiceFor5year.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PropEndServiceFor5year.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(96, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(254, 22)
        Me.Label3.TabIndex = 304
        Me.Label3.Text = "عدد الأيام بدل نهاية الخدمة لبعد 5 سنوات الأولى"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label64.Location = New System.Drawing.Point(96, 36)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(254, 22)
        Me.Label64.TabIndex = 302
        Me.Label64.Text = "عدد الأيام  بدل نهاية الخدمة ل 5 سنوات الأولى"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropMaximumTransportation
        '
        Me.PropMaximumTransportation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropMaximumTransportation.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropMaximumTransportation.Location = New System.Drawing.Point(357, 61)
        Me.PropMaximumTransportation.Name = "PropMaximumTransportation"
        Me.PropMaximumTransportation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PropMaximumTransportation.Size = New System.Drawing.Size(94, 22)
        Me.PropMaximumTransportation.TabIndex = 1
        '
        'Label62
        '
        Me.Label62.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label62.Location = New System.Drawing.Point(457, 61)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(142, 22)
        Me.Label62.TabIndex = 299
        Me.Label62.Text = "حد أعلى بدل المواصلات"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropMinimumTransportation
        '
        Me.PropMinimumTransportation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropMinimumTransportation.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropMinimumTransportation.Location = New System.Drawing.Point(357, 35)
        Me.PropMinimumTransportation.Name = "PropMinimumTransportation"
        Me.PropMinimumTransportation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PropMinimumTransportation.Size = New System.Drawing.Size(94, 22)
        Me.PropMinimumTransportation.TabIndex = 0
        '
        'Label63
        '
        Me.Label63.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label63.Location = New System.Drawing.Point(457, 35)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(142, 22)
        Me.Label63.TabIndex = 297
        Me.Label63.Text = "حد أدنى بدل المواصلات"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupControl8
        '
        Me.GroupControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl8.Controls.Add(Me.PropColumnCutName)
        Me.GroupControl8.Controls.Add(Me.Label60)
        Me.GroupControl8.Controls.Add(Me.PropColumnAddName)
        Me.GroupControl8.Controls.Add(Me.Label59)
        Me.GroupControl8.Controls.Add(Me.PropLocationInsert)
        Me.GroupControl8.Controls.Add(Me.Label58)
        Me.GroupControl8.Controls.Add(Me.PropDayesEffect)
        Me.GroupControl8.Controls.Add(Me.Label57)
        Me.GroupControl8.Location = New System.Drawing.Point(408, 226)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(623, 145)
        Me.GroupControl8.TabIndex = 1
        Me.GroupControl8.Text = "إعدادات الرواتب"
        '
        'PropColumnCutName
        '
        Me.PropColumnCutName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropColumnCutName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropColumnCutName.Location = New System.Drawing.Point(263, 113)
        Me.PropColumnCutName.Name = "PropColumnCutName"
        Me.PropColumnCutName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PropColumnCutName.Size = New System.Drawing.Size(94, 22)
        Me.PropColumnCutName.TabIndex = 4
        '
        'Label60
        '
        Me.Label60.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label60.Location = New System.Drawing.Point(363, 113)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(254, 22)
        Me.Label60.TabIndex = 297
        Me.Label60.Text = "اسم العمود استقطاعات أخرى في كشف الرواتب"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropColumnAddName
        '
        Me.PropColumnAddName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropColumnAddName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropColumnAddName.Location = New System.Drawing.Point(263, 88)
        Me.PropColumnAddName.Name = "PropColumnAddName"
        Me.PropColumnAddName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PropColumnAddName.Size = New System.Drawing.Size(94, 22)
        Me.PropColumnAddName.TabIndex = 2
        '
        'Label59
        '
        Me.Label59.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label59.Location = New System.Drawing.Point(363, 88)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(254, 22)
        Me.Label59.TabIndex = 295
        Me.Label59.Text = "اسم العمود إضافات اخرى في كشف الرواتب"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropLocationInsert
        '
        Me.PropLocationInsert.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropLocationInsert.BackColor = System.Drawing.SystemColors.Control
        Me.PropLocationInsert.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PropLocationInsert.FormattingEnabled = True
        Me.PropLocationInsert.Items.AddRange(New Object() {"تثبيت أخر موقع في شاشة الحساب", "إدراج الموقع المعين في ملف العامل عند تسجيل الروات"})
        Me.PropLocationInsert.Location = New System.Drawing.Point(56, 62)
        Me.PropLocationInsert.Name = "PropLocationInsert"
        Me.PropLocationInsert.Size = New System.Drawing.Size(301, 22)
        Me.PropLocationInsert.TabIndex = 1
        '
        'Label58
        '
        Me.Label58.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label58.Location = New System.Drawing.Point(363, 62)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(253, 22)
        Me.Label58.TabIndex = 293
    End Sub

End Class

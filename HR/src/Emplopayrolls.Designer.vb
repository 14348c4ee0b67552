<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Emplopayrolls
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EmploGID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PayrollID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PayrollEmploSeq = New System.Windows.Forms.TextBox()
        Me.EmploName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PayrollYear = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PayrollMonthName = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PayrollCostCenterName = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PayrollInDayes = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PayrollSalaryBasic = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PayrollSalaryHousing = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PayrollSalaryTransportation = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PayrollSalaryFood = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PayrollSalaryContact = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PayrollSalaryOther = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PayrollTotalSalary = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PayrollOvertimeHours = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PayrollOvertimeAmount = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PayrollReward = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PayrollOtherAdds = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PayrollTotalAdds = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PayrollEmploAbsenceDay = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PayrollEmploAbsenceAmount = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PayrollPunishment = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PayrollDelay = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PayrollLoans = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PayrollTotalLoans = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PayrollEmploSocialSecurity = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PayrollCompSocialSecurity = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PayrollOtherCut = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PayrollTotalCut = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PayrollNet = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PayrollPaymentMethod = New System.Windows.Forms.TextBox()
        Me.Aproved = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PayrollMemo = New System.Windows.Forms.TextBox()
        Me.PayrollMonthNum = New System.Windows.Forms.TextBox()
        Me.PayrollCostCenterID = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Size = New System.Drawing.Size(760, 40)
        Me.Panel1.Name = "Panel1"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(430, 5)
        Me.Label1.Size = New System.Drawing.Size(320, 30)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Text = "راتب شهر لموظف"
        Me.Label1.Name = "Label1"
        '
        'hala2
        '
        Me.hala2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.hala2.ForeColor = System.Drawing.Color.White
        Me.hala2.Location = New System.Drawing.Point(15, 5)
        Me.hala2.Size = New System.Drawing.Size(133, 30)
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.hala2.Name = "hala2"
        '
        'hala
        '
        Me.hala.Location = New System.Drawing.Point(10, 45)
        Me.hala.Size = New System.Drawing.Size(47, 22)
        Me.hala.Text = "new"
        Me.hala.Visible = False
        Me.hala.Name = "hala"
        '
        'oto
        '
        Me.oto.Location = New System.Drawing.Point(60, 45)
        Me.oto.Size = New System.Drawing.Size(47, 22)
        Me.oto.Visible = False
        Me.oto.Name = "oto"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(610, 55)
        Me.Label2.Size = New System.Drawing.Size(140, 18)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Text = "الموظف"
        Me.Label2.Name = "Label2"
        '
        'EmploGID
        '
        Me.EmploGID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploGID.BackColor = System.Drawing.SystemColors.Control
        Me.EmploGID.ReadOnly = True
        Me.EmploGID.TabStop = False
        Me.EmploGID.Location = New System.Drawing.Point(510, 52)
        Me.EmploGID.Size = New System.Drawing.Size(90, 22)
        Me.EmploGID.Name = "EmploGID"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(610, 87)
        Me.Label3.Size = New System.Drawing.Size(140, 18)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Text = "رقم الراتب"
        Me.Label3.Name = "Label3"
        '
        'PayrollID
        '
        Me.PayrollID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollID.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollID.ReadOnly = True
        Me.PayrollID.TabStop = False
        Me.PayrollID.Location = New System.Drawing.Point(400, 84)
        Me.PayrollID.Size = New System.Drawing.Size(200, 22)
        Me.PayrollID.Name = "PayrollID"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(240, 87)
        Me.Label4.Size = New System.Drawing.Size(150, 18)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Text = "مسلسل الموظف"
        Me.Label4.Name = "Label4"
        '
        'PayrollEmploSeq
        '
        Me.PayrollEmploSeq.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollEmploSeq.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollEmploSeq.ReadOnly = True
        Me.PayrollEmploSeq.TabStop = False
        Me.PayrollEmploSeq.Location = New System.Drawing.Point(30, 84)
        Me.PayrollEmploSeq.Size = New System.Drawing.Size(200, 22)
        Me.PayrollEmploSeq.Name = "PayrollEmploSeq"
        '
        'EmploName
        '
        Me.EmploName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploName.BackColor = System.Drawing.SystemColors.Control
        Me.EmploName.ReadOnly = True
        Me.EmploName.TabStop = False
        Me.EmploName.Location = New System.Drawing.Point(240, 52)
        Me.EmploName.Size = New System.Drawing.Size(260, 22)
        Me.EmploName.Name = "EmploName"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(610, 119)
        Me.Label5.Size = New System.Drawing.Size(140, 18)
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Text = "السنة"
        Me.Label5.Name = "Label5"
        '
        'PayrollYear
        '
        Me.PayrollYear.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollYear.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollYear.ReadOnly = True
        Me.PayrollYear.TabStop = False
        Me.PayrollYear.Location = New System.Drawing.Point(400, 116)
        Me.PayrollYear.Size = New System.Drawing.Size(200, 22)
        Me.PayrollYear.Name = "PayrollYear"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(240, 119)
        Me.Label6.Size = New System.Drawing.Size(150, 18)
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Text = "الشهر"
        Me.Label6.Name = "Label6"
        '
        'PayrollMonthName
        '
        Me.PayrollMonthName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollMonthName.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollMonthName.ReadOnly = True
        Me.PayrollMonthName.TabStop = False
        Me.PayrollMonthName.Location = New System.Drawing.Point(30, 116)
        Me.PayrollMonthName.Size = New System.Drawing.Size(200, 22)
        Me.PayrollMonthName.Name = "PayrollMonthName"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(610, 149)
        Me.Label7.Size = New System.Drawing.Size(140, 18)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Text = "موقع العمل"
        Me.Label7.Name = "Label7"
        '
        'PayrollCostCenterName
        '
        Me.PayrollCostCenterName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollCostCenterName.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollCostCenterName.ReadOnly = True
        Me.PayrollCostCenterName.TabStop = False
        Me.PayrollCostCenterName.Location = New System.Drawing.Point(400, 146)
        Me.PayrollCostCenterName.Size = New System.Drawing.Size(200, 22)
        Me.PayrollCostCenterName.Name = "PayrollCostCenterName"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(240, 149)
        Me.Label8.Size = New System.Drawing.Size(150, 18)
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Text = "أيام العمل"
        Me.Label8.Name = "Label8"
        '
        'PayrollInDayes
        '
        Me.PayrollInDayes.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollInDayes.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollInDayes.ReadOnly = True
        Me.PayrollInDayes.TabStop = False
        Me.PayrollInDayes.Location = New System.Drawing.Point(30, 146)
        Me.PayrollInDayes.Size = New System.Drawing.Size(200, 22)
        Me.PayrollInDayes.Name = "PayrollInDayes"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(610, 179)
        Me.Label9.Size = New System.Drawing.Size(140, 18)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Text = "الراتب الأساسي"
        Me.Label9.Name = "Label9"
        '
        'PayrollSalaryBasic
        '
        Me.PayrollSalaryBasic.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollSalaryBasic.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollSalaryBasic.ReadOnly = True
        Me.PayrollSalaryBasic.TabStop = False
        Me.PayrollSalaryBasic.Location = New System.Drawing.Point(400, 176)
        Me.PayrollSalaryBasic.Size = New System.Drawing.Size(200, 22)
        Me.PayrollSalaryBasic.Name = "PayrollSalaryBasic"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(240, 179)
        Me.Label10.Size = New System.Drawing.Size(150, 18)
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Text = "بدل السكن"
        Me.Label10.Name = "Label10"
        '
        'PayrollSalaryHousing
        '
        Me.PayrollSalaryHousing.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollSalaryHousing.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollSalaryHousing.ReadOnly = True
        Me.PayrollSalaryHousing.TabStop = False
        Me.PayrollSalaryHousing.Location = New System.Drawing.Point(30, 176)
        Me.PayrollSalaryHousing.Size = New System.Drawing.Size(200, 22)
        Me.PayrollSalaryHousing.Name = "PayrollSalaryHousing"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(610, 209)
        Me.Label11.Size = New System.Drawing.Size(140, 18)
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Text = "بدل النقل"
        Me.Label11.Name = "Label11"
        '
        'PayrollSalaryTransportation
        '
        Me.PayrollSalaryTransportation.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollSalaryTransportation.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollSalaryTransportation.ReadOnly = True
        Me.PayrollSalaryTransportation.TabStop = False
        Me.PayrollSalaryTransportation.Location = New System.Drawing.Point(400, 206)
        Me.PayrollSalaryTransportation.Size = New System.Drawing.Size(200, 22)
        Me.PayrollSalaryTransportation.Name = "PayrollSalaryTransportation"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(240, 209)
        Me.Label12.Size = New System.Drawing.Size(150, 18)
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Text = "بدل الطعام"
        Me.Label12.Name = "Label12"
        '
        'PayrollSalaryFood
        '
        Me.PayrollSalaryFood.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollSalaryFood.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollSalaryFood.ReadOnly = True
        Me.PayrollSalaryFood.TabStop = False
        Me.PayrollSalaryFood.Location = New System.Drawing.Point(30, 206)
        Me.PayrollSalaryFood.Size = New System.Drawing.Size(200, 22)
        Me.PayrollSalaryFood.Name = "PayrollSalaryFood"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(610, 239)
        Me.Label13.Size = New System.Drawing.Size(140, 18)
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Text = "بدل الاتصال"
        Me.Label13.Name = "Label13"
        '
        'PayrollSalaryContact
        '
        Me.PayrollSalaryContact.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollSalaryContact.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollSalaryContact.ReadOnly = True
        Me.PayrollSalaryContact.TabStop = False
        Me.PayrollSalaryContact.Location = New System.Drawing.Point(400, 236)
        Me.PayrollSalaryContact.Size = New System.Drawing.Size(200, 22)
        Me.PayrollSalaryContact.Name = "PayrollSalaryContact"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(240, 239)
        Me.Label14.Size = New System.Drawing.Size(150, 18)
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Text = "بدلات أخرى"
        Me.Label14.Name = "Label14"
        '
        'PayrollSalaryOther
        '
        Me.PayrollSalaryOther.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollSalaryOther.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollSalaryOther.ReadOnly = True
        Me.PayrollSalaryOther.TabStop = False
        Me.PayrollSalaryOther.Location = New System.Drawing.Point(30, 236)
        Me.PayrollSalaryOther.Size = New System.Drawing.Size(200, 22)
        Me.PayrollSalaryOther.Name = "PayrollSalaryOther"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(610, 269)
        Me.Label15.Size = New System.Drawing.Size(140, 18)
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.Text = "إجمالي الراتب"
        Me.Label15.Name = "Label15"
        '
        'PayrollTotalSalary
        '
        Me.PayrollTotalSalary.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollTotalSalary.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollTotalSalary.ReadOnly = True
        Me.PayrollTotalSalary.TabStop = False
        Me.PayrollTotalSalary.Location = New System.Drawing.Point(400, 266)
        Me.PayrollTotalSalary.Size = New System.Drawing.Size(200, 22)
        Me.PayrollTotalSalary.Name = "PayrollTotalSalary"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(240, 269)
        Me.Label16.Size = New System.Drawing.Size(150, 18)
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Text = "ساعات الإضافي"
        Me.Label16.Name = "Label16"
        '
        'PayrollOvertimeHours
        '
        Me.PayrollOvertimeHours.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollOvertimeHours.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollOvertimeHours.ReadOnly = True
        Me.PayrollOvertimeHours.TabStop = False
        Me.PayrollOvertimeHours.Location = New System.Drawing.Point(30, 266)
        Me.PayrollOvertimeHours.Size = New System.Drawing.Size(200, 22)
        Me.PayrollOvertimeHours.Name = "PayrollOvertimeHours"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(610, 299)
        Me.Label17.Size = New System.Drawing.Size(140, 18)
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Text = "مبلغ الإضافي"
        Me.Label17.Name = "Label17"
        '
        'PayrollOvertimeAmount
        '
        Me.PayrollOvertimeAmount.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollOvertimeAmount.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollOvertimeAmount.ReadOnly = True
        Me.PayrollOvertimeAmount.TabStop = False
        Me.PayrollOvertimeAmount.Location = New System.Drawing.Point(400, 296)
        Me.PayrollOvertimeAmount.Size = New System.Drawing.Size(200, 22)
        Me.PayrollOvertimeAmount.Name = "PayrollOvertimeAmount"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(240, 299)
        Me.Label18.Size = New System.Drawing.Size(150, 18)
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label18.Text = "المكافآت"
        Me.Label18.Name = "Label18"
        '
        'PayrollReward
        '
        Me.PayrollReward.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollReward.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollReward.ReadOnly = True
        Me.PayrollReward.TabStop = False
        Me.PayrollReward.Location = New System.Drawing.Point(30, 296)
        Me.PayrollReward.Size = New System.Drawing.Size(200, 22)
        Me.PayrollReward.Name = "PayrollReward"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(610, 329)
        Me.Label19.Size = New System.Drawing.Size(140, 18)
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label19.Text = "إضافات أخرى"
        Me.Label19.Name = "Label19"
        '
        'PayrollOtherAdds
        '
        Me.PayrollOtherAdds.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollOtherAdds.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollOtherAdds.ReadOnly = True
        Me.PayrollOtherAdds.TabStop = False
        Me.PayrollOtherAdds.Location = New System.Drawing.Point(400, 326)
        Me.PayrollOtherAdds.Size = New System.Drawing.Size(200, 22)
        Me.PayrollOtherAdds.Name = "PayrollOtherAdds"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(240, 329)
        Me.Label20.Size = New System.Drawing.Size(150, 18)
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label20.Text = "إجمالي الإضافات"
        Me.Label20.Name = "Label20"
        '
        'PayrollTotalAdds
        '
        Me.PayrollTotalAdds.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollTotalAdds.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollTotalAdds.ReadOnly = True
        Me.PayrollTotalAdds.TabStop = False
        Me.PayrollTotalAdds.Location = New System.Drawing.Point(30, 326)
        Me.PayrollTotalAdds.Size = New System.Drawing.Size(200, 22)
        Me.PayrollTotalAdds.Name = "PayrollTotalAdds"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(610, 359)
        Me.Label21.Size = New System.Drawing.Size(140, 18)
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label21.Text = "أيام الغياب"
        Me.Label21.Name = "Label21"
        '
        'PayrollEmploAbsenceDay
        '
        Me.PayrollEmploAbsenceDay.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollEmploAbsenceDay.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollEmploAbsenceDay.ReadOnly = True
        Me.PayrollEmploAbsenceDay.TabStop = False
        Me.PayrollEmploAbsenceDay.Location = New System.Drawing.Point(400, 356)
        Me.PayrollEmploAbsenceDay.Size = New System.Drawing.Size(200, 22)
        Me.PayrollEmploAbsenceDay.Name = "PayrollEmploAbsenceDay"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(240, 359)
        Me.Label22.Size = New System.Drawing.Size(150, 18)
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label22.Text = "خصم الغياب"
        Me.Label22.Name = "Label22"
        '
        'PayrollEmploAbsenceAmount
        '
        Me.PayrollEmploAbsenceAmount.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollEmploAbsenceAmount.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollEmploAbsenceAmount.ReadOnly = True
        Me.PayrollEmploAbsenceAmount.TabStop = False
        Me.PayrollEmploAbsenceAmount.Location = New System.Drawing.Point(30, 356)
        Me.PayrollEmploAbsenceAmount.Size = New System.Drawing.Size(200, 22)
        Me.PayrollEmploAbsenceAmount.Name = "PayrollEmploAbsenceAmount"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(610, 389)
        Me.Label23.Size = New System.Drawing.Size(140, 18)
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.Text = "الجزاءات"
        Me.Label23.Name = "Label23"
        '
        'PayrollPunishment
        '
        Me.PayrollPunishment.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollPunishment.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollPunishment.ReadOnly = True
        Me.PayrollPunishment.TabStop = False
        Me.PayrollPunishment.Location = New System.Drawing.Point(400, 386)
        Me.PayrollPunishment.Size = New System.Drawing.Size(200, 22)
        Me.PayrollPunishment.Name = "PayrollPunishment"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(240, 389)
        Me.Label24.Size = New System.Drawing.Size(150, 18)
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label24.Text = "التأخير"
        Me.Label24.Name = "Label24"
        '
        'PayrollDelay
        '
        Me.PayrollDelay.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollDelay.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollDelay.ReadOnly = True
        Me.PayrollDelay.TabStop = False
        Me.PayrollDelay.Location = New System.Drawing.Point(30, 386)
        Me.PayrollDelay.Size = New System.Drawing.Size(200, 22)
        Me.PayrollDelay.Name = "PayrollDelay"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(610, 419)
        Me.Label25.Size = New System.Drawing.Size(140, 18)
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label25.Text = "قسط السلفة"
        Me.Label25.Name = "Label25"
        '
        'PayrollLoans
        '
        Me.PayrollLoans.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollLoans.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollLoans.ReadOnly = True
        Me.PayrollLoans.TabStop = False
        Me.PayrollLoans.Location = New System.Drawing.Point(400, 416)
        Me.PayrollLoans.Size = New System.Drawing.Size(200, 22)
        Me.PayrollLoans.Name = "PayrollLoans"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(240, 419)
        Me.Label26.Size = New System.Drawing.Size(150, 18)
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label26.Text = "رصيد السلف"
        Me.Label26.Name = "Label26"
        '
        'PayrollTotalLoans
        '
        Me.PayrollTotalLoans.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollTotalLoans.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollTotalLoans.ReadOnly = True
        Me.PayrollTotalLoans.TabStop = False
        Me.PayrollTotalLoans.Location = New System.Drawing.Point(30, 416)
        Me.PayrollTotalLoans.Size = New System.Drawing.Size(200, 22)
        Me.PayrollTotalLoans.Name = "PayrollTotalLoans"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(610, 449)
        Me.Label27.Size = New System.Drawing.Size(140, 18)
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label27.Text = "تأمينات الموظف"
        Me.Label27.Name = "Label27"
        '
        'PayrollEmploSocialSecurity
        '
        Me.PayrollEmploSocialSecurity.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollEmploSocialSecurity.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollEmploSocialSecurity.ReadOnly = True
        Me.PayrollEmploSocialSecurity.TabStop = False
        Me.PayrollEmploSocialSecurity.Location = New System.Drawing.Point(400, 446)
        Me.PayrollEmploSocialSecurity.Size = New System.Drawing.Size(200, 22)
        Me.PayrollEmploSocialSecurity.Name = "PayrollEmploSocialSecurity"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(240, 449)
        Me.Label28.Size = New System.Drawing.Size(150, 18)
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label28.Text = "تأمينات الشركة"
        Me.Label28.Name = "Label28"
        '
        'PayrollCompSocialSecurity
        '
        Me.PayrollCompSocialSecurity.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollCompSocialSecurity.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollCompSocialSecurity.ReadOnly = True
        Me.PayrollCompSocialSecurity.TabStop = False
        Me.PayrollCompSocialSecurity.Location = New System.Drawing.Point(30, 446)
        Me.PayrollCompSocialSecurity.Size = New System.Drawing.Size(200, 22)
        Me.PayrollCompSocialSecurity.Name = "PayrollCompSocialSecurity"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(610, 479)
        Me.Label29.Size = New System.Drawing.Size(140, 18)
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label29.Text = "خصومات أخرى"
        Me.Label29.Name = "Label29"
        '
        'PayrollOtherCut
        '
        Me.PayrollOtherCut.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollOtherCut.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollOtherCut.ReadOnly = True
        Me.PayrollOtherCut.TabStop = False
        Me.PayrollOtherCut.Location = New System.Drawing.Point(400, 476)
        Me.PayrollOtherCut.Size = New System.Drawing.Size(200, 22)
        Me.PayrollOtherCut.Name = "PayrollOtherCut"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(240, 479)
        Me.Label30.Size = New System.Drawing.Size(150, 18)
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label30.Text = "إجمالي الخصومات"
        Me.Label30.Name = "Label30"
        '
        'PayrollTotalCut
        '
        Me.PayrollTotalCut.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollTotalCut.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollTotalCut.ReadOnly = True
        Me.PayrollTotalCut.TabStop = False
        Me.PayrollTotalCut.Location = New System.Drawing.Point(30, 476)
        Me.PayrollTotalCut.Size = New System.Drawing.Size(200, 22)
        Me.PayrollTotalCut.Name = "PayrollTotalCut"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(610, 509)
        Me.Label31.Size = New System.Drawing.Size(140, 18)
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label31.Text = "صافي الراتب"
        Me.Label31.Name = "Label31"
        '
        'PayrollNet
        '
        Me.PayrollNet.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollNet.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollNet.ReadOnly = True
        Me.PayrollNet.TabStop = False
        Me.PayrollNet.Location = New System.Drawing.Point(400, 506)
        Me.PayrollNet.Size = New System.Drawing.Size(200, 22)
        Me.PayrollNet.Name = "PayrollNet"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(240, 509)
        Me.Label32.Size = New System.Drawing.Size(150, 18)
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label32.Text = "طريقة الدفع"
        Me.Label32.Name = "Label32"
        '
        'PayrollPaymentMethod
        '
        Me.PayrollPaymentMethod.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollPaymentMethod.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollPaymentMethod.ReadOnly = True
        Me.PayrollPaymentMethod.TabStop = False
        Me.PayrollPaymentMethod.Location = New System.Drawing.Point(30, 506)
        Me.PayrollPaymentMethod.Size = New System.Drawing.Size(200, 22)
        Me.PayrollPaymentMethod.Name = "PayrollPaymentMethod"
        '
        'Aproved
        '
        Me.Aproved.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Aproved.AutoCheck = False
        Me.Aproved.TabStop = False
        Me.Aproved.Location = New System.Drawing.Point(400, 536)
        Me.Aproved.Size = New System.Drawing.Size(200, 22)
        Me.Aproved.Text = "معتمد"
        Me.Aproved.Name = "Aproved"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(610, 569)
        Me.Label33.Size = New System.Drawing.Size(140, 18)
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label33.Text = "ملاحظات"
        Me.Label33.Name = "Label33"
        '
        'PayrollMemo
        '
        Me.PayrollMemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollMemo.BackColor = System.Drawing.SystemColors.Control
        Me.PayrollMemo.ReadOnly = True
        Me.PayrollMemo.TabStop = False
        Me.PayrollMemo.Multiline = True
        Me.PayrollMemo.Location = New System.Drawing.Point(30, 566)
        Me.PayrollMemo.Size = New System.Drawing.Size(570, 44)
        Me.PayrollMemo.Name = "PayrollMemo"
        '
        'PayrollMonthNum
        '
        Me.PayrollMonthNum.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollMonthNum.Location = New System.Drawing.Point(110, 45)
        Me.PayrollMonthNum.Size = New System.Drawing.Size(30, 22)
        Me.PayrollMonthNum.Visible = False
        Me.PayrollMonthNum.Name = "PayrollMonthNum"
        '
        'PayrollCostCenterID
        '
        Me.PayrollCostCenterID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PayrollCostCenterID.Location = New System.Drawing.Point(145, 45)
        Me.PayrollCostCenterID.Size = New System.Drawing.Size(30, 22)
        Me.PayrollCostCenterID.Visible = False
        Me.PayrollCostCenterID.Name = "PayrollCostCenterID"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.Location = New System.Drawing.Point(600, 628)
        Me.Button3.Size = New System.Drawing.Size(120, 34)
        Me.Button3.Text = "طباعة كشف البنك"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Name = "Button3"
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button17.Location = New System.Drawing.Point(470, 628)
        Me.Button17.Size = New System.Drawing.Size(120, 34)
        Me.Button17.Text = "عرض المستندات"
        Me.Button17.UseVisualStyleBackColor = True
        Me.Button17.Name = "Button17"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(30, 628)
        Me.Button1.Size = New System.Drawing.Size(120, 34)
        Me.Button1.Text = "إغلاق"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Name = "Button1"
        '
        'Emplopayrolls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 678)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EmploGID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PayrollID)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PayrollEmploSeq)
        Me.Controls.Add(Me.EmploName)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PayrollYear)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PayrollMonthName)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PayrollCostCenterName)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PayrollInDayes)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PayrollSalaryBasic)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PayrollSalaryHousing)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PayrollSalaryTransportation)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PayrollSalaryFood)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.PayrollSalaryContact)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PayrollSalaryOther)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PayrollTotalSalary)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.PayrollOvertimeHours)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.PayrollOvertimeAmount)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.PayrollReward)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.PayrollOtherAdds)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PayrollTotalAdds)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.PayrollEmploAbsenceDay)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.PayrollEmploAbsenceAmount)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.PayrollPunishment)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.PayrollDelay)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.PayrollLoans)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.PayrollTotalLoans)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.PayrollEmploSocialSecurity)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.PayrollCompSocialSecurity)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.PayrollOtherCut)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.PayrollTotalCut)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.PayrollNet)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.PayrollPaymentMethod)
        Me.Controls.Add(Me.Aproved)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.PayrollMemo)
        Me.Controls.Add(Me.PayrollMonthNum)
        Me.Controls.Add(Me.PayrollCostCenterID)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Emplopayrolls"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "راتب شهر لموظف"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EmploGID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PayrollID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PayrollEmploSeq As System.Windows.Forms.TextBox
    Friend WithEvents EmploName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PayrollYear As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PayrollMonthName As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PayrollCostCenterName As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PayrollInDayes As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PayrollSalaryBasic As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PayrollSalaryHousing As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PayrollSalaryTransportation As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PayrollSalaryFood As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PayrollSalaryContact As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PayrollSalaryOther As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PayrollTotalSalary As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PayrollOvertimeHours As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PayrollOvertimeAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PayrollReward As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PayrollOtherAdds As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PayrollTotalAdds As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PayrollEmploAbsenceDay As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PayrollEmploAbsenceAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PayrollPunishment As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PayrollDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PayrollLoans As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents PayrollTotalLoans As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PayrollEmploSocialSecurity As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PayrollCompSocialSecurity As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents PayrollOtherCut As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents PayrollTotalCut As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents PayrollNet As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PayrollPaymentMethod As System.Windows.Forms.TextBox
    Friend WithEvents Aproved As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents PayrollMemo As System.Windows.Forms.TextBox
    Friend WithEvents PayrollMonthNum As System.Windows.Forms.TextBox
    Friend WithEvents PayrollCostCenterID As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class

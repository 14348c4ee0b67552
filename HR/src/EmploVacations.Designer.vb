Partial Class EmploVacations
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmploVacations))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.hala = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.DT3 = New System.Windows.Forms.DateTimePicker()
        Me.VacationEditDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.VacationAlertsDayes = New System.Windows.Forms.TextBox()
        Me.VacationTurnOffAlerts = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.VacationEmploSeq = New System.Windows.Forms.TextBox()
        Me.VacationOverCut = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.VacationOverDayes = New System.Windows.Forms.TextBox()
        Me.VacationOver = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.VacationRequestID = New System.Windows.Forms.TextBox()
        Me.DTP3 = New System.Windows.Forms.DateTimePicker()
        Me.VacationReturnDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.VacationReturn = New System.Windows.Forms.CheckBox()
        Me.VacationCalculation = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.VacationMemo = New System.Windows.Forms.TextBox()
        Me.DTP2 = New System.Windows.Forms.DateTimePicker()
        Me.VacationToDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.VacationFromDate = New System.Windows.Forms.MaskedTextBox()
        Me.VacationTtype = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.VacationDays = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.VacationID = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.VacationCalculationID = New System.Windows.Forms.TextBox()
        Me.VacationTtypeID = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ContractImageID = New System.Windows.Forms.TextBox()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.HiringDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.NormalVacationBalance = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.NormalVacationTaken = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.NormalVacationTakenBefor = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.NormalVacationDeserv = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ServiceDuration = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.MakeEndVacation = New System.Windows.Forms.CheckBox()
        Me.EndVacationAmount = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.NormalVacationBalanceCut = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.DT4 = New System.Windows.Forms.DateTimePicker()
        Me.MoveToPayRoll = New System.Windows.Forms.MaskedTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.EmploGID = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ArName = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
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
        Me.Panel1.Size = New System.Drawing.Size(1001, 36)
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
        Me.Label1.Location = New System.Drawing.Point(704, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(297, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "بيانات الأجازة"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Shutdown-4823.png")
        Me.ImageList1.Images.SetKeyName(1, "Apply_32x32.png")
        Me.ImageList1.Images.SetKeyName(2, "Preview_32x32.png")
        '
        'hala
        '
        Me.hala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.hala.Location = New System.Drawing.Point(53, 171)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 22)
        Me.hala.TabIndex = 171
        Me.hala.Text = "new"
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.oto.Location = New System.Drawing.Point(106, 174)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(26, 22)
        Me.oto.TabIndex = 170
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 1
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(161, 614)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 40)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "حفظ"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(8, 614)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 40)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "إغلاق"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.DT3)
        Me.GroupControl1.Controls.Add(Me.VacationEditDate)
        Me.GroupControl1.Controls.Add(Me.Label14)
        Me.GroupControl1.Controls.Add(Me.Label15)
        Me.GroupControl1.Controls.Add(Me.Label17)
        Me.GroupControl1.Controls.Add(Me.Label18)
        Me.GroupControl1.Controls.Add(Me.VacationAlertsDayes)
        Me.GroupControl1.Controls.Add(Me.VacationTurnOffAlerts)
        Me.GroupControl1.Controls.Add(Me.Label12)
        Me.GroupControl1.Controls.Add(Me.VacationEmploSeq)
        Me.GroupControl1.Controls.Add(Me.VacationOverCut)
        Me.GroupControl1.Controls.Add(Me.Label11)
        Me.GroupControl1.Controls.Add(Me.VacationOverDayes)
        Me.GroupControl1.Controls.Add(Me.VacationOver)
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.VacationRequestID)
        Me.GroupControl1.Controls.Add(Me.DTP3)
        Me.GroupControl1.Controls.Add(Me.VacationReturnDate)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Controls.Add(Me.VacationReturn)
        Me.GroupControl1.Controls.Add(Me.VacationCalculation)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.Label9)
        Me.GroupControl1.Controls.Add(Me.VacationMemo)
        Me.GroupControl1.Controls.Add(Me.DTP2)
        Me.GroupControl1.Controls.Add(Me.VacationToDate)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.DTP1)
        Me.GroupControl1.Controls.Add(Me.VacationFromDate)
        Me.GroupControl1.Controls.Add(Me.VacationTtype)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.VacationDays)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.VacationID)
        Me.GroupControl1.Controls.Add(Me.Label21)
        Me.GroupControl1.Controls.Add(Me.Label20)
        Me.GroupControl1.Controls.Add(Me.Label19)
        Me.GroupControl1.Controls.Add(Me.Label95)
        Me.GroupControl1.Location = New System.Drawing.Point(581, 80)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(414, 523)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "بيانات الأجازة"
        '
        'DT3
        '
        Me.DT3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DT3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DT3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DT3.Location = New System.Drawing.Point(207, 105)
        Me.DT3.Name = "DT3"
        Me.DT3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DT3.RightToLeftLayout = True
        Me.DT3.Size = New System.Drawing.Size(20, 24)
        Me.DT3.TabIndex = 341
        Me.DT3.TabStop = False
        '
        'VacationEditDate
        '
        Me.VacationEditDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationEditDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.VacationEditDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.VacationEditDate.Location = New System.Drawing.Point(230, 105)
        Me.VacationEditDate.Mask = "00/00/0000"
        Me.VacationEditDate.Name = "VacationEditDate"
        Me.VacationEditDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VacationEditDate.Size = New System.Drawing.Size(85, 24)
        Me.VacationEditDate.TabIndex = 3
        Me.VacationEditDate.ValidatingType = GetType(Date)
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(320, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(87, 17)
        Me.Label14.TabIndex = 340
        Me.Label14.Text = "تاريخ التحرير"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(192, 114)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 17)
        Me.Label15.TabIndex = 342
        Me.Label15.Text = "*"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(138, 280)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(87, 17)
        Me.Label17.TabIndex = 334
        Me.Label17.Text = "أيام"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(322, 283)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(87, 17)
        Me.Label18.TabIndex = 333
        Me.Label18.Text = "التنبيه قبل"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VacationAlertsDayes
        '
        Me.VacationAlertsDayes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationAlertsDayes.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationAlertsDayes.Location = New System.Drawing.Point(230, 278)
        Me.VacationAlertsDayes.Name = "VacationAlertsDayes"
        Me.VacationAlertsDayes.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VacationAlertsDayes.Size = New System.Drawing.Size(85, 22)
        Me.VacationAlertsDayes.TabIndex = 9
        Me.VacationAlertsDayes.Tag = "Num"
        Me.VacationAlertsDayes.Text = "0"
        Me.VacationAlertsDayes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VacationTurnOffAlerts
        '
        Me.VacationTurnOffAlerts.AutoSize = True
        Me.VacationTurnOffAlerts.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationTurnOffAlerts.Location = New System.Drawing.Point(208, 306)
        Me.VacationTurnOffAlerts.Name = "VacationTurnOffAlerts"
        Me.VacationTurnOffAlerts.Size = New System.Drawing.Size(107, 18)
        Me.VacationTurnOffAlerts.TabIndex = 10
        Me.VacationTurnOffAlerts.Text = "إيقاف هذا التنبيه"
        Me.VacationTurnOffAlerts.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(321, 56)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 17)
        Me.Label12.TabIndex = 309
        Me.Label12.Text = "مسلسل"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VacationEmploSeq
        '
        Me.VacationEmploSeq.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationEmploSeq.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.VacationEmploSeq.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationEmploSeq.Location = New System.Drawing.Point(238, 51)
        Me.VacationEmploSeq.Name = "VacationEmploSeq"
        Me.VacationEmploSeq.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VacationEmploSeq.Size = New System.Drawing.Size(78, 22)
        Me.VacationEmploSeq.TabIndex = 1
        Me.VacationEmploSeq.TabStop = False
        Me.VacationEmploSeq.Tag = "Num"
        Me.VacationEmploSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VacationOverCut
        '
        Me.VacationOverCut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationOverCut.AutoSize = True
        Me.VacationOverCut.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationOverCut.Location = New System.Drawing.Point(178, 431)
        Me.VacationOverCut.Name = "VacationOverCut"
        Me.VacationOverCut.Size = New System.Drawing.Size(137, 18)
        Me.VacationOverCut.TabIndex = 15
        Me.VacationOverCut.Text = "خصم التجاوز من الراتب"
        Me.VacationOverCut.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(320, 409)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(87, 17)
        Me.Label11.TabIndex = 305
        Me.Label11.Text = "أيام التجاوز"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VacationOverDayes
        '
        Me.VacationOverDayes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationOverDayes.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationOverDayes.Location = New System.Drawing.Point(230, 404)
        Me.VacationOverDayes.Name = "VacationOverDayes"
        Me.VacationOverDayes.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VacationOverDayes.Size = New System.Drawing.Size(85, 22)
        Me.VacationOverDayes.TabIndex = 14
        Me.VacationOverDayes.Tag = "Num"
        Me.VacationOverDayes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VacationOver
        '
        Me.VacationOver.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationOver.AutoSize = True
        Me.VacationOver.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationOver.Location = New System.Drawing.Point(197, 382)
        Me.VacationOver.Name = "VacationOver"
        Me.VacationOver.Size = New System.Drawing.Size(118, 18)
        Me.VacationOver.TabIndex = 13
        Me.VacationOver.Text = "تجاوز المدة المقررة"
        Me.VacationOver.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(320, 82)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 17)
        Me.Label10.TabIndex = 302
        Me.Label10.Text = "رقم الطلب"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VacationRequestID
        '
        Me.VacationRequestID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationRequestID.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.VacationRequestID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationRequestID.Location = New System.Drawing.Point(237, 77)
        Me.VacationRequestID.Name = "VacationRequestID"
        Me.VacationRequestID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VacationRequestID.Size = New System.Drawing.Size(78, 22)
        Me.VacationRequestID.TabIndex = 2
        Me.VacationRequestID.TabStop = False
        Me.VacationRequestID.Tag = "Num"
        Me.VacationRequestID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DTP3
        '
        Me.DTP3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DTP3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP3.Location = New System.Drawing.Point(208, 353)
        Me.DTP3.Name = "DTP3"
        Me.DTP3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP3.RightToLeftLayout = True
        Me.DTP3.Size = New System.Drawing.Size(20, 24)
        Me.DTP3.TabIndex = 300
        Me.DTP3.TabStop = False
        '
        'VacationReturnDate
        '
        Me.VacationReturnDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationReturnDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.VacationReturnDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.VacationReturnDate.Location = New System.Drawing.Point(231, 353)
        Me.VacationReturnDate.Mask = "00/00/0000"
        Me.VacationReturnDate.Name = "VacationReturnDate"
        Me.VacationReturnDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VacationReturnDate.Size = New System.Drawing.Size(85, 24)
        Me.VacationReturnDate.TabIndex = 12
        Me.VacationReturnDate.ValidatingType = GetType(Date)
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(321, 360)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 17)
        Me.Label7.TabIndex = 299
        Me.Label7.Text = "عاد بتاريخ"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VacationReturn
        '
        Me.VacationReturn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationReturn.AutoSize = True
        Me.VacationReturn.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationReturn.Location = New System.Drawing.Point(217, 331)
        Me.VacationReturn.Name = "VacationReturn"
        Me.VacationReturn.Size = New System.Drawing.Size(98, 18)
        Me.VacationReturn.TabIndex = 11
        Me.VacationReturn.Text = "عاد من الأجازة"
        Me.VacationReturn.UseVisualStyleBackColor = True
        '
        'VacationCalculation
        '
        Me.VacationCalculation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationCalculation.BackColor = System.Drawing.SystemColors.Control
        Me.VacationCalculation.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.VacationCalculation.FormattingEnabled = True
        Me.VacationCalculation.Items.AddRange(New Object() {"تخصم من الراتب", "لا تخصم من الراتب"})
        Me.VacationCalculation.Location = New System.Drawing.Point(137, 163)
        Me.VacationCalculation.Name = "VacationCalculation"
        Me.VacationCalculation.Size = New System.Drawing.Size(178, 24)
        Me.VacationCalculation.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(320, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 17)
        Me.Label2.TabIndex = 295
        Me.Label2.Text = "الإحتساب"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(320, 454)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 17)
        Me.Label9.TabIndex = 292
        Me.Label9.Text = "ملاحظات"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VacationMemo
        '
        Me.VacationMemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationMemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationMemo.Location = New System.Drawing.Point(10, 454)
        Me.VacationMemo.Multiline = True
        Me.VacationMemo.Name = "VacationMemo"
        Me.VacationMemo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VacationMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.VacationMemo.Size = New System.Drawing.Size(306, 57)
        Me.VacationMemo.TabIndex = 16
        '
        'DTP2
        '
        Me.DTP2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DTP2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP2.Location = New System.Drawing.Point(207, 220)
        Me.DTP2.Name = "DTP2"
        Me.DTP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP2.RightToLeftLayout = True
        Me.DTP2.Size = New System.Drawing.Size(20, 24)
        Me.DTP2.TabIndex = 290
        Me.DTP2.TabStop = False
        '
        'VacationToDate
        '
        Me.VacationToDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationToDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.VacationToDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.VacationToDate.Location = New System.Drawing.Point(230, 220)
        Me.VacationToDate.Mask = "00/00/0000"
        Me.VacationToDate.Name = "VacationToDate"
        Me.VacationToDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VacationToDate.Size = New System.Drawing.Size(85, 24)
        Me.VacationToDate.TabIndex = 7
        Me.VacationToDate.ValidatingType = GetType(Date)
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(320, 227)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 17)
        Me.Label8.TabIndex = 288
        Me.Label8.Text = "نهاية الأجازة"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DTP1
        '
        Me.DTP1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(207, 191)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP1.RightToLeftLayout = True
        Me.DTP1.Size = New System.Drawing.Size(20, 24)
        Me.DTP1.TabIndex = 287
        Me.DTP1.TabStop = False
        '
        'VacationFromDate
        '
        Me.VacationFromDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationFromDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.VacationFromDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.VacationFromDate.Location = New System.Drawing.Point(230, 191)
        Me.VacationFromDate.Mask = "00/00/0000"
        Me.VacationFromDate.Name = "VacationFromDate"
        Me.VacationFromDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VacationFromDate.Size = New System.Drawing.Size(85, 24)
        Me.VacationFromDate.TabIndex = 6
        Me.VacationFromDate.ValidatingType = GetType(Date)
        '
        'VacationTtype
        '
        Me.VacationTtype.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationTtype.BackColor = System.Drawing.SystemColors.Control
        Me.VacationTtype.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.VacationTtype.FormattingEnabled = True
        Me.VacationTtype.Items.AddRange(New Object() {"اعتيادية", "اضطرارية", "استثنائية"})
        Me.VacationTtype.Location = New System.Drawing.Point(137, 134)
        Me.VacationTtype.Name = "VacationTtype"
        Me.VacationTtype.Size = New System.Drawing.Size(178, 24)
        Me.VacationTtype.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(320, 254)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 17)
        Me.Label6.TabIndex = 167
        Me.Label6.Text = "المدة بالأيام"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VacationDays
        '
        Me.VacationDays.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationDays.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationDays.Location = New System.Drawing.Point(230, 249)
        Me.VacationDays.Name = "VacationDays"
        Me.VacationDays.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VacationDays.Size = New System.Drawing.Size(85, 22)
        Me.VacationDays.TabIndex = 8
        Me.VacationDays.Tag = "Num"
        Me.VacationDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(320, 198)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 17)
        Me.Label5.TabIndex = 165
        Me.Label5.Text = "بداية الأجازة"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(320, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 17)
        Me.Label4.TabIndex = 163
        Me.Label4.Text = "نوع الأجازة"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(321, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 17)
        Me.Label3.TabIndex = 161
        Me.Label3.Text = "رقم الأجازة"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VacationID
        '
        Me.VacationID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationID.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.VacationID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationID.Location = New System.Drawing.Point(238, 26)
        Me.VacationID.Name = "VacationID"
        Me.VacationID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VacationID.Size = New System.Drawing.Size(78, 22)
        Me.VacationID.TabIndex = 0
        Me.VacationID.TabStop = False
        Me.VacationID.Tag = "Num"
        Me.VacationID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(192, 227)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 17)
        Me.Label21.TabIndex = 338
        Me.Label21.Text = "*"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(192, 200)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 17)
        Me.Label20.TabIndex = 337
        Me.Label20.Text = "*"
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(123, 170)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 17)
        Me.Label19.TabIndex = 336
        Me.Label19.Text = "*"
        '
        'Label95
        '
        Me.Label95.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label95.ForeColor = System.Drawing.Color.Red
        Me.Label95.Location = New System.Drawing.Point(123, 141)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(13, 17)
        Me.Label95.TabIndex = 335
        Me.Label95.Text = "*"
        '
        'VacationCalculationID
        '
        Me.VacationCalculationID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationCalculationID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationCalculationID.Location = New System.Drawing.Point(76, 210)
        Me.VacationCalculationID.Name = "VacationCalculationID"
        Me.VacationCalculationID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VacationCalculationID.Size = New System.Drawing.Size(33, 22)
        Me.VacationCalculationID.TabIndex = 296
        Me.VacationCalculationID.Tag = "Num"
        '
        'VacationTtypeID
        '
        Me.VacationTtypeID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VacationTtypeID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.VacationTtypeID.Location = New System.Drawing.Point(76, 183)
        Me.VacationTtypeID.Name = "VacationTtypeID"
        Me.VacationTtypeID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VacationTtypeID.Size = New System.Drawing.Size(33, 22)
        Me.VacationTtypeID.TabIndex = 293
        Me.VacationTtypeID.Tag = "Num"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageIndex = 2
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(850, 729)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(135, 40)
        Me.Button3.TabIndex = 307
        Me.Button3.Text = "استعراض الطلب"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ContractImageID
        '
        Me.ContractImageID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ContractImageID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ContractImageID.Location = New System.Drawing.Point(53, 195)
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
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.Button16.Location = New System.Drawing.Point(21, 80)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(129, 32)
        Me.Button16.TabIndex = 373
        Me.Button16.Text = "ارفاق مستند"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.Button17.Location = New System.Drawing.Point(21, 118)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(129, 32)
        Me.Button17.TabIndex = 372
        Me.Button17.Text = "استعراض المرفق"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Location = New System.Drawing.Point(35, 167)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(97, 70)
        Me.Panel2.TabIndex = 375
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.HiringDate)
        Me.GroupControl2.Controls.Add(Me.Label13)
        Me.GroupControl2.Controls.Add(Me.NormalVacationBalance)
        Me.GroupControl2.Controls.Add(Me.Label54)
        Me.GroupControl2.Controls.Add(Me.NormalVacationTaken)
        Me.GroupControl2.Controls.Add(Me.Label55)
        Me.GroupControl2.Controls.Add(Me.NormalVacationTakenBefor)
        Me.GroupControl2.Controls.Add(Me.Label53)
        Me.GroupControl2.Controls.Add(Me.NormalVacationDeserv)
        Me.GroupControl2.Controls.Add(Me.Label44)
        Me.GroupControl2.Controls.Add(Me.ServiceDuration)
        Me.GroupControl2.Controls.Add(Me.Label40)
        Me.GroupControl2.Controls.Add(Me.Button5)
        Me.GroupControl2.Location = New System.Drawing.Point(161, 80)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(414, 271)
        Me.GroupControl2.TabIndex = 376
        Me.GroupControl2.Text = "حالة الأرصدة في تاريخ بدء الأجازة"
        '
        'HiringDate
        '
        Me.HiringDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HiringDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.HiringDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.HiringDate.Location = New System.Drawing.Point(198, 91)
        Me.HiringDate.Mask = "00/00/0000"
        Me.HiringDate.Name = "HiringDate"
        Me.HiringDate.ReadOnly = True
        Me.HiringDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HiringDate.Size = New System.Drawing.Size(85, 24)
        Me.HiringDate.TabIndex = 397
        Me.HiringDate.ValidatingType = GetType(Date)
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(289, 91)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(116, 24)
        Me.Label13.TabIndex = 398
        Me.Label13.Text = "تاريخ التعيين"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NormalVacationBalance
        '
        Me.NormalVacationBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NormalVacationBalance.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.NormalVacationBalance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NormalVacationBalance.Location = New System.Drawing.Point(22, 233)
        Me.NormalVacationBalance.Name = "NormalVacationBalance"
        Me.NormalVacationBalance.ReadOnly = True
        Me.NormalVacationBalance.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NormalVacationBalance.Size = New System.Drawing.Size(66, 24)
        Me.NormalVacationBalance.TabIndex = 396
        Me.NormalVacationBalance.Tag = "Num"
        Me.NormalVacationBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(94, 233)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(129, 24)
        Me.Label54.TabIndex = 395
        Me.Label54.Text = "الرصيد الحالي"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NormalVacationTaken
        '
        Me.NormalVacationTaken.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NormalVacationTaken.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.NormalVacationTaken.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NormalVacationTaken.Location = New System.Drawing.Point(21, 173)
        Me.NormalVacationTaken.Name = "NormalVacationTaken"
        Me.NormalVacationTaken.ReadOnly = True
        Me.NormalVacationTaken.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NormalVacationTaken.Size = New System.Drawing.Size(66, 24)
        Me.NormalVacationTaken.TabIndex = 394
        Me.NormalVacationTaken.Tag = "Num"
        Me.NormalVacationTaken.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(93, 173)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(129, 24)
        Me.Label55.TabIndex = 393
        Me.Label55.Text = "الاستهلاك المحسوب"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NormalVacationTakenBefor
        '
        Me.NormalVacationTakenBefor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NormalVacationTakenBefor.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.NormalVacationTakenBefor.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NormalVacationTakenBefor.Location = New System.Drawing.Point(22, 203)
        Me.NormalVacationTakenBefor.Name = "NormalVacationTakenBefor"
        Me.NormalVacationTakenBefor.ReadOnly = True
        Me.NormalVacationTakenBefor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NormalVacationTakenBefor.Size = New System.Drawing.Size(66, 24)
        Me.NormalVacationTakenBefor.TabIndex = 392
        Me.NormalVacationTakenBefor.Tag = "Num"
        Me.NormalVacationTakenBefor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(94, 203)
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
        Me.NormalVacationDeserv.Location = New System.Drawing.Point(22, 146)
        Me.NormalVacationDeserv.Name = "NormalVacationDeserv"
        Me.NormalVacationDeserv.ReadOnly = True
        Me.NormalVacationDeserv.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NormalVacationDeserv.Size = New System.Drawing.Size(66, 24)
        Me.NormalVacationDeserv.TabIndex = 390
        Me.NormalVacationDeserv.Tag = "Num"
        Me.NormalVacationDeserv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(93, 146)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(312, 24)
        Me.Label44.TabIndex = 389
        Me.Label44.Text = "المستحق من تاريخ التعيين حتى تاريخ بداية الأجازة"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ServiceDuration
        '
        Me.ServiceDuration.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ServiceDuration.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ServiceDuration.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ServiceDuration.Location = New System.Drawing.Point(21, 118)
        Me.ServiceDuration.Name = "ServiceDuration"
        Me.ServiceDuration.ReadOnly = True
        Me.ServiceDuration.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ServiceDuration.Size = New System.Drawing.Size(262, 24)
        Me.ServiceDuration.TabIndex = 388
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(289, 117)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(116, 24)
        Me.Label40.TabIndex = 387
        Me.Label40.Text = "مدة الخدمة"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.Button5.Location = New System.Drawing.Point(133, 27)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(272, 40)
        Me.Button5.TabIndex = 309
        Me.Button5.Text = "حساب الأرصدة حتى تاريخ بداية الأجازة"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(21, 191)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(151, 40)
        Me.Button4.TabIndex = 308
        Me.Button4.Text = "طباعة البيان"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.Label24)
        Me.GroupControl3.Controls.Add(Me.MakeEndVacation)
        Me.GroupControl3.Controls.Add(Me.EndVacationAmount)
        Me.GroupControl3.Controls.Add(Me.Label23)
        Me.GroupControl3.Controls.Add(Me.NormalVacationBalanceCut)
        Me.GroupControl3.Controls.Add(Me.Label22)
        Me.GroupControl3.Controls.Add(Me.DT4)
        Me.GroupControl3.Controls.Add(Me.MoveToPayRoll)
        Me.GroupControl3.Controls.Add(Me.Label16)
        Me.GroupControl3.Controls.Add(Me.Button4)
        Me.GroupControl3.Location = New System.Drawing.Point(161, 360)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(414, 243)
        Me.GroupControl3.TabIndex = 377
        Me.GroupControl3.Text = "التصفية وشهر التحميل"
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(188, 191)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 40)
        Me.Label24.TabIndex = 402
        Me.Label24.Text = "عند التصفية سيقوم البرنامج بخصم مدة التصفية من رصيد الأجازات عند الحفظ"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MakeEndVacation
        '
        Me.MakeEndVacation.AutoSize = True
        Me.MakeEndVacation.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MakeEndVacation.Location = New System.Drawing.Point(198, 37)
        Me.MakeEndVacation.Name = "MakeEndVacation"
        Me.MakeEndVacation.Size = New System.Drawing.Size(192, 18)
        Me.MakeEndVacation.TabIndex = 401
        Me.MakeEndVacation.Text = "تصفية بدل الأجازة مع حفظ الأجازة"
        Me.MakeEndVacation.UseVisualStyleBackColor = True
        '
        'EndVacationAmount
        '
        Me.EndVacationAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndVacationAmount.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.EndVacationAmount.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EndVacationAmount.Location = New System.Drawing.Point(153, 110)
        Me.EndVacationAmount.Name = "EndVacationAmount"
        Me.EndVacationAmount.ReadOnly = True
        Me.EndVacationAmount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EndVacationAmount.Size = New System.Drawing.Size(66, 24)
        Me.EndVacationAmount.TabIndex = 400
        Me.EndVacationAmount.Tag = "Num"
        Me.EndVacationAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(225, 110)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 24)
        Me.Label23.TabIndex = 399
        Me.Label23.Text = "قيمة الرصيد"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NormalVacationBalanceCut
        '
        Me.NormalVacationBalanceCut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NormalVacationBalanceCut.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.NormalVacationBalanceCut.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NormalVacationBalanceCut.Location = New System.Drawing.Point(154, 80)
        Me.NormalVacationBalanceCut.Name = "NormalVacationBalanceCut"
        Me.NormalVacationBalanceCut.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NormalVacationBalanceCut.Size = New System.Drawing.Size(66, 24)
        Me.NormalVacationBalanceCut.TabIndex = 398
        Me.NormalVacationBalanceCut.Tag = "Num"
        Me.NormalVacationBalanceCut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(226, 80)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(159, 24)
        Me.Label22.TabIndex = 397
        Me.Label22.Text = "الرصيد الذي سيتم تصفيته"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DT4
        '
        Me.DT4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DT4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DT4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DT4.Location = New System.Drawing.Point(131, 140)
        Me.DT4.Name = "DT4"
        Me.DT4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DT4.RightToLeftLayout = True
        Me.DT4.Size = New System.Drawing.Size(20, 24)
        Me.DT4.TabIndex = 312
        Me.DT4.TabStop = False
        '
        'MoveToPayRoll
        '
        Me.MoveToPayRoll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MoveToPayRoll.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MoveToPayRoll.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.MoveToPayRoll.Location = New System.Drawing.Point(153, 140)
        Me.MoveToPayRoll.Mask = "00/0000"
        Me.MoveToPayRoll.Name = "MoveToPayRoll"
        Me.MoveToPayRoll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MoveToPayRoll.Size = New System.Drawing.Size(67, 24)
        Me.MoveToPayRoll.TabIndex = 310
        Me.MoveToPayRoll.ValidatingType = GetType(Date)
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(225, 140)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 24)
        Me.Label16.TabIndex = 311
        Me.Label16.Text = "إضافة إلى راتب شهر"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploGID
        '
        Me.EmploGID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploGID.Enabled = False
        Me.EmploGID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploGID.Location = New System.Drawing.Point(819, 52)
        Me.EmploGID.Name = "EmploGID"
        Me.EmploGID.ReadOnly = True
        Me.EmploGID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EmploGID.Size = New System.Drawing.Size(78, 22)
        Me.EmploGID.TabIndex = 407
        Me.EmploGID.TabStop = False
        Me.EmploGID.Tag = "Num"
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.Color.Gainsboro
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.Location = New System.Drawing.Point(789, 53)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(25, 21)
        Me.Button6.TabIndex = 406
        Me.Button6.TabStop = False
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(903, 60)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(44, 14)
        Me.Label25.TabIndex = 405
        Me.Label25.Text = "الموظف"
        '
        'ArName
        '
        Me.ArName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ArName.BackColor = System.Drawing.SystemColors.Control
        Me.ArName.Enabled = False
        Me.ArName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ArName.Location = New System.Drawing.Point(581, 52)
        Me.ArName.Name = "ArName"
        Me.ArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ArName.Size = New System.Drawing.Size(202, 22)
        Me.ArName.TabIndex = 404
        Me.ArName.TabStop = False
        '
        'EmploVacations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1001, 666)
        Me.Controls.Add(Me.EmploGID)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.ArName)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.ContractImageID)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.VacationCalculationID)
        Me.Controls.Add(Me.VacationTtypeID)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "EmploVacations"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "أجازة موظف"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CarsAndLicen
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CarsAndLicen))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.hala = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CALDriver = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CALOner = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CALName = New System.Windows.Forms.ComboBox()
        Me.CALEndDateH = New System.Windows.Forms.MaskedTextBox()
        Me.CALStartDateH = New System.Windows.Forms.MaskedTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CALSPNumber = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CALNumber = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CALAttentionDays = New System.Windows.Forms.TextBox()
        Me.DTP2 = New System.Windows.Forms.DateTimePicker()
        Me.CALEndDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CALType = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CALMemo = New System.Windows.Forms.TextBox()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.CALStartDate = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CALID = New System.Windows.Forms.TextBox()
        Me.CALAttentionStop = New System.Windows.Forms.CheckBox()
        Me.CALDescription = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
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
        Me.Panel1.Size = New System.Drawing.Size(640, 36)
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
        Me.Label1.Location = New System.Drawing.Point(343, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(297, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "بيانات النوع"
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
        Me.hala.Location = New System.Drawing.Point(42, 159)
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
        Me.oto.Location = New System.Drawing.Point(90, 162)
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
        Me.Button2.Location = New System.Drawing.Point(148, 541)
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
        Me.Button1.Location = New System.Drawing.Point(8, 541)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 40)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "إغلاق"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.CALDriver)
        Me.GroupControl1.Controls.Add(Me.Label13)
        Me.GroupControl1.Controls.Add(Me.CALOner)
        Me.GroupControl1.Controls.Add(Me.Label14)
        Me.GroupControl1.Controls.Add(Me.CALName)
        Me.GroupControl1.Controls.Add(Me.CALEndDateH)
        Me.GroupControl1.Controls.Add(Me.CALStartDateH)
        Me.GroupControl1.Controls.Add(Me.Label11)
        Me.GroupControl1.Controls.Add(Me.CALSPNumber)
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.CALNumber)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Controls.Add(Me.CALAttentionDays)
        Me.GroupControl1.Controls.Add(Me.DTP2)
        Me.GroupControl1.Controls.Add(Me.CALEndDate)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.CALType)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.Label9)
        Me.GroupControl1.Controls.Add(Me.CALMemo)
        Me.GroupControl1.Controls.Add(Me.DTP1)
        Me.GroupControl1.Controls.Add(Me.CALStartDate)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.CALID)
        Me.GroupControl1.Controls.Add(Me.CALAttentionStop)
        Me.GroupControl1.Controls.Add(Me.CALDescription)
        Me.GroupControl1.Controls.Add(Me.Label12)
        Me.GroupControl1.Location = New System.Drawing.Point(148, 44)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(486, 491)
        Me.GroupControl1.TabIndex = 0
        '
        'CALDriver
        '
        Me.CALDriver.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CALDriver.BackColor = System.Drawing.SystemColors.Control
        Me.CALDriver.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.CALDriver.FormattingEnabled = True
        Me.CALDriver.Items.AddRange(New Object() {"سيارات", "تراخيص", "تصاريح", "وثيقة تأمين طبي", "أخرى"})
        Me.CALDriver.Location = New System.Drawing.Point(167, 217)
        Me.CALDriver.Name = "CALDriver"
        Me.CALDriver.Size = New System.Drawing.Size(198, 24)
        Me.CALDriver.TabIndex = 7
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(371, 223)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(109, 17)
        Me.Label13.TabIndex = 333
        Me.Label13.Text = "المسؤول/السائق"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CALOner
        '
        Me.CALOner.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CALOner.BackColor = System.Drawing.SystemColors.Control
        Me.CALOner.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.CALOner.FormattingEnabled = True
        Me.CALOner.Items.AddRange(New Object() {"سيارات", "تراخيص", "تصاريح", "وثيقة تأمين طبي", "أخرى"})
        Me.CALOner.Location = New System.Drawing.Point(167, 190)
        Me.CALOner.Name = "CALOner"
        Me.CALOner.Size = New System.Drawing.Size(198, 24)
        Me.CALOner.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(371, 197)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(87, 17)
        Me.Label14.TabIndex = 334
        Me.Label14.Text = "اسم المالك"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CALName
        '
        Me.CALName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CALName.BackColor = System.Drawing.SystemColors.Control
        Me.CALName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.CALName.FormattingEnabled = True
        Me.CALName.Items.AddRange(New Object() {"سيارات", "تراخيص", "تصاريح", "وثيقة تأمين طبي", "أخرى"})
        Me.CALName.Location = New System.Drawing.Point(166, 110)
        Me.CALName.Name = "CALName"
        Me.CALName.Size = New System.Drawing.Size(198, 24)
        Me.CALName.TabIndex = 3
        '
        'CALEndDateH
        '
        Me.CALEndDateH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CALEndDateH.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CALEndDateH.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.CALEndDateH.Location = New System.Drawing.Point(169, 276)
        Me.CALEndDateH.Mask = "00/00/0000"
        Me.CALEndDateH.Name = "CALEndDateH"
        Me.CALEndDateH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CALEndDateH.Size = New System.Drawing.Size(85, 24)
        Me.CALEndDateH.TabIndex = 328
        Me.CALEndDateH.ValidatingType = GetType(Date)
        '
        'CALStartDateH
        '
        Me.CALStartDateH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CALStartDateH.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CALStartDateH.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.CALStartDateH.Location = New System.Drawing.Point(169, 246)
        Me.CALStartDateH.Mask = "00/00/0000"
        Me.CALStartDateH.Name = "CALStartDateH"
        Me.CALStartDateH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CALStartDateH.Size = New System.Drawing.Size(85, 24)
        Me.CALStartDateH.TabIndex = 327
        Me.CALStartDateH.ValidatingType = GetType(Date)
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(369, 169)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(87, 17)
        Me.Label11.TabIndex = 326
        Me.Label11.Text = "رقم خاص"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CALSPNumber
        '
        Me.CALSPNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CALSPNumber.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CALSPNumber.Location = New System.Drawing.Point(227, 164)
        Me.CALSPNumber.Name = "CALSPNumber"
        Me.CALSPNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CALSPNumber.Size = New System.Drawing.Size(137, 22)
        Me.CALSPNumber.TabIndex = 5
        Me.CALSPNumber.Tag = ""
        Me.CALSPNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(369, 143)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 17)
        Me.Label10.TabIndex = 324
        Me.Label10.Text = "الرقم"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CALNumber
        '
        Me.CALNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CALNumber.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CALNumber.Location = New System.Drawing.Point(227, 138)
        Me.CALNumber.Name = "CALNumber"
        Me.CALNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CALNumber.Size = New System.Drawing.Size(137, 22)
        Me.CALNumber.TabIndex = 4
        Me.CALNumber.Tag = ""
        Me.CALNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(193, 308)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 17)
        Me.Label8.TabIndex = 322
        Me.Label8.Text = "أيام"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(369, 311)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 17)
        Me.Label7.TabIndex = 321
        Me.Label7.Text = "التنبيه قبل"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CALAttentionDays
        '
        Me.CALAttentionDays.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CALAttentionDays.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CALAttentionDays.Location = New System.Drawing.Point(280, 306)
        Me.CALAttentionDays.Name = "CALAttentionDays"
        Me.CALAttentionDays.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CALAttentionDays.Size = New System.Drawing.Size(84, 22)
        Me.CALAttentionDays.TabIndex = 10
        Me.CALAttentionDays.Tag = "Num"
        Me.CALAttentionDays.Text = "0"
        Me.CALAttentionDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DTP2
        '
        Me.DTP2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DTP2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP2.Location = New System.Drawing.Point(257, 276)
        Me.DTP2.Name = "DTP2"
        Me.DTP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP2.RightToLeftLayout = True
        Me.DTP2.Size = New System.Drawing.Size(20, 24)
        Me.DTP2.TabIndex = 319
        Me.DTP2.TabStop = False
        '
        'CALEndDate
        '
        Me.CALEndDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CALEndDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CALEndDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.CALEndDate.Location = New System.Drawing.Point(280, 276)
        Me.CALEndDate.Mask = "00/00/0000"
        Me.CALEndDate.Name = "CALEndDate"
        Me.CALEndDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CALEndDate.Size = New System.Drawing.Size(85, 24)
        Me.CALEndDate.TabIndex = 9
        Me.CALEndDate.ValidatingType = GetType(Date)
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(370, 283)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 17)
        Me.Label4.TabIndex = 318
        Me.Label4.Text = "تاريخ الإنتهاء"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CALType
        '
        Me.CALType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CALType.BackColor = System.Drawing.SystemColors.Control
        Me.CALType.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.CALType.FormattingEnabled = True
        Me.CALType.Items.AddRange(New Object() {"سيارات", "تراخيص", "تصاريح", "وثيقة تأمين طبي", "أخرى"})
        Me.CALType.Location = New System.Drawing.Point(227, 55)
        Me.CALType.Name = "CALType"
        Me.CALType.Size = New System.Drawing.Size(137, 24)
        Me.CALType.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(369, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 17)
        Me.Label2.TabIndex = 295
        Me.Label2.Text = "الفئة / النوع"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(369, 355)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 17)
        Me.Label9.TabIndex = 292
        Me.Label9.Text = "ملاحظات"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CALMemo
        '
        Me.CALMemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CALMemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CALMemo.Location = New System.Drawing.Point(5, 355)
        Me.CALMemo.Multiline = True
        Me.CALMemo.Name = "CALMemo"
        Me.CALMemo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CALMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CALMemo.Size = New System.Drawing.Size(360, 131)
        Me.CALMemo.TabIndex = 11
        '
        'DTP1
        '
        Me.DTP1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(257, 246)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP1.RightToLeftLayout = True
        Me.DTP1.Size = New System.Drawing.Size(20, 24)
        Me.DTP1.TabIndex = 287
        Me.DTP1.TabStop = False
        '
        'CALStartDate
        '
        Me.CALStartDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CALStartDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CALStartDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.CALStartDate.Location = New System.Drawing.Point(280, 246)
        Me.CALStartDate.Mask = "00/00/0000"
        Me.CALStartDate.Name = "CALStartDate"
        Me.CALStartDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CALStartDate.Size = New System.Drawing.Size(85, 24)
        Me.CALStartDate.TabIndex = 8
        Me.CALStartDate.ValidatingType = GetType(Date)
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(370, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 17)
        Me.Label6.TabIndex = 167
        Me.Label6.Text = "اسم التنبيه"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(370, 253)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 17)
        Me.Label5.TabIndex = 165
        Me.Label5.Text = "تاريخ الإصدار"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(370, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 17)
        Me.Label3.TabIndex = 161
        Me.Label3.Text = "رقم عام"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CALID
        '
        Me.CALID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CALID.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CALID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CALID.Location = New System.Drawing.Point(287, 28)
        Me.CALID.Name = "CALID"
        Me.CALID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CALID.Size = New System.Drawing.Size(78, 22)
        Me.CALID.TabIndex = 0
        Me.CALID.TabStop = False
        Me.CALID.Tag = "Num"
        Me.CALID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CALAttentionStop
        '
        Me.CALAttentionStop.AutoSize = True
        Me.CALAttentionStop.Location = New System.Drawing.Point(262, 332)
        Me.CALAttentionStop.Name = "CALAttentionStop"
        Me.CALAttentionStop.Size = New System.Drawing.Size(102, 17)
        Me.CALAttentionStop.TabIndex = 9
        Me.CALAttentionStop.Text = "إيقاف هذا التنبيه"
        Me.CALAttentionStop.UseVisualStyleBackColor = True
        '
        'CALDescription
        '
        Me.CALDescription.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CALDescription.BackColor = System.Drawing.SystemColors.Control
        Me.CALDescription.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.CALDescription.FormattingEnabled = True
        Me.CALDescription.Items.AddRange(New Object() {"سيارات", "تراخيص", "تصاريح", "وثيقة تأمين طبي", "أخرى"})
        Me.CALDescription.Location = New System.Drawing.Point(5, 83)
        Me.CALDescription.Name = "CALDescription"
        Me.CALDescription.Size = New System.Drawing.Size(359, 24)
        Me.CALDescription.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(370, 90)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 17)
        Me.Label12.TabIndex = 330
        Me.Label12.Text = "النوع و الوصف"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.Button16.Location = New System.Drawing.Point(10, 68)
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
        Me.Button17.Location = New System.Drawing.Point(10, 106)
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
        Me.Panel2.Location = New System.Drawing.Point(24, 144)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(97, 70)
        Me.Panel2.TabIndex = 375
        '
        'CarsAndLicen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(640, 593)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button16)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CarsAndLicen"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "التراخيص والسيارات"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents hala2 As Label
    Friend WithEvents hala As TextBox
    Friend WithEvents oto As TextBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents CALID As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents CALMemo As TextBox
    Friend WithEvents ImageList4 As ImageList
    Friend WithEvents Button16 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents CALType As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents CALAttentionStop As CheckBox
    Friend WithEvents DTP2 As DateTimePicker
    Friend WithEvents CALEndDate As MaskedTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents DTP1 As DateTimePicker
    Friend WithEvents CALStartDate As MaskedTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents CALAttentionDays As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents CALSPNumber As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents CALNumber As TextBox
    Friend WithEvents CALEndDateH As MaskedTextBox
    Friend WithEvents CALStartDateH As MaskedTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents CALDescription As ComboBox
    Friend WithEvents CALName As ComboBox
    Friend WithEvents CALDriver As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents CALOner As ComboBox
    Friend WithEvents Label14 As Label
End Class

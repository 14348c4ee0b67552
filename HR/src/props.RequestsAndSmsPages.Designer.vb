Partial Class props
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(props))
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.Button18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button18.ImageIndex = 5
        Me.Button18.ImageList = Me.imagelistsmallbutt
        Me.Button18.Location = New System.Drawing.Point(930, 85)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(82, 31)
        Me.Button18.TabIndex = 319
        Me.Button18.Text = "تحديث"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TextBox1.Location = New System.Drawing.Point(932, 233)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(80, 24)
        Me.TextBox1.TabIndex = 318
        Me.TextBox1.Tag = "Num"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox1.Visible = False
        '
        'Button23
        '
        Me.Button23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button23.BackColor = System.Drawing.SystemColors.Control
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.Enabled = False
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button23.ImageIndex = 4
        Me.Button23.ImageList = Me.imagelistsmallbutt
        Me.Button23.Location = New System.Drawing.Point(930, 159)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(82, 31)
        Me.Button23.TabIndex = 317
        Me.Button23.Text = "تعديل"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button26.BackColor = System.Drawing.SystemColors.Control
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.Enabled = False
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button26.ImageIndex = 2
        Me.Button26.ImageList = Me.imagelistsmallbutt
        Me.Button26.Location = New System.Drawing.Point(930, 122)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(82, 31)
        Me.Button26.TabIndex = 316
        Me.Button26.Text = "إضافة"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button27.BackColor = System.Drawing.SystemColors.Control
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.Enabled = False
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button27.ImageIndex = 1
        Me.Button27.ImageList = Me.imagelistsmallbutt
        Me.Button27.Location = New System.Drawing.Point(930, 196)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(82, 31)
        Me.Button27.TabIndex = 315
        Me.Button27.Text = "حذف"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
        '
        ' ListPropSanctions
        '
        Me.ListPropSanctions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListPropSanctions.BackColor = System.Drawing.SystemColors.Window
        Me.ListPropSanctions.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Sanctions_oto, Me.Sanctions_id, Me.Stype, Me.Sanctions, Me.Punishment1, Me.Punishment2, Me.Punishment3, Me.Punishment4, Me.ExtraPun})
        Me.ListPropSanctions.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListPropSanctions.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListPropSanctions.FullRowSelect = True
        Me.ListPropSanctions.GridLines = True
        Me.ListPropSanctions.HideSelection = False
        Me.ListPropSanctions.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem31})
        Me.ListPropSanctions.Location = New System.Drawing.Point(19, 85)
        Me.ListPropSanctions.MultiSelect = False
        Me.ListPropSanctions.Name = "ListPropSanctions"
        Me.ListPropSanctions.RightToLeftLayout = True
        Me.ListPropSanctions.Size = New System.Drawing.Size(906, 445)
        Me.ListPropSanctions.TabIndex = 314
        Me.ListPropSanctions.UseCompatibleStateImageBehavior = False
        Me.ListPropSanctions.View = System.Windows.Forms.View.Details
        '
        ' Sanctions_oto
        '
        Me.Sanctions_oto.Text = "اوتو"
        Me.Sanctions_oto.Width = 0
        '
        ' Sanctions_id
        '
        Me.Sanctions_id.Text = "رقم"
        Me.Sanctions_id.Width = 70
        '
        ' Stype
        '
        Me.Stype.Text = "نوع المخالفة"
        Me.Stype.Width = 114
        '
        ' Sanctions
        '
        Me.Sanctions.Text = "بيان المخالفة"
        Me.Sanctions.Width = 594
        '
        ' Punishment1
        '
        Me.Punishment1.Text = "جزاء المرة الأولى"
        Me.Punishment1.Width = 200
        '
        ' Punishment2
        '
        Me.Punishment2.Text = "جزاء المرة الثانية"
        Me.Punishment2.Width = 200
        '
        ' Punishment3
        '
        Me.Punishment3.Text = "جزاء المرة الثالثة"
        Me.Punishment3.Width = 200
        '
        ' Punishment4
        '
        Me.Punishment4.Text = "جزاء المرة الرابعة"
        Me.Punishment4.Width = 200
        '
        ' ExtraPun
        '
        Me.ExtraPun.Text = "جزاء إضافي"
        Me.ExtraPun.Width = 150
        '
        ' Nav12
        '
        Me.Nav12.Caption = "الطلبات ومسار الاعتمادات"
        Me.Nav12.Controls.Add(Me.Button28)
        Me.Nav12.Controls.Add(Me.Request_ID)
        Me.Nav12.Controls.Add(Me.Button29)
        Me.Nav12.Controls.Add(Me.Button30)
        Me.Nav12.Controls.Add(Me.Button31)
        Me.Nav12.Controls.Add(Me.ListPropRequest)
        Me.Nav12.ImageOptions.SvgImage = CType(resources.GetObject("Nav12.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Nav12.Name = "Nav12"
        Me.Nav12.Size = New System.Drawing.Size(1035, 548)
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
        Me.Button28.ImageIndex = 5
        Me.Button28.ImageList = Me.imagelistsmallbutt
        Me.Button28.Location = New System.Drawing.Point(942, 27)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(82, 31)
        Me.Button28.TabIndex = 319
        Me.Button28.Text = "تحديث"
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Request_ID
        '
        Me.Request_ID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Request_ID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Request_ID.Location = New System.Drawing.Point(944, 175)
        Me.Request_ID.Name = "Request_ID"
        Me.Request_ID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Request_ID.Size = New System.Drawing.Size(80, 24)
        Me.Request_ID.TabIndex = 318
        Me.Request_ID.Tag = "Num"
        Me.Request_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Request_ID.Visible = False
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
        Me.Button29.ImageIndex = 4
        Me.Button29.ImageList = Me.imagelistsmallbutt
        Me.Button29.Location = New System.Drawing.Point(942, 101)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(82, 31)
        Me.Button29.TabIndex = 317
        Me.Button29.Text = "تعديل"
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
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
        Me.Button30.ImageIndex = 2
        Me.Button30.ImageList = Me.imagelistsmallbutt
        Me.Button30.Location = New System.Drawing.Point(942, 64)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(82, 31)
        Me.Button30.TabIndex = 316
        Me.Button30.Text = "إضافة"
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
        Me.Button31.ImageIndex = 1
        Me.Button31.ImageList = Me.imagelistsmallbutt
        Me.Button31.Location = New System.Drawing.Point(942, 138)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(82, 31)
        Me.Button31.TabIndex = 315
        Me.Button31.Text = "حذف"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button31.UseVisualStyleBackColor = False
        '
        ' ListPropRequest
        '
        Me.ListPropRequest.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListPropRequest.BackColor = System.Drawing.SystemColors.Window
        Me.ListPropRequest.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Req_oto, Me.RequestID, Me.RequestName, Me.RequestMemo, Me.RequestLinkTable})
        Me.ListPropRequest.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListPropRequest.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListPropRequest.FullRowSelect = True
        Me.ListPropRequest.GridLines = True
        Me.ListPropRequest.HideSelection = False
        Me.ListPropRequest.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem32})
        Me.ListPropRequest.Location = New System.Drawing.Point(293, 27)
        Me.ListPropRequest.MultiSelect = False
        Me.ListPropRequest.Name = "ListPropRequest"
        Me.ListPropRequest.RightToLeftLayout = True
        Me.ListPropRequest.Size = New System.Drawing.Size(643, 505)
        Me.ListPropRequest.TabIndex = 314
        Me.ListPropRequest.UseCompatibleStateImageBehavior = False
        Me.ListPropRequest.View = System.Windows.Forms.View.Details
        '
        ' Req_oto
        '
        Me.Req_oto.Text = "اوتو"
        Me.Req_oto.Width = 0
        '
        ' RequestID
        '
        Me.RequestID.Text = "رقم الطلب"
        Me.RequestID.Width = 88
        '
        ' RequestName
        '
        Me.RequestName.Text = "اسم الطلب"
        Me.RequestName.Width = 236
        '
        ' RequestMemo
        '
        Me.RequestMemo.Text = "ملاحظة"
        Me.RequestMemo.Width = 271
        '
        ' RequestLinkTable
        '
        Me.RequestLinkTable.Text = "RequestLinkTable"
        Me.RequestLinkTable.Width = 0
        '
        ' Nav13
        '
        Me.Nav13.Caption = "إعدادات رسائل الجوال"
        Me.Nav13.Controls.Add(Me.GroupBox4)
        Me.Nav13.ImageOptions.SvgImage = CType(resources.GetObject("Nav13.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Nav13.Name = "Nav13"
        Me.Nav13.Size = New System.Drawing.Size(1233, 600)
        '
        ' GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.Button33)
        Me.GroupBox4.Controls.Add(Me.Label67)
        Me.GroupBox4.Controls.Add(Me.Label73)
        Me.GroupBox4.Controls.Add(Me.SMS_Text_1)
        Me.GroupBox4.Controls.Add(Me.SMSOK)
        Me.GroupBox4.Controls.Add(Me.Label74)
        Me.GroupBox4.Controls.Add(Me.SMSGate)
        Me.GroupBox4.Controls.Add(Me.Label75)
        Me.GroupBox4.Controls.Add(Me.MobilePass)
        Me.GroupBox4.Controls.Add(Me.Label76)
        Me.GroupBox4.Controls.Add(Me.MobileName)
        Me.GroupBox4.Controls.Add(Me.MobileSender)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupBox4.Location = New System.Drawing.Point(500, 15)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(716, 307)
        Me.GroupBox4.TabIndex = 304
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "إعدادات حساب الرسائل"
        '
        ' Button33
        '
        Me.Button33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button33.BackColor = System.Drawing.SystemColors.Control
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button33.ImageIndex = 4
        Me.Button33.ImageList = Me.imagelistsmallbutt
        Me.Button33.Location = New System.Drawing.Point(407, 188)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(131, 31)
        Me.Button33.TabIndex = 311
        Me.Button33.Text = "قوالب الرسائل"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button33.UseVisualStyleBackColor = False
        '
        ' Label67
        '
        Me.Label67.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label67.Location = New System.Drawing.Point(544, 45)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(111, 24)
        Me.Label67.TabIndex = 266
        Me.Label67.Text = "اسم المرسل"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        ' Label73
        '
        Me.Label73.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label73.Location = New System.Drawing.Point(544, 160)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(163, 24)
        Me.Label73.TabIndex = 260
        Me.Label73.Text = "نص الرسالة قبل رقم الموظف"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        ' SMS_Text_1
        '
        Me.SMS_Text_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SMS_Text_1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SMS_Text_1.Location = New System.Drawing.Point(240, 160)
        Me.SMS_Text_1.Name = "SMS_Text_1"
        Me.SMS_Text_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SMS_Text_1.Size = New System.Drawing.Size(298, 22)
        Me.SMS_Text_1.TabIndex = 259
        Me.SMS_Text_1.Text = "33"
        '
        ' SMSOK
        '
        Me.SMSOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SMSOK.AutoSize = True
        Me.SMSOK.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SMSOK.Location = New System.Drawing.Point(415, 23)
        Me.SMSOK.Name = "SMSOK"
        Me.SMSOK.Size = New System.Drawing.Size(123, 18)
        Me.SMSOK.TabIndex = 257
        Me.SMSOK.Text = "تفعيل نظام الرسائل"
        Me.SMSOK.UseVisualStyleBackColor = True
        '
        ' Label74
        '
        Me.Label74.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label74.Location = New System.Drawing.Point(544, 130)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(111, 24)
        Me.Label74.TabIndex = 218
        Me.Label74.Text = "البوابة"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        ' SMSGate
        '
        Me.SMSGate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SMSGate.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SMSGate.Location = New System.Drawing.Point(240, 130)
        Me.SMSGate.Name = "SMSGate"
        Me.SMSGate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SMSGate.Size = New System.Drawing.Size(298, 22)
        Me.SMSGate.TabIndex = 217
        Me.SMSGate.Text = "33"
        '
        ' Label75
        '
        Me.Label75.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label75.Location = New System.Drawing.Point(544, 103)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(111, 24)
        Me.Label75.TabIndex = 211
        Me.Label75.Text = "كلمة المرور"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        ' MobilePass
        '
        Me.MobilePass.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MobilePass.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MobilePass.Location = New System.Drawing.Point(407, 103)
        Me.MobilePass.Name = "MobilePass"
        Me.MobilePass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MobilePass.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MobilePass.Size = New System.Drawing.Size(131, 22)
        Me.MobilePass.TabIndex = 210
        Me.MobilePass.Text = "33"
        '
        ' Label76
        '
        Me.Label76.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label76.Location = New System.Drawing.Point(544, 75)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(111, 24)
        Me.Label76.TabIndex = 209
        Me.Label76.Text = "اسم المستخدم"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        ' MobileName
        '
        Me.MobileName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MobileName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MobileName.Location = New System.Drawing.Point(407, 75)
        Me.MobileName.Name = "MobileName"
        Me.MobileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MobileName.Size = New System.Drawing.Size(131, 22)
        Me.MobileName.TabIndex = 208
        Me.MobileName.Text = "33"
        '
        ' MobileSender
        '
        Me.MobileSender.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MobileSender.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MobileSender.Location = New System.Drawing.Point(407, 47)
        Me.MobileSender.Name = "MobileSender"
        Me.MobileSender.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MobileSender.Size = New System.Drawing.Size(131, 22)
        Me.MobileSender.TabIndex = 206
        Me.MobileSender.Text = "33"
        '
        ' ImageList1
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
        Me.ImageList1.Images.SetKeyName(20, "breakpoint_selection_delete.png")
        Me.ImageList1.Images.SetKeyName(21, "Shutdown-4823.png")
        Me.ImageList1.Images.SetKeyName(22, "gear.png")
        Me.ImageList1.Images.SetKeyName(23, "Barcode_32x32.png")
        Me.ImageList1.Images.SetKeyName(24, "image29.png")
        '
        ' ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Home_16x16.png")
        Me.ImageList2.Images.SetKeyName(1, "Status_16x16.png")
        Me.ImageList2.Images.SetKeyName(2, "BOPosition2_16x16.png")
        Me.ImageList2.Images.SetKeyName(3, "Apply_16x16.png")
        '
        ' ImageList6
        '
        Me.ImageList6.ImageStream = CType(resources.GetObject("ImageList6.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList6.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList6.Images.SetKeyName(0, "Status_16x16.png")
        '
        ' ImageList7
        '
        Me.ImageList7.ImageStream = CType(resources.GetObject("ImageList7.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList7.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList7.Images.SetKeyName(0, "image4.png")
        Me.ImageList7.Images.SetKeyName(1, "ch.png")
        '
        ' ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "Pin-50.png")
        Me.ImageList3.Images.SetKeyName(1, "Pin Filled-50.png")
        Me.ImageList3.Images.SetKeyName(2, "row_add_before4.png")
        Me.ImageList3.Images.SetKeyName(3, "DoubleNext_16x16.png")
        Me.ImageList3.Images.SetKeyName(4, "AddNewDataSource_32x32.png")
        Me.ImageList3.Images.SetKeyName(5, "ZoomIn_32x32.png")
        Me.ImageList3.Images.SetKeyName(6, "Inbox_32x32.png")
        Me.ImageList3.Images.SetKeyName(7, "Available Updates-80.png")
        Me.ImageList3.Images.SetKeyName(8, "icons8-sync-64.png")
        Me.ImageList3.Images.SetKeyName(9, "icons8-available-updates-48.png")
        Me.ImageList3.Images.SetKeyName(10, "Article_32x32.png")
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel2.Controls.Add(Me.Button20)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 641)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1233, 56)
        Me.Panel2.TabIndex = 260
        '
        ' Button20
        '
        Me.Button20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button20.BackColor = System.Drawing.SystemColors.Control
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button20.ImageIndex = 2
        Me.Button20.ImageList = Me.ImageList1
        Me.Button20.Location = New System.Drawing.Point(164, 9)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(130, 39)
        Me.Button20.TabIndex = 0
        Me.Button20.Text = "حفظ وإغلاق"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 21
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(28, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 39)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "إغلاق "
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        ' props
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1233, 697)
        Me.Controls.Add(Me.NavPane1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "props"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إعدادات البرنامج"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        CType(Me.NavPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavPane1.ResumeLayout(False)
        Me.Nav1.ResumeLayout(False)
        Me.Nav1.PerformLayout()
        CType(Me.GroupLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Nav2.ResumeLayout(False)
        Me.Nav2.PerformLayout()
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.OrgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrgIden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrgWorklic2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrgWorklic1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrgCommlic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orglicense.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrgAdress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrgEnName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrgArName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Nav10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Nav7.ResumeLayout(False)
        Me.Nav7.PerformLayout()
        Me.Nav4.ResumeLayout(False)
        Me.Nav4.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropTransitLicenseAttention, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropOtherLicensesAttention, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropGovernmentLicensesAttention, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropCarMedicalAttention, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropCarCheckAttention, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropCarLicenseAttention, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropVacationAttention, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropExtraLicenseAttention, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropDrivingLicenseAttention, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropHealthLicenseAttention, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropMedicalInsuranceAttention, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropContractAttention, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropWorkeAttention, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropPassportAttention, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropIDAttention, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Nav3.ResumeLayout(False)
        Me.Nav3.PerformLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.PropSalaryTransportationPer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.SeparatorControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropEndServiceLessYears, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropVacationForAfter5year, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropVacationFor5year, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropVacationLessYears, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.PropAbsenceAverage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropOvertimeAverage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropWorkingHours, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Nav5.ResumeLayout(False)
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        Me.GroupControl10.PerformLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        CType(Me.PropEndServiceForAfter5year, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropEndServiceFor5year, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.SeparatorControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropNonCitizenEmploSoInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropNonCitizenCompanySoInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropCitizenEmploSoInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PropCitizenCompanySoInsurance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Nav6.ResumeLayout(False)
        Me.Nav6.PerformLayout()
        Me.Nav8.ResumeLayout(False)
        Me.Nav8.PerformLayout()
        Me.Nav9.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.TreeList2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        Me.GroupControl11.PerformLayout()
        Me.Nav11.ResumeLayout(False)
        Me.Nav11.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Nav12.ResumeLayout(False)
        Me.Nav12.PerformLayout()
        Me.Nav13.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

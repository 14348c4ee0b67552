<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PropRequestAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PropRequestAdd))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.StepBar1 = New DevExpress.XtraEditors.StepProgressBar()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.EmailToNextS = New System.Windows.Forms.CheckBox()
        Me.SMSToNextS = New System.Windows.Forms.CheckBox()
        Me.SMSToMeS = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.AddRequestStep = New System.Windows.Forms.NumericUpDown()
        Me.AddPositionName = New System.Windows.Forms.TextBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.ListPropRequestSub = New System.Windows.Forms.ListView()
        Me.ReqSub_oto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.RequestStep = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PositionID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PositionName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PositionPerID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SMSToMe = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SMSToNext = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.EmailToNext = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RequestType = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Lis01 = New System.Windows.Forms.TextBox()
        Me.RequestMemo = New System.Windows.Forms.TextBox()
        Me.RequestName = New System.Windows.Forms.TextBox()
        Me.AddPositionPerID = New System.Windows.Forms.TextBox()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.RequestID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AddPositionID = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RequestLink = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.RequestTemplata = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SvgImageCollection1 = New DevExpress.Utils.SvgImageCollection(Me.components)
        Me.RequestTemplataLok = New System.Windows.Forms.CheckBox()
        Me.Panel1.SuspendLayout()
        CType(Me.StepBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddRequestStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.SvgImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "MoveDown_32x32.png")
        Me.ImageList1.Images.SetKeyName(1, "DoublePrev_32x32.png")
        Me.ImageList1.Images.SetKeyName(2, "Zoom_32x32.png")
        Me.ImageList1.Images.SetKeyName(3, "Cancel_32x32.png")
        Me.ImageList1.Images.SetKeyName(4, "MoveDown_16x16.png")
        Me.ImageList1.Images.SetKeyName(5, "MoveUp_16x16.png")
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "Shutdown-482.png")
        Me.ImageList4.Images.SetKeyName(1, "icons8-attach-32.png")
        Me.ImageList4.Images.SetKeyName(2, "Cancel_32x32.png")
        Me.ImageList4.Images.SetKeyName(3, "Print_32x32.png")
        Me.ImageList4.Images.SetKeyName(4, "icons8-administrative-tools-64.png")
        Me.ImageList4.Images.SetKeyName(5, "icons8-add-folder-55.png")
        Me.ImageList4.Images.SetKeyName(6, "Properties_32x32.png")
        Me.ImageList4.Images.SetKeyName(7, "CheckBox_32x32.png")
        Me.ImageList4.Images.SetKeyName(8, "Download_32x32.png")
        Me.ImageList4.Images.SetKeyName(9, "Add_32x32.png")
        Me.ImageList4.Images.SetKeyName(10, "Apply_32x32.png")
        Me.ImageList4.Images.SetKeyName(11, "PreviewChart_32x32.png")
        Me.ImageList4.Images.SetKeyName(12, "Zoom_32x32.png")
        Me.ImageList4.Images.SetKeyName(13, "DrillDown_32x32.png")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.StepBar1)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.EmailToNextS)
        Me.Panel1.Controls.Add(Me.SMSToNextS)
        Me.Panel1.Controls.Add(Me.SMSToMeS)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.AddRequestStep)
        Me.Panel1.Controls.Add(Me.AddPositionName)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.ListPropRequestSub)
        Me.Panel1.Controls.Add(Me.GroupControl1)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(858, 767)
        Me.Panel1.TabIndex = 0
        '
        'StepBar1
        '
        Me.StepBar1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.StepBar1.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.StepBar1.Appearance.Options.UseBackColor = True
        Me.StepBar1.Appearance.Options.UseFont = True
        Me.StepBar1.ContentAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.StepBar1.IndentBetweenItems = 10
        Me.StepBar1.IndicatorLineThickness = 1
        Me.StepBar1.ItemOptions.Indicator.ActiveStateImageOptions.SvgImage = CType(resources.GetObject("StepBar1.ItemOptions.Indicator.ActiveStateImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.StepBar1.Location = New System.Drawing.Point(3, 605)
        Me.StepBar1.LookAndFeel.SkinName = "Office 2013"
        Me.StepBar1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.StepBar1.Name = "StepBar1"
        Me.StepBar1.ProgressMode = DevExpress.XtraEditors.Controls.StepProgressBar.ProgressMode.Items
        Me.StepBar1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StepBar1.Size = New System.Drawing.Size(849, 102)
        Me.StepBar1.TabIndex = 388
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
        Me.Button6.ImageList = Me.ImageList4
        Me.Button6.Location = New System.Drawing.Point(129, 394)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(87, 24)
        Me.Button6.TabIndex = 387
        Me.Button6.TabStop = False
        Me.Button6.Text = "إعادة الترتيب"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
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
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.ImageIndex = 4
        Me.Button5.ImageList = Me.ImageList1
        Me.Button5.Location = New System.Drawing.Point(12, 516)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(33, 31)
        Me.Button5.TabIndex = 386
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 5
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(12, 479)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(33, 31)
        Me.Button1.TabIndex = 385
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(325, 374)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 17)
        Me.Label8.TabIndex = 384
        Me.Label8.Text = "إدراج"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(806, 374)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 17)
        Me.Label7.TabIndex = 383
        Me.Label7.Text = "ترتيب"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.Gainsboro
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.ImageIndex = 13
        Me.Button3.ImageList = Me.ImageList4
        Me.Button3.Location = New System.Drawing.Point(290, 393)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(86, 31)
        Me.Button3.TabIndex = 382
        Me.Button3.TabStop = False
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'EmailToNextS
        '
        Me.EmailToNextS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmailToNextS.AutoSize = True
        Me.EmailToNextS.Location = New System.Drawing.Point(418, 402)
        Me.EmailToNextS.Name = "EmailToNextS"
        Me.EmailToNextS.Size = New System.Drawing.Size(127, 17)
        Me.EmailToNextS.TabIndex = 381
        Me.EmailToNextS.Text = "إيميل للمسؤول التالي"
        Me.EmailToNextS.UseVisualStyleBackColor = True
        '
        'SMSToNextS
        '
        Me.SMSToNextS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SMSToNextS.AutoSize = True
        Me.SMSToNextS.Location = New System.Drawing.Point(391, 384)
        Me.SMSToNextS.Name = "SMSToNextS"
        Me.SMSToNextS.Size = New System.Drawing.Size(154, 17)
        Me.SMSToNextS.TabIndex = 380
        Me.SMSToNextS.Text = "رسالة جوال للمسؤول التالي"
        Me.SMSToNextS.UseVisualStyleBackColor = True
        '
        'SMSToMeS
        '
        Me.SMSToMeS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SMSToMeS.AutoSize = True
        Me.SMSToMeS.Location = New System.Drawing.Point(404, 365)
        Me.SMSToMeS.Name = "SMSToMeS"
        Me.SMSToMeS.Size = New System.Drawing.Size(141, 17)
        Me.SMSToMeS.TabIndex = 379
        Me.SMSToMeS.Text = "رسالة جوال لمقدم الطلب"
        Me.SMSToMeS.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(591, 374)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(209, 17)
        Me.Label6.TabIndex = 378
        Me.Label6.Text = "اختر الموقع الوظيفي من الهيكل الإداري"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 3
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(12, 568)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(33, 31)
        Me.Button2.TabIndex = 376
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'AddRequestStep
        '
        Me.AddRequestStep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddRequestStep.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.AddRequestStep.Location = New System.Drawing.Point(806, 394)
        Me.AddRequestStep.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.AddRequestStep.Name = "AddRequestStep"
        Me.AddRequestStep.ReadOnly = True
        Me.AddRequestStep.Size = New System.Drawing.Size(33, 24)
        Me.AddRequestStep.TabIndex = 339
        Me.AddRequestStep.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'AddPositionName
        '
        Me.AddPositionName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddPositionName.Font = New System.Drawing.Font("Tahoma", 10.5!)
        Me.AddPositionName.Location = New System.Drawing.Point(594, 394)
        Me.AddPositionName.Name = "AddPositionName"
        Me.AddPositionName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AddPositionName.Size = New System.Drawing.Size(206, 24)
        Me.AddPositionName.TabIndex = 335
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
        Me.Button16.ImageIndex = 1
        Me.Button16.ImageList = Me.ImageList1
        Me.Button16.Location = New System.Drawing.Point(558, 393)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(32, 24)
        Me.Button16.TabIndex = 0
        Me.Button16.TabStop = False
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'ListPropRequestSub
        '
        Me.ListPropRequestSub.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListPropRequestSub.BackColor = System.Drawing.SystemColors.Window
        Me.ListPropRequestSub.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ReqSub_oto, Me.RequestStep, Me.PositionID, Me.PositionName, Me.PositionPerID, Me.SMSToMe, Me.SMSToNext, Me.EmailToNext})
        Me.ListPropRequestSub.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListPropRequestSub.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListPropRequestSub.FullRowSelect = True
        Me.ListPropRequestSub.GridLines = True
        Me.ListPropRequestSub.HideSelection = False
        Me.ListPropRequestSub.Location = New System.Drawing.Point(51, 425)
        Me.ListPropRequestSub.MultiSelect = False
        Me.ListPropRequestSub.Name = "ListPropRequestSub"
        Me.ListPropRequestSub.RightToLeftLayout = True
        Me.ListPropRequestSub.Size = New System.Drawing.Size(791, 174)
        Me.ListPropRequestSub.TabIndex = 315
        Me.ListPropRequestSub.UseCompatibleStateImageBehavior = False
        Me.ListPropRequestSub.View = System.Windows.Forms.View.Details
        '
        'ReqSub_oto
        '
        Me.ReqSub_oto.Text = "اوتو"
        Me.ReqSub_oto.Width = 0
        '
        'RequestStep
        '
        Me.RequestStep.Text = "ترتيب المسار"
        Me.RequestStep.Width = 91
        '
        'PositionID
        '
        Me.PositionID.Text = "رقم الموقع"
        Me.PositionID.Width = 97
        '
        'PositionName
        '
        Me.PositionName.Text = "اسم الموقع الوظيفي"
        Me.PositionName.Width = 180
        '
        'PositionPerID
        '
        Me.PositionPerID.Text = "الموقع الأب"
        Me.PositionPerID.Width = 100
        '
        'SMSToMe
        '
        Me.SMSToMe.Text = "رسالة لمقدم"
        Me.SMSToMe.Width = 80
        '
        'SMSToNext
        '
        Me.SMSToNext.Text = "رسالة للتالي"
        Me.SMSToNext.Width = 80
        '
        'EmailToNext
        '
        Me.EmailToNext.Text = "ايميل للتالي"
        Me.EmailToNext.Width = 82
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.RequestTemplataLok)
        Me.GroupControl1.Controls.Add(Me.Label9)
        Me.GroupControl1.Controls.Add(Me.RequestType)
        Me.GroupControl1.Controls.Add(Me.Label13)
        Me.GroupControl1.Controls.Add(Me.Lis01)
        Me.GroupControl1.Controls.Add(Me.RequestMemo)
        Me.GroupControl1.Controls.Add(Me.RequestName)
        Me.GroupControl1.Controls.Add(Me.AddPositionPerID)
        Me.GroupControl1.Controls.Add(Me.hala)
        Me.GroupControl1.Controls.Add(Me.RequestID)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.AddPositionID)
        Me.GroupControl1.Controls.Add(Me.Label15)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.RequestLink)
        Me.GroupControl1.Controls.Add(Me.oto)
        Me.GroupControl1.Controls.Add(Me.RequestTemplata)
        Me.GroupControl1.Location = New System.Drawing.Point(129, 42)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(710, 317)
        Me.GroupControl1.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(615, 287)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 17)
        Me.Label9.TabIndex = 379
        Me.Label9.Text = "ملاحظات"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RequestType
        '
        Me.RequestType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestType.BackColor = System.Drawing.SystemColors.Control
        Me.RequestType.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RequestType.FormattingEnabled = True
        Me.RequestType.Items.AddRange(New Object() {"داخلي", "عام"})
        Me.RequestType.Location = New System.Drawing.Point(473, 58)
        Me.RequestType.Name = "RequestType"
        Me.RequestType.Size = New System.Drawing.Size(138, 24)
        Me.RequestType.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(615, 146)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(87, 17)
        Me.Label13.TabIndex = 292
        Me.Label13.Text = "قالب الطلب"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lis01
        '
        Me.Lis01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lis01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lis01.Location = New System.Drawing.Point(142, 49)
        Me.Lis01.Name = "Lis01"
        Me.Lis01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lis01.Size = New System.Drawing.Size(40, 24)
        Me.Lis01.TabIndex = 377
        Me.Lis01.Visible = False
        '
        'RequestMemo
        '
        Me.RequestMemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestMemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RequestMemo.Location = New System.Drawing.Point(28, 287)
        Me.RequestMemo.Name = "RequestMemo"
        Me.RequestMemo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RequestMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RequestMemo.Size = New System.Drawing.Size(583, 22)
        Me.RequestMemo.TabIndex = 5
        '
        'RequestName
        '
        Me.RequestName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestName.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RequestName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RequestName.Location = New System.Drawing.Point(473, 118)
        Me.RequestName.Name = "RequestName"
        Me.RequestName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RequestName.Size = New System.Drawing.Size(138, 22)
        Me.RequestName.TabIndex = 3
        Me.RequestName.Tag = "Num"
        '
        'AddPositionPerID
        '
        Me.AddPositionPerID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddPositionPerID.Enabled = False
        Me.AddPositionPerID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.AddPositionPerID.Location = New System.Drawing.Point(109, 49)
        Me.AddPositionPerID.Name = "AddPositionPerID"
        Me.AddPositionPerID.ReadOnly = True
        Me.AddPositionPerID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AddPositionPerID.Size = New System.Drawing.Size(41, 24)
        Me.AddPositionPerID.TabIndex = 340
        Me.AddPositionPerID.Visible = False
        '
        'hala
        '
        Me.hala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(28, 63)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 24)
        Me.hala.TabIndex = 125
        Me.hala.Text = "new"
        Me.hala.Visible = False
        '
        'RequestID
        '
        Me.RequestID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestID.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RequestID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RequestID.Location = New System.Drawing.Point(526, 32)
        Me.RequestID.Name = "RequestID"
        Me.RequestID.ReadOnly = True
        Me.RequestID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RequestID.Size = New System.Drawing.Size(85, 22)
        Me.RequestID.TabIndex = 0
        Me.RequestID.TabStop = False
        Me.RequestID.Tag = "Num"
        Me.RequestID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(614, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 17)
        Me.Label4.TabIndex = 314
        Me.Label4.Text = "اسم الطلب"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AddPositionID
        '
        Me.AddPositionID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddPositionID.Enabled = False
        Me.AddPositionID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.AddPositionID.Location = New System.Drawing.Point(188, 49)
        Me.AddPositionID.Name = "AddPositionID"
        Me.AddPositionID.ReadOnly = True
        Me.AddPositionID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AddPositionID.Size = New System.Drawing.Size(41, 24)
        Me.AddPositionID.TabIndex = 337
        Me.AddPositionID.Visible = False
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(615, 37)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 17)
        Me.Label15.TabIndex = 161
        Me.Label15.Text = "رقم عام"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(614, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 17)
        Me.Label3.TabIndex = 312
        Me.Label3.Text = "مرتبط بنظام"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(614, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 17)
        Me.Label2.TabIndex = 302
        Me.Label2.Text = "نوع الطلب"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RequestLink
        '
        Me.RequestLink.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestLink.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RequestLink.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RequestLink.Location = New System.Drawing.Point(473, 88)
        Me.RequestLink.Name = "RequestLink"
        Me.RequestLink.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RequestLink.Size = New System.Drawing.Size(138, 24)
        Me.RequestLink.TabIndex = 2
        Me.RequestLink.Tag = "Num"
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.oto.Location = New System.Drawing.Point(543, 37)
        Me.oto.Name = "oto"
        Me.oto.Size = New System.Drawing.Size(47, 16)
        Me.oto.TabIndex = 0
        '
        'RequestTemplata
        '
        Me.RequestTemplata.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestTemplata.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RequestTemplata.Location = New System.Drawing.Point(28, 146)
        Me.RequestTemplata.Multiline = True
        Me.RequestTemplata.Name = "RequestTemplata"
        Me.RequestTemplata.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RequestTemplata.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RequestTemplata.Size = New System.Drawing.Size(583, 135)
        Me.RequestTemplata.TabIndex = 4
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.hala2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(858, 36)
        Me.Panel4.TabIndex = 251
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(561, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(297, 36)
        Me.Label16.TabIndex = 87
        Me.Label16.Text = "بيانات طلب ومسارات الإعتماد"
        '
        'hala2
        '
        Me.hala2.BackColor = System.Drawing.Color.Transparent
        Me.hala2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.hala2.ForeColor = System.Drawing.Color.White
        Me.hala2.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.hala2.Location = New System.Drawing.Point(9, 5)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(136, 23)
        Me.hala2.TabIndex = 126
        Me.hala2.Text = "جديد"
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 713)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(858, 54)
        Me.Panel2.TabIndex = 22
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageKey = "Shutdown-482.png"
        Me.Button10.ImageList = Me.ImageList4
        Me.Button10.Location = New System.Drawing.Point(12, 5)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(115, 43)
        Me.Button10.TabIndex = 32
        Me.Button10.TabStop = False
        Me.Button10.Text = "إغلاق "
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageIndex = 10
        Me.Button4.ImageList = Me.ImageList4
        Me.Button4.Location = New System.Drawing.Point(718, 7)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(124, 43)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.Text = "حفظ"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'SvgImageCollection1
        '
        Me.SvgImageCollection1.Add("bo_validation", "image://svgimages/business objects/bo_validation.svg")
        Me.SvgImageCollection1.Add("del", "image://svgimages/diagramicons/del.svg")
        Me.SvgImageCollection1.Add("actions_flag", "image://svgimages/icon builder/actions_flag.svg")
        Me.SvgImageCollection1.Add("actions_edit", "image://svgimages/icon builder/actions_edit.svg")
        Me.SvgImageCollection1.Add("productquickshippments", "image://svgimages/outlook inspired/productquickshippments.svg")
        Me.SvgImageCollection1.Add("changefontstyle", "image://svgimages/richedit/changefontstyle.svg")
        Me.SvgImageCollection1.Add("pinbutton", "image://svgimages/dashboards/pinbutton.svg")
        Me.SvgImageCollection1.Add("unpinbutton", "image://svgimages/dashboards/unpinbutton.svg")
        '
        'RequestTemplataLok
        '
        Me.RequestTemplataLok.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestTemplataLok.AutoSize = True
        Me.RequestTemplataLok.Location = New System.Drawing.Point(28, 118)
        Me.RequestTemplataLok.Name = "RequestTemplataLok"
        Me.RequestTemplataLok.Size = New System.Drawing.Size(230, 17)
        Me.RequestTemplataLok.TabIndex = 380
        Me.RequestTemplataLok.Text = "عدم السماح بالتعديل على القالب أثناء الطلب"
        Me.RequestTemplataLok.UseVisualStyleBackColor = True
        '
        'PropRequestAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(858, 767)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "PropRequestAdd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مسار طلب واعتماد"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.StepBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddRequestStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.SvgImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents ImageList4 As System.Windows.Forms.ImageList
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RequestID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RequestName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RequestLink As System.Windows.Forms.TextBox
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GovSpendingDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RequestMemo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ListPropRequestSub As System.Windows.Forms.ListView
    Friend WithEvents ReqSub_oto As System.Windows.Forms.ColumnHeader
    Friend WithEvents RequestStep As System.Windows.Forms.ColumnHeader
    Friend WithEvents PositionID As System.Windows.Forms.ColumnHeader
    Friend WithEvents PositionName As System.Windows.Forms.ColumnHeader
    Friend WithEvents PositionPerID As System.Windows.Forms.ColumnHeader
    Friend WithEvents AddPositionName As System.Windows.Forms.TextBox
    Friend WithEvents AddPositionID As System.Windows.Forms.TextBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents AddPositionPerID As System.Windows.Forms.TextBox
    Friend WithEvents AddRequestStep As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Lis01 As System.Windows.Forms.TextBox
    Friend WithEvents RequestType As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EmailToNextS As System.Windows.Forms.CheckBox
    Friend WithEvents SMSToNextS As System.Windows.Forms.CheckBox
    Friend WithEvents SMSToMeS As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SMSToMe As System.Windows.Forms.ColumnHeader
    Friend WithEvents SMSToNext As System.Windows.Forms.ColumnHeader
    Friend WithEvents EmailToNext As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RequestTemplata As System.Windows.Forms.TextBox
    Friend WithEvents StepBar1 As DevExpress.XtraEditors.StepProgressBar
    Friend WithEvents SvgImageCollection1 As DevExpress.Utils.SvgImageCollection
    Friend WithEvents RequestTemplataLok As System.Windows.Forms.CheckBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BulkInput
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BulkInput))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ArNameS = New DevExpress.XtraEditors.TextEdit()
        Me.OvertimeHoursS = New DevExpress.XtraEditors.TextEdit()
        Me.AbsenceDaysS = New DevExpress.XtraEditors.TextEdit()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.fs_khasm_p = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GmemoS = New DevExpress.XtraEditors.TextEdit()
        Me.EmploGIDS_S = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.maxid = New System.Windows.Forms.TextBox()
        Me.maxSeq = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RewardAmountS = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PunishmentAmountS = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.S_Day = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.S_MonthID = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.S_MonthName = New System.Windows.Forms.ComboBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.S_Year = New System.Windows.Forms.ComboBox()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.But7 = New System.Windows.Forms.Button()
        Me.EmploGIDS = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Split1 = New System.Windows.Forms.SplitContainer()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.fs_tak = New System.Windows.Forms.TextBox()
        Me.S = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmploGID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayrollYear = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayrollMonthNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayrollMonthName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AbsenceDay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OvertimeHours = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RewardAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PunishmentAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gmemo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dell = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.ArNameS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OvertimeHoursS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbsenceDaysS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GmemoS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RewardAmountS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PunishmentAmountS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.Split1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Split1.Panel1.SuspendLayout()
        Me.Split1.SuspendLayout()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "MoveDown_32x32.png")
        Me.ImageList1.Images.SetKeyName(1, "DoublePrev_32x32.png")
        Me.ImageList1.Images.SetKeyName(2, "Currency_32x32.png")
        Me.ImageList1.Images.SetKeyName(3, "CustomizeGrid_32x32.png")
        Me.ImageList1.Images.SetKeyName(4, "Properties_32x32.png")
        Me.ImageList1.Images.SetKeyName(5, "Project_32x32.png")
        Me.ImageList1.Images.SetKeyName(6, "Build_32x32.png")
        Me.ImageList1.Images.SetKeyName(7, "ShowTestReport_32x32.png")
        Me.ImageList1.Images.SetKeyName(8, "IconSetTrafficLights4_32x32.png")
        Me.ImageList1.Images.SetKeyName(9, "Accounting_32x32.png")
        Me.ImageList1.Images.SetKeyName(10, "Fraction_32x32.png")
        Me.ImageList1.Images.SetKeyName(11, "CalculationOptions_32x32.png")
        Me.ImageList1.Images.SetKeyName(12, "Parameters_32x32.png")
        Me.ImageList1.Images.SetKeyName(13, "ZoomIn_32x32.png")
        Me.ImageList1.Images.SetKeyName(14, "bullet_arrow_right.png")
        Me.ImageList1.Images.SetKeyName(15, "icons8-cash-register-47.png")
        '
        'ArNameS
        '
        Me.ArNameS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ArNameS.EditValue = ""
        Me.ArNameS.EnterMoveNextControl = True
        Me.ArNameS.Location = New System.Drawing.Point(891, 178)
        Me.ArNameS.Name = "ArNameS"
        Me.ArNameS.Properties.Appearance.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ArNameS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.ArNameS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ArNameS.Properties.Appearance.Options.UseBackColor = True
        Me.ArNameS.Properties.Appearance.Options.UseFont = True
        Me.ArNameS.Properties.Appearance.Options.UseForeColor = True
        Me.ArNameS.Properties.Appearance.Options.UseTextOptions = True
        Me.ArNameS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ArNameS.Properties.AutoHeight = False
        Me.ArNameS.Size = New System.Drawing.Size(250, 26)
        Me.ArNameS.TabIndex = 0
        '
        'OvertimeHoursS
        '
        Me.OvertimeHoursS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OvertimeHoursS.EditValue = "0"
        Me.OvertimeHoursS.EnterMoveNextControl = True
        Me.OvertimeHoursS.Location = New System.Drawing.Point(693, 179)
        Me.OvertimeHoursS.Name = "OvertimeHoursS"
        Me.OvertimeHoursS.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OvertimeHoursS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.OvertimeHoursS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.OvertimeHoursS.Properties.Appearance.Options.UseBackColor = True
        Me.OvertimeHoursS.Properties.Appearance.Options.UseFont = True
        Me.OvertimeHoursS.Properties.Appearance.Options.UseForeColor = True
        Me.OvertimeHoursS.Properties.Appearance.Options.UseTextOptions = True
        Me.OvertimeHoursS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.OvertimeHoursS.Properties.AutoHeight = False
        Me.OvertimeHoursS.Size = New System.Drawing.Size(70, 26)
        Me.OvertimeHoursS.TabIndex = 2
        Me.OvertimeHoursS.Tag = "Num"
        '
        'AbsenceDaysS
        '
        Me.AbsenceDaysS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AbsenceDaysS.EditValue = "0"
        Me.AbsenceDaysS.EnterMoveNextControl = True
        Me.AbsenceDaysS.Location = New System.Drawing.Point(768, 179)
        Me.AbsenceDaysS.Name = "AbsenceDaysS"
        Me.AbsenceDaysS.Properties.Appearance.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.AbsenceDaysS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.AbsenceDaysS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.AbsenceDaysS.Properties.Appearance.Options.UseBackColor = True
        Me.AbsenceDaysS.Properties.Appearance.Options.UseFont = True
        Me.AbsenceDaysS.Properties.Appearance.Options.UseForeColor = True
        Me.AbsenceDaysS.Properties.Appearance.Options.UseTextOptions = True
        Me.AbsenceDaysS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.AbsenceDaysS.Properties.AutoHeight = False
        Me.AbsenceDaysS.Size = New System.Drawing.Size(67, 26)
        Me.AbsenceDaysS.TabIndex = 1
        Me.AbsenceDaysS.Tag = "Num"
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Pin-50.png")
        Me.ImageList2.Images.SetKeyName(1, "Pin Filled-50.png")
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 580)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1158, 71)
        Me.Panel2.TabIndex = 22
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1158, 10)
        Me.Panel3.TabIndex = 34
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageKey = "Shutdown-482.png"
        Me.Button10.ImageList = Me.ImageList4
        Me.Button10.Location = New System.Drawing.Point(1026, 17)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(115, 43)
        Me.Button10.TabIndex = 32
        Me.Button10.TabStop = False
        Me.Button10.Text = "إغلاق "
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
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
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageIndex = 10
        Me.Button4.ImageList = Me.ImageList4
        Me.Button4.Location = New System.Drawing.Point(12, 17)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(238, 43)
        Me.Button4.TabIndex = 26
        Me.Button4.TabStop = False
        Me.Button4.Text = "حفظ / ترحيل إلى ملفات الموظفين"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'fs_khasm_p
        '
        Me.fs_khasm_p.Location = New System.Drawing.Point(176, 303)
        Me.fs_khasm_p.Name = "fs_khasm_p"
        Me.fs_khasm_p.Size = New System.Drawing.Size(27, 20)
        Me.fs_khasm_p.TabIndex = 132
        Me.fs_khasm_p.Text = "0"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.GmemoS)
        Me.Panel1.Controls.Add(Me.EmploGIDS_S)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.maxid)
        Me.Panel1.Controls.Add(Me.maxSeq)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.RewardAmountS)
        Me.Panel1.Controls.Add(Me.SimpleButton2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PunishmentAmountS)
        Me.Panel1.Controls.Add(Me.GroupControl1)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.But7)
        Me.Panel1.Controls.Add(Me.EmploGIDS)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.AbsenceDaysS)
        Me.Panel1.Controls.Add(Me.OvertimeHoursS)
        Me.Panel1.Controls.Add(Me.ArNameS)
        Me.Panel1.Controls.Add(Me.Split1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1158, 651)
        Me.Panel1.TabIndex = 0
        '
        'GmemoS
        '
        Me.GmemoS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GmemoS.EditValue = ""
        Me.GmemoS.EnterMoveNextControl = True
        Me.GmemoS.Location = New System.Drawing.Point(149, 179)
        Me.GmemoS.Name = "GmemoS"
        Me.GmemoS.Properties.Appearance.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.GmemoS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GmemoS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GmemoS.Properties.Appearance.Options.UseBackColor = True
        Me.GmemoS.Properties.Appearance.Options.UseFont = True
        Me.GmemoS.Properties.Appearance.Options.UseForeColor = True
        Me.GmemoS.Properties.Appearance.Options.UseTextOptions = True
        Me.GmemoS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GmemoS.Properties.AutoHeight = False
        Me.GmemoS.Size = New System.Drawing.Size(382, 26)
        Me.GmemoS.TabIndex = 5
        Me.GmemoS.Tag = ""
        '
        'EmploGIDS_S
        '
        Me.EmploGIDS_S.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploGIDS_S.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploGIDS_S.Location = New System.Drawing.Point(466, 51)
        Me.EmploGIDS_S.Name = "EmploGIDS_S"
        Me.EmploGIDS_S.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EmploGIDS_S.Size = New System.Drawing.Size(44, 22)
        Me.EmploGIDS_S.TabIndex = 327
        Me.EmploGIDS_S.Tag = "Num"
        Me.EmploGIDS_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EmploGIDS_S.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(447, 134)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 20)
        Me.Label4.TabIndex = 326
        Me.Label4.Text = "ملاحظات عامة"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maxid
        '
        Me.maxid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.maxid.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.maxid.Location = New System.Drawing.Point(466, 79)
        Me.maxid.Name = "maxid"
        Me.maxid.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.maxid.Size = New System.Drawing.Size(44, 22)
        Me.maxid.TabIndex = 324
        Me.maxid.Tag = "Num"
        Me.maxid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.maxid.Visible = False
        '
        'maxSeq
        '
        Me.maxSeq.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.maxSeq.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.maxSeq.Location = New System.Drawing.Point(466, 107)
        Me.maxSeq.Name = "maxSeq"
        Me.maxSeq.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.maxSeq.Size = New System.Drawing.Size(44, 22)
        Me.maxSeq.TabIndex = 323
        Me.maxSeq.Tag = "Num"
        Me.maxSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.maxSeq.Visible = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(612, 157)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 20)
        Me.Label3.TabIndex = 255
        Me.Label3.Text = "مبلغ مكافآت"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RewardAmountS
        '
        Me.RewardAmountS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RewardAmountS.EditValue = "0"
        Me.RewardAmountS.EnterMoveNextControl = True
        Me.RewardAmountS.Location = New System.Drawing.Point(612, 179)
        Me.RewardAmountS.Name = "RewardAmountS"
        Me.RewardAmountS.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RewardAmountS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.RewardAmountS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.RewardAmountS.Properties.Appearance.Options.UseBackColor = True
        Me.RewardAmountS.Properties.Appearance.Options.UseFont = True
        Me.RewardAmountS.Properties.Appearance.Options.UseForeColor = True
        Me.RewardAmountS.Properties.Appearance.Options.UseTextOptions = True
        Me.RewardAmountS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RewardAmountS.Properties.AutoHeight = False
        Me.RewardAmountS.Size = New System.Drawing.Size(70, 26)
        Me.RewardAmountS.TabIndex = 3
        Me.RewardAmountS.Tag = "Num"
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
        Me.SimpleButton2.Location = New System.Drawing.Point(12, 156)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(131, 48)
        Me.SimpleButton2.TabIndex = 6
        Me.SimpleButton2.Text = "3 - تسجيل    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(537, 157)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.TabIndex = 253
        Me.Label1.Text = "مبلغ جزاءات"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PunishmentAmountS
        '
        Me.PunishmentAmountS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PunishmentAmountS.EditValue = "0"
        Me.PunishmentAmountS.EnterMoveNextControl = True
        Me.PunishmentAmountS.Location = New System.Drawing.Point(537, 179)
        Me.PunishmentAmountS.Name = "PunishmentAmountS"
        Me.PunishmentAmountS.Properties.Appearance.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PunishmentAmountS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.PunishmentAmountS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.PunishmentAmountS.Properties.Appearance.Options.UseBackColor = True
        Me.PunishmentAmountS.Properties.Appearance.Options.UseFont = True
        Me.PunishmentAmountS.Properties.Appearance.Options.UseForeColor = True
        Me.PunishmentAmountS.Properties.Appearance.Options.UseTextOptions = True
        Me.PunishmentAmountS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PunishmentAmountS.Properties.AutoHeight = False
        Me.PunishmentAmountS.Size = New System.Drawing.Size(70, 26)
        Me.PunishmentAmountS.TabIndex = 4
        Me.PunishmentAmountS.Tag = "Num"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.S_Day)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.S_MonthID)
        Me.GroupControl1.Controls.Add(Me.Button2)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.S_MonthName)
        Me.GroupControl1.Controls.Add(Me.Button13)
        Me.GroupControl1.Controls.Add(Me.Label18)
        Me.GroupControl1.Controls.Add(Me.S_Year)
        Me.GroupControl1.Controls.Add(Me.hala)
        Me.GroupControl1.Controls.Add(Me.oto)
        Me.GroupControl1.Location = New System.Drawing.Point(537, 42)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(602, 108)
        Me.GroupControl1.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label6.Location = New System.Drawing.Point(540, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 351
        Me.Label6.Text = "اليوم"
        '
        'S_Day
        '
        Me.S_Day.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_Day.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_Day.Location = New System.Drawing.Point(492, 81)
        Me.S_Day.Name = "S_Day"
        Me.S_Day.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_Day.Size = New System.Drawing.Size(44, 20)
        Me.S_Day.TabIndex = 350
        Me.S_Day.TabStop = False
        Me.S_Day.Tag = "Num"
        Me.S_Day.Text = "25"
        Me.S_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label5.Location = New System.Drawing.Point(87, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(269, 13)
        Me.Label5.TabIndex = 349
        Me.Label5.Text = "سيتم تسجيل الإدخالات المجمعة بتاريخ 1 من نفس الشهر"
        '
        'S_MonthID
        '
        Me.S_MonthID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_MonthID.Enabled = False
        Me.S_MonthID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_MonthID.Location = New System.Drawing.Point(391, 55)
        Me.S_MonthID.Name = "S_MonthID"
        Me.S_MonthID.ReadOnly = True
        Me.S_MonthID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.S_MonthID.Size = New System.Drawing.Size(41, 20)
        Me.S_MonthID.TabIndex = 348
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.Gainsboro
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 0
        Me.Button2.ImageList = Me.ImageList3
        Me.Button2.Location = New System.Drawing.Point(362, 55)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(25, 21)
        Me.Button2.TabIndex = 347
        Me.Button2.TabStop = False
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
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
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label2.Location = New System.Drawing.Point(541, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 346
        Me.Label2.Text = "الشهر"
        '
        'S_MonthName
        '
        Me.S_MonthName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_MonthName.BackColor = System.Drawing.SystemColors.Control
        Me.S_MonthName.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_MonthName.FormattingEnabled = True
        Me.S_MonthName.Location = New System.Drawing.Point(435, 55)
        Me.S_MonthName.Name = "S_MonthName"
        Me.S_MonthName.Size = New System.Drawing.Size(101, 21)
        Me.S_MonthName.TabIndex = 345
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
        Me.Button13.Location = New System.Drawing.Point(404, 30)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(25, 21)
        Me.Button13.TabIndex = 344
        Me.Button13.TabStop = False
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label18.Location = New System.Drawing.Point(541, 34)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 13)
        Me.Label18.TabIndex = 343
        Me.Label18.Text = "السنة"
        '
        'S_Year
        '
        Me.S_Year.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_Year.BackColor = System.Drawing.SystemColors.Control
        Me.S_Year.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.S_Year.FormattingEnabled = True
        Me.S_Year.Location = New System.Drawing.Point(435, 30)
        Me.S_Year.Name = "S_Year"
        Me.S_Year.Size = New System.Drawing.Size(101, 21)
        Me.S_Year.TabIndex = 342
        Me.S_Year.TabStop = False
        '
        'hala
        '
        Me.hala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(-80, 63)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 24)
        Me.hala.TabIndex = 125
        Me.hala.TabStop = False
        Me.hala.Text = "new"
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Location = New System.Drawing.Point(-80, 37)
        Me.oto.Name = "oto"
        Me.oto.Size = New System.Drawing.Size(47, 20)
        Me.oto.TabIndex = 134
        Me.oto.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.hala2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1158, 36)
        Me.Panel4.TabIndex = 251
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(861, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(297, 36)
        Me.Label16.TabIndex = 87
        Me.Label16.Text = "إدخال مجمع للغياب والإضافي"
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
        'But7
        '
        Me.But7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.But7.ImageIndex = 13
        Me.But7.ImageList = Me.ImageList1
        Me.But7.Location = New System.Drawing.Point(850, 174)
        Me.But7.Name = "But7"
        Me.But7.Size = New System.Drawing.Size(38, 30)
        Me.But7.TabIndex = 229
        Me.But7.UseVisualStyleBackColor = True
        '
        'EmploGIDS
        '
        Me.EmploGIDS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploGIDS.BackColor = System.Drawing.SystemColors.Control
        Me.EmploGIDS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmploGIDS.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.EmploGIDS.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.EmploGIDS.Location = New System.Drawing.Point(891, 156)
        Me.EmploGIDS.Multiline = True
        Me.EmploGIDS.Name = "EmploGIDS"
        Me.EmploGIDS.Size = New System.Drawing.Size(78, 20)
        Me.EmploGIDS.TabIndex = 226
        Me.EmploGIDS.TabStop = False
        Me.EmploGIDS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(768, 157)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 20)
        Me.Label9.TabIndex = 109
        Me.Label9.Text = "ايام الغياب"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(688, 157)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 20)
        Me.Label8.TabIndex = 108
        Me.Label8.Text = "ساعات إضافي"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(1018, 156)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(123, 20)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "1- ابحث عن موظف"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Split1
        '
        Me.Split1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Split1.Location = New System.Drawing.Point(12, 211)
        Me.Split1.Name = "Split1"
        Me.Split1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'Split1.Panel1
        '
        Me.Split1.Panel1.Controls.Add(Me.dg)
        Me.Split1.Panel1.Controls.Add(Me.fs_tak)
        Me.Split1.Panel1.Controls.Add(Me.fs_khasm_p)
        Me.Split1.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'Split1.Panel2
        '
        Me.Split1.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Split1.Panel2Collapsed = True
        Me.Split1.Panel2MinSize = 0
        Me.Split1.Size = New System.Drawing.Size(1130, 362)
        Me.Split1.SplitterDistance = 205
        Me.Split1.TabIndex = 128
        Me.Split1.TabStop = False
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.BackgroundColor = System.Drawing.Color.White
        Me.dg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dg.ColumnHeadersHeight = 35
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.S, Me.EmploGID, Me.ArName, Me.PayrollYear, Me.PayrollMonthNum, Me.PayrollMonthName, Me.GDate, Me.AbsenceDay, Me.OvertimeHours, Me.RewardAmount, Me.PunishmentAmount, Me.Gmemo, Me.Dell})
        Me.dg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dg.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dg.Location = New System.Drawing.Point(0, 0)
        Me.dg.Name = "dg"
        Me.dg.ReadOnly = True
        Me.dg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dg.Size = New System.Drawing.Size(1130, 362)
        Me.dg.TabIndex = 1
        Me.dg.TabStop = False
        '
        'fs_tak
        '
        Me.fs_tak.Location = New System.Drawing.Point(16, 303)
        Me.fs_tak.Name = "fs_tak"
        Me.fs_tak.Size = New System.Drawing.Size(27, 20)
        Me.fs_tak.TabIndex = 155
        Me.fs_tak.Text = "0"
        '
        'S
        '
        Me.S.HeaderText = "S"
        Me.S.Name = "S"
        Me.S.ReadOnly = True
        Me.S.Width = 30
        '
        'EmploGID
        '
        Me.EmploGID.HeaderText = "رقم الموظف"
        Me.EmploGID.Name = "EmploGID"
        Me.EmploGID.ReadOnly = True
        Me.EmploGID.Width = 80
        '
        'ArName
        '
        Me.ArName.HeaderText = "اسم الموظف"
        Me.ArName.Name = "ArName"
        Me.ArName.ReadOnly = True
        Me.ArName.Width = 200
        '
        'PayrollYear
        '
        Me.PayrollYear.HeaderText = "السنة"
        Me.PayrollYear.Name = "PayrollYear"
        Me.PayrollYear.ReadOnly = True
        Me.PayrollYear.Width = 50
        '
        'PayrollMonthNum
        '
        Me.PayrollMonthNum.HeaderText = "رقم الشهر"
        Me.PayrollMonthNum.Name = "PayrollMonthNum"
        Me.PayrollMonthNum.ReadOnly = True
        Me.PayrollMonthNum.Width = 60
        '
        'PayrollMonthName
        '
        Me.PayrollMonthName.HeaderText = "الشهر"
        Me.PayrollMonthName.Name = "PayrollMonthName"
        Me.PayrollMonthName.ReadOnly = True
        Me.PayrollMonthName.Width = 50
        '
        'GDate
        '
        Me.GDate.HeaderText = "تاريخ الاحتساب"
        Me.GDate.Name = "GDate"
        Me.GDate.ReadOnly = True
        Me.GDate.Width = 80
        '
        'AbsenceDay
        '
        Me.AbsenceDay.HeaderText = "أيام الغياب"
        Me.AbsenceDay.Name = "AbsenceDay"
        Me.AbsenceDay.ReadOnly = True
        Me.AbsenceDay.Width = 60
        '
        'OvertimeHours
        '
        Me.OvertimeHours.HeaderText = "ساعات الإضافي"
        Me.OvertimeHours.Name = "OvertimeHours"
        Me.OvertimeHours.ReadOnly = True
        Me.OvertimeHours.Width = 60
        '
        'RewardAmount
        '
        Me.RewardAmount.HeaderText = "مكافآت"
        Me.RewardAmount.Name = "RewardAmount"
        Me.RewardAmount.ReadOnly = True
        Me.RewardAmount.Width = 60
        '
        'PunishmentAmount
        '
        Me.PunishmentAmount.HeaderText = "جزاءات"
        Me.PunishmentAmount.Name = "PunishmentAmount"
        Me.PunishmentAmount.ReadOnly = True
        Me.PunishmentAmount.Width = 60
        '
        'Gmemo
        '
        Me.Gmemo.HeaderText = "ملاحظات"
        Me.Gmemo.Name = "Gmemo"
        Me.Gmemo.ReadOnly = True
        Me.Gmemo.Width = 170
        '
        'Dell
        '
        Me.Dell.HeaderText = "حذف"
        Me.Dell.Name = "Dell"
        Me.Dell.ReadOnly = True
        Me.Dell.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dell.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Dell.Width = 40
        '
        'BulkInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1158, 651)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "BulkInput"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إدخال مجمع"
        CType(Me.ArNameS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OvertimeHoursS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbsenceDaysS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GmemoS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RewardAmountS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PunishmentAmountS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Split1.Panel1.ResumeLayout(False)
        Me.Split1.Panel1.PerformLayout()
        CType(Me.Split1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Split1.ResumeLayout(False)
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ArNameS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OvertimeHoursS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AbsenceDaysS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents Split1 As System.Windows.Forms.SplitContainer
    Friend WithEvents fs_khasm_p As System.Windows.Forms.TextBox
    Friend WithEvents fs_tak As System.Windows.Forms.TextBox
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents EmploGIDS As System.Windows.Forms.TextBox
    Friend WithEvents But7 As System.Windows.Forms.Button
    Friend WithEvents ImageList4 As System.Windows.Forms.ImageList
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents S_MonthID As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents S_MonthName As System.Windows.Forms.ComboBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents S_Year As System.Windows.Forms.ComboBox
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PunishmentAmountS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RewardAmountS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents maxid As System.Windows.Forms.TextBox
    Friend WithEvents maxSeq As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents S_Day As System.Windows.Forms.TextBox
    Friend WithEvents EmploGIDS_S As System.Windows.Forms.TextBox
    Friend WithEvents GmemoS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents S As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmploGID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayrollYear As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayrollMonthNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayrollMonthName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AbsenceDay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OvertimeHours As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RewardAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PunishmentAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Gmemo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dell As System.Windows.Forms.DataGridViewButtonColumn
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GovSpending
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GovSpending))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ArNameS = New DevExpress.XtraEditors.TextEdit()
        Me.GovSpendingCutS = New DevExpress.XtraEditors.TextEdit()
        Me.GovSpendingAmountS = New DevExpress.XtraEditors.TextEdit()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.fs_khasm_p = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GovSpendingIDSubS = New System.Windows.Forms.TextBox()
        Me.CostCenterNameS = New System.Windows.Forms.TextBox()
        Me.CostCenterIDS = New System.Windows.Forms.TextBox()
        Me.GovNameS = New DevExpress.XtraEditors.LookUpEdit()
        Me.GovIDS = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.GovSpendingmemo = New System.Windows.Forms.TextBox()
        Me.GovSpendingDate = New System.Windows.Forms.MaskedTextBox()
        Me.GovSpendingCount = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.GovSpendingID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GovSpendingeRequestID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GovSpendingTotal = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.But7 = New System.Windows.Forms.Button()
        Me.EmploGIDS = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Split1 = New System.Windows.Forms.SplitContainer()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.fs_tak = New System.Windows.Forms.TextBox()
        Me.oto_sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GovSpendingIDSub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GovSpendingIDMain = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmploGID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GovID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GovName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GovSpendingAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GovSpendingCut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GovSpendingMemoSub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostCenterID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostCenterName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.setu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dell = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.MainDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainYear = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainMonth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ArNameS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GovSpendingCutS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GovSpendingAmountS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GovNameS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ArNameS.Location = New System.Drawing.Point(601, 250)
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
        'GovSpendingCutS
        '
        Me.GovSpendingCutS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GovSpendingCutS.EditValue = "0"
        Me.GovSpendingCutS.EnterMoveNextControl = True
        Me.GovSpendingCutS.Location = New System.Drawing.Point(224, 250)
        Me.GovSpendingCutS.Name = "GovSpendingCutS"
        Me.GovSpendingCutS.Properties.Appearance.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.GovSpendingCutS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GovSpendingCutS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GovSpendingCutS.Properties.Appearance.Options.UseBackColor = True
        Me.GovSpendingCutS.Properties.Appearance.Options.UseFont = True
        Me.GovSpendingCutS.Properties.Appearance.Options.UseForeColor = True
        Me.GovSpendingCutS.Properties.Appearance.Options.UseTextOptions = True
        Me.GovSpendingCutS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GovSpendingCutS.Properties.AutoHeight = False
        Me.GovSpendingCutS.Size = New System.Drawing.Size(70, 26)
        Me.GovSpendingCutS.TabIndex = 3
        '
        'GovSpendingAmountS
        '
        Me.GovSpendingAmountS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GovSpendingAmountS.EditValue = "0"
        Me.GovSpendingAmountS.EnterMoveNextControl = True
        Me.GovSpendingAmountS.Location = New System.Drawing.Point(478, 250)
        Me.GovSpendingAmountS.Name = "GovSpendingAmountS"
        Me.GovSpendingAmountS.Properties.Appearance.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.GovSpendingAmountS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GovSpendingAmountS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GovSpendingAmountS.Properties.Appearance.Options.UseBackColor = True
        Me.GovSpendingAmountS.Properties.Appearance.Options.UseFont = True
        Me.GovSpendingAmountS.Properties.Appearance.Options.UseForeColor = True
        Me.GovSpendingAmountS.Properties.Appearance.Options.UseTextOptions = True
        Me.GovSpendingAmountS.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GovSpendingAmountS.Properties.AutoHeight = False
        Me.GovSpendingAmountS.Size = New System.Drawing.Size(67, 26)
        Me.GovSpendingAmountS.TabIndex = 1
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
        Me.Panel2.Location = New System.Drawing.Point(0, 545)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(868, 90)
        Me.Panel2.TabIndex = 22
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(868, 10)
        Me.Panel3.TabIndex = 34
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
        Me.Button10.Location = New System.Drawing.Point(12, 16)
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
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageIndex = 10
        Me.Button4.ImageList = Me.ImageList4
        Me.Button4.Location = New System.Drawing.Point(728, 18)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(124, 43)
        Me.Button4.TabIndex = 26
        Me.Button4.TabStop = False
        Me.Button4.Text = "حفظ"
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
        Me.Panel1.Controls.Add(Me.GovSpendingIDSubS)
        Me.Panel1.Controls.Add(Me.CostCenterNameS)
        Me.Panel1.Controls.Add(Me.CostCenterIDS)
        Me.Panel1.Controls.Add(Me.GovNameS)
        Me.Panel1.Controls.Add(Me.GovIDS)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.GroupControl1)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.But7)
        Me.Panel1.Controls.Add(Me.EmploGIDS)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.GovSpendingAmountS)
        Me.Panel1.Controls.Add(Me.GovSpendingCutS)
        Me.Panel1.Controls.Add(Me.ArNameS)
        Me.Panel1.Controls.Add(Me.Split1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(868, 635)
        Me.Panel1.TabIndex = 0
        '
        'GovSpendingIDSubS
        '
        Me.GovSpendingIDSubS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GovSpendingIDSubS.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GovSpendingIDSubS.Location = New System.Drawing.Point(176, 119)
        Me.GovSpendingIDSubS.Name = "GovSpendingIDSubS"
        Me.GovSpendingIDSubS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GovSpendingIDSubS.Size = New System.Drawing.Size(44, 22)
        Me.GovSpendingIDSubS.TabIndex = 322
        Me.GovSpendingIDSubS.Tag = "Num"
        Me.GovSpendingIDSubS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GovSpendingIDSubS.Visible = False
        '
        'CostCenterNameS
        '
        Me.CostCenterNameS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CostCenterNameS.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CostCenterNameS.Location = New System.Drawing.Point(176, 175)
        Me.CostCenterNameS.Name = "CostCenterNameS"
        Me.CostCenterNameS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CostCenterNameS.Size = New System.Drawing.Size(44, 22)
        Me.CostCenterNameS.TabIndex = 321
        Me.CostCenterNameS.Tag = "Num"
        Me.CostCenterNameS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CostCenterNameS.Visible = False
        '
        'CostCenterIDS
        '
        Me.CostCenterIDS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CostCenterIDS.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CostCenterIDS.Location = New System.Drawing.Point(176, 147)
        Me.CostCenterIDS.Name = "CostCenterIDS"
        Me.CostCenterIDS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CostCenterIDS.Size = New System.Drawing.Size(44, 22)
        Me.CostCenterIDS.TabIndex = 320
        Me.CostCenterIDS.Tag = "Num"
        Me.CostCenterIDS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CostCenterIDS.Visible = False
        '
        'GovNameS
        '
        Me.GovNameS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GovNameS.EditValue = ""
        Me.GovNameS.EnterMoveNextControl = True
        Me.GovNameS.Location = New System.Drawing.Point(297, 250)
        Me.GovNameS.Name = "GovNameS"
        Me.GovNameS.Properties.Appearance.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.GovNameS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GovNameS.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GovNameS.Properties.Appearance.Options.UseBackColor = True
        Me.GovNameS.Properties.Appearance.Options.UseFont = True
        Me.GovNameS.Properties.Appearance.Options.UseForeColor = True
        Me.GovNameS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GovNameS.Properties.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.StartsWith
        Me.GovNameS.Properties.PopupWidthMode = DevExpress.XtraEditors.PopupWidthMode.ContentWidth
        Me.GovNameS.Properties.ShowHeader = False
        Me.GovNameS.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.GovNameS.Size = New System.Drawing.Size(178, 26)
        Me.GovNameS.TabIndex = 2
        '
        'GovIDS
        '
        Me.GovIDS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GovIDS.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GovIDS.Location = New System.Drawing.Point(176, 200)
        Me.GovIDS.Name = "GovIDS"
        Me.GovIDS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GovIDS.Size = New System.Drawing.Size(44, 22)
        Me.GovIDS.TabIndex = 318
        Me.GovIDS.Tag = "Num"
        Me.GovIDS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GovIDS.Visible = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(297, 228)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(178, 20)
        Me.Label6.TabIndex = 319
        Me.Label6.Text = "3- الجهة المنصرف لها/المستفيدة"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.Label13)
        Me.GroupControl1.Controls.Add(Me.DTP1)
        Me.GroupControl1.Controls.Add(Me.GovSpendingmemo)
        Me.GroupControl1.Controls.Add(Me.GovSpendingDate)
        Me.GroupControl1.Controls.Add(Me.GovSpendingCount)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.hala)
        Me.GroupControl1.Controls.Add(Me.GovSpendingID)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.Label15)
        Me.GroupControl1.Controls.Add(Me.GovSpendingeRequestID)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.GovSpendingTotal)
        Me.GroupControl1.Controls.Add(Me.oto)
        Me.GroupControl1.Location = New System.Drawing.Point(226, 42)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(623, 180)
        Me.GroupControl1.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(18, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(309, 33)
        Me.Label1.TabIndex = 318
        Me.Label1.Text = "ملاحظة يتم بدء تحميل التكلفة على كشف راتب الموظف في نفس شهر تاريخ البيان"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(328, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(87, 17)
        Me.Label13.TabIndex = 292
        Me.Label13.Text = "ملاحظات"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DTP1
        '
        Me.DTP1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(416, 87)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP1.RightToLeftLayout = True
        Me.DTP1.Size = New System.Drawing.Size(20, 24)
        Me.DTP1.TabIndex = 317
        Me.DTP1.TabStop = False
        '
        'GovSpendingmemo
        '
        Me.GovSpendingmemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GovSpendingmemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GovSpendingmemo.Location = New System.Drawing.Point(18, 32)
        Me.GovSpendingmemo.Multiline = True
        Me.GovSpendingmemo.Name = "GovSpendingmemo"
        Me.GovSpendingmemo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GovSpendingmemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GovSpendingmemo.Size = New System.Drawing.Size(306, 57)
        Me.GovSpendingmemo.TabIndex = 7
        '
        'GovSpendingDate
        '
        Me.GovSpendingDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GovSpendingDate.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.GovSpendingDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GovSpendingDate.Location = New System.Drawing.Point(439, 87)
        Me.GovSpendingDate.Mask = "00/00/0000"
        Me.GovSpendingDate.Name = "GovSpendingDate"
        Me.GovSpendingDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GovSpendingDate.Size = New System.Drawing.Size(85, 24)
        Me.GovSpendingDate.TabIndex = 315
        Me.GovSpendingDate.ValidatingType = GetType(Date)
        '
        'GovSpendingCount
        '
        Me.GovSpendingCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GovSpendingCount.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.GovSpendingCount.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GovSpendingCount.Location = New System.Drawing.Point(439, 146)
        Me.GovSpendingCount.Name = "GovSpendingCount"
        Me.GovSpendingCount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GovSpendingCount.Size = New System.Drawing.Size(85, 22)
        Me.GovSpendingCount.TabIndex = 313
        Me.GovSpendingCount.TabStop = False
        Me.GovSpendingCount.Tag = "Num"
        Me.GovSpendingCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(529, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 17)
        Me.Label5.TabIndex = 316
        Me.Label5.Text = "تاريخ البيان"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'hala
        '
        Me.hala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(-59, 63)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 24)
        Me.hala.TabIndex = 125
        Me.hala.Text = "new"
        '
        'GovSpendingID
        '
        Me.GovSpendingID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GovSpendingID.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.GovSpendingID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GovSpendingID.Location = New System.Drawing.Point(439, 32)
        Me.GovSpendingID.Name = "GovSpendingID"
        Me.GovSpendingID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GovSpendingID.Size = New System.Drawing.Size(85, 22)
        Me.GovSpendingID.TabIndex = 0
        Me.GovSpendingID.TabStop = False
        Me.GovSpendingID.Tag = "Num"
        Me.GovSpendingID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(527, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 17)
        Me.Label4.TabIndex = 314
        Me.Label4.Text = "عدد العمليات"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(528, 37)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 17)
        Me.Label15.TabIndex = 161
        Me.Label15.Text = "رقم عام"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GovSpendingeRequestID
        '
        Me.GovSpendingeRequestID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GovSpendingeRequestID.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.GovSpendingeRequestID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GovSpendingeRequestID.Location = New System.Drawing.Point(439, 60)
        Me.GovSpendingeRequestID.Name = "GovSpendingeRequestID"
        Me.GovSpendingeRequestID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GovSpendingeRequestID.Size = New System.Drawing.Size(85, 22)
        Me.GovSpendingeRequestID.TabIndex = 1
        Me.GovSpendingeRequestID.TabStop = False
        Me.GovSpendingeRequestID.Tag = "Num"
        Me.GovSpendingeRequestID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(527, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 17)
        Me.Label3.TabIndex = 312
        Me.Label3.Text = "إجمالي القيمة"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(527, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 17)
        Me.Label2.TabIndex = 302
        Me.Label2.Text = "رقم الطلب"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GovSpendingTotal
        '
        Me.GovSpendingTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GovSpendingTotal.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.GovSpendingTotal.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GovSpendingTotal.Location = New System.Drawing.Point(439, 116)
        Me.GovSpendingTotal.Name = "GovSpendingTotal"
        Me.GovSpendingTotal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GovSpendingTotal.Size = New System.Drawing.Size(85, 24)
        Me.GovSpendingTotal.TabIndex = 311
        Me.GovSpendingTotal.TabStop = False
        Me.GovSpendingTotal.Tag = "Num"
        Me.GovSpendingTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Location = New System.Drawing.Point(-59, 37)
        Me.oto.Name = "oto"
        Me.oto.Size = New System.Drawing.Size(47, 20)
        Me.oto.TabIndex = 134
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.hala2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(868, 36)
        Me.Panel4.TabIndex = 251
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(571, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(297, 36)
        Me.Label16.TabIndex = 87
        Me.Label16.Text = "بيان الرسوم والمصروفات"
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
        Me.But7.Location = New System.Drawing.Point(560, 250)
        Me.But7.Name = "But7"
        Me.But7.Size = New System.Drawing.Size(38, 26)
        Me.But7.TabIndex = 229
        Me.But7.UseVisualStyleBackColor = True
        '
        'EmploGIDS
        '
        Me.EmploGIDS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploGIDS.BackColor = System.Drawing.SystemColors.Control
        Me.EmploGIDS.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.EmploGIDS.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.EmploGIDS.Location = New System.Drawing.Point(601, 228)
        Me.EmploGIDS.Multiline = True
        Me.EmploGIDS.Name = "EmploGIDS"
        Me.EmploGIDS.Size = New System.Drawing.Size(122, 20)
        Me.EmploGIDS.TabIndex = 226
        Me.EmploGIDS.TabStop = False
        Me.EmploGIDS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(478, 228)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 20)
        Me.Label9.TabIndex = 109
        Me.Label9.Text = "3- المبلغ"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(224, 228)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 20)
        Me.Label8.TabIndex = 108
        Me.Label8.Text = "تحميل شهري"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(728, 228)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(123, 20)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "1- ابحث عن موظف"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(174, 250)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(46, 26)
        Me.Button1.TabIndex = 4
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Split1
        '
        Me.Split1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Split1.Location = New System.Drawing.Point(11, 283)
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
        Me.Split1.Size = New System.Drawing.Size(841, 256)
        Me.Split1.SplitterDistance = 205
        Me.Split1.TabIndex = 128
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.BackgroundColor = System.Drawing.Color.White
        Me.dg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dg.ColumnHeadersHeight = 35
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.oto_sub, Me.GovSpendingIDSub, Me.GovSpendingIDMain, Me.S, Me.EmploGID, Me.ArName, Me.GovID, Me.GovName, Me.GovSpendingAmount, Me.GovSpendingCut, Me.GovSpendingMemoSub, Me.CostCenterID, Me.CostCenterName, Me.setu, Me.Dell, Me.MainDate, Me.MainYear, Me.MainMonth})
        Me.dg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dg.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dg.Location = New System.Drawing.Point(0, 0)
        Me.dg.Name = "dg"
        Me.dg.ReadOnly = True
        Me.dg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dg.Size = New System.Drawing.Size(841, 256)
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
        'oto_sub
        '
        Me.oto_sub.HeaderText = "oto_sub"
        Me.oto_sub.Name = "oto_sub"
        Me.oto_sub.ReadOnly = True
        Me.oto_sub.Visible = False
        Me.oto_sub.Width = 20
        '
        'GovSpendingIDSub
        '
        Me.GovSpendingIDSub.HeaderText = "GovSpendingIDSub"
        Me.GovSpendingIDSub.Name = "GovSpendingIDSub"
        Me.GovSpendingIDSub.ReadOnly = True
        Me.GovSpendingIDSub.Visible = False
        '
        'GovSpendingIDMain
        '
        Me.GovSpendingIDMain.HeaderText = "GovSpendingIDMain"
        Me.GovSpendingIDMain.Name = "GovSpendingIDMain"
        Me.GovSpendingIDMain.ReadOnly = True
        Me.GovSpendingIDMain.Visible = False
        Me.GovSpendingIDMain.Width = 60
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
        Me.ArName.Width = 150
        '
        'GovID
        '
        Me.GovID.HeaderText = "GovID"
        Me.GovID.Name = "GovID"
        Me.GovID.ReadOnly = True
        Me.GovID.Visible = False
        Me.GovID.Width = 50
        '
        'GovName
        '
        Me.GovName.HeaderText = "الجهة المستفيدة"
        Me.GovName.Name = "GovName"
        Me.GovName.ReadOnly = True
        Me.GovName.Width = 140
        '
        'GovSpendingAmount
        '
        Me.GovSpendingAmount.HeaderText = "القيمة"
        Me.GovSpendingAmount.Name = "GovSpendingAmount"
        Me.GovSpendingAmount.ReadOnly = True
        Me.GovSpendingAmount.Width = 60
        '
        'GovSpendingCut
        '
        Me.GovSpendingCut.HeaderText = "التحميل الشهري"
        Me.GovSpendingCut.Name = "GovSpendingCut"
        Me.GovSpendingCut.ReadOnly = True
        Me.GovSpendingCut.Width = 80
        '
        'GovSpendingMemoSub
        '
        Me.GovSpendingMemoSub.HeaderText = "ملاحظات"
        Me.GovSpendingMemoSub.Name = "GovSpendingMemoSub"
        Me.GovSpendingMemoSub.ReadOnly = True
        Me.GovSpendingMemoSub.Width = 180
        '
        'CostCenterID
        '
        Me.CostCenterID.HeaderText = "CostCenterID"
        Me.CostCenterID.Name = "CostCenterID"
        Me.CostCenterID.ReadOnly = True
        Me.CostCenterID.Visible = False
        '
        'CostCenterName
        '
        Me.CostCenterName.HeaderText = "CostCenterName"
        Me.CostCenterName.Name = "CostCenterName"
        Me.CostCenterName.ReadOnly = True
        Me.CostCenterName.Visible = False
        '
        'setu
        '
        Me.setu.HeaderText = "setu"
        Me.setu.Name = "setu"
        Me.setu.ReadOnly = True
        Me.setu.Visible = False
        Me.setu.Width = 40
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
        'MainDate
        '
        Me.MainDate.HeaderText = "MainDate"
        Me.MainDate.Name = "MainDate"
        Me.MainDate.ReadOnly = True
        Me.MainDate.Visible = False
        '
        'MainYear
        '
        Me.MainYear.HeaderText = "MainYear"
        Me.MainYear.Name = "MainYear"
        Me.MainYear.ReadOnly = True
        Me.MainYear.Visible = False
        '
        'MainMonth
        '
        Me.MainMonth.HeaderText = "MainMonth"
        Me.MainMonth.Name = "MainMonth"
        Me.MainMonth.ReadOnly = True
        Me.MainMonth.Visible = False
        '
        'GovSpending
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(868, 635)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "GovSpending"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "رسوم و مصروفات دورية لجهات"
        CType(Me.ArNameS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GovSpendingCutS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GovSpendingAmountS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GovNameS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents GovSpendingCutS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GovSpendingAmountS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button1 As System.Windows.Forms.Button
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GovSpendingeRequestID As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GovSpendingID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GovSpendingCount As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GovSpendingTotal As System.Windows.Forms.TextBox
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GovSpendingDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GovSpendingmemo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GovIDS As System.Windows.Forms.TextBox
    Friend WithEvents GovNameS As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CostCenterNameS As System.Windows.Forms.TextBox
    Friend WithEvents CostCenterIDS As System.Windows.Forms.TextBox
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents GovSpendingIDSubS As System.Windows.Forms.TextBox
    Friend WithEvents oto_sub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GovSpendingIDSub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GovSpendingIDMain As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents S As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmploGID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GovID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GovName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GovSpendingAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GovSpendingCut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GovSpendingMemoSub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostCenterID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostCenterName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents setu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dell As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents MainDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainYear As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainMonth As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

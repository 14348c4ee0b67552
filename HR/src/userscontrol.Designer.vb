Partial Class userscontrol
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userscontrol))
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Stop0 = New System.Windows.Forms.CheckBox()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.UserName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Password = New System.Windows.Forms.TextBox()
        Me.UserID = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UMobile = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Email = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ULevel = New System.Windows.Forms.ComboBox()
        Me.UBakup = New System.Windows.Forms.CheckBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.mos01 = New System.Windows.Forms.ComboBox()
        Me.XTabCl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.Page1 = New DevExpress.XtraTab.XtraTabPage()
        Me.Lis01 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ListGroup = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PropEdit = New System.Windows.Forms.CheckBox()
        Me.Page2 = New DevExpress.XtraTab.XtraTabPage()
        Me.FinalEndDell = New System.Windows.Forms.CheckBox()
        Me.FinalEndEdit = New System.Windows.Forms.CheckBox()
        Me.FinalEndAdd = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.FinalEndExplor = New System.Windows.Forms.CheckBox()
        Me.EmploRewardDell = New System.Windows.Forms.CheckBox()
        Me.EmploRewardEdit = New System.Windows.Forms.CheckBox()
        Me.EmploRewardAdd = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.EmploRewardEplor = New System.Windows.Forms.CheckBox()
        Me.EmploPunishmentDell = New System.Windows.Forms.CheckBox()
        Me.EmploPunishmentEdit = New System.Windows.Forms.CheckBox()
        Me.EmploPunishmentAdd = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.EmploPunishmentExplor = New System.Windows.Forms.CheckBox()
        Me.PrintFinancial = New System.Windows.Forms.CheckBox()
        Me.EmploAttentionPupUp = New System.Windows.Forms.CheckBox()
        Me.EmploAttentionProsEdit = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.EmploAttentionProsExplor = New System.Windows.Forms.CheckBox()
        Me.EmploDocumentsMerg = New System.Windows.Forms.CheckBox()
        Me.EmploDocumentsDell = New System.Windows.Forms.CheckBox()
        Me.EmploDocumentsEdit = New System.Windows.Forms.CheckBox()
        Me.EmploDocumentsAdd = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.EmploDocumentsExplor = New System.Windows.Forms.CheckBox()
        Me.EmploAttentionDell = New System.Windows.Forms.CheckBox()
        Me.EmploAttentionEdit = New System.Windows.Forms.CheckBox()
        Me.EmploAttentionAdd = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.EmploAttentionExplor = New System.Windows.Forms.CheckBox()
        Me.EmploPayrollDell = New System.Windows.Forms.CheckBox()
        Me.EmploPayrollEdit = New System.Windows.Forms.CheckBox()
        Me.EmploPayrollAdd = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.EmploPayrollExplor = New System.Windows.Forms.CheckBox()
        Me.EmploAttendingDell = New System.Windows.Forms.CheckBox()
        Me.EmploAttendingEdit = New System.Windows.Forms.CheckBox()
        Me.EmploAttendingAdd = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.EmploAttendingExplor = New System.Windows.Forms.CheckBox()
        Me.EmploPaymentHousingDell = New System.Windows.Forms.CheckBox()
        Me.EmploPaymentHousingEdit = New System.Windows.Forms.CheckBox()
        Me.EmploPaymentHousingAdd = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.EmploPaymentHousingExplor = New System.Windows.Forms.CheckBox()
        Me.EmploLoansDell = New System.Windows.Forms.CheckBox()
        Me.EmploLoansEdit = New System.Windows.Forms.CheckBox()
        Me.EmploLoansAdd = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.EmploLoansExplor = New System.Windows.Forms.CheckBox()
        Me.EmploDecisionsDell = New System.Windows.Forms.CheckBox()
        Me.EmploDecisionsEdit = New System.Windows.Forms.CheckBox()
        Me.EmploDecisionsAdd = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.EmploDecisionsExplor = New System.Windows.Forms.CheckBox()
        Me.EmploCustodyDell = New System.Windows.Forms.CheckBox()
        Me.EmploCustodyEdit = New System.Windows.Forms.CheckBox()
        Me.EmploCustodyAdd = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.EmploCustodyExplor = New System.Windows.Forms.CheckBox()
        Me.EmploAbsenceDell = New System.Windows.Forms.CheckBox()
        Me.EmploAbsenceEdit = New System.Windows.Forms.CheckBox()
        Me.EmploAbsenceAdd = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.EmploAbsenceExplor = New System.Windows.Forms.CheckBox()
        Me.EmploOvertimeDell = New System.Windows.Forms.CheckBox()
        Me.EmploOvertimeEdit = New System.Windows.Forms.CheckBox()
        Me.EmploOvertimeAdd = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.EmploOvertimeExplor = New System.Windows.Forms.CheckBox()
        Me.EmploVacationsDell = New System.Windows.Forms.CheckBox()
        Me.EmploVacationsAdd = New System.Windows.Forms.CheckBox()
        Me.EmploVacationsEdit = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.EmploVacationsExplor = New System.Windows.Forms.CheckBox()
        Me.EmploContractsDell = New System.Windows.Forms.CheckBox()
        Me.EmploContractsEdit = New System.Windows.Forms.CheckBox()
        Me.EmploContractsAdd = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EmploContractsExplor = New System.Windows.Forms.CheckBox()
        Me.EmploLicensesDell = New System.Windows.Forms.CheckBox()
        Me.EmploLicensesEdit = New System.Windows.Forms.CheckBox()
        Me.EmploLicensesAdd = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.EmploLicensesExplor = New System.Windows.Forms.CheckBox()
        Me.EmlpoFinancialDell = New System.Windows.Forms.CheckBox()
        Me.EmlpoFinancialEdit = New System.Windows.Forms.CheckBox()
        Me.EmlpoFinancialAdd = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.EmlpoFinancialExplor = New System.Windows.Forms.CheckBox()
        Me.EmlpoBasicDell = New System.Windows.Forms.CheckBox()
        Me.EmlpoBasicEdit = New System.Windows.Forms.CheckBox()
        Me.EmlpoBasicAdd = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EmlpoBasicExplor = New System.Windows.Forms.CheckBox()
        Me.PrintBasuc = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.EmlpoFileExplor = New System.Windows.Forms.CheckBox()
        Me.Page3 = New DevExpress.XtraTab.XtraTabPage()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.logs = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Page5 = New DevExpress.XtraTab.XtraTabPage()
        Me.GPayRollAprove = New System.Windows.Forms.CheckBox()
        Me.SpendPind = New System.Windows.Forms.CheckBox()
        Me.SpendDell = New System.Windows.Forms.CheckBox()
        Me.SpendEdit = New System.Windows.Forms.CheckBox()
        Me.SpendAdd = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.SpendExplor = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GPayRollPrint = New System.Windows.Forms.CheckBox()
        Me.GPayRollDell = New System.Windows.Forms.CheckBox()
        Me.GPayRollEdit = New System.Windows.Forms.CheckBox()
        Me.GPayRollAdd = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GPayRollExplor = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Page4 = New DevExpress.XtraTab.XtraTabPage()
        Me.CarsDell = New System.Windows.Forms.CheckBox()
        Me.CarsEdit = New System.Windows.Forms.CheckBox()
        Me.CarsAdd = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CarsEplor = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Page6 = New DevExpress.XtraTab.XtraTabPage()
        Me.SanctionsAprove = New System.Windows.Forms.CheckBox()
        Me.RequestAprove = New System.Windows.Forms.CheckBox()
        Me.SanctionsDell = New System.Windows.Forms.CheckBox()
        Me.SanctionsEdit = New System.Windows.Forms.CheckBox()
        Me.SanctionsAdd = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.SanctionsExplor = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.RequestDell = New System.Windows.Forms.CheckBox()
        Me.RequestEdit = New System.Windows.Forms.CheckBox()
        Me.RequestAdd = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.RequestExplor = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.FullName = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.UserPositionID = New System.Windows.Forms.TextBox()
        Me.UserPositionName = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.XTabCl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XTabCl1.SuspendLayout()
        Me.Page1.SuspendLayout()
        Me.Page2.SuspendLayout()
        Me.Page3.SuspendLayout()
        Me.Page5.SuspendLayout()
        Me.Page4.SuspendLayout()
        Me.Page6.SuspendLayout()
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
        Me.Panel1.Size = New System.Drawing.Size(1354, 51)
        Me.Panel1.TabIndex = 19
        '
        'hala2
        '
        Me.hala2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.hala2.ForeColor = System.Drawing.Color.White
        Me.hala2.Location = New System.Drawing.Point(12, 9)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(133, 32)
        Me.hala2.TabIndex = 172
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 21.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(1090, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(259, 61)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "صلاحيات المستخدمين"
        '
        'ImageList1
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
        Me.ImageList1.Images.SetKeyName(23, "One Way Transition-32.png")
        Me.ImageList1.Images.SetKeyName(24, "Available Updates-80.png")
        '
        'Stop0
        '
        Me.Stop0.AutoSize = True
        Me.Stop0.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Stop0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Stop0.Location = New System.Drawing.Point(158, 324)
        Me.Stop0.Name = "Stop0"
        Me.Stop0.Size = New System.Drawing.Size(108, 18)
        Me.Stop0.TabIndex = 7
        Me.Stop0.Text = "إيقاف المستخدم"
        Me.Stop0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Stop0.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label21.Location = New System.Drawing.Point(10, 90)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(144, 24)
        Me.Label21.TabIndex = 89
        Me.Label21.Text = "اسم المستخدم"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UserName
        '
        Me.UserName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.UserName.Location = New System.Drawing.Point(160, 90)
        Me.UserName.Name = "UserName"
        Me.UserName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.UserName.Size = New System.Drawing.Size(159, 24)
        Me.UserName.TabIndex = 0
        Me.UserName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(10, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 24)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "كلمة المرور"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Password
        '
        Me.Password.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Password.Location = New System.Drawing.Point(160, 120)
        Me.Password.Name = "Password"
        Me.Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Password.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Password.Size = New System.Drawing.Size(159, 24)
        Me.Password.TabIndex = 1
        Me.Password.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UserID
        '
        Me.UserID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.UserID.Location = New System.Drawing.Point(248, 90)
        Me.UserID.Name = "UserID"
        Me.UserID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.UserID.Size = New System.Drawing.Size(58, 24)
        Me.UserID.TabIndex = 92
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 2
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(1090, 548)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 40)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "حفظ"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 21
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(1209, 548)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 40)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "إغلاق"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'hala
        '
        Me.hala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(1274, 57)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 24)
        Me.hala.TabIndex = 173
        Me.hala.Text = "new"
        Me.hala.Visible = False
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(10, 270)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 24)
        Me.Label3.TabIndex = 231
        Me.Label3.Text = "جوال"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UMobile
        '
        Me.UMobile.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.UMobile.Location = New System.Drawing.Point(160, 270)
        Me.UMobile.Name = "UMobile"
        Me.UMobile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UMobile.Size = New System.Drawing.Size(159, 24)
        Me.UMobile.TabIndex = 6
        Me.UMobile.Tag = ""
        Me.UMobile.Text = "966"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(10, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 24)
        Me.Label4.TabIndex = 229
        Me.Label4.Text = "بريد إلكتروني"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Email
        '
        Me.Email.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Email.Location = New System.Drawing.Point(160, 240)
        Me.Email.Name = "Email"
        Me.Email.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Email.Size = New System.Drawing.Size(159, 24)
        Me.Email.TabIndex = 5
        Me.Email.Text = "@"
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label28.Location = New System.Drawing.Point(10, 214)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(144, 24)
        Me.Label28.TabIndex = 252
        Me.Label28.Text = "مستوى الصلاحية"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ULevel
        '
        Me.ULevel.BackColor = System.Drawing.SystemColors.Control
        Me.ULevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ULevel.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ULevel.FormattingEnabled = True
        Me.ULevel.ItemHeight = 16
        Me.ULevel.Items.AddRange(New Object() {"مسئول نظام", "مستخدم"})
        Me.ULevel.Location = New System.Drawing.Point(160, 210)
        Me.ULevel.Name = "ULevel"
        Me.ULevel.Size = New System.Drawing.Size(159, 24)
        Me.ULevel.TabIndex = 4
        '
        'UBakup
        '
        Me.UBakup.AutoSize = True
        Me.UBakup.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.UBakup.ForeColor = System.Drawing.Color.Black
        Me.UBakup.Location = New System.Drawing.Point(158, 300)
        Me.UBakup.Name = "UBakup"
        Me.UBakup.Size = New System.Drawing.Size(159, 18)
        Me.UBakup.TabIndex = 7
        Me.UBakup.Text = "نسخ احتياطي عند الإغلاق"
        Me.UBakup.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UBakup.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageIndex = 23
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(605, 548)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(217, 40)
        Me.Button3.TabIndex = 253
        Me.Button3.Text = "نسخ الصلاحيات من المستخدم"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'mos01
        '
        Me.mos01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mos01.BackColor = System.Drawing.SystemColors.Control
        Me.mos01.DisplayMember = "بدون"
        Me.mos01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mos01.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.mos01.FormattingEnabled = True
        Me.mos01.ItemHeight = 14
        Me.mos01.Location = New System.Drawing.Point(828, 566)
        Me.mos01.Name = "mos01"
        Me.mos01.Size = New System.Drawing.Size(206, 22)
        Me.mos01.TabIndex = 254
        Me.mos01.TabStop = False
        Me.mos01.Visible = False
        '
        'XTabCl1
        '
        Me.XTabCl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XTabCl1.Location = New System.Drawing.Point(321, 90)
        Me.XTabCl1.LookAndFeel.SkinName = "DevExpress Style"
        Me.XTabCl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XTabCl1.Name = "XTabCl1"
        Me.XTabCl1.SelectedTabPage = Me.Page1
        Me.XTabCl1.Size = New System.Drawing.Size(1028, 452)
        Me.XTabCl1.TabIndex = 255
        Me.XTabCl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.Page1, Me.Page2, Me.Page3, Me.Page5, Me.Page4, Me.Page6})
        '
        'Page1
        '
        Me.Page1.Controls.Add(Me.Lis01)
        Me.Page1.Controls.Add(Me.Button6)
        Me.Page1.Controls.Add(Me.Button4)
        Me.Page1.Controls.Add(Me.ListGroup)
        Me.Page1.Controls.Add(Me.Label5)
        Me.Page1.Controls.Add(Me.Label6)
        Me.Page1.Controls.Add(Me.PropEdit)
        Me.Page1.ImageOptions.SvgImage = CType(resources.GetObject("Page1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Page1.Name = "Page1"
        Me.Page1.Size = New System.Drawing.Size(1022, 405)
        Me.Page1.Text = "إعدادات  تشغيل البرنامج"
        '
        'Lis01
        '
        Me.Lis01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lis01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lis01.Location = New System.Drawing.Point(770, 114)
        Me.Lis01.Name = "Lis01"
        Me.Lis01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lis01.Size = New System.Drawing.Size(40, 24)
        Me.Lis01.TabIndex = 272
        Me.Lis01.Visible = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageIndex = 3
        Me.Button6.ImageList = Me.ImageList3
        Me.Button6.Location = New System.Drawing.Point(689, 103)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 40)
        Me.Button6.TabIndex = 271
        Me.Button6.Text = "حذف"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "Shutdown-4823.png")
        Me.ImageList3.Images.SetKeyName(1, "Add_32x32.png")
        Me.ImageList3.Images.SetKeyName(2, "Apply_32x32.png")
        Me.ImageList3.Images.SetKeyName(3, "Cancel_32x32.png")
        Me.ImageList3.Images.SetKeyName(4, "LoadFrom_32x32.png")
        Me.ImageList3.Images.SetKeyName(5, "Up_32x32.png")
        Me.ImageList3.Images.SetKeyName(6, "Barcode_32x32.png")
        Me.ImageList3.Images.SetKeyName(7, "Delete_16x16.png")
        Me.ImageList3.Images.SetKeyName(8, "SaveTo_32x32.png")
        Me.ImageList3.Images.SetKeyName(9, "icons8-pencil-32.png")
        Me.ImageList3.Images.SetKeyName(10, "DrillDown_32x32.png")
        Me.ImageList3.Images.SetKeyName(11, "DrillDownOnSeries_Chart_32x32.png")
        Me.ImageList3.Images.SetKeyName(12, "Next_32x32.png")
        Me.ImageList3.Images.SetKeyName(13, "Properties_32x32.png")
        Me.ImageList3.Images.SetKeyName(14, "Refresh_32x32.png")
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageIndex = 12
        Me.Button4.ImageList = Me.ImageList3
        Me.Button4.Location = New System.Drawing.Point(861, 103)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(135, 40)
        Me.Button4.TabIndex = 270
        Me.Button4.Text = "إضافة مجموعة"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ListGroup
        '
        Me.ListGroup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListGroup.BackColor = System.Drawing.SystemColors.Window
        Me.ListGroup.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader4})
        Me.ListGroup.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ListGroup.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListGroup.FullRowSelect = True
        Me.ListGroup.GridLines = True
        Me.ListGroup.HideSelection = False
        Me.ListGroup.Location = New System.Drawing.Point(689, 144)
        Me.ListGroup.MultiSelect = False
        Me.ListGroup.Name = "ListGroup"
        Me.ListGroup.RightToLeftLayout = True
        Me.ListGroup.Size = New System.Drawing.Size(307, 209)
        Me.ListGroup.TabIndex = 269
        Me.ListGroup.UseCompatibleStateImageBehavior = False
        Me.ListGroup.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "رقم المجموعة"
        Me.ColumnHeader2.Width = 0
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "اسم المجموعة"
        Me.ColumnHeader4.Width = 285
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(639, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(360, 17)
        Me.Label5.TabIndex = 109
        Me.Label5.Text = "منح جميع صلاحيات الإعدادات ما عدا صلاحيات المستخدمين"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(776, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(223, 27)
        Me.Label6.TabIndex = 108
        Me.Label6.Text = "إعدادات تشغيل البرنامج الأساسية"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PropEdit
        '
        Me.PropEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropEdit.AutoSize = True
        Me.PropEdit.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PropEdit.Location = New System.Drawing.Point(689, 24)
        Me.PropEdit.Name = "PropEdit"
        Me.PropEdit.Size = New System.Drawing.Size(81, 21)
        Me.PropEdit.TabIndex = 107
        Me.PropEdit.Text = "استعراض"
        Me.PropEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PropEdit.UseVisualStyleBackColor = True
        '
        'Page2
        '
        Me.Page2.Controls.Add(Me.FinalEndDell)
        Me.Page2.Controls.Add(Me.FinalEndEdit)
        Me.Page2.Controls.Add(Me.FinalEndAdd)
        Me.Page2.Controls.Add(Me.Label40)
        Me.Page2.Controls.Add(Me.FinalEndExplor)
        Me.Page2.Controls.Add(Me.EmploRewardDell)
        Me.Page2.Controls.Add(Me.EmploRewardEdit)
        Me.Page2.Controls.Add(Me.EmploRewardAdd)
        Me.Page2.Controls.Add(Me.Label23)
        Me.Page2.Controls.Add(Me.EmploRewardEplor)
        Me.Page2.Controls.Add(Me.EmploPunishmentDell)
        Me.Page2.Controls.Add(Me.EmploPunishmentEdit)
        Me.Page2.Controls.Add(Me.EmploPunishmentAdd)
        Me.Page2.Controls.Add(Me.Label22)
        Me.Page2.Controls.Add(Me.EmploPunishmentExplor)
        Me.Page2.Controls.Add(Me.PrintFinancial)
        Me.Page2.Controls.Add(Me.EmploAttentionPupUp)
        Me.Page2.Controls.Add(Me.EmploAttentionProsEdit)
        Me.Page2.Controls.Add(Me.Label14)
        Me.Page2.Controls.Add(Me.EmploAttentionProsExplor)
        Me.Page2.Controls.Add(Me.EmploDocumentsMerg)
        Me.Page2.Controls.Add(Me.EmploDocumentsDell)
        Me.Page2.Controls.Add(Me.EmploDocumentsEdit)
        Me.Page2.Controls.Add(Me.EmploDocumentsAdd)
        Me.Page2.Controls.Add(Me.Label27)
        Me.Page2.Controls.Add(Me.EmploDocumentsExplor)
        Me.Page2.Controls.Add(Me.EmploAttentionDell)
        Me.Page2.Controls.Add(Me.EmploAttentionEdit)
        Me.Page2.Controls.Add(Me.EmploAttentionAdd)
        Me.Page2.Controls.Add(Me.Label29)
        Me.Page2.Controls.Add(Me.EmploAttentionExplor)
        Me.Page2.Controls.Add(Me.EmploPayrollDell)
        Me.Page2.Controls.Add(Me.EmploPayrollEdit)
        Me.Page2.Controls.Add(Me.EmploPayrollAdd)
        Me.Page2.Controls.Add(Me.Label36)
        Me.Page2.Controls.Add(Me.EmploPayrollExplor)
        Me.Page2.Controls.Add(Me.EmploAttendingDell)
        Me.Page2.Controls.Add(Me.EmploAttendingEdit)
        Me.Page2.Controls.Add(Me.EmploAttendingAdd)
        Me.Page2.Controls.Add(Me.Label39)
        Me.Page2.Controls.Add(Me.EmploAttendingExplor)
        Me.Page2.Controls.Add(Me.EmploPaymentHousingDell)
        Me.Page2.Controls.Add(Me.EmploPaymentHousingEdit)
        Me.Page2.Controls.Add(Me.EmploPaymentHousingAdd)
        Me.Page2.Controls.Add(Me.Label15)
        Me.Page2.Controls.Add(Me.EmploPaymentHousingExplor)
        Me.Page2.Controls.Add(Me.EmploLoansDell)
        Me.Page2.Controls.Add(Me.EmploLoansEdit)
        Me.Page2.Controls.Add(Me.EmploLoansAdd)
        Me.Page2.Controls.Add(Me.Label16)
        Me.Page2.Controls.Add(Me.EmploLoansExplor)
        Me.Page2.Controls.Add(Me.EmploDecisionsDell)
        Me.Page2.Controls.Add(Me.EmploDecisionsEdit)
        Me.Page2.Controls.Add(Me.EmploDecisionsAdd)
        Me.Page2.Controls.Add(Me.Label17)
        Me.Page2.Controls.Add(Me.EmploDecisionsExplor)
        Me.Page2.Controls.Add(Me.EmploCustodyDell)
        Me.Page2.Controls.Add(Me.EmploCustodyEdit)
        Me.Page2.Controls.Add(Me.EmploCustodyAdd)
        Me.Page2.Controls.Add(Me.Label18)
        Me.Page2.Controls.Add(Me.EmploCustodyExplor)
        Me.Page2.Controls.Add(Me.EmploAbsenceDell)
        Me.Page2.Controls.Add(Me.EmploAbsenceEdit)
        Me.Page2.Controls.Add(Me.EmploAbsenceAdd)
        Me.Page2.Controls.Add(Me.Label20)
        Me.Page2.Controls.Add(Me.EmploAbsenceExplor)
        Me.Page2.Controls.Add(Me.EmploOvertimeDell)
        Me.Page2.Controls.Add(Me.EmploOvertimeEdit)
        Me.Page2.Controls.Add(Me.EmploOvertimeAdd)
        Me.Page2.Controls.Add(Me.Label11)
        Me.Page2.Controls.Add(Me.EmploOvertimeExplor)
        Me.Page2.Controls.Add(Me.EmploVacationsDell)
        Me.Page2.Controls.Add(Me.EmploVacationsAdd)
        Me.Page2.Controls.Add(Me.EmploVacationsEdit)
        Me.Page2.Controls.Add(Me.Label12)
        Me.Page2.Controls.Add(Me.EmploVacationsExplor)
        Me.Page2.Controls.Add(Me.EmploContractsDell)
        Me.Page2.Controls.Add(Me.EmploContractsEdit)
        Me.Page2.Controls.Add(Me.EmploContractsAdd)
        Me.Page2.Controls.Add(Me.Label13)
        Me.Page2.Controls.Add(Me.EmploContractsExplor)
        Me.Page2.Controls.Add(Me.EmploLicensesDell)
        Me.Page2.Controls.Add(Me.EmploLicensesEdit)
        Me.Page2.Controls.Add(Me.EmploLicensesAdd)
        Me.Page2.Controls.Add(Me.Label10)
        Me.Page2.Controls.Add(Me.EmploLicensesExplor)
        Me.Page2.Controls.Add(Me.EmlpoFinancialDell)
        Me.Page2.Controls.Add(Me.EmlpoFinancialEdit)
        Me.Page2.Controls.Add(Me.EmlpoFinancialAdd)
        Me.Page2.Controls.Add(Me.Label9)
        Me.Page2.Controls.Add(Me.EmlpoFinancialExplor)
        Me.Page2.Controls.Add(Me.EmlpoBasicDell)
        Me.Page2.Controls.Add(Me.EmlpoBasicEdit)
        Me.Page2.Controls.Add(Me.EmlpoBasicAdd)
        Me.Page2.Controls.Add(Me.Label8)
        Me.Page2.Controls.Add(Me.EmlpoBasicExplor)
        Me.Page2.Controls.Add(Me.PrintBasuc)
        Me.Page2.Controls.Add(Me.Label7)
        Me.Page2.Controls.Add(Me.EmlpoFileExplor)
        Me.Page2.ImageOptions.SvgImage = CType(resources.GetObject("Page2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Page2.Name = "Page2"
        Me.Page2.Size = New System.Drawing.Size(1022, 405)
        Me.Page2.Text = "ملفات وبيانات الموظفين"
        '
        'FinalEndDell
        '
        Me.FinalEndDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FinalEndDell.AutoSize = True
        Me.FinalEndDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.FinalEndDell.Location = New System.Drawing.Point(15, 353)
        Me.FinalEndDell.Name = "FinalEndDell"
        Me.FinalEndDell.Size = New System.Drawing.Size(51, 18)
        Me.FinalEndDell.TabIndex = 289
        Me.FinalEndDell.Text = "حذف"
        Me.FinalEndDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FinalEndDell.UseVisualStyleBackColor = True
        '
        'FinalEndEdit
        '
        Me.FinalEndEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FinalEndEdit.AutoSize = True
        Me.FinalEndEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.FinalEndEdit.Location = New System.Drawing.Point(74, 353)
        Me.FinalEndEdit.Name = "FinalEndEdit"
        Me.FinalEndEdit.Size = New System.Drawing.Size(54, 18)
        Me.FinalEndEdit.TabIndex = 288
        Me.FinalEndEdit.Text = "تعديل"
        Me.FinalEndEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FinalEndEdit.UseVisualStyleBackColor = True
        '
        'FinalEndAdd
        '
        Me.FinalEndAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FinalEndAdd.AutoSize = True
        Me.FinalEndAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.FinalEndAdd.Location = New System.Drawing.Point(136, 353)
        Me.FinalEndAdd.Name = "FinalEndAdd"
        Me.FinalEndAdd.Size = New System.Drawing.Size(54, 18)
        Me.FinalEndAdd.TabIndex = 287
        Me.FinalEndAdd.Text = "إضافة"
        Me.FinalEndAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FinalEndAdd.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label40.Location = New System.Drawing.Point(285, 347)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(152, 27)
        Me.Label40.TabIndex = 286
        Me.Label40.Text = "تصفية نهاية الخدمة"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FinalEndExplor
        '
        Me.FinalEndExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FinalEndExplor.AutoSize = True
        Me.FinalEndExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.FinalEndExplor.Location = New System.Drawing.Point(198, 353)
        Me.FinalEndExplor.Name = "FinalEndExplor"
        Me.FinalEndExplor.Size = New System.Drawing.Size(73, 18)
        Me.FinalEndExplor.TabIndex = 285
        Me.FinalEndExplor.Text = "استعراض"
        Me.FinalEndExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FinalEndExplor.UseVisualStyleBackColor = True
        '
        'EmploRewardDell
        '
        Me.EmploRewardDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploRewardDell.AutoSize = True
        Me.EmploRewardDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploRewardDell.Location = New System.Drawing.Point(15, 78)
        Me.EmploRewardDell.Name = "EmploRewardDell"
        Me.EmploRewardDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploRewardDell.TabIndex = 284
        Me.EmploRewardDell.Text = "حذف"
        Me.EmploRewardDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploRewardDell.UseVisualStyleBackColor = True
        '
        'EmploRewardEdit
        '
        Me.EmploRewardEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploRewardEdit.AutoSize = True
        Me.EmploRewardEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploRewardEdit.Location = New System.Drawing.Point(74, 78)
        Me.EmploRewardEdit.Name = "EmploRewardEdit"
        Me.EmploRewardEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploRewardEdit.TabIndex = 283
        Me.EmploRewardEdit.Text = "تعديل"
        Me.EmploRewardEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploRewardEdit.UseVisualStyleBackColor = True
        '
        'EmploRewardAdd
        '
        Me.EmploRewardAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploRewardAdd.AutoSize = True
        Me.EmploRewardAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploRewardAdd.Location = New System.Drawing.Point(136, 78)
        Me.EmploRewardAdd.Name = "EmploRewardAdd"
        Me.EmploRewardAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploRewardAdd.TabIndex = 282
        Me.EmploRewardAdd.Text = "إضافة"
        Me.EmploRewardAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploRewardAdd.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label23.Location = New System.Drawing.Point(285, 72)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(152, 27)
        Me.Label23.TabIndex = 281
        Me.Label23.Text = "المكافآت"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploRewardEplor
        '
        Me.EmploRewardEplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploRewardEplor.AutoSize = True
        Me.EmploRewardEplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploRewardEplor.Location = New System.Drawing.Point(198, 78)
        Me.EmploRewardEplor.Name = "EmploRewardEplor"
        Me.EmploRewardEplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploRewardEplor.TabIndex = 280
        Me.EmploRewardEplor.Text = "استعراض"
        Me.EmploRewardEplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploRewardEplor.UseVisualStyleBackColor = True
        '
        'EmploPunishmentDell
        '
        Me.EmploPunishmentDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPunishmentDell.AutoSize = True
        Me.EmploPunishmentDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPunishmentDell.Location = New System.Drawing.Point(15, 109)
        Me.EmploPunishmentDell.Name = "EmploPunishmentDell"
        Me.EmploPunishmentDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploPunishmentDell.TabIndex = 279
        Me.EmploPunishmentDell.Text = "حذف"
        Me.EmploPunishmentDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploPunishmentDell.UseVisualStyleBackColor = True
        '
        'EmploPunishmentEdit
        '
        Me.EmploPunishmentEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPunishmentEdit.AutoSize = True
        Me.EmploPunishmentEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPunishmentEdit.Location = New System.Drawing.Point(74, 109)
        Me.EmploPunishmentEdit.Name = "EmploPunishmentEdit"
        Me.EmploPunishmentEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploPunishmentEdit.TabIndex = 278
        Me.EmploPunishmentEdit.Text = "تعديل"
        Me.EmploPunishmentEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploPunishmentEdit.UseVisualStyleBackColor = True
        '
        'EmploPunishmentAdd
        '
        Me.EmploPunishmentAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPunishmentAdd.AutoSize = True
        Me.EmploPunishmentAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPunishmentAdd.Location = New System.Drawing.Point(136, 109)
        Me.EmploPunishmentAdd.Name = "EmploPunishmentAdd"
        Me.EmploPunishmentAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploPunishmentAdd.TabIndex = 277
        Me.EmploPunishmentAdd.Text = "إضافة"
        Me.EmploPunishmentAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploPunishmentAdd.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label22.Location = New System.Drawing.Point(285, 103)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(152, 27)
        Me.Label22.TabIndex = 276
        Me.Label22.Text = "الجزاءات"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploPunishmentExplor
        '
        Me.EmploPunishmentExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPunishmentExplor.AutoSize = True
        Me.EmploPunishmentExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPunishmentExplor.Location = New System.Drawing.Point(198, 109)
        Me.EmploPunishmentExplor.Name = "EmploPunishmentExplor"
        Me.EmploPunishmentExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploPunishmentExplor.TabIndex = 275
        Me.EmploPunishmentExplor.Text = "استعراض"
        Me.EmploPunishmentExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploPunishmentExplor.UseVisualStyleBackColor = True
        '
        'PrintFinancial
        '
        Me.PrintFinancial.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintFinancial.AutoSize = True
        Me.PrintFinancial.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PrintFinancial.Location = New System.Drawing.Point(62, 19)
        Me.PrintFinancial.Name = "PrintFinancial"
        Me.PrintFinancial.Size = New System.Drawing.Size(127, 21)
        Me.PrintFinancial.TabIndex = 274
        Me.PrintFinancial.Text = "طباعة تقارير مالية"
        Me.PrintFinancial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrintFinancial.UseVisualStyleBackColor = True
        '
        'EmploAttentionPupUp
        '
        Me.EmploAttentionPupUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAttentionPupUp.AutoSize = True
        Me.EmploAttentionPupUp.Checked = True
        Me.EmploAttentionPupUp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EmploAttentionPupUp.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAttentionPupUp.Location = New System.Drawing.Point(89, 315)
        Me.EmploAttentionPupUp.Name = "EmploAttentionPupUp"
        Me.EmploAttentionPupUp.Size = New System.Drawing.Size(182, 18)
        Me.EmploAttentionPupUp.TabIndex = 273
        Me.EmploAttentionPupUp.Text = "إظهار التنبيهات عند بدء التشغل"
        Me.EmploAttentionPupUp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAttentionPupUp.UseVisualStyleBackColor = True
        '
        'EmploAttentionProsEdit
        '
        Me.EmploAttentionProsEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAttentionProsEdit.AutoSize = True
        Me.EmploAttentionProsEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAttentionProsEdit.Location = New System.Drawing.Point(136, 291)
        Me.EmploAttentionProsEdit.Name = "EmploAttentionProsEdit"
        Me.EmploAttentionProsEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploAttentionProsEdit.TabIndex = 272
        Me.EmploAttentionProsEdit.Text = "تعديل"
        Me.EmploAttentionProsEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAttentionProsEdit.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label14.Location = New System.Drawing.Point(285, 285)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(152, 27)
        Me.Label14.TabIndex = 271
        Me.Label14.Text = "معالجة التنبيهات"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploAttentionProsExplor
        '
        Me.EmploAttentionProsExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAttentionProsExplor.AutoSize = True
        Me.EmploAttentionProsExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAttentionProsExplor.Location = New System.Drawing.Point(198, 291)
        Me.EmploAttentionProsExplor.Name = "EmploAttentionProsExplor"
        Me.EmploAttentionProsExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploAttentionProsExplor.TabIndex = 270
        Me.EmploAttentionProsExplor.Text = "استعراض"
        Me.EmploAttentionProsExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAttentionProsExplor.UseVisualStyleBackColor = True
        '
        'EmploDocumentsMerg
        '
        Me.EmploDocumentsMerg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploDocumentsMerg.AutoSize = True
        Me.EmploDocumentsMerg.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploDocumentsMerg.Location = New System.Drawing.Point(34, 261)
        Me.EmploDocumentsMerg.Name = "EmploDocumentsMerg"
        Me.EmploDocumentsMerg.Size = New System.Drawing.Size(237, 18)
        Me.EmploDocumentsMerg.TabIndex = 269
        Me.EmploDocumentsMerg.Text = "السماح برؤية المستندات الفرعية مع العامة"
        Me.EmploDocumentsMerg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploDocumentsMerg.UseVisualStyleBackColor = True
        '
        'EmploDocumentsDell
        '
        Me.EmploDocumentsDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploDocumentsDell.AutoSize = True
        Me.EmploDocumentsDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploDocumentsDell.Location = New System.Drawing.Point(15, 231)
        Me.EmploDocumentsDell.Name = "EmploDocumentsDell"
        Me.EmploDocumentsDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploDocumentsDell.TabIndex = 268
        Me.EmploDocumentsDell.Text = "حذف"
        Me.EmploDocumentsDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploDocumentsDell.UseVisualStyleBackColor = True
        '
        'EmploDocumentsEdit
        '
        Me.EmploDocumentsEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploDocumentsEdit.AutoSize = True
        Me.EmploDocumentsEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploDocumentsEdit.Location = New System.Drawing.Point(74, 231)
        Me.EmploDocumentsEdit.Name = "EmploDocumentsEdit"
        Me.EmploDocumentsEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploDocumentsEdit.TabIndex = 267
        Me.EmploDocumentsEdit.Text = "تعديل"
        Me.EmploDocumentsEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploDocumentsEdit.UseVisualStyleBackColor = True
        '
        'EmploDocumentsAdd
        '
        Me.EmploDocumentsAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploDocumentsAdd.AutoSize = True
        Me.EmploDocumentsAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploDocumentsAdd.Location = New System.Drawing.Point(136, 231)
        Me.EmploDocumentsAdd.Name = "EmploDocumentsAdd"
        Me.EmploDocumentsAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploDocumentsAdd.TabIndex = 266
        Me.EmploDocumentsAdd.Text = "إضافة"
        Me.EmploDocumentsAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploDocumentsAdd.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label27.Location = New System.Drawing.Point(285, 225)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(152, 27)
        Me.Label27.TabIndex = 265
        Me.Label27.Text = "الوثائق والمستندات العامة"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploDocumentsExplor
        '
        Me.EmploDocumentsExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploDocumentsExplor.AutoSize = True
        Me.EmploDocumentsExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploDocumentsExplor.Location = New System.Drawing.Point(198, 231)
        Me.EmploDocumentsExplor.Name = "EmploDocumentsExplor"
        Me.EmploDocumentsExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploDocumentsExplor.TabIndex = 264
        Me.EmploDocumentsExplor.Text = "استعراض"
        Me.EmploDocumentsExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploDocumentsExplor.UseVisualStyleBackColor = True
        '
        'EmploAttentionDell
        '
        Me.EmploAttentionDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAttentionDell.AutoSize = True
        Me.EmploAttentionDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAttentionDell.Location = New System.Drawing.Point(15, 200)
        Me.EmploAttentionDell.Name = "EmploAttentionDell"
        Me.EmploAttentionDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploAttentionDell.TabIndex = 263
        Me.EmploAttentionDell.Text = "حذف"
        Me.EmploAttentionDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAttentionDell.UseVisualStyleBackColor = True
        '
        'EmploAttentionEdit
        '
        Me.EmploAttentionEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAttentionEdit.AutoSize = True
        Me.EmploAttentionEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAttentionEdit.Location = New System.Drawing.Point(74, 200)
        Me.EmploAttentionEdit.Name = "EmploAttentionEdit"
        Me.EmploAttentionEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploAttentionEdit.TabIndex = 262
        Me.EmploAttentionEdit.Text = "تعديل"
        Me.EmploAttentionEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAttentionEdit.UseVisualStyleBackColor = True
        '
        'EmploAttentionAdd
        '
        Me.EmploAttentionAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAttentionAdd.AutoSize = True
        Me.EmploAttentionAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAttentionAdd.Location = New System.Drawing.Point(136, 200)
        Me.EmploAttentionAdd.Name = "EmploAttentionAdd"
        Me.EmploAttentionAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploAttentionAdd.TabIndex = 261
        Me.EmploAttentionAdd.Text = "إضافة"
        Me.EmploAttentionAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAttentionAdd.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label29.Location = New System.Drawing.Point(285, 194)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(152, 27)
        Me.Label29.TabIndex = 260
        Me.Label29.Text = "التنبيهات الإضافية"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploAttentionExplor
        '
        Me.EmploAttentionExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAttentionExplor.AutoSize = True
        Me.EmploAttentionExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAttentionExplor.Location = New System.Drawing.Point(198, 200)
        Me.EmploAttentionExplor.Name = "EmploAttentionExplor"
        Me.EmploAttentionExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploAttentionExplor.TabIndex = 259
        Me.EmploAttentionExplor.Text = "استعراض"
        Me.EmploAttentionExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAttentionExplor.UseVisualStyleBackColor = True
        '
        'EmploPayrollDell
        '
        Me.EmploPayrollDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPayrollDell.AutoSize = True
        Me.EmploPayrollDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPayrollDell.Location = New System.Drawing.Point(15, 169)
        Me.EmploPayrollDell.Name = "EmploPayrollDell"
        Me.EmploPayrollDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploPayrollDell.TabIndex = 258
        Me.EmploPayrollDell.Text = "حذف"
        Me.EmploPayrollDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploPayrollDell.UseVisualStyleBackColor = True
        '
        'EmploPayrollEdit
        '
        Me.EmploPayrollEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPayrollEdit.AutoSize = True
        Me.EmploPayrollEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPayrollEdit.Location = New System.Drawing.Point(74, 169)
        Me.EmploPayrollEdit.Name = "EmploPayrollEdit"
        Me.EmploPayrollEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploPayrollEdit.TabIndex = 257
        Me.EmploPayrollEdit.Text = "تعديل"
        Me.EmploPayrollEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploPayrollEdit.UseVisualStyleBackColor = True
        '
        'EmploPayrollAdd
        '
        Me.EmploPayrollAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPayrollAdd.AutoSize = True
        Me.EmploPayrollAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPayrollAdd.Location = New System.Drawing.Point(136, 169)
        Me.EmploPayrollAdd.Name = "EmploPayrollAdd"
        Me.EmploPayrollAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploPayrollAdd.TabIndex = 256
        Me.EmploPayrollAdd.Text = "إضافة"
        Me.EmploPayrollAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploPayrollAdd.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label36.Location = New System.Drawing.Point(285, 163)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(152, 27)
        Me.Label36.TabIndex = 255
        Me.Label36.Text = "الرواتب الشهرية في الملف"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploPayrollExplor
        '
        Me.EmploPayrollExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPayrollExplor.AutoSize = True
        Me.EmploPayrollExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPayrollExplor.Location = New System.Drawing.Point(198, 169)
        Me.EmploPayrollExplor.Name = "EmploPayrollExplor"
        Me.EmploPayrollExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploPayrollExplor.TabIndex = 254
        Me.EmploPayrollExplor.Text = "استعراض"
        Me.EmploPayrollExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploPayrollExplor.UseVisualStyleBackColor = True
        '
        'EmploAttendingDell
        '
        Me.EmploAttendingDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAttendingDell.AutoSize = True
        Me.EmploAttendingDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAttendingDell.Location = New System.Drawing.Point(15, 139)
        Me.EmploAttendingDell.Name = "EmploAttendingDell"
        Me.EmploAttendingDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploAttendingDell.TabIndex = 253
        Me.EmploAttendingDell.Text = "حذف"
        Me.EmploAttendingDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAttendingDell.UseVisualStyleBackColor = True
        '
        'EmploAttendingEdit
        '
        Me.EmploAttendingEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAttendingEdit.AutoSize = True
        Me.EmploAttendingEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAttendingEdit.Location = New System.Drawing.Point(74, 139)
        Me.EmploAttendingEdit.Name = "EmploAttendingEdit"
        Me.EmploAttendingEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploAttendingEdit.TabIndex = 252
        Me.EmploAttendingEdit.Text = "تعديل"
        Me.EmploAttendingEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAttendingEdit.UseVisualStyleBackColor = True
        '
        'EmploAttendingAdd
        '
        Me.EmploAttendingAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAttendingAdd.AutoSize = True
        Me.EmploAttendingAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAttendingAdd.Location = New System.Drawing.Point(136, 139)
        Me.EmploAttendingAdd.Name = "EmploAttendingAdd"
        Me.EmploAttendingAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploAttendingAdd.TabIndex = 251
        Me.EmploAttendingAdd.Text = "إضافة"
        Me.EmploAttendingAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAttendingAdd.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label39.Location = New System.Drawing.Point(285, 133)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(152, 27)
        Me.Label39.TabIndex = 250
        Me.Label39.Text = "وحدة الحضور والإنصراف"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploAttendingExplor
        '
        Me.EmploAttendingExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAttendingExplor.AutoSize = True
        Me.EmploAttendingExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAttendingExplor.Location = New System.Drawing.Point(198, 139)
        Me.EmploAttendingExplor.Name = "EmploAttendingExplor"
        Me.EmploAttendingExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploAttendingExplor.TabIndex = 249
        Me.EmploAttendingExplor.Text = "استعراض"
        Me.EmploAttendingExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAttendingExplor.UseVisualStyleBackColor = True
        '
        'EmploPaymentHousingDell
        '
        Me.EmploPaymentHousingDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPaymentHousingDell.AutoSize = True
        Me.EmploPaymentHousingDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPaymentHousingDell.Location = New System.Drawing.Point(443, 356)
        Me.EmploPaymentHousingDell.Name = "EmploPaymentHousingDell"
        Me.EmploPaymentHousingDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploPaymentHousingDell.TabIndex = 248
        Me.EmploPaymentHousingDell.Text = "حذف"
        Me.EmploPaymentHousingDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploPaymentHousingDell.UseVisualStyleBackColor = True
        '
        'EmploPaymentHousingEdit
        '
        Me.EmploPaymentHousingEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPaymentHousingEdit.AutoSize = True
        Me.EmploPaymentHousingEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPaymentHousingEdit.Location = New System.Drawing.Point(502, 356)
        Me.EmploPaymentHousingEdit.Name = "EmploPaymentHousingEdit"
        Me.EmploPaymentHousingEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploPaymentHousingEdit.TabIndex = 247
        Me.EmploPaymentHousingEdit.Text = "تعديل"
        Me.EmploPaymentHousingEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploPaymentHousingEdit.UseVisualStyleBackColor = True
        '
        'EmploPaymentHousingAdd
        '
        Me.EmploPaymentHousingAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPaymentHousingAdd.AutoSize = True
        Me.EmploPaymentHousingAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPaymentHousingAdd.Location = New System.Drawing.Point(564, 356)
        Me.EmploPaymentHousingAdd.Name = "EmploPaymentHousingAdd"
        Me.EmploPaymentHousingAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploPaymentHousingAdd.TabIndex = 246
        Me.EmploPaymentHousingAdd.Text = "إضافة"
        Me.EmploPaymentHousingAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploPaymentHousingAdd.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label15.Location = New System.Drawing.Point(713, 350)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(152, 27)
        Me.Label15.TabIndex = 245
        Me.Label15.Text = "دفعات السكن"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploPaymentHousingExplor
        '
        Me.EmploPaymentHousingExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPaymentHousingExplor.AutoSize = True
        Me.EmploPaymentHousingExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploPaymentHousingExplor.Location = New System.Drawing.Point(626, 356)
        Me.EmploPaymentHousingExplor.Name = "EmploPaymentHousingExplor"
        Me.EmploPaymentHousingExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploPaymentHousingExplor.TabIndex = 244
        Me.EmploPaymentHousingExplor.Text = "استعراض"
        Me.EmploPaymentHousingExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploPaymentHousingExplor.UseVisualStyleBackColor = True
        '
        'EmploLoansDell
        '
        Me.EmploLoansDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploLoansDell.AutoSize = True
        Me.EmploLoansDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploLoansDell.Location = New System.Drawing.Point(443, 326)
        Me.EmploLoansDell.Name = "EmploLoansDell"
        Me.EmploLoansDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploLoansDell.TabIndex = 243
        Me.EmploLoansDell.Text = "حذف"
        Me.EmploLoansDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploLoansDell.UseVisualStyleBackColor = True
        '
        'EmploLoansEdit
        '
        Me.EmploLoansEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploLoansEdit.AutoSize = True
        Me.EmploLoansEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploLoansEdit.Location = New System.Drawing.Point(502, 326)
        Me.EmploLoansEdit.Name = "EmploLoansEdit"
        Me.EmploLoansEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploLoansEdit.TabIndex = 242
        Me.EmploLoansEdit.Text = "تعديل"
        Me.EmploLoansEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploLoansEdit.UseVisualStyleBackColor = True
        '
        'EmploLoansAdd
        '
        Me.EmploLoansAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploLoansAdd.AutoSize = True
        Me.EmploLoansAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploLoansAdd.Location = New System.Drawing.Point(564, 326)
        Me.EmploLoansAdd.Name = "EmploLoansAdd"
        Me.EmploLoansAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploLoansAdd.TabIndex = 241
        Me.EmploLoansAdd.Text = "إضافة"
        Me.EmploLoansAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploLoansAdd.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(713, 320)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(152, 27)
        Me.Label16.TabIndex = 240
        Me.Label16.Text = "السلف"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploLoansExplor
        '
        Me.EmploLoansExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploLoansExplor.AutoSize = True
        Me.EmploLoansExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploLoansExplor.Location = New System.Drawing.Point(626, 326)
        Me.EmploLoansExplor.Name = "EmploLoansExplor"
        Me.EmploLoansExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploLoansExplor.TabIndex = 239
        Me.EmploLoansExplor.Text = "استعراض"
        Me.EmploLoansExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploLoansExplor.UseVisualStyleBackColor = True
        '
        'EmploDecisionsDell
        '
        Me.EmploDecisionsDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploDecisionsDell.AutoSize = True
        Me.EmploDecisionsDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploDecisionsDell.Location = New System.Drawing.Point(443, 295)
        Me.EmploDecisionsDell.Name = "EmploDecisionsDell"
        Me.EmploDecisionsDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploDecisionsDell.TabIndex = 238
        Me.EmploDecisionsDell.Text = "حذف"
        Me.EmploDecisionsDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploDecisionsDell.UseVisualStyleBackColor = True
        '
        'EmploDecisionsEdit
        '
        Me.EmploDecisionsEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploDecisionsEdit.AutoSize = True
        Me.EmploDecisionsEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploDecisionsEdit.Location = New System.Drawing.Point(502, 295)
        Me.EmploDecisionsEdit.Name = "EmploDecisionsEdit"
        Me.EmploDecisionsEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploDecisionsEdit.TabIndex = 237
        Me.EmploDecisionsEdit.Text = "تعديل"
        Me.EmploDecisionsEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploDecisionsEdit.UseVisualStyleBackColor = True
        '
        'EmploDecisionsAdd
        '
        Me.EmploDecisionsAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploDecisionsAdd.AutoSize = True
        Me.EmploDecisionsAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploDecisionsAdd.Location = New System.Drawing.Point(564, 295)
        Me.EmploDecisionsAdd.Name = "EmploDecisionsAdd"
        Me.EmploDecisionsAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploDecisionsAdd.TabIndex = 236
        Me.EmploDecisionsAdd.Text = "إضافة"
        Me.EmploDecisionsAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploDecisionsAdd.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label17.Location = New System.Drawing.Point(713, 289)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(152, 27)
        Me.Label17.TabIndex = 235
        Me.Label17.Text = "القرارات الإدارية"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploDecisionsExplor
        '
        Me.EmploDecisionsExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploDecisionsExplor.AutoSize = True
        Me.EmploDecisionsExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploDecisionsExplor.Location = New System.Drawing.Point(626, 295)
        Me.EmploDecisionsExplor.Name = "EmploDecisionsExplor"
        Me.EmploDecisionsExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploDecisionsExplor.TabIndex = 234
        Me.EmploDecisionsExplor.Text = "استعراض"
        Me.EmploDecisionsExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploDecisionsExplor.UseVisualStyleBackColor = True
        '
        'EmploCustodyDell
        '
        Me.EmploCustodyDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploCustodyDell.AutoSize = True
        Me.EmploCustodyDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploCustodyDell.Location = New System.Drawing.Point(443, 264)
        Me.EmploCustodyDell.Name = "EmploCustodyDell"
        Me.EmploCustodyDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploCustodyDell.TabIndex = 233
        Me.EmploCustodyDell.Text = "حذف"
        Me.EmploCustodyDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploCustodyDell.UseVisualStyleBackColor = True
        '
        'EmploCustodyEdit
        '
        Me.EmploCustodyEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploCustodyEdit.AutoSize = True
        Me.EmploCustodyEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploCustodyEdit.Location = New System.Drawing.Point(502, 264)
        Me.EmploCustodyEdit.Name = "EmploCustodyEdit"
        Me.EmploCustodyEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploCustodyEdit.TabIndex = 232
        Me.EmploCustodyEdit.Text = "تعديل"
        Me.EmploCustodyEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploCustodyEdit.UseVisualStyleBackColor = True
        '
        'EmploCustodyAdd
        '
        Me.EmploCustodyAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploCustodyAdd.AutoSize = True
        Me.EmploCustodyAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploCustodyAdd.Location = New System.Drawing.Point(564, 264)
        Me.EmploCustodyAdd.Name = "EmploCustodyAdd"
        Me.EmploCustodyAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploCustodyAdd.TabIndex = 231
        Me.EmploCustodyAdd.Text = "إضافة"
        Me.EmploCustodyAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploCustodyAdd.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label18.Location = New System.Drawing.Point(713, 258)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(152, 27)
        Me.Label18.TabIndex = 230
        Me.Label18.Text = "العهد"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploCustodyExplor
        '
        Me.EmploCustodyExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploCustodyExplor.AutoSize = True
        Me.EmploCustodyExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploCustodyExplor.Location = New System.Drawing.Point(626, 264)
        Me.EmploCustodyExplor.Name = "EmploCustodyExplor"
        Me.EmploCustodyExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploCustodyExplor.TabIndex = 229
        Me.EmploCustodyExplor.Text = "استعراض"
        Me.EmploCustodyExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploCustodyExplor.UseVisualStyleBackColor = True
        '
        'EmploAbsenceDell
        '
        Me.EmploAbsenceDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAbsenceDell.AutoSize = True
        Me.EmploAbsenceDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAbsenceDell.Location = New System.Drawing.Point(443, 234)
        Me.EmploAbsenceDell.Name = "EmploAbsenceDell"
        Me.EmploAbsenceDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploAbsenceDell.TabIndex = 228
        Me.EmploAbsenceDell.Text = "حذف"
        Me.EmploAbsenceDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAbsenceDell.UseVisualStyleBackColor = True
        '
        'EmploAbsenceEdit
        '
        Me.EmploAbsenceEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAbsenceEdit.AutoSize = True
        Me.EmploAbsenceEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAbsenceEdit.Location = New System.Drawing.Point(502, 234)
        Me.EmploAbsenceEdit.Name = "EmploAbsenceEdit"
        Me.EmploAbsenceEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploAbsenceEdit.TabIndex = 227
        Me.EmploAbsenceEdit.Text = "تعديل"
        Me.EmploAbsenceEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAbsenceEdit.UseVisualStyleBackColor = True
        '
        'EmploAbsenceAdd
        '
        Me.EmploAbsenceAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAbsenceAdd.AutoSize = True
        Me.EmploAbsenceAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAbsenceAdd.Location = New System.Drawing.Point(564, 234)
        Me.EmploAbsenceAdd.Name = "EmploAbsenceAdd"
        Me.EmploAbsenceAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploAbsenceAdd.TabIndex = 226
        Me.EmploAbsenceAdd.Text = "إضافة"
        Me.EmploAbsenceAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAbsenceAdd.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label20.Location = New System.Drawing.Point(713, 228)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(152, 27)
        Me.Label20.TabIndex = 225
        Me.Label20.Text = "الغياب"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploAbsenceExplor
        '
        Me.EmploAbsenceExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploAbsenceExplor.AutoSize = True
        Me.EmploAbsenceExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploAbsenceExplor.Location = New System.Drawing.Point(626, 234)
        Me.EmploAbsenceExplor.Name = "EmploAbsenceExplor"
        Me.EmploAbsenceExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploAbsenceExplor.TabIndex = 224
        Me.EmploAbsenceExplor.Text = "استعراض"
        Me.EmploAbsenceExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploAbsenceExplor.UseVisualStyleBackColor = True
        '
        'EmploOvertimeDell
        '
        Me.EmploOvertimeDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploOvertimeDell.AutoSize = True
        Me.EmploOvertimeDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploOvertimeDell.Location = New System.Drawing.Point(443, 203)
        Me.EmploOvertimeDell.Name = "EmploOvertimeDell"
        Me.EmploOvertimeDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploOvertimeDell.TabIndex = 223
        Me.EmploOvertimeDell.Text = "حذف"
        Me.EmploOvertimeDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploOvertimeDell.UseVisualStyleBackColor = True
        '
        'EmploOvertimeEdit
        '
        Me.EmploOvertimeEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploOvertimeEdit.AutoSize = True
        Me.EmploOvertimeEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploOvertimeEdit.Location = New System.Drawing.Point(502, 203)
        Me.EmploOvertimeEdit.Name = "EmploOvertimeEdit"
        Me.EmploOvertimeEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploOvertimeEdit.TabIndex = 222
        Me.EmploOvertimeEdit.Text = "تعديل"
        Me.EmploOvertimeEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploOvertimeEdit.UseVisualStyleBackColor = True
        '
        'EmploOvertimeAdd
        '
        Me.EmploOvertimeAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploOvertimeAdd.AutoSize = True
        Me.EmploOvertimeAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploOvertimeAdd.Location = New System.Drawing.Point(564, 203)
        Me.EmploOvertimeAdd.Name = "EmploOvertimeAdd"
        Me.EmploOvertimeAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploOvertimeAdd.TabIndex = 221
        Me.EmploOvertimeAdd.Text = "إضافة"
        Me.EmploOvertimeAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploOvertimeAdd.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(713, 197)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(152, 27)
        Me.Label11.TabIndex = 220
        Me.Label11.Text = "الإضافي"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploOvertimeExplor
        '
        Me.EmploOvertimeExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploOvertimeExplor.AutoSize = True
        Me.EmploOvertimeExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploOvertimeExplor.Location = New System.Drawing.Point(626, 203)
        Me.EmploOvertimeExplor.Name = "EmploOvertimeExplor"
        Me.EmploOvertimeExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploOvertimeExplor.TabIndex = 219
        Me.EmploOvertimeExplor.Text = "استعراض"
        Me.EmploOvertimeExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploOvertimeExplor.UseVisualStyleBackColor = True
        '
        'EmploVacationsDell
        '
        Me.EmploVacationsDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploVacationsDell.AutoSize = True
        Me.EmploVacationsDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploVacationsDell.Location = New System.Drawing.Point(443, 172)
        Me.EmploVacationsDell.Name = "EmploVacationsDell"
        Me.EmploVacationsDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploVacationsDell.TabIndex = 218
        Me.EmploVacationsDell.Text = "حذف"
        Me.EmploVacationsDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploVacationsDell.UseVisualStyleBackColor = True
        '
        'EmploVacationsAdd
        '
        Me.EmploVacationsAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploVacationsAdd.AutoSize = True
        Me.EmploVacationsAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploVacationsAdd.Location = New System.Drawing.Point(564, 172)
        Me.EmploVacationsAdd.Name = "EmploVacationsAdd"
        Me.EmploVacationsAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploVacationsAdd.TabIndex = 216
        Me.EmploVacationsAdd.Text = "إضافة"
        Me.EmploVacationsAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploVacationsAdd.UseVisualStyleBackColor = True
        '
        'EmploVacationsEdit
        '
        Me.EmploVacationsEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploVacationsEdit.AutoSize = True
        Me.EmploVacationsEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploVacationsEdit.Location = New System.Drawing.Point(502, 172)
        Me.EmploVacationsEdit.Name = "EmploVacationsEdit"
        Me.EmploVacationsEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploVacationsEdit.TabIndex = 217
        Me.EmploVacationsEdit.Text = "تعديل"
        Me.EmploVacationsEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploVacationsEdit.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(713, 166)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(152, 27)
        Me.Label12.TabIndex = 215
        Me.Label12.Text = "الأجازات"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploVacationsExplor
        '
        Me.EmploVacationsExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploVacationsExplor.AutoSize = True
        Me.EmploVacationsExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploVacationsExplor.Location = New System.Drawing.Point(626, 172)
        Me.EmploVacationsExplor.Name = "EmploVacationsExplor"
        Me.EmploVacationsExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploVacationsExplor.TabIndex = 214
        Me.EmploVacationsExplor.Text = "استعراض"
        Me.EmploVacationsExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploVacationsExplor.UseVisualStyleBackColor = True
        '
        'EmploContractsDell
        '
        Me.EmploContractsDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploContractsDell.AutoSize = True
        Me.EmploContractsDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploContractsDell.Location = New System.Drawing.Point(443, 142)
        Me.EmploContractsDell.Name = "EmploContractsDell"
        Me.EmploContractsDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploContractsDell.TabIndex = 213
        Me.EmploContractsDell.Text = "حذف"
        Me.EmploContractsDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploContractsDell.UseVisualStyleBackColor = True
        '
        'EmploContractsEdit
        '
        Me.EmploContractsEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploContractsEdit.AutoSize = True
        Me.EmploContractsEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploContractsEdit.Location = New System.Drawing.Point(502, 142)
        Me.EmploContractsEdit.Name = "EmploContractsEdit"
        Me.EmploContractsEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploContractsEdit.TabIndex = 212
        Me.EmploContractsEdit.Text = "تعديل"
        Me.EmploContractsEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploContractsEdit.UseVisualStyleBackColor = True
        '
        'EmploContractsAdd
        '
        Me.EmploContractsAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploContractsAdd.AutoSize = True
        Me.EmploContractsAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploContractsAdd.Location = New System.Drawing.Point(564, 142)
        Me.EmploContractsAdd.Name = "EmploContractsAdd"
        Me.EmploContractsAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploContractsAdd.TabIndex = 211
        Me.EmploContractsAdd.Text = "إضافة"
        Me.EmploContractsAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploContractsAdd.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(713, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(152, 27)
        Me.Label13.TabIndex = 210
        Me.Label13.Text = "العقود"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploContractsExplor
        '
        Me.EmploContractsExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploContractsExplor.AutoSize = True
        Me.EmploContractsExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploContractsExplor.Location = New System.Drawing.Point(626, 142)
        Me.EmploContractsExplor.Name = "EmploContractsExplor"
        Me.EmploContractsExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploContractsExplor.TabIndex = 209
        Me.EmploContractsExplor.Text = "استعراض"
        Me.EmploContractsExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploContractsExplor.UseVisualStyleBackColor = True
        '
        'EmploLicensesDell
        '
        Me.EmploLicensesDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploLicensesDell.AutoSize = True
        Me.EmploLicensesDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploLicensesDell.Location = New System.Drawing.Point(443, 111)
        Me.EmploLicensesDell.Name = "EmploLicensesDell"
        Me.EmploLicensesDell.Size = New System.Drawing.Size(51, 18)
        Me.EmploLicensesDell.TabIndex = 208
        Me.EmploLicensesDell.Text = "حذف"
        Me.EmploLicensesDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploLicensesDell.UseVisualStyleBackColor = True
        '
        'EmploLicensesEdit
        '
        Me.EmploLicensesEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploLicensesEdit.AutoSize = True
        Me.EmploLicensesEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploLicensesEdit.Location = New System.Drawing.Point(502, 111)
        Me.EmploLicensesEdit.Name = "EmploLicensesEdit"
        Me.EmploLicensesEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmploLicensesEdit.TabIndex = 207
        Me.EmploLicensesEdit.Text = "تعديل"
        Me.EmploLicensesEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploLicensesEdit.UseVisualStyleBackColor = True
        '
        'EmploLicensesAdd
        '
        Me.EmploLicensesAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploLicensesAdd.AutoSize = True
        Me.EmploLicensesAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploLicensesAdd.Location = New System.Drawing.Point(564, 111)
        Me.EmploLicensesAdd.Name = "EmploLicensesAdd"
        Me.EmploLicensesAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmploLicensesAdd.TabIndex = 206
        Me.EmploLicensesAdd.Text = "إضافة"
        Me.EmploLicensesAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploLicensesAdd.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(713, 105)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(152, 27)
        Me.Label10.TabIndex = 205
        Me.Label10.Text = "مستندات وتراخيص"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmploLicensesExplor
        '
        Me.EmploLicensesExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploLicensesExplor.AutoSize = True
        Me.EmploLicensesExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploLicensesExplor.Location = New System.Drawing.Point(626, 111)
        Me.EmploLicensesExplor.Name = "EmploLicensesExplor"
        Me.EmploLicensesExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmploLicensesExplor.TabIndex = 204
        Me.EmploLicensesExplor.Text = "استعراض"
        Me.EmploLicensesExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmploLicensesExplor.UseVisualStyleBackColor = True
        '
        'EmlpoFinancialDell
        '
        Me.EmlpoFinancialDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmlpoFinancialDell.AutoSize = True
        Me.EmlpoFinancialDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmlpoFinancialDell.Location = New System.Drawing.Point(443, 80)
        Me.EmlpoFinancialDell.Name = "EmlpoFinancialDell"
        Me.EmlpoFinancialDell.Size = New System.Drawing.Size(51, 18)
        Me.EmlpoFinancialDell.TabIndex = 203
        Me.EmlpoFinancialDell.Text = "حذف"
        Me.EmlpoFinancialDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmlpoFinancialDell.UseVisualStyleBackColor = True
        '
        'EmlpoFinancialEdit
        '
        Me.EmlpoFinancialEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmlpoFinancialEdit.AutoSize = True
        Me.EmlpoFinancialEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmlpoFinancialEdit.Location = New System.Drawing.Point(502, 80)
        Me.EmlpoFinancialEdit.Name = "EmlpoFinancialEdit"
        Me.EmlpoFinancialEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmlpoFinancialEdit.TabIndex = 202
        Me.EmlpoFinancialEdit.Text = "تعديل"
        Me.EmlpoFinancialEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmlpoFinancialEdit.UseVisualStyleBackColor = True
        '
        'EmlpoFinancialAdd
        '
        Me.EmlpoFinancialAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmlpoFinancialAdd.AutoSize = True
        Me.EmlpoFinancialAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmlpoFinancialAdd.Location = New System.Drawing.Point(564, 80)
        Me.EmlpoFinancialAdd.Name = "EmlpoFinancialAdd"
        Me.EmlpoFinancialAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmlpoFinancialAdd.TabIndex = 201
        Me.EmlpoFinancialAdd.Text = "إضافة"
        Me.EmlpoFinancialAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmlpoFinancialAdd.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(713, 74)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 27)
        Me.Label9.TabIndex = 200
        Me.Label9.Text = "البيانات المالية"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmlpoFinancialExplor
        '
        Me.EmlpoFinancialExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmlpoFinancialExplor.AutoSize = True
        Me.EmlpoFinancialExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmlpoFinancialExplor.Location = New System.Drawing.Point(626, 80)
        Me.EmlpoFinancialExplor.Name = "EmlpoFinancialExplor"
        Me.EmlpoFinancialExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmlpoFinancialExplor.TabIndex = 199
        Me.EmlpoFinancialExplor.Text = "استعراض"
        Me.EmlpoFinancialExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmlpoFinancialExplor.UseVisualStyleBackColor = True
        '
        'EmlpoBasicDell
        '
        Me.EmlpoBasicDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmlpoBasicDell.AutoSize = True
        Me.EmlpoBasicDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmlpoBasicDell.Location = New System.Drawing.Point(443, 50)
        Me.EmlpoBasicDell.Name = "EmlpoBasicDell"
        Me.EmlpoBasicDell.Size = New System.Drawing.Size(51, 18)
        Me.EmlpoBasicDell.TabIndex = 198
        Me.EmlpoBasicDell.Text = "حذف"
        Me.EmlpoBasicDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmlpoBasicDell.UseVisualStyleBackColor = True
        '
        'EmlpoBasicEdit
        '
        Me.EmlpoBasicEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmlpoBasicEdit.AutoSize = True
        Me.EmlpoBasicEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmlpoBasicEdit.Location = New System.Drawing.Point(502, 50)
        Me.EmlpoBasicEdit.Name = "EmlpoBasicEdit"
        Me.EmlpoBasicEdit.Size = New System.Drawing.Size(54, 18)
        Me.EmlpoBasicEdit.TabIndex = 197
        Me.EmlpoBasicEdit.Text = "تعديل"
        Me.EmlpoBasicEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmlpoBasicEdit.UseVisualStyleBackColor = True
        '
        'EmlpoBasicAdd
        '
        Me.EmlpoBasicAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmlpoBasicAdd.AutoSize = True
        Me.EmlpoBasicAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmlpoBasicAdd.Location = New System.Drawing.Point(564, 50)
        Me.EmlpoBasicAdd.Name = "EmlpoBasicAdd"
        Me.EmlpoBasicAdd.Size = New System.Drawing.Size(54, 18)
        Me.EmlpoBasicAdd.TabIndex = 196
        Me.EmlpoBasicAdd.Text = "إضافة"
        Me.EmlpoBasicAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmlpoBasicAdd.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(713, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(152, 27)
        Me.Label8.TabIndex = 195
        Me.Label8.Text = "البيانات الأساسية"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmlpoBasicExplor
        '
        Me.EmlpoBasicExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmlpoBasicExplor.AutoSize = True
        Me.EmlpoBasicExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmlpoBasicExplor.Location = New System.Drawing.Point(626, 50)
        Me.EmlpoBasicExplor.Name = "EmlpoBasicExplor"
        Me.EmlpoBasicExplor.Size = New System.Drawing.Size(73, 18)
        Me.EmlpoBasicExplor.TabIndex = 194
        Me.EmlpoBasicExplor.Text = "استعراض"
        Me.EmlpoBasicExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmlpoBasicExplor.UseVisualStyleBackColor = True
        '
        'PrintBasuc
        '
        Me.PrintBasuc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintBasuc.AutoSize = True
        Me.PrintBasuc.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PrintBasuc.Location = New System.Drawing.Point(195, 19)
        Me.PrintBasuc.Name = "PrintBasuc"
        Me.PrintBasuc.Size = New System.Drawing.Size(125, 21)
        Me.PrintBasuc.TabIndex = 193
        Me.PrintBasuc.Text = "طباعة تقارير حصر"
        Me.PrintBasuc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrintBasuc.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(413, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(452, 27)
        Me.Label7.TabIndex = 192
        Me.Label7.Text = "شاشة ملفات الموظفين والبحث والتقرير"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EmlpoFileExplor
        '
        Me.EmlpoFileExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmlpoFileExplor.AutoSize = True
        Me.EmlpoFileExplor.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.EmlpoFileExplor.Location = New System.Drawing.Point(326, 19)
        Me.EmlpoFileExplor.Name = "EmlpoFileExplor"
        Me.EmlpoFileExplor.Size = New System.Drawing.Size(81, 21)
        Me.EmlpoFileExplor.TabIndex = 191
        Me.EmlpoFileExplor.Text = "استعراض"
        Me.EmlpoFileExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EmlpoFileExplor.UseVisualStyleBackColor = True
        '
        'Page3
        '
        Me.Page3.Controls.Add(Me.Button16)
        Me.Page3.Controls.Add(Me.logs)
        Me.Page3.ImageOptions.SvgImage = CType(resources.GetObject("Page3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Page3.Name = "Page3"
        Me.Page3.Size = New System.Drawing.Size(1022, 405)
        Me.Page3.Text = "تتبع المستخدمين"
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
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.Location = New System.Drawing.Point(261, 21)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(110, 39)
        Me.Button16.TabIndex = 247
        Me.Button16.TabStop = False
        Me.Button16.Text = "عرض"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'logs
        '
        Me.logs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.logs.BackColor = System.Drawing.SystemColors.Window
        Me.logs.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9})
        Me.logs.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.logs.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.logs.FullRowSelect = True
        Me.logs.GridLines = True
        Me.logs.HideSelection = False
        Me.logs.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem2})
        Me.logs.Location = New System.Drawing.Point(377, 18)
        Me.logs.MultiSelect = False
        Me.logs.Name = "logs"
        Me.logs.RightToLeftLayout = True
        Me.logs.Size = New System.Drawing.Size(494, 384)
        Me.logs.TabIndex = 246
        Me.logs.UseCompatibleStateImageBehavior = False
        Me.logs.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "اسم الجهاز"
        Me.ColumnHeader8.Width = 201
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "وقت الدخول"
        Me.ColumnHeader9.Width = 225
        '
        'Page5
        '
        Me.Page5.Controls.Add(Me.GPayRollAprove)
        Me.Page5.Controls.Add(Me.SpendPind)
        Me.Page5.Controls.Add(Me.SpendDell)
        Me.Page5.Controls.Add(Me.SpendEdit)
        Me.Page5.Controls.Add(Me.SpendAdd)
        Me.Page5.Controls.Add(Me.Label32)
        Me.Page5.Controls.Add(Me.SpendExplor)
        Me.Page5.Controls.Add(Me.Label33)
        Me.Page5.Controls.Add(Me.GPayRollPrint)
        Me.Page5.Controls.Add(Me.GPayRollDell)
        Me.Page5.Controls.Add(Me.GPayRollEdit)
        Me.Page5.Controls.Add(Me.GPayRollAdd)
        Me.Page5.Controls.Add(Me.Label30)
        Me.Page5.Controls.Add(Me.GPayRollExplor)
        Me.Page5.Controls.Add(Me.Label31)
        Me.Page5.ImageOptions.SvgImage = CType(resources.GetObject("Page5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Page5.Name = "Page5"
        Me.Page5.Size = New System.Drawing.Size(1022, 405)
        Me.Page5.Text = "الرواتب الشهرية والرسوم"
        '
        'GPayRollAprove
        '
        Me.GPayRollAprove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GPayRollAprove.AutoSize = True
        Me.GPayRollAprove.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GPayRollAprove.Location = New System.Drawing.Point(465, 78)
        Me.GPayRollAprove.Name = "GPayRollAprove"
        Me.GPayRollAprove.Size = New System.Drawing.Size(95, 18)
        Me.GPayRollAprove.TabIndex = 219
        Me.GPayRollAprove.Text = "اعتماد وترحيل"
        Me.GPayRollAprove.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GPayRollAprove.UseVisualStyleBackColor = True
        '
        'SpendPind
        '
        Me.SpendPind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpendPind.AutoSize = True
        Me.SpendPind.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SpendPind.Location = New System.Drawing.Point(497, 169)
        Me.SpendPind.Name = "SpendPind"
        Me.SpendPind.Size = New System.Drawing.Size(206, 18)
        Me.SpendPind.TabIndex = 218
        Me.SpendPind.Text = "تحميل الرسوم على ملفات الموظفين"
        Me.SpendPind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SpendPind.UseVisualStyleBackColor = True
        '
        'SpendDell
        '
        Me.SpendDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpendDell.AutoSize = True
        Me.SpendDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SpendDell.Location = New System.Drawing.Point(447, 145)
        Me.SpendDell.Name = "SpendDell"
        Me.SpendDell.Size = New System.Drawing.Size(51, 18)
        Me.SpendDell.TabIndex = 217
        Me.SpendDell.Text = "حذف"
        Me.SpendDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SpendDell.UseVisualStyleBackColor = True
        '
        'SpendEdit
        '
        Me.SpendEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpendEdit.AutoSize = True
        Me.SpendEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SpendEdit.Location = New System.Drawing.Point(506, 145)
        Me.SpendEdit.Name = "SpendEdit"
        Me.SpendEdit.Size = New System.Drawing.Size(54, 18)
        Me.SpendEdit.TabIndex = 216
        Me.SpendEdit.Text = "تعديل"
        Me.SpendEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SpendEdit.UseVisualStyleBackColor = True
        '
        'SpendAdd
        '
        Me.SpendAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpendAdd.AutoSize = True
        Me.SpendAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SpendAdd.Location = New System.Drawing.Point(568, 145)
        Me.SpendAdd.Name = "SpendAdd"
        Me.SpendAdd.Size = New System.Drawing.Size(54, 18)
        Me.SpendAdd.TabIndex = 215
        Me.SpendAdd.Text = "إضافة"
        Me.SpendAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SpendAdd.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label32.Location = New System.Drawing.Point(717, 139)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(152, 27)
        Me.Label32.TabIndex = 214
        Me.Label32.Text = "بيانات الصرف"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SpendExplor
        '
        Me.SpendExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpendExplor.AutoSize = True
        Me.SpendExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SpendExplor.Location = New System.Drawing.Point(630, 145)
        Me.SpendExplor.Name = "SpendExplor"
        Me.SpendExplor.Size = New System.Drawing.Size(73, 18)
        Me.SpendExplor.TabIndex = 213
        Me.SpendExplor.Text = "استعراض"
        Me.SpendExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SpendExplor.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label33.Location = New System.Drawing.Point(417, 108)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(452, 27)
        Me.Label33.TabIndex = 212
        Me.Label33.Text = "الرسوم والمصروفات الدورية المحملة"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GPayRollPrint
        '
        Me.GPayRollPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GPayRollPrint.AutoSize = True
        Me.GPayRollPrint.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GPayRollPrint.Location = New System.Drawing.Point(603, 81)
        Me.GPayRollPrint.Name = "GPayRollPrint"
        Me.GPayRollPrint.Size = New System.Drawing.Size(100, 18)
        Me.GPayRollPrint.TabIndex = 211
        Me.GPayRollPrint.Text = "طباعة الكشوف"
        Me.GPayRollPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GPayRollPrint.UseVisualStyleBackColor = True
        '
        'GPayRollDell
        '
        Me.GPayRollDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GPayRollDell.AutoSize = True
        Me.GPayRollDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GPayRollDell.Location = New System.Drawing.Point(447, 55)
        Me.GPayRollDell.Name = "GPayRollDell"
        Me.GPayRollDell.Size = New System.Drawing.Size(51, 18)
        Me.GPayRollDell.TabIndex = 210
        Me.GPayRollDell.Text = "حذف"
        Me.GPayRollDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GPayRollDell.UseVisualStyleBackColor = True
        '
        'GPayRollEdit
        '
        Me.GPayRollEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GPayRollEdit.AutoSize = True
        Me.GPayRollEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GPayRollEdit.Location = New System.Drawing.Point(506, 55)
        Me.GPayRollEdit.Name = "GPayRollEdit"
        Me.GPayRollEdit.Size = New System.Drawing.Size(54, 18)
        Me.GPayRollEdit.TabIndex = 209
        Me.GPayRollEdit.Text = "تعديل"
        Me.GPayRollEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GPayRollEdit.UseVisualStyleBackColor = True
        '
        'GPayRollAdd
        '
        Me.GPayRollAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GPayRollAdd.AutoSize = True
        Me.GPayRollAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GPayRollAdd.Location = New System.Drawing.Point(568, 55)
        Me.GPayRollAdd.Name = "GPayRollAdd"
        Me.GPayRollAdd.Size = New System.Drawing.Size(54, 18)
        Me.GPayRollAdd.TabIndex = 208
        Me.GPayRollAdd.Text = "إضافة"
        Me.GPayRollAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GPayRollAdd.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label30.Location = New System.Drawing.Point(717, 49)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(152, 27)
        Me.Label30.TabIndex = 207
        Me.Label30.Text = "إعداد الرواتب"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GPayRollExplor
        '
        Me.GPayRollExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GPayRollExplor.AutoSize = True
        Me.GPayRollExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GPayRollExplor.Location = New System.Drawing.Point(630, 55)
        Me.GPayRollExplor.Name = "GPayRollExplor"
        Me.GPayRollExplor.Size = New System.Drawing.Size(73, 18)
        Me.GPayRollExplor.TabIndex = 206
        Me.GPayRollExplor.Text = "استعراض"
        Me.GPayRollExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GPayRollExplor.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label31.Location = New System.Drawing.Point(417, 18)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(452, 27)
        Me.Label31.TabIndex = 205
        Me.Label31.Text = "إعداد الرواتب والكشوف"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Page4
        '
        Me.Page4.Controls.Add(Me.CarsDell)
        Me.Page4.Controls.Add(Me.CarsEdit)
        Me.Page4.Controls.Add(Me.CarsAdd)
        Me.Page4.Controls.Add(Me.Label25)
        Me.Page4.Controls.Add(Me.CarsEplor)
        Me.Page4.Controls.Add(Me.Label26)
        Me.Page4.ImageOptions.SvgImage = CType(resources.GetObject("Page4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Page4.Name = "Page4"
        Me.Page4.Size = New System.Drawing.Size(1022, 405)
        Me.Page4.Text = "خدمات أخرى"
        '
        'CarsDell
        '
        Me.CarsDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CarsDell.AutoSize = True
        Me.CarsDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CarsDell.Location = New System.Drawing.Point(549, 55)
        Me.CarsDell.Name = "CarsDell"
        Me.CarsDell.Size = New System.Drawing.Size(51, 18)
        Me.CarsDell.TabIndex = 204
        Me.CarsDell.Text = "حذف"
        Me.CarsDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CarsDell.UseVisualStyleBackColor = True
        '
        'CarsEdit
        '
        Me.CarsEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CarsEdit.AutoSize = True
        Me.CarsEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CarsEdit.Location = New System.Drawing.Point(608, 55)
        Me.CarsEdit.Name = "CarsEdit"
        Me.CarsEdit.Size = New System.Drawing.Size(54, 18)
        Me.CarsEdit.TabIndex = 203
        Me.CarsEdit.Text = "تعديل"
        Me.CarsEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CarsEdit.UseVisualStyleBackColor = True
        '
        'CarsAdd
        '
        Me.CarsAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CarsAdd.AutoSize = True
        Me.CarsAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CarsAdd.Location = New System.Drawing.Point(670, 55)
        Me.CarsAdd.Name = "CarsAdd"
        Me.CarsAdd.Size = New System.Drawing.Size(54, 18)
        Me.CarsAdd.TabIndex = 202
        Me.CarsAdd.Text = "إضافة"
        Me.CarsAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CarsAdd.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(819, 49)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(152, 27)
        Me.Label25.TabIndex = 201
        Me.Label25.Text = "بيانات الملف"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CarsEplor
        '
        Me.CarsEplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CarsEplor.AutoSize = True
        Me.CarsEplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CarsEplor.Location = New System.Drawing.Point(732, 55)
        Me.CarsEplor.Name = "CarsEplor"
        Me.CarsEplor.Size = New System.Drawing.Size(73, 18)
        Me.CarsEplor.TabIndex = 200
        Me.CarsEplor.Text = "استعراض"
        Me.CarsEplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CarsEplor.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label26.Location = New System.Drawing.Point(519, 18)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(452, 27)
        Me.Label26.TabIndex = 199
        Me.Label26.Text = "السيارات والتراخيص والرخص"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Page6
        '
        Me.Page6.Controls.Add(Me.SanctionsAprove)
        Me.Page6.Controls.Add(Me.RequestAprove)
        Me.Page6.Controls.Add(Me.SanctionsDell)
        Me.Page6.Controls.Add(Me.SanctionsEdit)
        Me.Page6.Controls.Add(Me.SanctionsAdd)
        Me.Page6.Controls.Add(Me.Label37)
        Me.Page6.Controls.Add(Me.SanctionsExplor)
        Me.Page6.Controls.Add(Me.Label38)
        Me.Page6.Controls.Add(Me.RequestDell)
        Me.Page6.Controls.Add(Me.RequestEdit)
        Me.Page6.Controls.Add(Me.RequestAdd)
        Me.Page6.Controls.Add(Me.Label34)
        Me.Page6.Controls.Add(Me.RequestExplor)
        Me.Page6.Controls.Add(Me.Label35)
        Me.Page6.ImageOptions.SvgImage = CType(resources.GetObject("Page6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Page6.Name = "Page6"
        Me.Page6.Size = New System.Drawing.Size(1022, 405)
        Me.Page6.Text = "الطلبات وإدارة المهام"
        '
        'SanctionsAprove
        '
        Me.SanctionsAprove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SanctionsAprove.AutoSize = True
        Me.SanctionsAprove.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SanctionsAprove.Location = New System.Drawing.Point(452, 131)
        Me.SanctionsAprove.Name = "SanctionsAprove"
        Me.SanctionsAprove.Size = New System.Drawing.Size(57, 18)
        Me.SanctionsAprove.TabIndex = 218
        Me.SanctionsAprove.Text = "اعتماد"
        Me.SanctionsAprove.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SanctionsAprove.UseVisualStyleBackColor = True
        '
        'RequestAprove
        '
        Me.RequestAprove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestAprove.AutoSize = True
        Me.RequestAprove.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RequestAprove.Location = New System.Drawing.Point(452, 55)
        Me.RequestAprove.Name = "RequestAprove"
        Me.RequestAprove.Size = New System.Drawing.Size(57, 18)
        Me.RequestAprove.TabIndex = 217
        Me.RequestAprove.Text = "اعتماد"
        Me.RequestAprove.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RequestAprove.UseVisualStyleBackColor = True
        '
        'SanctionsDell
        '
        Me.SanctionsDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SanctionsDell.AutoSize = True
        Me.SanctionsDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SanctionsDell.Location = New System.Drawing.Point(545, 131)
        Me.SanctionsDell.Name = "SanctionsDell"
        Me.SanctionsDell.Size = New System.Drawing.Size(51, 18)
        Me.SanctionsDell.TabIndex = 216
        Me.SanctionsDell.Text = "حذف"
        Me.SanctionsDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SanctionsDell.UseVisualStyleBackColor = True
        '
        'SanctionsEdit
        '
        Me.SanctionsEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SanctionsEdit.AutoSize = True
        Me.SanctionsEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SanctionsEdit.Location = New System.Drawing.Point(604, 131)
        Me.SanctionsEdit.Name = "SanctionsEdit"
        Me.SanctionsEdit.Size = New System.Drawing.Size(54, 18)
        Me.SanctionsEdit.TabIndex = 215
        Me.SanctionsEdit.Text = "تعديل"
        Me.SanctionsEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SanctionsEdit.UseVisualStyleBackColor = True
        '
        'SanctionsAdd
        '
        Me.SanctionsAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SanctionsAdd.AutoSize = True
        Me.SanctionsAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SanctionsAdd.Location = New System.Drawing.Point(666, 131)
        Me.SanctionsAdd.Name = "SanctionsAdd"
        Me.SanctionsAdd.Size = New System.Drawing.Size(54, 18)
        Me.SanctionsAdd.TabIndex = 214
        Me.SanctionsAdd.Text = "إضافة"
        Me.SanctionsAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SanctionsAdd.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label37.Location = New System.Drawing.Point(815, 125)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(152, 27)
        Me.Label37.TabIndex = 213
        Me.Label37.Text = "طلب توقيع جزاء"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SanctionsExplor
        '
        Me.SanctionsExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SanctionsExplor.AutoSize = True
        Me.SanctionsExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SanctionsExplor.Location = New System.Drawing.Point(728, 131)
        Me.SanctionsExplor.Name = "SanctionsExplor"
        Me.SanctionsExplor.Size = New System.Drawing.Size(73, 18)
        Me.SanctionsExplor.TabIndex = 212
        Me.SanctionsExplor.Text = "استعراض"
        Me.SanctionsExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SanctionsExplor.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label38.Location = New System.Drawing.Point(418, 94)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(549, 27)
        Me.Label38.TabIndex = 211
        Me.Label38.Text = "طلب توقيع جزاء"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RequestDell
        '
        Me.RequestDell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestDell.AutoSize = True
        Me.RequestDell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RequestDell.Location = New System.Drawing.Point(545, 55)
        Me.RequestDell.Name = "RequestDell"
        Me.RequestDell.Size = New System.Drawing.Size(51, 18)
        Me.RequestDell.TabIndex = 210
        Me.RequestDell.Text = "حذف"
        Me.RequestDell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RequestDell.UseVisualStyleBackColor = True
        '
        'RequestEdit
        '
        Me.RequestEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestEdit.AutoSize = True
        Me.RequestEdit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RequestEdit.Location = New System.Drawing.Point(604, 55)
        Me.RequestEdit.Name = "RequestEdit"
        Me.RequestEdit.Size = New System.Drawing.Size(54, 18)
        Me.RequestEdit.TabIndex = 209
        Me.RequestEdit.Text = "تعديل"
        Me.RequestEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RequestEdit.UseVisualStyleBackColor = True
        '
        'RequestAdd
        '
        Me.RequestAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestAdd.AutoSize = True
        Me.RequestAdd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RequestAdd.Location = New System.Drawing.Point(666, 55)
        Me.RequestAdd.Name = "RequestAdd"
        Me.RequestAdd.Size = New System.Drawing.Size(54, 18)
        Me.RequestAdd.TabIndex = 208
        Me.RequestAdd.Text = "إضافة"
        Me.RequestAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RequestAdd.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label34.Location = New System.Drawing.Point(815, 49)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(152, 27)
        Me.Label34.TabIndex = 207
        Me.Label34.Text = "الطلبات العامة"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RequestExplor
        '
        Me.RequestExplor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RequestExplor.AutoSize = True
        Me.RequestExplor.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.RequestExplor.Location = New System.Drawing.Point(728, 55)
        Me.RequestExplor.Name = "RequestExplor"
        Me.RequestExplor.Size = New System.Drawing.Size(73, 18)
        Me.RequestExplor.TabIndex = 206
        Me.RequestExplor.Text = "استعراض"
        Me.RequestExplor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RequestExplor.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label35.Location = New System.Drawing.Point(418, 18)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(549, 27)
        Me.Label35.TabIndex = 205
        Me.Label35.Text = "الطلبات العامة"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(10, 150)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(144, 24)
        Me.Label19.TabIndex = 257
        Me.Label19.Text = "الاسم الوظيفي"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FullName
        '
        Me.FullName.BackColor = System.Drawing.SystemColors.Control
        Me.FullName.DisplayMember = "بدون"
        Me.FullName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FullName.FormattingEnabled = True
        Me.FullName.ItemHeight = 16
        Me.FullName.Items.AddRange(New Object() {"مسئول نظام", "مستخدم"})
        Me.FullName.Location = New System.Drawing.Point(160, 150)
        Me.FullName.Name = "FullName"
        Me.FullName.Size = New System.Drawing.Size(159, 24)
        Me.FullName.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label24.Location = New System.Drawing.Point(10, 180)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(144, 24)
        Me.Label24.TabIndex = 259
        Me.Label24.Text = "الموقع الوظيفي/المسؤولية"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UserPositionID
        '
        Me.UserPositionID.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.UserPositionID.Location = New System.Drawing.Point(247, 184)
        Me.UserPositionID.Name = "UserPositionID"
        Me.UserPositionID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UserPositionID.Size = New System.Drawing.Size(33, 20)
        Me.UserPositionID.TabIndex = 260
        '
        'UserPositionName
        '
        Me.UserPositionName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.UserPositionName.Location = New System.Drawing.Point(161, 180)
        Me.UserPositionName.Name = "UserPositionName"
        Me.UserPositionName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.UserPositionName.Size = New System.Drawing.Size(159, 24)
        Me.UserPositionName.TabIndex = 3
        Me.UserPositionName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userscontrol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1354, 602)
        Me.Controls.Add(Me.UserPositionName)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.FullName)
        Me.Controls.Add(Me.mos01)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.UBakup)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.ULevel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.UMobile)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Email)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Password)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Stop0)
        Me.Controls.Add(Me.XTabCl1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.UserName)
        Me.Controls.Add(Me.UserID)
        Me.Controls.Add(Me.UserPositionID)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "userscontrol"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "صلاحيات المستخدمين"
        Me.Panel1.ResumeLayout(False)
        CType(Me.XTabCl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XTabCl1.ResumeLayout(False)
        Me.Page1.ResumeLayout(False)
        Me.Page1.PerformLayout()
        Me.Page2.ResumeLayout(False)
        Me.Page2.PerformLayout()
        Me.Page3.ResumeLayout(False)
        Me.Page5.ResumeLayout(False)
        Me.Page5.PerformLayout()
        Me.Page4.ResumeLayout(False)
        Me.Page4.PerformLayout()
        Me.Page6.ResumeLayout(False)
        Me.Page6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

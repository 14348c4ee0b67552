Partial Class props
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(props))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.NavPane1 = New DevExpress.XtraBars.Navigation.NavigationPane()
        Me.Nav1 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupLogo = New System.Windows.Forms.PictureBox()
        Me.TxtGroupLogo = New System.Windows.Forms.TextBox()
        Me.GroupAdress = New System.Windows.Forms.TextBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.imagelistsmallbutt = New System.Windows.Forms.ImageList(Me.components)
        Me.Label36 = New System.Windows.Forms.Label()
        Me.GroupEnName = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.v_hed_2 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupArName = New System.Windows.Forms.TextBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Nav2 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.TreeList1 = New DevExpress.XtraTreeList.TreeList()
        Me.TreeListColumn1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.toolStripMenuItem0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.اختيارالمجلدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.OrgLogo = New System.Windows.Forms.PictureBox()
        Me.TxtOrgLogo = New System.Windows.Forms.TextBox()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.hala = New System.Windows.Forms.Label()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.OrgIden = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.OrgWorklic2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.OrgWorklic1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.OrgCommlic = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Orglicense = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.OrgAdress = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.OrgEnName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.OrgID = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.OrgPrID = New System.Windows.Forms.TextBox()
        Me.OrgArName = New DevExpress.XtraEditors.TextEdit()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.nomg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrgPrIDg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrgIDg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrgArNameg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nom = New System.Windows.Forms.TextBox()
        Me.Nav10 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.faw = New System.Windows.Forms.CheckBox()
        Me.project = New System.Windows.Forms.CheckBox()
        Me.eh_ros = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.bak_ok = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.bak = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.tar_kesm = New System.Windows.Forms.CheckBox()
        Me.tar_nom_tak = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.tar_nom_3 = New System.Windows.Forms.CheckBox()
        Me.tar_nom_2 = New System.Windows.Forms.CheckBox()
        Me.tar_nom_1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.s_khas = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.w_khas = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.use_server_date = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.share_on = New System.Windows.Forms.CheckBox()
        Me.nombers = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.date_kind = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Nav7 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.ImageList5 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label38 = New System.Windows.Forms.Label()
        Me.sr_user = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.a33 = New System.Windows.Forms.TextBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.users_list = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.UserName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.FullName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ULevel = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.UserPositionName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Stop0 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Nav4 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PropDocKind_oto = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ListDoc = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.SeparatorControl3 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PropTransitLicenseAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PropOtherLicensesAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PropGovernmentLicensesAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PropCarMedicalAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PropCarCheckAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PropCarLicenseAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PropVacationAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PropExtraLicenseAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PropDrivingLicenseAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PropHealthLicenseAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PropMedicalInsuranceAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PropContractAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PropWorkeAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PropPassportAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PropIDAttention = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Nav3 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.PropHousingPolicyPayed = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.PropHousingPolicy = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.PropSalaryTransportationPer = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.PropEndServiceSalaryOther = New System.Windows.Forms.CheckBox()
        Me.PropEndServiceSalaryContact = New System.Windows.Forms.CheckBox()
        Me.PropEndServiceSalaryFood = New System.Windows.Forms.CheckBox()
        Me.PropEndServiceSalaryTransportation = New System.Windows.Forms.CheckBox()
        Me.PropEndServiceSalaryHousing = New System.Windows.Forms.CheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.SeparatorControl5 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PropEndServiceLessYears = New System.Windows.Forms.NumericUpDown()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.PropVacationSalaryOther = New System.Windows.Forms.CheckBox()
        Me.PropVacationSalaryContact = New System.Windows.Forms.CheckBox()
        Me.PropVacationSalaryFood = New System.Windows.Forms.CheckBox()
        Me.PropVacationSalaryTransportation = New System.Windows.Forms.CheckBox()
        Me.PropVacationSalaryHousing = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.SeparatorControl4 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PropVacationForAfter5year = New System.Windows.Forms.NumericUpDown()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PropVacationFor5year = New System.Windows.Forms.NumericUpDown()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PropVacationLessYears = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.PropAbsenceAverage = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PropOvertimeAverage = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PropWorkingHours = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Nav5 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.LoadListes = New System.Windows.Forms.CheckBox()
        Me.PropOvertimeDivision = New System.Windows.Forms.CheckBox()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.PropEndServiceForAfter5year = New System.Windows.Forms.NumericUpDown()
        Me.PropEndServiceFor5year = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.PropMaximumTransportation = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.PropMinimumTransportation = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.PropColumnCutName = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.PropColumnAddName = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.PropLocationInsert = New System.Windows.Forms.ComboBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.PropDayesEffect = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.SeparatorControl7 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PropNonCitizenEmploSoInsurance = New System.Windows.Forms.NumericUpDown()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.PropNonCitizenCompanySoInsurance = New System.Windows.Forms.NumericUpDown()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.SeparatorControl6 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PropCitizenEmploSoInsurance = New System.Windows.Forms.NumericUpDown()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.PropCitizenCompanySoInsurance = New System.Windows.Forms.NumericUpDown()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Nav6 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.EmploStatus_oto = New System.Windows.Forms.TextBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.ListEmploStatus = New System.Windows.Forms.ListView()
        Me.oto_stu = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Hname = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SecurityGroups_oto = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ListSecurityGroups = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Nav8 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.PropGovSpending_oto = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.ListPropGovSpending = New System.Windows.Forms.ListView()
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Nav9 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.TreeList2 = New DevExpress.XtraTreeList.TreeList()
        Me.TreeListColumn2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Tool1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.PositionPerID = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Degree = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.PositionName = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.PositionID = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.ST_oto = New System.Windows.Forms.TextBox()
        Me.Nav11 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.PropSanctionsSalaryOther = New System.Windows.Forms.CheckBox()
        Me.PropSanctionsSalaryContact = New System.Windows.Forms.CheckBox()
        Me.PropSanctionsSalaryFood = New System.Windows.Forms.CheckBox()
        Me.PropSanctionsSalaryTransportation = New System.Windows.Forms.CheckBox()
        Me.PropSanctionsSalaryHousing = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.San_Type = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadAll = New System.Windows.Forms.RadioButton()
        Me.Rad3 = New System.Windows.Forms.RadioButton()
        Me.Rad2 = New System.Windows.Forms.RadioButton()
        Me.Rad1 = New System.Windows.Forms.RadioButton()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.ListPropSanctions = New System.Windows.Forms.ListView()
        Me.Sanctions_oto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sanctions_id = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Stype = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Sanctions = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Punishment1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Punishment2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Punishment3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Punishment4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ExtraPun = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Nav12 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Request_ID = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.ListPropRequest = New System.Windows.Forms.ListView()
        Me.Req_oto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.RequestID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.RequestName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.RequestMemo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.RequestLinkTable = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Nav13 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.SMS_Text_1 = New System.Windows.Forms.TextBox()
        Me.SMSOK = New System.Windows.Forms.CheckBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.SMSGate = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.MobilePass = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.MobileName = New System.Windows.Forms.TextBox()
        Me.MobileSender = New System.Windows.Forms.TextBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList6 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList7 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.NavPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavPane1.SuspendLayout()
        Me.Nav1.SuspendLayout()
        CType(Me.GroupLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Nav2.SuspendLayout()
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.OrgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrgIden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrgWorklic2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrgWorklic1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrgCommlic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orglicense.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrgAdress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrgEnName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrgArName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Nav10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Nav7.SuspendLayout()
        Me.Nav4.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropTransitLicenseAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropOtherLicensesAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropGovernmentLicensesAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropCarMedicalAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropCarCheckAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropCarLicenseAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropVacationAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropExtraLicenseAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropDrivingLicenseAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropHealthLicenseAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropMedicalInsuranceAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropContractAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropWorkeAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropPassportAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropIDAttention, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Nav3.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.PropSalaryTransportationPer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.SeparatorControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropEndServiceLessYears, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropVacationForAfter5year, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropVacationFor5year, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropVacationLessYears, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PropAbsenceAverage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropOvertimeAverage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropWorkingHours, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Nav5.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.PropEndServiceForAfter5year, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropEndServiceFor5year, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.SeparatorControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropNonCitizenEmploSoInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropNonCitizenCompanySoInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropCitizenEmploSoInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PropCitizenCompanySoInsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Nav6.SuspendLayout()
        Me.Nav8.SuspendLayout()
        Me.Nav9.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.TreeList2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        Me.Nav11.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Nav12.SuspendLayout()
        Me.Nav13.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1233, 41)
        Me.Panel1.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(940, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(290, 36)
        Me.Label1.TabIndex = 88
        Me.Label1.Text = "الإعدادات الأساسية للبرنامج "
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'NavPane1
        '
        Me.NavPane1.AllowHtmlDraw = True
        Me.NavPane1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavPane1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.NavPane1.Appearance.Options.UseBackColor = True
        Me.NavPane1.Appearance.Options.UseFont = True
        Me.NavPane1.Appearance.Options.UseImage = True
        Me.NavPane1.AppearanceButton.Hovered.Options.UseImage = True
        Me.NavPane1.AppearanceButton.Normal.Options.UseImage = True
        Me.NavPane1.AppearanceButton.Pressed.BackColor = System.Drawing.Color.Green
        Me.NavPane1.AppearanceButton.Pressed.Options.UseBackColor = True
        Me.NavPane1.AppearanceButton.Pressed.Options.UseImage = True
        Me.NavPane1.Controls.Add(Me.Nav1)
        Me.NavPane1.Controls.Add(Me.Nav2)
        Me.NavPane1.Controls.Add(Me.Nav10)
        Me.NavPane1.Controls.Add(Me.Nav7)
        Me.NavPane1.Controls.Add(Me.Nav4)
        Me.NavPane1.Controls.Add(Me.Nav3)
        Me.NavPane1.Controls.Add(Me.Nav5)
        Me.NavPane1.Controls.Add(Me.Nav6)
        Me.NavPane1.Controls.Add(Me.Nav8)
        Me.NavPane1.Controls.Add(Me.Nav9)
        Me.NavPane1.Controls.Add(Me.Nav11)
        Me.NavPane1.Controls.Add(Me.Nav12)
        Me.NavPane1.Controls.Add(Me.Nav13)
        Me.NavPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavPane1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.NavPane1.Location = New System.Drawing.Point(0, 41)
        Me.NavPane1.LookAndFeel.SkinName = "DevExpress Style"
        Me.NavPane1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NavPane1.Name = "NavPane1"
        Me.NavPane1.PageProperties.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.NavPane1.PageProperties.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.NavPane1.PageProperties.AppearanceCaption.Options.UseFont = True
        Me.NavPane1.PageProperties.AppearanceCaption.Options.UseForeColor = True
        Me.NavPane1.PageProperties.AppearanceCaption.Options.UseImage = True
        Me.NavPane1.PageProperties.ShowCollapseButton = False
        Me.NavPane1.PageProperties.ShowExpandButton = False
        Me.NavPane1.PageProperties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.Nav1, Me.Nav2, Me.Nav9, Me.Nav3, Me.Nav4, Me.Nav6, Me.Nav8, Me.Nav11, Me.Nav12, Me.Nav13, Me.Nav5, Me.Nav7})
        Me.NavPane1.RegularSize = New System.Drawing.Size(1233, 600)
        Me.NavPane1.SelectedPage = Me.Nav1
        Me.NavPane1.Size = New System.Drawing.Size(1233, 600)
        Me.NavPane1.TabIndex = 259
        Me.NavPane1.TransitionType = DevExpress.Utils.Animation.Transitions.Flip
        '
        'Nav1
        '
        Me.Nav1.Appearance.Options.UseImage = True
        Me.Nav1.Caption = "الجهة التي تستخدم البرنامج"
        Me.Nav1.Controls.Add(Me.GroupLogo)
        Me.Nav1.Controls.Add(Me.TxtGroupLogo)
        Me.Nav1.Controls.Add(Me.GroupAdress)
        Me.Nav1.Controls.Add(Me.Button24)
        Me.Nav1.Controls.Add(Me.Label36)
        Me.Nav1.Controls.Add(Me.GroupEnName)
        Me.Nav1.Controls.Add(Me.Label8)
        Me.Nav1.Controls.Add(Me.v_hed_2)
        Me.Nav1.Controls.Add(Me.Label9)
        Me.Nav1.Controls.Add(Me.GroupArName)
        Me.Nav1.Controls.Add(Me.Button22)
        Me.Nav1.Controls.Add(Me.Label11)
        Me.Nav1.ImageOptions.SvgImage = CType(resources.GetObject("Nav1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Nav1.Name = "Nav1"
        Me.Nav1.Properties.AppearanceCaption.Options.UseImage = True
        Me.Nav1.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.Nav1.Size = New System.Drawing.Size(1035, 548)
        '
        'GroupLogo
        '
        Me.GroupLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GroupLogo.Location = New System.Drawing.Point(874, 14)
        Me.GroupLogo.Name = "GroupLogo"
        Me.GroupLogo.Size = New System.Drawing.Size(146, 118)
        Me.GroupLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GroupLogo.TabIndex = 282
        Me.GroupLogo.TabStop = False
        '
        'TxtGroupLogo
        '
        Me.TxtGroupLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtGroupLogo.BackColor = System.Drawing.SystemColors.Control
        Me.TxtGroupLogo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtGroupLogo.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TxtGroupLogo.Location = New System.Drawing.Point(708, 177)
        Me.TxtGroupLogo.Name = "TxtGroupLogo"
        Me.TxtGroupLogo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtGroupLogo.Size = New System.Drawing.Size(312, 13)
        Me.TxtGroupLogo.TabIndex = 296
        '
        'GroupAdress
        '
        Me.GroupAdress.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupAdress.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupAdress.Location = New System.Drawing.Point(708, 317)
        Me.GroupAdress.Multiline = True
        Me.GroupAdress.Name = "GroupAdress"
        Me.GroupAdress.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupAdress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GroupAdress.Size = New System.Drawing.Size(313, 79)
        Me.GroupAdress.TabIndex = 294
        '
        'Button24
        '
        Me.Button24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button24.ImageIndex = 1
        Me.Button24.ImageList = Me.imagelistsmallbutt
        Me.Button24.Location = New System.Drawing.Point(874, 133)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(29, 29)
        Me.Button24.TabIndex = 284
        Me.Button24.UseVisualStyleBackColor = True
        '
        'imagelistsmallbutt
        '
        Me.imagelistsmallbutt.ImageStream = CType(resources.GetObject("imagelistsmallbutt.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imagelistsmallbutt.TransparentColor = System.Drawing.Color.Transparent
        Me.imagelistsmallbutt.Images.SetKeyName(0, "Apply_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(1, "Cancel_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(2, "Add_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(3, "PictureShapeOutlineColor_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(4, "EditName_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(5, "Convert_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(6, "Refresh_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(7, "Close_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(8, "ImportImage_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(9, "LoadFrom_32x32.png")
        Me.imagelistsmallbutt.Images.SetKeyName(10, "Reset_32x32.png")
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label36.Location = New System.Drawing.Point(730, 299)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(288, 17)
        Me.Label36.TabIndex = 295
        Me.Label36.Text = "العنوان وأخرى"
        '
        'GroupEnName
        '
        Me.GroupEnName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupEnName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupEnName.Location = New System.Drawing.Point(708, 272)
        Me.GroupEnName.Name = "GroupEnName"
        Me.GroupEnName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupEnName.Size = New System.Drawing.Size(312, 22)
        Me.GroupEnName.TabIndex = 285
        Me.GroupEnName.Text = "0"
        Me.GroupEnName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(833, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 17)
        Me.Label8.TabIndex = 281
        Me.Label8.Text = "الشعار"
        '
        'v_hed_2
        '
        Me.v_hed_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_hed_2.AutoSize = True
        Me.v_hed_2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.v_hed_2.Location = New System.Drawing.Point(2289, 326)
        Me.v_hed_2.Name = "v_hed_2"
        Me.v_hed_2.Size = New System.Drawing.Size(58, 18)
        Me.v_hed_2.TabIndex = 290
        Me.v_hed_2.Text = "التقارير"
        Me.v_hed_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_hed_2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(948, 204)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 17)
        Me.Label9.TabIndex = 278
        Me.Label9.Text = "الاسم "
        '
        'GroupArName
        '
        Me.GroupArName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupArName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupArName.Location = New System.Drawing.Point(708, 225)
        Me.GroupArName.Name = "GroupArName"
        Me.GroupArName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupArName.Size = New System.Drawing.Size(312, 22)
        Me.GroupArName.TabIndex = 277
        '
        'Button22
        '
        Me.Button22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button22.ImageIndex = 9
        Me.Button22.ImageList = Me.imagelistsmallbutt
        Me.Button22.Location = New System.Drawing.Point(991, 133)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(29, 29)
        Me.Button22.TabIndex = 283
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.Label11.Location = New System.Drawing.Point(708, 252)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 17)
        Me.Label11.TabIndex = 286
        Me.Label11.Text = "Name"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Nav2
        '
        Me.Nav2.Caption = "هيكل الشركات وفروعها"
        Me.Nav2.Controls.Add(Me.TreeList1)
        Me.Nav2.Controls.Add(Me.GroupControl1)
        Me.Nav2.Controls.Add(Me.nom)
        Me.Nav2.ImageOptions.SvgImage = CType(resources.GetObject("Nav2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Nav2.Name = "Nav2"
        Me.Nav2.Size = New System.Drawing.Size(1035, 548)
        '
        'TreeList1
        '
        Me.TreeList1.Appearance.FocusedRow.BackColor = System.Drawing.SystemColors.Highlight
        Me.TreeList1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.TreeList1.Appearance.SelectedRow.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TreeList1.Appearance.TreeLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TreeList1.Appearance.TreeLine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TreeList1.Appearance.TreeLine.Options.UseBackColor = True
        Me.TreeList1.Appearance.TreeLine.Options.UseForeColor = True
        Me.TreeList1.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeListColumn1})
        Me.TreeList1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TreeList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList1.ImageIndexFieldName = "pic"
        Me.TreeList1.KeyFieldName = "OrgID"
        Me.TreeList1.Location = New System.Drawing.Point(0, 0)
        Me.TreeList1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TreeList1.Name = "TreeList1"
        Me.TreeList1.OptionsBehavior.Editable = False
        Me.TreeList1.OptionsFilter.AllowFilterEditor = False
        Me.TreeList1.OptionsFilter.FilterMode = DevExpress.XtraTreeList.FilterMode.Smart
        Me.TreeList1.OptionsFind.AllowIncrementalSearch = True
        Me.TreeList1.OptionsFind.AlwaysVisible = True
        Me.TreeList1.OptionsMenu.ShowExpandCollapseItems = False
        Me.TreeList1.OptionsSelection.InvertSelection = True
        Me.TreeList1.OptionsSelection.SelectNodesOnRightClick = True
        Me.TreeList1.OptionsSelection.UseIndicatorForSelection = True
        Me.TreeList1.OptionsView.ShowFilterPanelMode = DevExpress.XtraTreeList.ShowFilterPanelMode.ShowAlways
        Me.TreeList1.OptionsView.ShowHorzLines = False
        Me.TreeList1.OptionsView.ShowPreview = True
        Me.TreeList1.OptionsView.ShowRowFooterSummary = True
        Me.TreeList1.OptionsView.ShowSummaryFooter = True
        Me.TreeList1.OptionsView.ShowVertLines = False
        Me.TreeList1.ParentFieldName = "OrgPrID"
        Me.TreeList1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TreeList1.RowHeight = 22
        Me.TreeList1.Size = New System.Drawing.Size(527, 548)
        Me.TreeList1.TabIndex = 20
        '
        'TreeListColumn1
        '
        Me.TreeListColumn1.Caption = "هيكل المجموعة"
        Me.TreeListColumn1.FieldName = "OrgArName"
        Me.TreeListColumn1.Name = "TreeListColumn1"
        Me.TreeListColumn1.Visible = True
        Me.TreeListColumn1.VisibleIndex = 0
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripMenuItem0, Me.ToolStripMenuItem1, Me.ToolStripSeparator1, Me.اختيارالمجلدToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(164, 76)
        '
        'toolStripMenuItem0
        '
        Me.toolStripMenuItem0.Name = "toolStripMenuItem0"
        Me.toolStripMenuItem0.Size = New System.Drawing.Size(163, 22)
        Me.toolStripMenuItem0.Text = "إضافة مجلد رئيسي"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem1.Text = "إضافة مجلد فرعي"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(160, 6)
        '
        'اختيارالمجلدToolStripMenuItem
        '
        Me.اختيارالمجلدToolStripMenuItem.Name = "اختيارالمجلدToolStripMenuItem"
        Me.اختيارالمجلدToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.اختيارالمجلدToolStripMenuItem.Text = "اختيار المجلد"
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.Appearance.Options.UseTextOptions = True
        Me.GroupControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl1.Controls.Add(Me.GroupBox12)
        Me.GroupControl1.Controls.Add(Me.Button50)
        Me.GroupControl1.Controls.Add(Me.Button44)
        Me.GroupControl1.Controls.Add(Me.Button45)
        Me.GroupControl1.Controls.Add(Me.DataGridView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl1.Location = New System.Drawing.Point(527, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(508, 548)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "الهيكل التنظيمي لمكونات الشركات"
        '
        'GroupBox12
        '
        Me.GroupBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.Controls.Add(Me.Button38)
        Me.GroupBox12.Controls.Add(Me.OrgLogo)
        Me.GroupBox12.Controls.Add(Me.TxtOrgLogo)
        Me.GroupBox12.Controls.Add(Me.Button37)
        Me.GroupBox12.Controls.Add(Me.Button15)
        Me.GroupBox12.Controls.Add(Me.Button16)
        Me.GroupBox12.Controls.Add(Me.hala)
        Me.GroupBox12.Controls.Add(Me.LabelControl10)
        Me.GroupBox12.Controls.Add(Me.OrgIden)
        Me.GroupBox12.Controls.Add(Me.LabelControl9)
        Me.GroupBox12.Controls.Add(Me.OrgWorklic2)
        Me.GroupBox12.Controls.Add(Me.LabelControl8)
        Me.GroupBox12.Controls.Add(Me.OrgWorklic1)
        Me.GroupBox12.Controls.Add(Me.LabelControl7)
        Me.GroupBox12.Controls.Add(Me.OrgCommlic)
        Me.GroupBox12.Controls.Add(Me.LabelControl6)
        Me.GroupBox12.Controls.Add(Me.Orglicense)
        Me.GroupBox12.Controls.Add(Me.LabelControl5)
        Me.GroupBox12.Controls.Add(Me.OrgAdress)
        Me.GroupBox12.Controls.Add(Me.LabelControl4)
        Me.GroupBox12.Controls.Add(Me.OrgEnName)
        Me.GroupBox12.Controls.Add(Me.LabelControl1)
        Me.GroupBox12.Controls.Add(Me.OrgID)
        Me.GroupBox12.Controls.Add(Me.LabelControl3)
        Me.GroupBox12.Controls.Add(Me.LabelControl2)
        Me.GroupBox12.Controls.Add(Me.OrgPrID)
        Me.GroupBox12.Controls.Add(Me.OrgArName)
        Me.GroupBox12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBox12.Location = New System.Drawing.Point(118, 25)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(379, 431)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        '
        'Button38
        '
        Me.Button38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button38.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button38.ImageIndex = 9
        Me.Button38.ImageList = Me.imagelistsmallbutt
        Me.Button38.Location = New System.Drawing.Point(119, 83)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(34, 31)
        Me.Button38.TabIndex = 299
        Me.Button38.UseVisualStyleBackColor = True
        '
        'OrgLogo
        '
        Me.OrgLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrgLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrgLogo.Location = New System.Drawing.Point(6, 15)
        Me.OrgLogo.Name = "OrgLogo"
        Me.OrgLogo.Size = New System.Drawing.Size(107, 99)
        Me.OrgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.OrgLogo.TabIndex = 298
        Me.OrgLogo.TabStop = False
        '
        'TxtOrgLogo
        '
        Me.TxtOrgLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtOrgLogo.BackColor = System.Drawing.SystemColors.Control
        Me.TxtOrgLogo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtOrgLogo.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TxtOrgLogo.Location = New System.Drawing.Point(6, 110)
        Me.TxtOrgLogo.Name = "TxtOrgLogo"
        Me.TxtOrgLogo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtOrgLogo.Size = New System.Drawing.Size(185, 13)
        Me.TxtOrgLogo.TabIndex = 301
        '
        'Button37
        '
        Me.Button37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button37.ImageIndex = 1
        Me.Button37.ImageList = Me.imagelistsmallbutt
        Me.Button37.Location = New System.Drawing.Point(119, 15)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(34, 37)
        Me.Button37.TabIndex = 300
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.ImageIndex = 0
        Me.Button15.ImageList = Me.imagelistsmallbutt
        Me.Button15.Location = New System.Drawing.Point(6, 346)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(107, 35)
        Me.Button15.TabIndex = 1
        Me.Button15.Text = "حفظ"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button16.ImageIndex = 1
        Me.Button16.ImageList = Me.imagelistsmallbutt
        Me.Button16.Location = New System.Drawing.Point(6, 386)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(107, 35)
        Me.Button16.TabIndex = 127
        Me.Button16.Text = "حذف الكيان"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'hala
        '
        Me.hala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.hala.ForeColor = System.Drawing.Color.Black
        Me.hala.Location = New System.Drawing.Point(307, 16)
        Me.hala.Name = "hala"
        Me.hala.Size = New System.Drawing.Size(66, 32)
        Me.hala.TabIndex = 126
        Me.hala.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.Location = New System.Drawing.Point(302, 327)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(23, 14)
        Me.LabelControl10.TabIndex = 140
        Me.LabelControl10.Text = "هوية"
        '
        'OrgIden
        '
        Me.OrgIden.AllowDrop = True
        Me.OrgIden.EditValue = ""
        Me.OrgIden.EnterMoveNextControl = True
        Me.OrgIden.Location = New System.Drawing.Point(6, 318)
        Me.OrgIden.Name = "OrgIden"
        Me.OrgIden.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OrgIden.Properties.Appearance.Options.UseFont = True
        Me.OrgIden.Size = New System.Drawing.Size(290, 22)
        Me.OrgIden.TabIndex = 7
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class

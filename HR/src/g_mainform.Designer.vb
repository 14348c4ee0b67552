<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class g_mainform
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.EmploMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.All_EmploMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BulkInputMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinCommutationMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CardDisgnMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PayrollMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADDPayrollMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllGovSpendingMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BindGovSpendMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllEndFinalMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttentionMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.All_AttentionMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.All_CarsAndLicenMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PupUpAttentionMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PupUpCarsAttentionMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RequestMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewRequestMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RequestControlMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.propsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendEMail1Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.fix_dateMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.LockMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmploMenu, Me.PayrollMenu, Me.AttentionMenu, Me.RequestMenu, Me.ToolsMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MenuStrip1.Size = New System.Drawing.Size(1200, 27)
        Me.MenuStrip1.TabIndex = 0
        '
        'EmploMenu
        '
        Me.EmploMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.All_EmploMenu, Me.BulkInputMenu, Me.FinCommutationMenu, Me.CardDisgnMenu})
        Me.EmploMenu.Name = "EmploMenu"
        Me.EmploMenu.Text = "شؤون الموظفين"
        '
        'All_EmploMenu
        '
        Me.All_EmploMenu.Name = "All_EmploMenu"
        Me.All_EmploMenu.Text = "ملفات الموظفين"
        '
        'BulkInputMenu
        '
        Me.BulkInputMenu.Name = "BulkInputMenu"
        Me.BulkInputMenu.Text = "إدخال مجمع"
        '
        'FinCommutationMenu
        '
        Me.FinCommutationMenu.Name = "FinCommutationMenu"
        Me.FinCommutationMenu.Text = "تبادل مع برنامج البصمة"
        '
        'CardDisgnMenu
        '
        Me.CardDisgnMenu.Name = "CardDisgnMenu"
        Me.CardDisgnMenu.Text = "تصميم كارد التعريف"
        '
        'PayrollMenu
        '
        Me.PayrollMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ADDPayrollMenu, Me.AllGovSpendingMenu, Me.BindGovSpendMenu, Me.AllEndFinalMenu})
        Me.PayrollMenu.Name = "PayrollMenu"
        Me.PayrollMenu.Text = "الرواتب والمصروفات"
        '
        'ADDPayrollMenu
        '
        Me.ADDPayrollMenu.Name = "ADDPayrollMenu"
        Me.ADDPayrollMenu.Text = "إعداد الرواتب الشهرية"
        '
        'AllGovSpendingMenu
        '
        Me.AllGovSpendingMenu.Name = "AllGovSpendingMenu"
        Me.AllGovSpendingMenu.Text = "الرسوم و المصروفات الدورية لجهات"
        '
        'BindGovSpendMenu
        '
        Me.BindGovSpendMenu.Name = "BindGovSpendMenu"
        Me.BindGovSpendMenu.Text = "تحميل الرسوم المصروفات الدورية"
        '
        'AllEndFinalMenu
        '
        Me.AllEndFinalMenu.Name = "AllEndFinalMenu"
        Me.AllEndFinalMenu.Text = "تصفيات نهاية الخدمة"
        '
        'AttentionMenu
        '
        Me.AttentionMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.All_AttentionMenu, Me.All_CarsAndLicenMenu, Me.PupUpAttentionMenu, Me.PupUpCarsAttentionMenu})
        Me.AttentionMenu.Name = "AttentionMenu"
        Me.AttentionMenu.Text = "التنبيهات"
        '
        'All_AttentionMenu
        '
        Me.All_AttentionMenu.Name = "All_AttentionMenu"
        Me.All_AttentionMenu.Text = "التنبيهات"
        '
        'All_CarsAndLicenMenu
        '
        Me.All_CarsAndLicenMenu.Name = "All_CarsAndLicenMenu"
        Me.All_CarsAndLicenMenu.Text = "السيارات والتراخيص"
        '
        'PupUpAttentionMenu
        '
        Me.PupUpAttentionMenu.Name = "PupUpAttentionMenu"
        Me.PupUpAttentionMenu.Text = "تنبيهات الموظفين"
        '
        'PupUpCarsAttentionMenu
        '
        Me.PupUpCarsAttentionMenu.Name = "PupUpCarsAttentionMenu"
        Me.PupUpCarsAttentionMenu.Text = "تنبيهات السيارات والتراخيص"
        '
        'RequestMenu
        '
        Me.RequestMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewRequestMenu, Me.RequestControlMenu})
        Me.RequestMenu.Name = "RequestMenu"
        Me.RequestMenu.Text = "الطلبات"
        '
        'NewRequestMenu
        '
        Me.NewRequestMenu.Name = "NewRequestMenu"
        Me.NewRequestMenu.Text = "طلب جديد"
        '
        'RequestControlMenu
        '
        Me.RequestControlMenu.Name = "RequestControlMenu"
        Me.RequestControlMenu.Text = "الطلبات الواردة"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.propsMenu, Me.SendEMail1Menu, Me.fix_dateMenu, Me.LockMenu, Me.ExitMenu})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Text = "النظام"
        '
        'propsMenu
        '
        Me.propsMenu.Name = "propsMenu"
        Me.propsMenu.Text = "إعدادات البرنامج"
        '
        'SendEMail1Menu
        '
        Me.SendEMail1Menu.Name = "SendEMail1Menu"
        Me.SendEMail1Menu.Text = "إرسال بريد إلكتروني"
        '
        'fix_dateMenu
        '
        Me.fix_dateMenu.Name = "fix_dateMenu"
        Me.fix_dateMenu.Text = "تعديل صيغة التاريخ والوقت"
        '
        'LockMenu
        '
        Me.LockMenu.Name = "LockMenu"
        Me.LockMenu.Text = "قفل البرنامج"
        '
        'ExitMenu
        '
        Me.ExitMenu.Name = "ExitMenu"
        Me.ExitMenu.Text = "خروج"
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1200, 34)
        Me.Panel1.TabIndex = 1
        '
        'g_mainform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 700)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "g_mainform"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "شؤون الموظفين"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents EmploMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents All_EmploMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BulkInputMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinCommutationMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CardDisgnMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayrollMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ADDPayrollMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllGovSpendingMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BindGovSpendMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllEndFinalMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttentionMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents All_AttentionMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents All_CarsAndLicenMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PupUpAttentionMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PupUpCarsAttentionMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RequestMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewRequestMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RequestControlMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents propsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendEMail1Menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fix_dateMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LockMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
    Me.BuildButton = New System.Windows.Forms.Button
    Me.Label = New System.Windows.Forms.Label
    Me.ClearButton = New System.Windows.Forms.Button
    Me.CnnTypeCombo = New System.Windows.Forms.ComboBox
    Me.AllowTestCheckBox = New System.Windows.Forms.CheckBox
    Me.AllowAdvPropsCheckBox = New System.Windows.Forms.CheckBox
    Me.UsePreferedSizeCheckBox = New System.Windows.Forms.CheckBox
    Me.Button1 = New System.Windows.Forms.Button
    Me.CnnStrTextBox = New System.Windows.Forms.TextBox
    Me.TB1 = New System.Windows.Forms.TextBox
    Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
    Me.dbdlg = New System.Data.Common.ConnectionStringDialog.DBConnectionStringDialog
    Me.MySQLCnnStrEditor1 = New MySQLCnnStrEditor
    CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl1.SuspendLayout()
    Me.SuspendLayout()
    '
    'BuildButton
    '
    Me.BuildButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.BuildButton.Location = New System.Drawing.Point(12, 5)
    Me.BuildButton.Name = "BuildButton"
    Me.BuildButton.Size = New System.Drawing.Size(79, 23)
    Me.BuildButton.TabIndex = 0
    Me.BuildButton.Text = "إعداد ...."
    Me.BuildButton.UseVisualStyleBackColor = True
    '
    'Label
    '
    Me.Label.AutoSize = True
    Me.Label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.Label.Location = New System.Drawing.Point(350, 9)
    Me.Label.Name = "Label"
    Me.Label.Size = New System.Drawing.Size(104, 13)
    Me.Label.TabIndex = 2
    Me.Label.Text = "نوع سلسلة الاتصال :"
    '
    'ClearButton
    '
    Me.ClearButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.ClearButton.Location = New System.Drawing.Point(12, 34)
    Me.ClearButton.Name = "ClearButton"
    Me.ClearButton.Size = New System.Drawing.Size(79, 23)
    Me.ClearButton.TabIndex = 0
    Me.ClearButton.Text = "مسح"
    Me.ClearButton.UseVisualStyleBackColor = True
    '
    'CnnTypeCombo
    '
    Me.CnnTypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.CnnTypeCombo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.CnnTypeCombo.FormattingEnabled = True
    Me.CnnTypeCombo.Location = New System.Drawing.Point(111, 6)
    Me.CnnTypeCombo.Name = "CnnTypeCombo"
    Me.CnnTypeCombo.Size = New System.Drawing.Size(232, 21)
    Me.CnnTypeCombo.TabIndex = 3
    '
    'AllowTestCheckBox
    '
    Me.AllowTestCheckBox.AutoSize = True
    Me.AllowTestCheckBox.BackColor = System.Drawing.Color.Transparent
    Me.AllowTestCheckBox.Checked = True
    Me.AllowTestCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
    Me.AllowTestCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.AllowTestCheckBox.Location = New System.Drawing.Point(111, 33)
    Me.AllowTestCheckBox.Name = "AllowTestCheckBox"
    Me.AllowTestCheckBox.Size = New System.Drawing.Size(127, 17)
    Me.AllowTestCheckBox.TabIndex = 4
    Me.AllowTestCheckBox.Text = "السماح باختبار الاتصال"
    Me.AllowTestCheckBox.UseVisualStyleBackColor = False
    '
    'AllowAdvPropsCheckBox
    '
    Me.AllowAdvPropsCheckBox.AutoSize = True
    Me.AllowAdvPropsCheckBox.BackColor = System.Drawing.Color.Transparent
    Me.AllowAdvPropsCheckBox.Checked = True
    Me.AllowAdvPropsCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
    Me.AllowAdvPropsCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.AllowAdvPropsCheckBox.Location = New System.Drawing.Point(267, 33)
    Me.AllowAdvPropsCheckBox.Name = "AllowAdvPropsCheckBox"
    Me.AllowAdvPropsCheckBox.Size = New System.Drawing.Size(184, 17)
    Me.AllowAdvPropsCheckBox.TabIndex = 5
    Me.AllowAdvPropsCheckBox.Text = "السماح بتعديل الإعدادات المتقدمة"
    Me.AllowAdvPropsCheckBox.UseVisualStyleBackColor = False
    '
    'UsePreferedSizeCheckBox
    '
    Me.UsePreferedSizeCheckBox.AutoSize = True
    Me.UsePreferedSizeCheckBox.BackColor = System.Drawing.Color.Transparent
    Me.UsePreferedSizeCheckBox.Checked = True
    Me.UsePreferedSizeCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
    Me.UsePreferedSizeCheckBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.UsePreferedSizeCheckBox.Location = New System.Drawing.Point(340, 53)
    Me.UsePreferedSizeCheckBox.Name = "UsePreferedSizeCheckBox"
    Me.UsePreferedSizeCheckBox.Size = New System.Drawing.Size(111, 17)
    Me.UsePreferedSizeCheckBox.TabIndex = 6
    Me.UsePreferedSizeCheckBox.Text = "Use Prefered Size"
    Me.UsePreferedSizeCheckBox.UseVisualStyleBackColor = False
    Me.UsePreferedSizeCheckBox.Visible = False
    '
    'Button1
    '
    Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
    Me.Button1.Location = New System.Drawing.Point(12, 187)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(73, 23)
    Me.Button1.TabIndex = 7
    Me.Button1.Text = "حفظ"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'CnnStrTextBox
    '
    Me.CnnStrTextBox.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CnnStrTextBox.ForeColor = System.Drawing.Color.DodgerBlue
    Me.CnnStrTextBox.Location = New System.Drawing.Point(12, 76)
    Me.CnnStrTextBox.Multiline = True
    Me.CnnStrTextBox.Name = "CnnStrTextBox"
    Me.CnnStrTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.CnnStrTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.CnnStrTextBox.Size = New System.Drawing.Size(442, 106)
    Me.CnnStrTextBox.TabIndex = 1
    '
    'TB1
    '
    Me.TB1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "contodb", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
    Me.TB1.Location = New System.Drawing.Point(345, 189)
    Me.TB1.Multiline = True
    Me.TB1.Name = "TB1"
    Me.TB1.Size = New System.Drawing.Size(106, 18)
    Me.TB1.TabIndex = 8
    Me.TB1.Text = My.MySettings.Default.contodb
    Me.TB1.Visible = False
    '
    'PanelControl1
    '
    Me.PanelControl1.Controls.Add(Me.TB1)
    Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
    Me.PanelControl1.Name = "PanelControl1"
    Me.PanelControl1.Size = New System.Drawing.Size(466, 218)
    Me.PanelControl1.TabIndex = 10
    '
    'dbdlg
    '
    Me.dbdlg.ConnectionString = ""
    Me.dbdlg.CustomEditorControl = Nothing
    Me.dbdlg.Title = ""
    '
    'MySQLCnnStrEditor1
    '
    Me.MySQLCnnStrEditor1.ConnectionString = "server=MyServer;database=SampleDatabase;user id=sysadmin;password=adminpwd"
    Me.MySQLCnnStrEditor1.Location = New System.Drawing.Point(451, 239)
    Me.MySQLCnnStrEditor1.Name = "MySQLCnnStrEditor1"
    Me.MySQLCnnStrEditor1.Size = New System.Drawing.Size(280, 184)
    Me.MySQLCnnStrEditor1.TabIndex = 9
    '
    'MainForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(466, 218)
    Me.Controls.Add(Me.MySQLCnnStrEditor1)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.UsePreferedSizeCheckBox)
    Me.Controls.Add(Me.AllowAdvPropsCheckBox)
    Me.Controls.Add(Me.AllowTestCheckBox)
    Me.Controls.Add(Me.CnnTypeCombo)
    Me.Controls.Add(Me.Label)
    Me.Controls.Add(Me.CnnStrTextBox)
    Me.Controls.Add(Me.ClearButton)
    Me.Controls.Add(Me.BuildButton)
    Me.Controls.Add(Me.PanelControl1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "MainForm"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "الربط بقاعة البيانات واختبار الاتصال :"
    Me.TopMost = True
    CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PanelControl1.ResumeLayout(False)
    Me.PanelControl1.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents BuildButton As System.Windows.Forms.Button
  Friend WithEvents Label As System.Windows.Forms.Label
  Friend WithEvents ClearButton As System.Windows.Forms.Button
  Friend WithEvents CnnTypeCombo As System.Windows.Forms.ComboBox
  Friend WithEvents AllowTestCheckBox As System.Windows.Forms.CheckBox
  Friend WithEvents AllowAdvPropsCheckBox As System.Windows.Forms.CheckBox
  Friend WithEvents UsePreferedSizeCheckBox As System.Windows.Forms.CheckBox
  Friend WithEvents dbdlg As System.Data.Common.ConnectionStringDialog.DBConnectionStringDialog
  Friend WithEvents TB1 As System.Windows.Forms.TextBox
  Friend WithEvents MySQLCnnStrEditor1 As MySQLCnnStrEditor
  Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
  Public WithEvents CnnStrTextBox As System.Windows.Forms.TextBox
  Public WithEvents Button1 As System.Windows.Forms.Button

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sanctions_in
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sanctions_in))
    Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
    Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
    Me.Button5 = New System.Windows.Forms.Button()
    Me.s1 = New System.Windows.Forms.TextBox()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.frms = New System.Windows.Forms.TextBox()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.San_Type = New System.Windows.Forms.TextBox()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.RadAll = New System.Windows.Forms.RadioButton()
    Me.Rad3 = New System.Windows.Forms.RadioButton()
    Me.Rad2 = New System.Windows.Forms.RadioButton()
    Me.Rad1 = New System.Windows.Forms.RadioButton()
    Me.Panel2 = New System.Windows.Forms.Panel()
    Me.ListView1 = New System.Windows.Forms.ListView()
    Me.oto0 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.Stype = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.Sanctions = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.s2 = New System.Windows.Forms.TextBox()
    Me.ac_kind00 = New System.Windows.Forms.TextBox()
    Me.coo = New System.Windows.Forms.Label()
    Me.Panel1.SuspendLayout()
    Me.GroupBox1.SuspendLayout()
    Me.Panel2.SuspendLayout()
    Me.SuspendLayout()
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
    Me.ImageList1.Images.SetKeyName(20, "report.png")
    Me.ImageList1.Images.SetKeyName(21, "barcode.png")
    '
    'Button5
    '
    Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button5.BackColor = System.Drawing.SystemColors.Control
    Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button5.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
    Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.Button5.ImageIndex = 12
    Me.Button5.Location = New System.Drawing.Point(21, 350)
    Me.Button5.Name = "Button5"
    Me.Button5.Size = New System.Drawing.Size(106, 29)
    Me.Button5.TabIndex = 8
    Me.Button5.TabStop = False
    Me.Button5.Text = "إخفاء"
    Me.Button5.UseVisualStyleBackColor = False
    '
    's1
    '
    Me.s1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.s1.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.s1.Location = New System.Drawing.Point(825, 35)
    Me.s1.Name = "s1"
    Me.s1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.s1.Size = New System.Drawing.Size(210, 24)
    Me.s1.TabIndex = 0
    '
    'Label4
    '
    Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Label4.Location = New System.Drawing.Point(953, 15)
    Me.Label4.Name = "Label4"
    Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.Label4.Size = New System.Drawing.Size(85, 17)
    Me.Label4.TabIndex = 162
    Me.Label4.Text = "بحث في النص"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'frms
    '
    Me.frms.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.frms.Enabled = False
    Me.frms.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.frms.Location = New System.Drawing.Point(679, 350)
    Me.frms.Name = "frms"
    Me.frms.ReadOnly = True
    Me.frms.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.frms.Size = New System.Drawing.Size(59, 24)
    Me.frms.TabIndex = 1
    Me.frms.TabStop = False
    Me.frms.Visible = False
    '
    'Panel1
    '
    Me.Panel1.Controls.Add(Me.San_Type)
    Me.Panel1.Controls.Add(Me.GroupBox1)
    Me.Panel1.Controls.Add(Me.s1)
    Me.Panel1.Controls.Add(Me.Label4)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel1.Location = New System.Drawing.Point(0, 0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(1056, 65)
    Me.Panel1.TabIndex = 171
    '
    'San_Type
    '
    Me.San_Type.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.San_Type.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.San_Type.Location = New System.Drawing.Point(315, 31)
    Me.San_Type.Name = "San_Type"
    Me.San_Type.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.San_Type.Size = New System.Drawing.Size(47, 24)
    Me.San_Type.TabIndex = 323
    Me.San_Type.Tag = "Num"
    Me.San_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.San_Type.Visible = False
    '
    'GroupBox1
    '
    Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupBox1.Controls.Add(Me.RadAll)
    Me.GroupBox1.Controls.Add(Me.Rad3)
    Me.GroupBox1.Controls.Add(Me.Rad2)
    Me.GroupBox1.Controls.Add(Me.Rad1)
    Me.GroupBox1.Location = New System.Drawing.Point(368, 2)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(441, 61)
    Me.GroupBox1.TabIndex = 322
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "نوع المخالفة"
    '
    'RadAll
    '
    Me.RadAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.RadAll.Appearance = System.Windows.Forms.Appearance.Button
    Me.RadAll.Checked = True
    Me.RadAll.Cursor = System.Windows.Forms.Cursors.Hand
    Me.RadAll.FlatAppearance.BorderColor = System.Drawing.Color.Silver
    Me.RadAll.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
    Me.RadAll.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.RadAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.RadAll.Font = New System.Drawing.Font("Tahoma", 9.75!)
    Me.RadAll.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.RadAll.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.RadAll.ImageIndex = 6
    Me.RadAll.Location = New System.Drawing.Point(335, 22)
    Me.RadAll.Name = "RadAll"
    Me.RadAll.Size = New System.Drawing.Size(100, 31)
    Me.RadAll.TabIndex = 3
    Me.RadAll.TabStop = True
    Me.RadAll.Text = "كل الأنواع"
    Me.RadAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.RadAll.UseVisualStyleBackColor = True
    '
    'Rad3
    '
    Me.Rad3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Rad3.Appearance = System.Windows.Forms.Appearance.Button
    Me.Rad3.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Rad3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
    Me.Rad3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
    Me.Rad3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Rad3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Rad3.Font = New System.Drawing.Font("Tahoma", 9.75!)
    Me.Rad3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Rad3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Rad3.ImageIndex = 6
    Me.Rad3.Location = New System.Drawing.Point(17, 22)
    Me.Rad3.Name = "Rad3"
    Me.Rad3.Size = New System.Drawing.Size(100, 31)
    Me.Rad3.TabIndex = 2
    Me.Rad3.Text = "سلوك العمل"
    Me.Rad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Rad3.UseVisualStyleBackColor = True
    '
    'Rad2
    '
    Me.Rad2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Rad2.Appearance = System.Windows.Forms.Appearance.Button
    Me.Rad2.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Rad2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
    Me.Rad2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
    Me.Rad2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Rad2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Rad2.Font = New System.Drawing.Font("Tahoma", 9.75!)
    Me.Rad2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Rad2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Rad2.ImageIndex = 10
    Me.Rad2.Location = New System.Drawing.Point(123, 22)
    Me.Rad2.Name = "Rad2"
    Me.Rad2.Size = New System.Drawing.Size(100, 31)
    Me.Rad2.TabIndex = 1
    Me.Rad2.Text = "تنظيم العمل"
    Me.Rad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Rad2.UseVisualStyleBackColor = True
    '
    'Rad1
    '
    Me.Rad1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Rad1.Appearance = System.Windows.Forms.Appearance.Button
    Me.Rad1.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Rad1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
    Me.Rad1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
    Me.Rad1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Rad1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Rad1.Font = New System.Drawing.Font("Tahoma", 9.75!)
    Me.Rad1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Rad1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Rad1.ImageIndex = 13
    Me.Rad1.Location = New System.Drawing.Point(229, 22)
    Me.Rad1.Name = "Rad1"
    Me.Rad1.Size = New System.Drawing.Size(100, 31)
    Me.Rad1.TabIndex = 0
    Me.Rad1.Text = "مواعيد العمل"
    Me.Rad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Rad1.UseVisualStyleBackColor = True
    '
    'Panel2
    '
    Me.Panel2.Controls.Add(Me.ListView1)
    Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel2.Location = New System.Drawing.Point(0, 65)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(1056, 279)
    Me.Panel2.TabIndex = 172
    '
    'ListView1
    '
    Me.ListView1.BackColor = System.Drawing.SystemColors.Window
    Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.oto0, Me.ID, Me.Stype, Me.Sanctions})
    Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.ListView1.ForeColor = System.Drawing.SystemColors.WindowFrame
    Me.ListView1.FullRowSelect = True
    Me.ListView1.GridLines = True
    Me.ListView1.HideSelection = False
    Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem6})
    Me.ListView1.Location = New System.Drawing.Point(0, 0)
    Me.ListView1.MultiSelect = False
    Me.ListView1.Name = "ListView1"
    Me.ListView1.RightToLeftLayout = True
    Me.ListView1.Size = New System.Drawing.Size(1056, 279)
    Me.ListView1.TabIndex = 13
    Me.ListView1.UseCompatibleStateImageBehavior = False
    Me.ListView1.View = System.Windows.Forms.View.Details
    '
    'oto0
    '
    Me.oto0.Text = ""
    Me.oto0.Width = 0
    '
    'ID
    '
    Me.ID.Text = "رقم"
    Me.ID.Width = 0
    '
    'Stype
    '
    Me.Stype.Text = "نوع المخالفة"
    Me.Stype.Width = 150
    '
    'Sanctions
    '
    Me.Sanctions.Text = "نص المخالفة"
    Me.Sanctions.Width = 889
    '
    's2
    '
    Me.s2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.s2.Enabled = False
    Me.s2.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.s2.Location = New System.Drawing.Point(614, 350)
    Me.s2.Name = "s2"
    Me.s2.ReadOnly = True
    Me.s2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.s2.Size = New System.Drawing.Size(59, 24)
    Me.s2.TabIndex = 173
    Me.s2.TabStop = False
    Me.s2.Visible = False
    '
    'ac_kind00
    '
    Me.ac_kind00.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ac_kind00.Enabled = False
    Me.ac_kind00.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.ac_kind00.Location = New System.Drawing.Point(549, 350)
    Me.ac_kind00.Name = "ac_kind00"
    Me.ac_kind00.ReadOnly = True
    Me.ac_kind00.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.ac_kind00.Size = New System.Drawing.Size(59, 24)
    Me.ac_kind00.TabIndex = 175
    Me.ac_kind00.TabStop = False
    Me.ac_kind00.Visible = False
    '
    'coo
    '
    Me.coo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.coo.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.coo.Location = New System.Drawing.Point(993, 350)
    Me.coo.Name = "coo"
    Me.coo.Size = New System.Drawing.Size(60, 17)
    Me.coo.TabIndex = 183
    Me.coo.Text = "0"
    '
    'Sanctions_in
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.BackColor = System.Drawing.Color.White
    Me.CancelButton = Me.Button5
    Me.ClientSize = New System.Drawing.Size(1056, 387)
    Me.Controls.Add(Me.coo)
    Me.Controls.Add(Me.ac_kind00)
    Me.Controls.Add(Me.s2)
    Me.Controls.Add(Me.Panel2)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.frms)
    Me.Controls.Add(Me.Button5)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "Sanctions_in"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "المخالفات"
    Me.TopMost = True
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    Me.GroupBox1.ResumeLayout(False)
    Me.Panel2.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

  Friend WithEvents Button5 As Button
  Friend WithEvents s1 As TextBox
  Friend WithEvents Label4 As Label
  Friend WithEvents ImageList1 As ImageList
  Friend WithEvents frms As TextBox
  Friend WithEvents Panel1 As Panel
  Friend WithEvents Panel2 As Panel
  Friend WithEvents ListView1 As ListView
  Friend WithEvents oto0 As ColumnHeader
  Friend WithEvents ID As ColumnHeader
  Friend WithEvents Stype As ColumnHeader
  Friend WithEvents Sanctions As ColumnHeader
  Friend WithEvents s2 As TextBox
  Friend WithEvents ac_kind00 As TextBox
  Friend WithEvents coo As Label
  Friend WithEvents San_Type As TextBox
  Friend WithEvents GroupBox1 As GroupBox
  Friend WithEvents RadAll As RadioButton
  Friend WithEvents Rad3 As RadioButton
  Friend WithEvents Rad2 As RadioButton
  Friend WithEvents Rad1 As RadioButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Emplo_in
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Emplo_in))
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.otoL = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.EmploGID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ArName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CostCenterID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CostCenterName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.s1 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GID = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.f = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.ListView1.BackColor = System.Drawing.SystemColors.Window
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.otoL, Me.EmploGID, Me.ArName, Me.CostCenterID, Me.CostCenterName})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListView1.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(0, 0)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeftLayout = True
        Me.ListView1.Size = New System.Drawing.Size(669, 306)
        Me.ListView1.TabIndex = 12
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'otoL
        '
        Me.otoL.Text = ""
        Me.otoL.Width = 0
        '
        'EmploGID
        '
        Me.EmploGID.Text = "رقم الموظف"
        Me.EmploGID.Width = 92
        '
        'ArName
        '
        Me.ArName.Text = "اسم الموظف"
        Me.ArName.Width = 230
        '
        'CostCenterID
        '
        Me.CostCenterID.Text = "رقم مركز التكلفة"
        Me.CostCenterID.Width = 96
        '
        'CostCenterName
        '
        Me.CostCenterName.Text = "مركز تكلفة"
        Me.CostCenterName.Width = 332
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
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.ImageIndex = 12
        Me.Button5.Location = New System.Drawing.Point(24, 316)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(95, 37)
        Me.Button5.TabIndex = 8
        Me.Button5.TabStop = False
        Me.Button5.Text = "إخفاء"
        Me.Button5.UseVisualStyleBackColor = False
        '
        's1
        '
        Me.s1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s1.Enabled = False
        Me.s1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s1.Location = New System.Drawing.Point(418, 324)
        Me.s1.Name = "s1"
        Me.s1.ReadOnly = True
        Me.s1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.s1.Size = New System.Drawing.Size(39, 24)
        Me.s1.TabIndex = 0
        Me.s1.TabStop = False
        Me.s1.Visible = False
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 5
        Me.Button9.ImageList = Me.ImageList1
        Me.Button9.Location = New System.Drawing.Point(258, 322)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(68, 29)
        Me.Button9.TabIndex = 4
        Me.Button9.TabStop = False
        Me.Button9.Text = "عرض"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        Me.Button9.Visible = False
        '
        'GID
        '
        Me.GID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GID.Enabled = False
        Me.GID.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GID.Location = New System.Drawing.Point(199, 324)
        Me.GID.Name = "GID"
        Me.GID.ReadOnly = True
        Me.GID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GID.Size = New System.Drawing.Size(53, 24)
        Me.GID.TabIndex = 170
        Me.GID.TabStop = False
        Me.GID.Visible = False
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Enabled = False
        Me.oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.oto.Location = New System.Drawing.Point(351, 324)
        Me.oto.Name = "oto"
        Me.oto.ReadOnly = True
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(28, 24)
        Me.oto.TabIndex = 169
        Me.oto.TabStop = False
        Me.oto.Visible = False
        '
        'f
        '
        Me.f.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f.Enabled = False
        Me.f.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.f.Location = New System.Drawing.Point(463, 324)
        Me.f.Name = "f"
        Me.f.ReadOnly = True
        Me.f.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f.Size = New System.Drawing.Size(39, 24)
        Me.f.TabIndex = 171
        Me.f.TabStop = False
        Me.f.Visible = False
        '
        'Emplo_in
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.CancelButton = Me.Button5
        Me.ClientSize = New System.Drawing.Size(670, 367)
        Me.Controls.Add(Me.f)
        Me.Controls.Add(Me.GID)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.s1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.ListView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Emplo_in"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "اصناف البضاعة"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListView1 As ListView
    Friend WithEvents EmploGID As ColumnHeader
    Friend WithEvents ArName As ColumnHeader
    Friend WithEvents CostCenterName As ColumnHeader
    Friend WithEvents Button5 As Button
    Friend WithEvents s1 As TextBox
    Friend WithEvents Button9 As Button
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents otoL As ColumnHeader
    Friend WithEvents GID As TextBox
    Friend WithEvents oto As TextBox
    Friend WithEvents f As TextBox
    Friend WithEvents CostCenterID As ColumnHeader
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class print_Card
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(print_Card))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Card_pan = New System.Windows.Forms.Panel()
        Me.SignPicV = New System.Windows.Forms.PictureBox()
        Me.GIDV = New System.Windows.Forms.Label()
        Me.IDV = New System.Windows.Forms.Label()
        Me.EmploPhotoV = New System.Windows.Forms.PictureBox()
        Me.LogoPicV = New System.Windows.Forms.PictureBox()
        Me.SignNameV = New System.Windows.Forms.Label()
        Me.EmploJobV = New System.Windows.Forms.Label()
        Me.EmploNameV = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.printer_list = New System.Windows.Forms.ComboBox()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MemoV = New System.Windows.Forms.TextBox()
        Me.Panel5.SuspendLayout()
        Me.Card_pan.SuspendLayout()
        CType(Me.SignPicV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmploPhotoV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoPicV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(292, 11)
        Me.Panel1.TabIndex = 19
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
        Me.ImageList1.Images.SetKeyName(23, "barcode.png")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel5.Controls.Add(Me.Card_pan)
        Me.Panel5.Location = New System.Drawing.Point(22, 17)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(246, 375)
        Me.Panel5.TabIndex = 272
        '
        'Card_pan
        '
        Me.Card_pan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Card_pan.BackColor = System.Drawing.Color.White
        Me.Card_pan.Controls.Add(Me.MemoV)
        Me.Card_pan.Controls.Add(Me.SignPicV)
        Me.Card_pan.Controls.Add(Me.GIDV)
        Me.Card_pan.Controls.Add(Me.IDV)
        Me.Card_pan.Controls.Add(Me.EmploPhotoV)
        Me.Card_pan.Controls.Add(Me.LogoPicV)
        Me.Card_pan.Controls.Add(Me.SignNameV)
        Me.Card_pan.Controls.Add(Me.EmploJobV)
        Me.Card_pan.Controls.Add(Me.EmploNameV)
        Me.Card_pan.Location = New System.Drawing.Point(9, 3)
        Me.Card_pan.Name = "Card_pan"
        Me.Card_pan.Size = New System.Drawing.Size(227, 364)
        Me.Card_pan.TabIndex = 41
        '
        'SignPicV
        '
        Me.SignPicV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SignPicV.Location = New System.Drawing.Point(3, 281)
        Me.SignPicV.Name = "SignPicV"
        Me.SignPicV.Size = New System.Drawing.Size(96, 74)
        Me.SignPicV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SignPicV.TabIndex = 336
        Me.SignPicV.TabStop = False
        '
        'GIDV
        '
        Me.GIDV.BackColor = System.Drawing.Color.Transparent
        Me.GIDV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GIDV.ForeColor = System.Drawing.Color.Black
        Me.GIDV.Location = New System.Drawing.Point(86, 305)
        Me.GIDV.Margin = New System.Windows.Forms.Padding(0)
        Me.GIDV.Name = "GIDV"
        Me.GIDV.Size = New System.Drawing.Size(138, 21)
        Me.GIDV.TabIndex = 338
        Me.GIDV.Text = "رقم الموظف"
        Me.GIDV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'IDV
        '
        Me.IDV.BackColor = System.Drawing.Color.Transparent
        Me.IDV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.IDV.ForeColor = System.Drawing.Color.Black
        Me.IDV.Location = New System.Drawing.Point(86, 281)
        Me.IDV.Margin = New System.Windows.Forms.Padding(0)
        Me.IDV.Name = "IDV"
        Me.IDV.Size = New System.Drawing.Size(138, 21)
        Me.IDV.TabIndex = 337
        Me.IDV.Text = "الهوية"
        Me.IDV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EmploPhotoV
        '
        Me.EmploPhotoV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmploPhotoV.Location = New System.Drawing.Point(34, 81)
        Me.EmploPhotoV.Name = "EmploPhotoV"
        Me.EmploPhotoV.Size = New System.Drawing.Size(163, 156)
        Me.EmploPhotoV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.EmploPhotoV.TabIndex = 336
        Me.EmploPhotoV.TabStop = False
        '
        'LogoPicV
        '
        Me.LogoPicV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LogoPicV.Location = New System.Drawing.Point(12, 8)
        Me.LogoPicV.Name = "LogoPicV"
        Me.LogoPicV.Size = New System.Drawing.Size(203, 46)
        Me.LogoPicV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPicV.TabIndex = 271
        Me.LogoPicV.TabStop = False
        '
        'SignNameV
        '
        Me.SignNameV.BackColor = System.Drawing.Color.Transparent
        Me.SignNameV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.SignNameV.ForeColor = System.Drawing.Color.Black
        Me.SignNameV.Location = New System.Drawing.Point(86, 332)
        Me.SignNameV.Margin = New System.Windows.Forms.Padding(0)
        Me.SignNameV.Name = "SignNameV"
        Me.SignNameV.Size = New System.Drawing.Size(138, 21)
        Me.SignNameV.TabIndex = 240
        Me.SignNameV.Text = "توقيع"
        Me.SignNameV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EmploJobV
        '
        Me.EmploJobV.BackColor = System.Drawing.Color.Transparent
        Me.EmploJobV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.EmploJobV.ForeColor = System.Drawing.Color.Black
        Me.EmploJobV.Location = New System.Drawing.Point(2, 259)
        Me.EmploJobV.Margin = New System.Windows.Forms.Padding(0)
        Me.EmploJobV.Name = "EmploJobV"
        Me.EmploJobV.Size = New System.Drawing.Size(222, 21)
        Me.EmploJobV.TabIndex = 239
        Me.EmploJobV.Text = "الوظيفة"
        Me.EmploJobV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EmploNameV
        '
        Me.EmploNameV.BackColor = System.Drawing.Color.Transparent
        Me.EmploNameV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.EmploNameV.ForeColor = System.Drawing.Color.Black
        Me.EmploNameV.Location = New System.Drawing.Point(2, 240)
        Me.EmploNameV.Margin = New System.Windows.Forms.Padding(0)
        Me.EmploNameV.Name = "EmploNameV"
        Me.EmploNameV.Size = New System.Drawing.Size(222, 21)
        Me.EmploNameV.TabIndex = 238
        Me.EmploNameV.Text = "الاسم"
        Me.EmploNameV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button17.ImageIndex = 18
        Me.Button17.ImageList = Me.ImageList1
        Me.Button17.Location = New System.Drawing.Point(10, 422)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(270, 51)
        Me.Button17.TabIndex = 0
        Me.Button17.Text = "طباعة كارد"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'printer_list
        '
        Me.printer_list.BackColor = System.Drawing.SystemColors.Control
        Me.printer_list.DisplayMember = "العام الحالي"
        Me.printer_list.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.printer_list.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.printer_list.FormattingEnabled = True
        Me.printer_list.ItemHeight = 14
        Me.printer_list.Location = New System.Drawing.Point(10, 397)
        Me.printer_list.Name = "printer_list"
        Me.printer_list.Size = New System.Drawing.Size(270, 22)
        Me.printer_list.TabIndex = 232
        Me.printer_list.TabStop = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Extras-1-(38).png")
        Me.ImageList2.Images.SetKeyName(1, "add2.png")
        Me.ImageList2.Images.SetKeyName(2, "check2.png")
        Me.ImageList2.Images.SetKeyName(3, "disk.png")
        Me.ImageList2.Images.SetKeyName(4, "edit_add.png")
        Me.ImageList2.Images.SetKeyName(5, "Extras-1-(52).png")
        Me.ImageList2.Images.SetKeyName(6, "Currency Exchange.png")
        Me.ImageList2.Images.SetKeyName(7, "edit_remove.png")
        Me.ImageList2.Images.SetKeyName(8, "Sell Property.png")
        Me.ImageList2.Images.SetKeyName(9, "Currency Exchange.png")
        Me.ImageList2.Images.SetKeyName(10, "delete2.png")
        Me.ImageList2.Images.SetKeyName(11, "edit_remove.png")
        Me.ImageList2.Images.SetKeyName(12, "money.png")
        Me.ImageList2.Images.SetKeyName(13, "My Money XP.png")
        Me.ImageList2.Images.SetKeyName(14, "note_edit (2).png")
        Me.ImageList2.Images.SetKeyName(15, "pencil_delete.png")
        Me.ImageList2.Images.SetKeyName(16, "richtext_editor.png")
        Me.ImageList2.Images.SetKeyName(17, "Sell Property.png")
        Me.ImageList2.Images.SetKeyName(18, "printer.png")
        Me.ImageList2.Images.SetKeyName(19, "folder_explore.png")
        Me.ImageList2.Images.SetKeyName(20, "breakpoint_selection_delete.png")
        Me.ImageList2.Images.SetKeyName(21, "Shutdown-4823.png")
        Me.ImageList2.Images.SetKeyName(22, "gear.png")
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 21
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(150, 482)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 39)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "إغلاق "
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'MemoV
        '
        Me.MemoV.BackColor = System.Drawing.Color.Red
        Me.MemoV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MemoV.ForeColor = System.Drawing.Color.White
        Me.MemoV.Location = New System.Drawing.Point(12, 60)
        Me.MemoV.Multiline = True
        Me.MemoV.Name = "MemoV"
        Me.MemoV.Size = New System.Drawing.Size(203, 20)
        Me.MemoV.TabIndex = 0
        Me.MemoV.Text = "ملاحظة"
        Me.MemoV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'print_Card
        '
        Me.AcceptButton = Me.Button17
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(292, 530)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.printer_list)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "print_Card"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "طباعة كارد"
        Me.Panel5.ResumeLayout(False)
        Me.Card_pan.ResumeLayout(False)
        Me.Card_pan.PerformLayout()
        CType(Me.SignPicV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmploPhotoV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoPicV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents printer_list As System.Windows.Forms.ComboBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Card_pan As System.Windows.Forms.Panel
    Friend WithEvents SignPicV As System.Windows.Forms.PictureBox
    Friend WithEvents GIDV As System.Windows.Forms.Label
    Friend WithEvents IDV As System.Windows.Forms.Label
    Friend WithEvents EmploPhotoV As System.Windows.Forms.PictureBox
    Friend WithEvents LogoPicV As System.Windows.Forms.PictureBox
    Friend WithEvents SignNameV As System.Windows.Forms.Label
    Friend WithEvents EmploJobV As System.Windows.Forms.Label
    Friend WithEvents EmploNameV As System.Windows.Forms.Label
    Friend WithEvents MemoV As System.Windows.Forms.TextBox
End Class

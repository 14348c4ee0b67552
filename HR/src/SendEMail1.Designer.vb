<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendEMail1
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SendEMail1))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.id_ky = New DevExpress.XtraEditors.TextEdit()
        Me.M2 = New DevExpress.XtraEditors.GroupControl()
        Me.DeleteSelectedAttachment = New DevExpress.XtraEditors.SimpleButton()
        Me.AddNewAttachment = New DevExpress.XtraEditors.SimpleButton()
        Me.Attachment_ListBox = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.M3 = New DevExpress.XtraEditors.GroupControl()
        Me.ReseverEmail = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LargImag = New System.Windows.Forms.ImageList(Me.components)
        Me.Attachment = New DevExpress.XtraEditors.MemoEdit()
        Me.uniq2 = New DevExpress.XtraEditors.MemoEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MailSubject = New DevExpress.XtraEditors.TextEdit()
        Me.DataGrid1 = New System.Windows.Forms.DataGridView()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MessageBody = New DevExpress.XtraEditors.MemoEdit()
        Me.kind_out = New DevExpress.XtraEditors.TextEdit()
        Me.tabel_kind = New DevExpress.XtraEditors.TextEdit()
        Me.SendMassege = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelSendAsync = New DevExpress.XtraEditors.SimpleButton()
        Me.PreveiwMassege = New DevExpress.XtraEditors.SimpleButton()
        Me.Btclose = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.id_ky.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.M2.SuspendLayout()
        CType(Me.M3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.M3.SuspendLayout()
        CType(Me.ReseverEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Attachment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uniq2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailSubject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MessageBody.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kind_out.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabel_kind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.Image = Global.HR.My.Resources.Resources.indecator1
        Me.PictureBox1.Location = New System.Drawing.Point(934, 540)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(31, 31)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'id_ky
        '
        Me.id_ky.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.id_ky.EnterMoveNextControl = True
        Me.id_ky.Location = New System.Drawing.Point(683, 275)
        Me.id_ky.Name = "id_ky"
        Me.id_ky.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.id_ky.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.id_ky.Size = New System.Drawing.Size(74, 20)
        Me.id_ky.TabIndex = 37
        '
        'M2
        '
        Me.M2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.M2.Controls.Add(Me.DeleteSelectedAttachment)
        Me.M2.Controls.Add(Me.AddNewAttachment)
        Me.M2.Controls.Add(Me.Attachment_ListBox)
        Me.M2.Controls.Add(Me.Label4)
        Me.M2.Location = New System.Drawing.Point(12, 417)
        Me.M2.Name = "M2"
        Me.M2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.M2.Size = New System.Drawing.Size(886, 107)
        Me.M2.TabIndex = 91
        Me.M2.Text = "المرفقات"
        '
        'DeleteSelectedAttachment
        '
        Me.DeleteSelectedAttachment.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.DeleteSelectedAttachment.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.DeleteSelectedAttachment.Location = New System.Drawing.Point(777, 74)
        Me.DeleteSelectedAttachment.Name = "DeleteSelectedAttachment"
        Me.DeleteSelectedAttachment.Size = New System.Drawing.Size(86, 23)
        Me.DeleteSelectedAttachment.TabIndex = 95
        Me.DeleteSelectedAttachment.Text = "حذف المحدد"
        '
        'AddNewAttachment
        '
        Me.AddNewAttachment.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.AddNewAttachment.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.AddNewAttachment.Location = New System.Drawing.Point(777, 45)
        Me.AddNewAttachment.Name = "AddNewAttachment"
        Me.AddNewAttachment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddNewAttachment.Size = New System.Drawing.Size(86, 23)
        Me.AddNewAttachment.TabIndex = 94
        Me.AddNewAttachment.Text = "... إضافة ملفات"
        '
        'Attachment_ListBox
        '
        Me.Attachment_ListBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Attachment_ListBox.BackColor = System.Drawing.Color.White
        Me.Attachment_ListBox.FormattingEnabled = True
        Me.Attachment_ListBox.Location = New System.Drawing.Point(19, 30)
        Me.Attachment_ListBox.Name = "Attachment_ListBox"
        Me.Attachment_ListBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Attachment_ListBox.Size = New System.Drawing.Size(752, 69)
        Me.Attachment_ListBox.TabIndex = 29
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(777, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "المرفقات :"
        '
        'M3
        '
        Me.M3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.M3.Controls.Add(Me.ReseverEmail)
        Me.M3.Controls.Add(Me.SimpleButton1)
        Me.M3.Controls.Add(Me.Attachment)
        Me.M3.Controls.Add(Me.uniq2)
        Me.M3.Controls.Add(Me.Label2)
        Me.M3.Controls.Add(Me.MailSubject)
        Me.M3.Controls.Add(Me.DataGrid1)
        Me.M3.Controls.Add(Me.Label6)
        Me.M3.Controls.Add(Me.Label8)
        Me.M3.Controls.Add(Me.MessageBody)
        Me.M3.Controls.Add(Me.kind_out)
        Me.M3.Controls.Add(Me.id_ky)
        Me.M3.Controls.Add(Me.tabel_kind)
        Me.M3.Location = New System.Drawing.Point(12, 49)
        Me.M3.Name = "M3"
        Me.M3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.M3.Size = New System.Drawing.Size(886, 362)
        Me.M3.TabIndex = 92
        Me.M3.Text = "تفاصيل الرسالة"
        '
        'ReseverEmail
        '
        Me.ReseverEmail.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ReseverEmail.Location = New System.Drawing.Point(120, 23)
        Me.ReseverEmail.Name = "ReseverEmail"
        Me.ReseverEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReseverEmail.Size = New System.Drawing.Size(651, 68)
        Me.ReseverEmail.TabIndex = 110
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton1.ImageIndex = 17
        Me.SimpleButton1.ImageList = Me.LargImag
        Me.SimpleButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.SimpleButton1.Location = New System.Drawing.Point(19, 26)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SimpleButton1.Size = New System.Drawing.Size(95, 64)
        Me.SimpleButton1.TabIndex = 95
        Me.SimpleButton1.Text = "إضافة المستقبلين"
        '
        'LargImag
        '
        Me.LargImag.ImageStream = CType(resources.GetObject("LargImag.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargImag.TransparentColor = System.Drawing.Color.Transparent
        Me.LargImag.Images.SetKeyName(0, "note_view.png")
        Me.LargImag.Images.SetKeyName(1, "Mark_32x32.png")
        Me.LargImag.Images.SetKeyName(2, "EMail_32x32.png")
        Me.LargImag.Images.SetKeyName(3, "businessman_add.png")
        Me.LargImag.Images.SetKeyName(4, "Cancel_32x32.png")
        Me.LargImag.Images.SetKeyName(5, "SendEmail_Icon.png")
        Me.LargImag.Images.SetKeyName(6, "Action_SendEmail.png")
        Me.LargImag.Images.SetKeyName(7, "aol_messenger2.png")
        Me.LargImag.Images.SetKeyName(8, "Attach_32x32.png")
        Me.LargImag.Images.SetKeyName(9, "Attachment_32x32.png")
        Me.LargImag.Images.SetKeyName(10, "Contact_32x32.png")
        Me.LargImag.Images.SetKeyName(11, "EmailTemplate_32x32.png")
        Me.LargImag.Images.SetKeyName(12, "Feeds_32x32.png")
        Me.LargImag.Images.SetKeyName(13, "Outbox_32x32.png")
        Me.LargImag.Images.SetKeyName(14, "SendMHT_32x32.png")
        Me.LargImag.Images.SetKeyName(15, "Shutdown-482.png")
        Me.LargImag.Images.SetKeyName(16, "undo.png")
        Me.LargImag.Images.SetKeyName(17, "Contact_32x32.png")
        '
        'Attachment
        '
        Me.Attachment.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Attachment.Location = New System.Drawing.Point(142, 218)
        Me.Attachment.Name = "Attachment"
        Me.Attachment.Properties.Appearance.Options.UseTextOptions = True
        Me.Attachment.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.Attachment.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.Attachment.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Attachment.Size = New System.Drawing.Size(285, 74)
        Me.Attachment.TabIndex = 108
        Me.Attachment.Visible = False
        '
        'uniq2
        '
        Me.uniq2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.uniq2.Location = New System.Drawing.Point(223, 93)
        Me.uniq2.Name = "uniq2"
        Me.uniq2.Size = New System.Drawing.Size(224, 125)
        Me.uniq2.TabIndex = 109
        Me.uniq2.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(777, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "نص الرسالة :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MailSubject
        '
        Me.MailSubject.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MailSubject.EnterMoveNextControl = True
        Me.MailSubject.Location = New System.Drawing.Point(19, 96)
        Me.MailSubject.Name = "MailSubject"
        Me.MailSubject.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.MailSubject.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MailSubject.Size = New System.Drawing.Size(752, 20)
        Me.MailSubject.TabIndex = 38
        '
        'DataGrid1
        '
        Me.DataGrid1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.DataGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid1.Location = New System.Drawing.Point(462, 94)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGrid1.Size = New System.Drawing.Size(222, 124)
        Me.DataGrid1.StandardTab = True
        Me.DataGrid1.TabIndex = 107
        Me.DataGrid1.Visible = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(777, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "عنوان الرسالة :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(777, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 13)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "بريد المستقبل :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MessageBody
        '
        Me.MessageBody.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MessageBody.Location = New System.Drawing.Point(19, 121)
        Me.MessageBody.Name = "MessageBody"
        Me.MessageBody.Properties.Appearance.Options.UseTextOptions = True
        Me.MessageBody.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.MessageBody.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.MessageBody.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MessageBody.Size = New System.Drawing.Size(752, 231)
        Me.MessageBody.TabIndex = 40
        '
        'kind_out
        '
        Me.kind_out.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.kind_out.EnterMoveNextControl = True
        Me.kind_out.Location = New System.Drawing.Point(159, 192)
        Me.kind_out.Name = "kind_out"
        Me.kind_out.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.kind_out.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.kind_out.Size = New System.Drawing.Size(58, 20)
        Me.kind_out.TabIndex = 108
        '
        'tabel_kind
        '
        Me.tabel_kind.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.tabel_kind.EnterMoveNextControl = True
        Me.tabel_kind.Location = New System.Drawing.Point(682, 249)
        Me.tabel_kind.Name = "tabel_kind"
        Me.tabel_kind.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.tabel_kind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tabel_kind.Size = New System.Drawing.Size(75, 20)
        Me.tabel_kind.TabIndex = 105
        '
        'SendMassege
        '
        Me.SendMassege.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SendMassege.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SendMassege.Appearance.Options.UseFont = True
        Me.SendMassege.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SendMassege.ImageIndex = 13
        Me.SendMassege.ImageList = Me.LargImag
        Me.SendMassege.Location = New System.Drawing.Point(139, 535)
        Me.SendMassege.Name = "SendMassege"
        Me.SendMassege.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SendMassege.Size = New System.Drawing.Size(113, 41)
        Me.SendMassege.TabIndex = 99
        Me.SendMassege.Text = "إرسال الرسالة"
        '
        'CancelSendAsync
        '
        Me.CancelSendAsync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CancelSendAsync.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CancelSendAsync.Appearance.Options.UseFont = True
        Me.CancelSendAsync.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CancelSendAsync.ImageIndex = 16
        Me.CancelSendAsync.ImageList = Me.LargImag
        Me.CancelSendAsync.Location = New System.Drawing.Point(783, 535)
        Me.CancelSendAsync.Name = "CancelSendAsync"
        Me.CancelSendAsync.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelSendAsync.Size = New System.Drawing.Size(113, 41)
        Me.CancelSendAsync.TabIndex = 100
        Me.CancelSendAsync.Text = "إلغاء الأمر"
        '
        'PreveiwMassege
        '
        Me.PreveiwMassege.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PreveiwMassege.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PreveiwMassege.Appearance.Options.UseFont = True
        Me.PreveiwMassege.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PreveiwMassege.ImageIndex = 14
        Me.PreveiwMassege.ImageList = Me.LargImag
        Me.PreveiwMassege.Location = New System.Drawing.Point(618, 535)
        Me.PreveiwMassege.Name = "PreveiwMassege"
        Me.PreveiwMassege.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PreveiwMassege.Size = New System.Drawing.Size(135, 41)
        Me.PreveiwMassege.TabIndex = 101
        Me.PreveiwMassege.Text = "استعراض الرسالة"
        Me.PreveiwMassege.Visible = False
        '
        'Btclose
        '
        Me.Btclose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Btclose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Btclose.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btclose.Appearance.Options.UseFont = True
        Me.Btclose.Appearance.Options.UseForeColor = True
        Me.Btclose.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.Btclose.ImageIndex = 15
        Me.Btclose.ImageList = Me.LargImag
        Me.Btclose.Location = New System.Drawing.Point(12, 535)
        Me.Btclose.Name = "Btclose"
        Me.Btclose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btclose.Size = New System.Drawing.Size(109, 41)
        Me.Btclose.TabIndex = 103
        Me.Btclose.Text = "إغلاق"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(908, 36)
        Me.Panel1.TabIndex = 152
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(717, -5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "تفاصيل الرسالة"
        '
        'SendEMail1
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 589)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PreveiwMassege)
        Me.Controls.Add(Me.CancelSendAsync)
        Me.Controls.Add(Me.SendMassege)
        Me.Controls.Add(Me.M2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Btclose)
        Me.Controls.Add(Me.M3)
        Me.Font = New System.Drawing.Font("Tahoma", 8.5!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SendEMail1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إرسال بريد إلكتروني"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.id_ky.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.M2.ResumeLayout(False)
        Me.M2.PerformLayout()
        CType(Me.M3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.M3.ResumeLayout(False)
        Me.M3.PerformLayout()
        CType(Me.ReseverEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Attachment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uniq2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailSubject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessageBody.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kind_out.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabel_kind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents M2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Attachment_ListBox As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DeleteSelectedAttachment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AddNewAttachment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents M3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MailSubject As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MessageBody As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SendMassege As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelSendAsync As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PreveiwMassege As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents id_ky As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Btclose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabel_kind As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGridView
    Friend WithEvents kind_out As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Attachment As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents uniq2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LargImag As System.Windows.Forms.ImageList
    Friend WithEvents ReseverEmail As DevExpress.XtraEditors.MemoEdit
End Class

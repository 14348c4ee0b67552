<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmploOvertime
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EmploGID = New System.Windows.Forms.TextBox()
        Me.ArName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.OvertimeID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OvertimeEmploSeq = New System.Windows.Forms.TextBox()
        Me.OvertimeRequestID = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.OvertimeTtype = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.OvertimeDate = New System.Windows.Forms.MaskedTextBox()
        Me.DTP_OvertimeDate = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.OvertimeHours = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.OvertimeMemo = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Size = New System.Drawing.Size(760, 40)
        Me.Panel1.Name = "Panel1"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(430, 5)
        Me.Label1.Size = New System.Drawing.Size(320, 30)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Text = "عمل إضافي لموظف"
        Me.Label1.Name = "Label1"
        '
        'hala2
        '
        Me.hala2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.hala2.ForeColor = System.Drawing.Color.White
        Me.hala2.Location = New System.Drawing.Point(15, 5)
        Me.hala2.Size = New System.Drawing.Size(133, 30)
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.hala2.Name = "hala2"
        '
        'hala
        '
        Me.hala.Location = New System.Drawing.Point(10, 45)
        Me.hala.Size = New System.Drawing.Size(47, 22)
        Me.hala.Text = "new"
        Me.hala.Visible = False
        Me.hala.Name = "hala"
        '
        'oto
        '
        Me.oto.Location = New System.Drawing.Point(60, 45)
        Me.oto.Size = New System.Drawing.Size(47, 22)
        Me.oto.Visible = False
        Me.oto.Name = "oto"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(610, 55)
        Me.Label2.Size = New System.Drawing.Size(140, 18)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Text = "الموظف"
        Me.Label2.Name = "Label2"
        '
        'EmploGID
        '
        Me.EmploGID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmploGID.BackColor = System.Drawing.SystemColors.Control
        Me.EmploGID.ReadOnly = True
        Me.EmploGID.TabStop = False
        Me.EmploGID.Location = New System.Drawing.Point(520, 52)
        Me.EmploGID.Size = New System.Drawing.Size(80, 22)
        Me.EmploGID.Name = "EmploGID"
        '
        'ArName
        '
        Me.ArName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ArName.BackColor = System.Drawing.SystemColors.Control
        Me.ArName.ReadOnly = True
        Me.ArName.TabStop = False
        Me.ArName.Location = New System.Drawing.Point(240, 52)
        Me.ArName.Size = New System.Drawing.Size(270, 22)
        Me.ArName.Name = "ArName"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(610, 87)
        Me.Label3.Size = New System.Drawing.Size(140, 18)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Text = "الرقم"
        Me.Label3.Name = "Label3"
        '
        'OvertimeID
        '
        Me.OvertimeID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.OvertimeID.BackColor = System.Drawing.SystemColors.Control
        Me.OvertimeID.ReadOnly = True
        Me.OvertimeID.TabStop = False
        Me.OvertimeID.Location = New System.Drawing.Point(400, 84)
        Me.OvertimeID.Size = New System.Drawing.Size(200, 22)
        Me.OvertimeID.Tag = "Num"
        Me.OvertimeID.Name = "OvertimeID"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(240, 87)
        Me.Label4.Size = New System.Drawing.Size(150, 18)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Text = "مسلسل الموظف"
        Me.Label4.Name = "Label4"
        '
        'OvertimeEmploSeq
        '
        Me.OvertimeEmploSeq.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.OvertimeEmploSeq.BackColor = System.Drawing.SystemColors.Control
        Me.OvertimeEmploSeq.ReadOnly = True
        Me.OvertimeEmploSeq.TabStop = False
        Me.OvertimeEmploSeq.Location = New System.Drawing.Point(30, 84)
        Me.OvertimeEmploSeq.Size = New System.Drawing.Size(200, 22)
        Me.OvertimeEmploSeq.Tag = "Num"
        Me.OvertimeEmploSeq.Name = "OvertimeEmploSeq"
        '
        'OvertimeRequestID
        '
        Me.OvertimeRequestID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.OvertimeRequestID.Location = New System.Drawing.Point(110, 45)
        Me.OvertimeRequestID.Size = New System.Drawing.Size(30, 22)
        Me.OvertimeRequestID.Tag = "Num"
        Me.OvertimeRequestID.Text = "0"
        Me.OvertimeRequestID.Visible = False
        Me.OvertimeRequestID.Name = "OvertimeRequestID"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(610, 119)
        Me.Label5.Size = New System.Drawing.Size(140, 18)
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Text = "نوع الإضافي"
        Me.Label5.Name = "Label5"
        '
        'OvertimeTtype
        '
        Me.OvertimeTtype.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.OvertimeTtype.Location = New System.Drawing.Point(400, 116)
        Me.OvertimeTtype.Size = New System.Drawing.Size(200, 22)
        Me.OvertimeTtype.FormattingEnabled = True
        Me.OvertimeTtype.Items.AddRange(New Object() {"أيام العمل", "العطل الرسمية"})
        Me.OvertimeTtype.Name = "OvertimeTtype"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(240, 119)
        Me.Label6.Size = New System.Drawing.Size(150, 18)
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Text = "التاريخ"
        Me.Label6.Name = "Label6"
        '
        'OvertimeDate
        '
        Me.OvertimeDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OvertimeDate.Location = New System.Drawing.Point(54, 116)
        Me.OvertimeDate.Size = New System.Drawing.Size(176, 24)
        Me.OvertimeDate.Mask = "00/00/0000"
        Me.OvertimeDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OvertimeDate.ValidatingType = GetType(Date)
        Me.OvertimeDate.Name = "OvertimeDate"
        '
        'DTP_OvertimeDate
        '
        Me.DTP_OvertimeDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DTP_OvertimeDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_OvertimeDate.Location = New System.Drawing.Point(30, 116)
        Me.DTP_OvertimeDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP_OvertimeDate.Size = New System.Drawing.Size(20, 24)
        Me.DTP_OvertimeDate.TabStop = False
        Me.DTP_OvertimeDate.Name = "DTP_OvertimeDate"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(610, 151)
        Me.Label7.Size = New System.Drawing.Size(140, 18)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Text = "عدد الساعات"
        Me.Label7.Name = "Label7"
        '
        'OvertimeHours
        '
        Me.OvertimeHours.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.OvertimeHours.Location = New System.Drawing.Point(400, 148)
        Me.OvertimeHours.Size = New System.Drawing.Size(200, 22)
        Me.OvertimeHours.Tag = "Num"
        Me.OvertimeHours.Text = "0"
        Me.OvertimeHours.Name = "OvertimeHours"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(610, 183)
        Me.Label8.Size = New System.Drawing.Size(140, 18)
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Text = "ملاحظات"
        Me.Label8.Name = "Label8"
        '
        'OvertimeMemo
        '
        Me.OvertimeMemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.OvertimeMemo.Multiline = True
        Me.OvertimeMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OvertimeMemo.Location = New System.Drawing.Point(30, 180)
        Me.OvertimeMemo.Size = New System.Drawing.Size(570, 56)
        Me.OvertimeMemo.Name = "OvertimeMemo"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(600, 254)
        Me.Button2.Size = New System.Drawing.Size(120, 34)
        Me.Button2.Text = "حفظ"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Name = "Button2"
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button16.Location = New System.Drawing.Point(470, 254)
        Me.Button16.Size = New System.Drawing.Size(120, 34)
        Me.Button16.Text = "إرفاق مستند"
        Me.Button16.UseVisualStyleBackColor = True
        Me.Button16.Name = "Button16"
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button17.Location = New System.Drawing.Point(340, 254)
        Me.Button17.Size = New System.Drawing.Size(120, 34)
        Me.Button17.Text = "عرض المستندات"
        Me.Button17.UseVisualStyleBackColor = True
        Me.Button17.Name = "Button17"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(30, 254)
        Me.Button1.Size = New System.Drawing.Size(120, 34)
        Me.Button1.Text = "إغلاق"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Name = "Button1"
        '
        'EmploOvertime
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 304)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EmploGID)
        Me.Controls.Add(Me.ArName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.OvertimeID)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.OvertimeEmploSeq)
        Me.Controls.Add(Me.OvertimeRequestID)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.OvertimeTtype)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.OvertimeDate)
        Me.Controls.Add(Me.DTP_OvertimeDate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.OvertimeHours)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.OvertimeMemo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "EmploOvertime"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "عمل إضافي لموظف"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EmploGID As System.Windows.Forms.TextBox
    Friend WithEvents ArName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents OvertimeID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OvertimeEmploSeq As System.Windows.Forms.TextBox
    Friend WithEvents OvertimeRequestID As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents OvertimeTtype As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents OvertimeDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DTP_OvertimeDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents OvertimeHours As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents OvertimeMemo As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class

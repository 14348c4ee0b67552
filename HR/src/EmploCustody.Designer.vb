<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmploCustody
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
        Me.CustodyID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CustodyEmploSeq = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CustodyDate = New System.Windows.Forms.MaskedTextBox()
        Me.DTP_CustodyDate = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CustodyKind = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CustodyFromEmplo = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CustodyCount = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CustodyAmount = New System.Windows.Forms.TextBox()
        Me.CustodyOver = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CustodyMemo = New System.Windows.Forms.TextBox()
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
        Me.Label1.Text = "عهدة موظف"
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
        'CustodyID
        '
        Me.CustodyID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CustodyID.BackColor = System.Drawing.SystemColors.Control
        Me.CustodyID.ReadOnly = True
        Me.CustodyID.TabStop = False
        Me.CustodyID.Location = New System.Drawing.Point(400, 84)
        Me.CustodyID.Size = New System.Drawing.Size(200, 22)
        Me.CustodyID.Tag = "Num"
        Me.CustodyID.Name = "CustodyID"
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
        'CustodyEmploSeq
        '
        Me.CustodyEmploSeq.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CustodyEmploSeq.BackColor = System.Drawing.SystemColors.Control
        Me.CustodyEmploSeq.ReadOnly = True
        Me.CustodyEmploSeq.TabStop = False
        Me.CustodyEmploSeq.Location = New System.Drawing.Point(30, 84)
        Me.CustodyEmploSeq.Size = New System.Drawing.Size(200, 22)
        Me.CustodyEmploSeq.Tag = "Num"
        Me.CustodyEmploSeq.Name = "CustodyEmploSeq"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(610, 119)
        Me.Label5.Size = New System.Drawing.Size(140, 18)
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Text = "تاريخ الاستلام"
        Me.Label5.Name = "Label5"
        '
        'CustodyDate
        '
        Me.CustodyDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.CustodyDate.Location = New System.Drawing.Point(424, 116)
        Me.CustodyDate.Size = New System.Drawing.Size(176, 24)
        Me.CustodyDate.Mask = "00/00/0000"
        Me.CustodyDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CustodyDate.ValidatingType = GetType(Date)
        Me.CustodyDate.Name = "CustodyDate"
        '
        'DTP_CustodyDate
        '
        Me.DTP_CustodyDate.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DTP_CustodyDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_CustodyDate.Location = New System.Drawing.Point(400, 116)
        Me.DTP_CustodyDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP_CustodyDate.Size = New System.Drawing.Size(20, 24)
        Me.DTP_CustodyDate.TabStop = False
        Me.DTP_CustodyDate.Name = "DTP_CustodyDate"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(240, 119)
        Me.Label6.Size = New System.Drawing.Size(150, 18)
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Text = "نوع العهدة"
        Me.Label6.Name = "Label6"
        '
        'CustodyKind
        '
        Me.CustodyKind.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CustodyKind.Location = New System.Drawing.Point(30, 116)
        Me.CustodyKind.Size = New System.Drawing.Size(200, 22)
        Me.CustodyKind.FormattingEnabled = True
        Me.CustodyKind.Name = "CustodyKind"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(610, 151)
        Me.Label7.Size = New System.Drawing.Size(140, 18)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Text = "المسلم"
        Me.Label7.Name = "Label7"
        '
        'CustodyFromEmplo
        '
        Me.CustodyFromEmplo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CustodyFromEmplo.Location = New System.Drawing.Point(400, 148)
        Me.CustodyFromEmplo.Size = New System.Drawing.Size(200, 22)
        Me.CustodyFromEmplo.Name = "CustodyFromEmplo"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(240, 151)
        Me.Label8.Size = New System.Drawing.Size(150, 18)
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Text = "العدد"
        Me.Label8.Name = "Label8"
        '
        'CustodyCount
        '
        Me.CustodyCount.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CustodyCount.Location = New System.Drawing.Point(30, 148)
        Me.CustodyCount.Size = New System.Drawing.Size(200, 22)
        Me.CustodyCount.Tag = "Num"
        Me.CustodyCount.Text = "0"
        Me.CustodyCount.Name = "CustodyCount"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(610, 183)
        Me.Label9.Size = New System.Drawing.Size(140, 18)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Text = "القيمة"
        Me.Label9.Name = "Label9"
        '
        'CustodyAmount
        '
        Me.CustodyAmount.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CustodyAmount.Location = New System.Drawing.Point(400, 180)
        Me.CustodyAmount.Size = New System.Drawing.Size(200, 22)
        Me.CustodyAmount.Tag = "Num"
        Me.CustodyAmount.Text = "0"
        Me.CustodyAmount.Name = "CustodyAmount"
        '
        'CustodyOver
        '
        Me.CustodyOver.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CustodyOver.Location = New System.Drawing.Point(30, 180)
        Me.CustodyOver.Size = New System.Drawing.Size(200, 22)
        Me.CustodyOver.Text = "تم تسليم العهدة"
        Me.CustodyOver.Name = "CustodyOver"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(610, 215)
        Me.Label10.Size = New System.Drawing.Size(140, 18)
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Text = "ملاحظات"
        Me.Label10.Name = "Label10"
        '
        'CustodyMemo
        '
        Me.CustodyMemo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CustodyMemo.Multiline = True
        Me.CustodyMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CustodyMemo.Location = New System.Drawing.Point(30, 212)
        Me.CustodyMemo.Size = New System.Drawing.Size(570, 56)
        Me.CustodyMemo.Name = "CustodyMemo"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(600, 286)
        Me.Button2.Size = New System.Drawing.Size(120, 34)
        Me.Button2.Text = "حفظ"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Name = "Button2"
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button16.Location = New System.Drawing.Point(470, 286)
        Me.Button16.Size = New System.Drawing.Size(120, 34)
        Me.Button16.Text = "إرفاق مستند"
        Me.Button16.UseVisualStyleBackColor = True
        Me.Button16.Name = "Button16"
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button17.Location = New System.Drawing.Point(340, 286)
        Me.Button17.Size = New System.Drawing.Size(120, 34)
        Me.Button17.Text = "عرض المستندات"
        Me.Button17.UseVisualStyleBackColor = True
        Me.Button17.Name = "Button17"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(30, 286)
        Me.Button1.Size = New System.Drawing.Size(120, 34)
        Me.Button1.Text = "إغلاق"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Name = "Button1"
        '
        'EmploCustody
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 336)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EmploGID)
        Me.Controls.Add(Me.ArName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CustodyID)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CustodyEmploSeq)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CustodyDate)
        Me.Controls.Add(Me.DTP_CustodyDate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CustodyKind)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CustodyFromEmplo)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CustodyCount)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CustodyAmount)
        Me.Controls.Add(Me.CustodyOver)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CustodyMemo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "EmploCustody"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "عهدة موظف"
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
    Friend WithEvents CustodyID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CustodyEmploSeq As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CustodyDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DTP_CustodyDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CustodyKind As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CustodyFromEmplo As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CustodyCount As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CustodyAmount As System.Windows.Forms.TextBox
    Friend WithEvents CustodyOver As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CustodyMemo As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class

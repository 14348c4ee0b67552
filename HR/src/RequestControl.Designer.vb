<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RequestControl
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.coo = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.Aprove_oto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RequestID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RequestDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RequestType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RequestEmploArName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EOrgArName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AprovePositionName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AproveCase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SeaGreen
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.coo)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 40)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(560, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(330, 24)
        Me.Label1.Text = "الطلبات الواردة بانتظار الاعتماد"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'coo
        '
        Me.coo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.coo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.coo.ForeColor = System.Drawing.Color.Yellow
        Me.coo.Location = New System.Drawing.Point(490, 8)
        Me.coo.Name = "coo"
        Me.coo.Size = New System.Drawing.Size(60, 24)
        Me.coo.Text = "0"
        Me.coo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button9.Location = New System.Drawing.Point(100, 6)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(85, 28)
        Me.Button9.TabIndex = 1
        Me.Button9.Text = "تحديث"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button10.Location = New System.Drawing.Point(8, 6)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(85, 28)
        Me.Button10.TabIndex = 2
        Me.Button10.Text = "إغلاق"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.AutoGenerateColumns = False
        Me.dg.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dg.BackgroundColor = System.Drawing.Color.White
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Aprove_oto, Me.RequestID, Me.RequestDate, Me.RequestType, Me.RequestEmploArName, Me.EOrgArName, Me.AprovePositionName, Me.AproveCase})
        Me.dg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dg.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dg.Location = New System.Drawing.Point(0, 40)
        Me.dg.MultiSelect = False
        Me.dg.Name = "dg"
        Me.dg.ReadOnly = True
        Me.dg.RowHeadersVisible = False
        Me.dg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg.Size = New System.Drawing.Size(900, 460)
        Me.dg.TabIndex = 3
        '
        'Aprove_oto
        '
        Me.Aprove_oto.DataPropertyName = "Aprove_oto"
        Me.Aprove_oto.HeaderText = ""
        Me.Aprove_oto.Name = "Aprove_oto"
        Me.Aprove_oto.ReadOnly = True
        Me.Aprove_oto.Visible = False
        '
        'RequestID
        '
        Me.RequestID.DataPropertyName = "RequestID"
        Me.RequestID.HeaderText = "رقم الطلب"
        Me.RequestID.Name = "RequestID"
        Me.RequestID.ReadOnly = True
        '
        'RequestDate
        '
        Me.RequestDate.DataPropertyName = "RequestDate"
        Me.RequestDate.HeaderText = "تاريخ الطلب"
        Me.RequestDate.Name = "RequestDate"
        Me.RequestDate.ReadOnly = True
        Me.RequestDate.DefaultCellStyle.Format = "dd/MM/yyyy"
        '
        'RequestType
        '
        Me.RequestType.DataPropertyName = "RequestType"
        Me.RequestType.HeaderText = "نوع الطلب"
        Me.RequestType.Name = "RequestType"
        Me.RequestType.ReadOnly = True
        '
        'RequestEmploArName
        '
        Me.RequestEmploArName.DataPropertyName = "RequestEmploArName"
        Me.RequestEmploArName.HeaderText = "الموظف"
        Me.RequestEmploArName.Name = "RequestEmploArName"
        Me.RequestEmploArName.ReadOnly = True
        '
        'EOrgArName
        '
        Me.EOrgArName.DataPropertyName = "EOrgArName"
        Me.EOrgArName.HeaderText = "الإدارة / الموقع"
        Me.EOrgArName.Name = "EOrgArName"
        Me.EOrgArName.ReadOnly = True
        '
        'AprovePositionName
        '
        Me.AprovePositionName.DataPropertyName = "AprovePositionName"
        Me.AprovePositionName.HeaderText = "مرحلة الاعتماد"
        Me.AprovePositionName.Name = "AprovePositionName"
        Me.AprovePositionName.ReadOnly = True
        '
        'AproveCase
        '
        Me.AproveCase.DataPropertyName = "AproveCase"
        Me.AproveCase.HeaderText = "الحالة"
        Me.AproveCase.Name = "AproveCase"
        Me.AproveCase.ReadOnly = True
        '
        'RequestControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.dg)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "RequestControl"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "الطلبات الواردة"
        Me.Panel1.ResumeLayout(False)
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents coo As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents Aprove_oto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RequestID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RequestDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RequestType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RequestEmploArName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EOrgArName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AprovePositionName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AproveCase As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MySQLCnnStrEditor
  Inherits System.Data.Common.ConnectionStringDialog.ConnectionEditorBase

  'UserControl overrides dispose to clean up the component list.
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
    Me.ServerLabel = New System.Windows.Forms.Label
    Me.ServerTextBox = New System.Windows.Forms.TextBox
    Me.DatabaseLabel = New System.Windows.Forms.Label
    Me.DatabaseTextBox = New System.Windows.Forms.TextBox
    Me.UserLabel = New System.Windows.Forms.Label
    Me.UserTextBox = New System.Windows.Forms.TextBox
    Me.PasswordLabel = New System.Windows.Forms.Label
    Me.PasswordTextBox = New System.Windows.Forms.TextBox
    Me.SuspendLayout()
    '
    'ServerLabel
    '
    Me.ServerLabel.AutoSize = True
    Me.ServerLabel.Location = New System.Drawing.Point(180, 15)
    Me.ServerLabel.Name = "ServerLabel"
    Me.ServerLabel.Size = New System.Drawing.Size(90, 13)
    Me.ServerLabel.TabIndex = 0
    Me.ServerLabel.Text = "الخادم :"
    '
    'ServerTextBox
    '
    Me.ServerTextBox.Location = New System.Drawing.Point(10, 12)
    Me.ServerTextBox.Name = "ServerTextBox"
    Me.ServerTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ServerTextBox.Size = New System.Drawing.Size(160, 20)
    Me.ServerTextBox.TabIndex = 1
    '
    'DatabaseLabel
    '
    Me.DatabaseLabel.AutoSize = True
    Me.DatabaseLabel.Location = New System.Drawing.Point(180, 45)
    Me.DatabaseLabel.Name = "DatabaseLabel"
    Me.DatabaseLabel.Size = New System.Drawing.Size(90, 13)
    Me.DatabaseLabel.TabIndex = 2
    Me.DatabaseLabel.Text = "قاعدة البيانات :"
    '
    'DatabaseTextBox
    '
    Me.DatabaseTextBox.Location = New System.Drawing.Point(10, 42)
    Me.DatabaseTextBox.Name = "DatabaseTextBox"
    Me.DatabaseTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.DatabaseTextBox.Size = New System.Drawing.Size(160, 20)
    Me.DatabaseTextBox.TabIndex = 3
    '
    'UserLabel
    '
    Me.UserLabel.AutoSize = True
    Me.UserLabel.Location = New System.Drawing.Point(180, 75)
    Me.UserLabel.Name = "UserLabel"
    Me.UserLabel.Size = New System.Drawing.Size(90, 13)
    Me.UserLabel.TabIndex = 4
    Me.UserLabel.Text = "المستخدم :"
    '
    'UserTextBox
    '
    Me.UserTextBox.Location = New System.Drawing.Point(10, 72)
    Me.UserTextBox.Name = "UserTextBox"
    Me.UserTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.UserTextBox.Size = New System.Drawing.Size(160, 20)
    Me.UserTextBox.TabIndex = 5
    '
    'PasswordLabel
    '
    Me.PasswordLabel.AutoSize = True
    Me.PasswordLabel.Location = New System.Drawing.Point(180, 105)
    Me.PasswordLabel.Name = "PasswordLabel"
    Me.PasswordLabel.Size = New System.Drawing.Size(90, 13)
    Me.PasswordLabel.TabIndex = 6
    Me.PasswordLabel.Text = "كلمة المرور :"
    '
    'PasswordTextBox
    '
    Me.PasswordTextBox.Location = New System.Drawing.Point(10, 102)
    Me.PasswordTextBox.Name = "PasswordTextBox"
    Me.PasswordTextBox.UseSystemPasswordChar = True
    Me.PasswordTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.PasswordTextBox.Size = New System.Drawing.Size(160, 20)
    Me.PasswordTextBox.TabIndex = 7
    '
    'MySQLCnnStrEditor
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.ServerLabel)
    Me.Controls.Add(Me.ServerTextBox)
    Me.Controls.Add(Me.DatabaseLabel)
    Me.Controls.Add(Me.DatabaseTextBox)
    Me.Controls.Add(Me.UserLabel)
    Me.Controls.Add(Me.UserTextBox)
    Me.Controls.Add(Me.PasswordLabel)
    Me.Controls.Add(Me.PasswordTextBox)
    Me.Name = "MySQLCnnStrEditor"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.Size = New System.Drawing.Size(280, 135)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents ServerLabel As System.Windows.Forms.Label
  Friend WithEvents ServerTextBox As System.Windows.Forms.TextBox
  Friend WithEvents DatabaseLabel As System.Windows.Forms.Label
  Friend WithEvents DatabaseTextBox As System.Windows.Forms.TextBox
  Friend WithEvents UserLabel As System.Windows.Forms.Label
  Friend WithEvents UserTextBox As System.Windows.Forms.TextBox
  Friend WithEvents PasswordLabel As System.Windows.Forms.Label
  Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox

End Class

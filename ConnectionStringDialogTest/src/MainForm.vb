Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Data.Common.ConnectionStringDialog
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

''' <summary>
''' Form where the user picks a connection type and builds a connection string with the dbdlg
''' dialog. The string is stored encrypted in user settings and in conn.txt next to the executable,
''' and conn.txt is read back when the form loads.
''' </summary>
Public Class MainForm


  Private Const passphrase As String = "123"
  ''' <summary>
  ''' Hashes the passphrase's UTF-8 bytes with MD5 to get a 16-byte TripleDES key. It then encrypts
  ''' the input's UTF-8 bytes in ECB mode with PKCS7 padding and returns Base64. PKCS7 always adds 1
  ''' to 8 bytes, so a 10-byte string gives 16 cipher bytes, which is 24 Base64 characters.
  ''' </summary>
  Private Shared Function EncryptConnection(ByVal connectionString As String) As String
    Dim s As New UTF8Encoding
    Dim md5 As New MD5CryptoServiceProvider
    Dim byteHash As Byte() = md5.ComputeHash(s.GetBytes(passphrase))

    Dim tdes As New TripleDESCryptoServiceProvider()
    tdes.Key = byteHash
    tdes.Mode = CipherMode.ECB
    tdes.Padding = PaddingMode.PKCS7

    ' Create a byte array of the connection string.
    Dim array As Byte() = s.GetBytes(connectionString)
    Dim encryptedArray As Byte() = Nothing
    Try
      Dim enc As ICryptoTransform = tdes.CreateEncryptor()
      encryptedArray = enc.TransformFinalBlock(array, 0, array.Length)
    Finally
      ' Clearing happens in Finally, so key material is wiped even if the transform throws.
      tdes.Clear()
      md5.Clear()
    End Try

    ' Convert the encrypted byte array to a base64 string.
    Return Convert.ToBase64String(encryptedArray)
  End Function

  ''' <summary>
  ''' Reverses EncryptConnection. Key derivation, mode and padding must match exactly, or
  ''' TransformFinalBlock throws on bad padding. Text that is not valid Base64 throws in
  ''' FromBase64String before the Try block is reached.
  ''' </summary>
  Public Shared Function DecryptConnection(ByVal connectionString As String) As String
    Dim s As New UTF8Encoding
    Dim md5 As New MD5CryptoServiceProvider
    Dim byteHash As Byte() = md5.ComputeHash(s.GetBytes(passphrase))

    Dim tdes As New TripleDESCryptoServiceProvider()
    tdes.Key = byteHash
    tdes.Mode = CipherMode.ECB
    tdes.Padding = PaddingMode.PKCS7

    ' Convert the connection string to a byte array.
    Dim array As Byte() = Convert.FromBase64String(connectionString)
    Dim decryptedArray As Byte() = Nothing
    Try
      Dim dec As ICryptoTransform = tdes.CreateDecryptor()
      decryptedArray = dec.TransformFinalBlock(array, 0, array.Length)
    Finally
      tdes.Clear()
      md5.Clear()
    End Try

    ' Return the Unicode results.
    Return s.GetString(decryptedArray)
  End Function

  Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' If reading or decrypting fails, that statement is skipped and the Sub goes on. The text box
    ' then gets the unassigned local and stays empty.
    On Error Resume Next
    ' Load the DataBinding combos.
    LoadConnectionTypes()
    ' if conn file already exist 
    Dim text As String = DecryptConnection(System.IO.File.ReadAllText((Application.StartupPath & "\conn.txt"), System.Text.Encoding.GetEncoding("windows-1256")).Replace(Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10), ""))
    CnnStrTextBox.Text = text
  End Sub


  ''' <summary>
  ''' Builds a Name/Value table from every ConnectionType member except -1, then adds two custom
  ''' rows that both carry -1. Those two rows differ only by display text, and
  ''' CnnTypeCombo_SelectedIndexChanged relies on that text.
  ''' </summary>
  Private Sub LoadConnectionTypes()
    Dim dt As New DataTable()
    dt.Columns.Add(New DataColumn("Name", GetType(System.String)))
    dt.Columns.Add(New DataColumn("Value", GetType(System.Int32)))
    Dim types As Integer() = CType([Enum].GetValues(GetType(ConnectionType)), Integer())
    For Each t As Integer In types
      Dim dr As DataRow = dt.NewRow()
      If t <> -1 Then
        dr.Item("Name") = [Enum].GetName(GetType(ConnectionType), t)
        dr.Item("Value") = t
        dt.Rows.Add(dr)
      End If
    Next t

    Dim dr2 As DataRow = dt.NewRow()
    dr2.Item("Name") = "Firebird (Custom)"
    dr2.Item("Value") = -1
    dt.Rows.Add(dr2)

    Dim dr3 As DataRow = dt.NewRow()
    dr3.Item("Name") = "My SQL (Custom)"
    dr3.Item("Value") = -1
    dt.Rows.Add(dr3)

    CnnTypeCombo.DisplayMember = "Name"
    CnnTypeCombo.ValueMember = "Value"
    CnnTypeCombo.DataSource = dt
  End Sub

  ''' <summary>
  ''' Editor passed to the dialog. It is set only when the combo selection changes, and is Nothing
  ''' for built-in types.
  ''' </summary>
  Dim xCustomControl As ConnectionEditorBase

  Private Sub BuildButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BuildButton.Click
    With dbdlg
      .Caption = "Connection String Editor"
      .ConnectionString = CnnStrTextBox.Text
      ' The custom rows pass -1 through this cast.
      .ConnectionType = CType(CnnTypeCombo.SelectedValue, ConnectionType)
      .AllowAdvancedProperties = AllowAdvPropsCheckBox.Checked
      .AllowTestConnection = AllowTestCheckBox.Checked
      .UsePreferedSize = UsePreferedSizeCheckBox.Checked
      .DialogStartPosition = FormStartPosition.CenterParent
      .CustomEditorControl = xCustomControl

      If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
        ' The connection string is shown with a CRLF after each semicolon, so "a=1;b=2" becomes
        ' "a=1;", a line break, then "b=2". Button1_Click saves the text in this form, line breaks
        ' included.
        CnnStrTextBox.Text = PrettyPrint(.ConnectionString)
      End If

    End With
  End Sub

  Private Sub ClearButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearButton.Click
    CnnStrTextBox.Text = ""
  End Sub

  Private Function PrettyPrint(ByVal sConnectionString As String) As String
    Return sConnectionString.Replace(";", ";" & Chr(13) & Chr(10))
  End Function

  ''' <summary>
  ''' A new type clears the current string. Rows valued -1 pick their editor by display text, and
  ''' any other value drops the custom editor.
  ''' </summary>
  Private Sub CnnTypeCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CnnTypeCombo.SelectedIndexChanged
    CnnStrTextBox.Text = ""
    Select Case CnnTypeCombo.SelectedValue
      Case -1
        Select Case CnnTypeCombo.Text
          Case "Firebird (Custom)"
            xCustomControl = New FireBirdCnnStrEditor
          Case "My SQL (Custom)"
            xCustomControl = New MySQLCnnStrEditor
        End Select
      Case Else
        xCustomControl = Nothing
    End Select
  End Sub

  ''' <summary>
  ''' Saves the encrypted string and the type's display name to settings, overwrites conn.txt with
  ''' the ciphertext, then closes the form. ECB with a fixed key is deterministic, so both
  ''' EncryptConnection calls return the same text.
  ''' </summary>
  Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
    Me.TB1.Text = Me.CnnStrTextBox.Text
    My.Settings.contodb = EncryptConnection(Me.TB1.Text)
    My.Settings.Db_kind = Me.CnnTypeCombo.Text
    My.Settings.Save()
    Dim file As System.IO.StreamWriter
    file = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\conn.txt", False)
    file.WriteLine(EncryptConnection(Me.TB1.Text))
    file.Close()
    Me.Close()
  End Sub

  ''' <summary>
  ''' Shows the saved type name and copies it into the connection text box.
  ''' </summary>
  Private Sub SimpleButton1_Click(sender As Object, e As System.EventArgs)
    MsgBox(My.Settings.Db_kind)
    Me.CnnStrTextBox.Text = My.Settings.Db_kind
  End Sub

  Private Sub SimpleButton2_Click(sender As Object, e As System.EventArgs)
    MsgBox(My.Settings.Db_kind)
  End Sub
End Class

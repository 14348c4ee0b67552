''' <summary>
''' Firebird connection string from the server, database, user and password fields.
''' </summary>
Public Class FireBirdCnnStrEditor

  ''' <summary>
  ''' Each key shares its index with a box in the arrays built below, so reordering either list
  ''' pairs values with the wrong field.
  ''' </summary>
  Private ReadOnly keys As String() = {"DataSource", "Database", "User", "Password"}

  Public Overrides Property ConnectionString As String
    Get
      Dim b As New System.Data.Common.DbConnectionStringBuilder
      Dim boxes As TextBox() = {ServerTextBox, DatabaseTextBox, UserTextBox, PasswordTextBox}
      For i As Integer = 0 To 3
        b(keys(i)) = boxes(i).Text
      Next
      Return b.ConnectionString
    End Get
    Set(value As String)
      Dim b As New System.Data.Common.DbConnectionStringBuilder
      b.ConnectionString = value
      Dim boxes As TextBox() = {ServerTextBox, DatabaseTextBox, UserTextBox, PasswordTextBox}
      For i As Integer = 0 To 3
        ' A key missing from the parsed string empties its box, so setting the property replaces
        ' all four fields instead of merging into them.
        If b.ContainsKey(keys(i)) Then boxes(i).Text = b(keys(i)) Else boxes(i).Text = ""
      Next
    End Set
  End Property

End Class

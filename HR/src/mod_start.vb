''' <summary>
''' Who is signed in and the settings the forms read, loaded once the sign-in window Admin has
''' closed (g_mainform.sign_in). A GlobalVariables2 field takes the column of the same name
''' after its prefix: U_X from Users.X, G_X and u_X from Prop.X; doc_path and the u_* paths from the
''' Tb_Setting or Prop column named like the field.
''' </summary>
Module mod_start

    Sub set_globals(prefix As String, row As DataRow)
        For Each f As Reflection.FieldInfo In GetType(GlobalVariables2).GetFields()
            If f.Name.StartsWith(prefix) Then
                Dim col As String = f.Name.Substring(prefix.Length)
                If row.Table.Columns.Contains(col) AndAlso Not IsDBNull(row(col)) Then f.SetValue(Nothing, Convert.ChangeType(row(col), f.FieldType))
            End If
        Next
    End Sub

    ''' <summary>
    ''' The administrator of Tb_Setting (Admin gives him User_ID 0) gets every right; anyone else
    ''' is an ordinary user with the rights of his Users row, and none without one.
    ''' </summary>
    Sub load_user(user_name As String, password As String)
        Dim admin As Boolean = (userinfo.User_ID = 0 And userinfo.UsrName = "Administrator")
        For Each f As Reflection.FieldInfo In GetType(GlobalVariables2).GetFields()
            If f.Name.StartsWith("U_") Then f.SetValue(Nothing, If(f.FieldType Is GetType(Boolean), CObj(admin), CObj("")))
        Next
        If admin Then
            U_UserID = "0"
            U_UserPositionID = "0"
            U_UserName = userinfo.user_UId
            U_FullName = userinfo.UsrName
            U_ULevel = "مسئول نظام"
            U_PropEdit = "True"
        Else
            U_ULevel = "مستخدم"
            Dim da As New SqlClient.SqlDataAdapter("SELECT * FROM Users WHERE UserName = @UserName AND Password = @Password", Conn)
            da.SelectCommand.Parameters.AddWithValue("@UserName", Trim(user_name))
            da.SelectCommand.Parameters.AddWithValue("@Password", Trim(password))
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count > 0 Then set_globals("U_", dt.Rows(0))
        End If
        My.Settings.user_in = U_UserName
    End Sub

    Sub load_settings()
        Dim cmd As New SqlClient.SqlCommand("SELECT GETDATE()", Conn)
        Conn.Open()
        ServerDateTime = cmd.ExecuteScalar()
        Conn.Close()
        ServerDate = ServerDateTime.Date

        Dim dt As New DataTable
        Dim da As New SqlClient.SqlDataAdapter("SELECT * FROM Prop", Conn)
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            set_globals("G_", dt.Rows(0))
            set_globals("u_", dt.Rows(0))
            set_globals("", dt.Rows(0))
        End If
        If recSetting.Length > 0 Then set_globals("", recSetting(0))
    End Sub

End Module

Public Class cls_general
    ''' <summary>
    ''' Takes the encrypted text that ConnectionStringDialogTest writes into conn.txt. An empty
    ''' argument reads conn.txt beside the exe and keeps its text in My.Settings.contodb. The
    ''' decrypted string goes to Conn, Conn2, Conn3 and Conn4; True when Conn opens.
    ''' </summary>
    Public Shared Function connect(ByVal encryptedConnectionString As String) As Boolean
        Try
            Dim text As String = encryptedConnectionString
            If String.IsNullOrEmpty(text) Then
                text = System.IO.File.ReadAllText(Application.StartupPath & "\conn.txt", System.Text.Encoding.GetEncoding(1256)).Replace(vbCrLf, "")
                My.Settings.contodb = text
            End If
            Dim cs As String = DecryptConnection(text)
            If Conn.State = ConnectionState.Open Then Conn.Close()
            ConnString = cs
            Conn.ConnectionString = cs
            Conn2.ConnectionString = cs
            Conn3.ConnectionString = cs
            Conn4.ConnectionString = cs
            Conn.Open()
            Conn.Close()
            Return True
        Catch ex As Exception
            Conn.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs the caller's SELECT on Conn and returns its rows.
    ''' </summary>
    Public Shared Function excute(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Using da As New SqlDataAdapter(sql, Conn)
            da.Fill(dt)
        End Using
        Return dt
    End Function
End Class

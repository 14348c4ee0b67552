''' <summary>
''' Documents of a record in an employee's file, kept in Tb_Files under folder1 'Emplo', id_ky the
''' employee's GID, folder2 the kind of record and doc_Id the record's id. The entry forms attach
''' them with their Button16 and show them in DocsImage with their Button17.
''' </summary>
Module EmploDocs

    ''' <summary>Asks for files; each is stored, inside the database, under a fresh GUID name with its own extension.</summary>
    Sub attach_docs(gid As String, folder2 As String, docId As String)
        Dim fileDialog As New OpenFileDialog()
        fileDialog.Filter = "All files (*.*)|*.*|All Pdffiles (*.pdf)|*.pdf|Image Files(*.BMP;*.JPG;*.JPeG;*.tif;*.tiff;*.GIF)|*.BMP;*.JPG;*.JPeG;*.tif;*.tiff;*.GIF"
        fileDialog.Multiselect = True
        If fileDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        For Each fila As String In fileDialog.FileNames
            Try
                Dim str3 As String = "INSERT INTO [Tb_Files] ([table_name],exctenseions,[folder1],[folder2],[doc_Id],[FileName],[id_ky]" &
                    ",[FileNameUnique],[Descriptions],[tbl_kind],[Files2],[inout]) VALUES (@table_name,@exctenseions,@folder1,@folder2" &
                    ",@doc_Id,@FileName,@id_ky,@FileNameUnique,@Descriptions,@tbl_kind,@Files2,@inout)"
                Dim cmdA As New SqlClient.SqlCommand(str3, Conn)
                If Conn.State = ConnectionState.Open Then Conn.Close()
                ' The keys match the filter built in show_docs.
                cmdA.Parameters.Add("@folder1", SqlDbType.NVarChar).Value = "Emplo"
                cmdA.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = gid
                cmdA.Parameters.Add("@folder2", SqlDbType.NVarChar).Value = folder2
                cmdA.Parameters.Add("@doc_Id", SqlDbType.Int).Value = docId
                cmdA.Parameters.Add("@table_name", SqlDbType.NVarChar).Value = ""
                cmdA.Parameters.Add("@exctenseions", SqlDbType.NVarChar).Value = IO.Path.GetExtension(fila)
                cmdA.Parameters.Add("@FileName", SqlDbType.NVarChar).Value = IO.Path.GetFileName(fila)
                cmdA.Parameters.Add("@FileNameUnique", SqlDbType.NVarChar).Value = System.Guid.NewGuid().ToString()
                cmdA.Parameters.Add("@Descriptions", SqlDbType.NVarChar).Value = IO.Path.GetFileName(fila)
                cmdA.Parameters.Add("@tbl_kind", SqlDbType.NVarChar).Value = ""
                cmdA.Parameters.Add("@Files2", SqlDbType.Image).Value = IO.File.ReadAllBytes(fila)
                cmdA.Parameters.Add("@inout", SqlDbType.NVarChar).Value = "in"
                Conn.Open()
                If cmdA.ExecuteNonQuery() <> 0 Then
                    Conn.Close()
                    msgbox_save2n("تم حفظ المستند بنجاح")
                End If
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
                MsgBox(ex.ToString)
            End Try
        Next
    End Sub

    ''' <summary>Opens DocsImage on the record's documents; in view mode nothing can be attached there.</summary>
    Sub show_docs(gid As String, folder2 As String, docId As String, hala As String)
        Dim MM_viw As New DocsImage
        MM_viw.folder1.Text = "Emplo"
        MM_viw.id_ky.Text = gid
        MM_viw.folder2.Text = folder2
        MM_viw.doc_Id.Text = docId
        MM_viw.hala.Text = hala
        SQLstr_docs_for_all = "SELECT * FROM Tb_Files WHERE folder1 = 'Emplo' and id_ky='" & gid.Replace("'", "''") & "' and folder2='" & folder2 & "' and doc_Id='" & docId.Replace("'", "''") & "'"
        MM_viw.Show()
        If hala = "view" Then MM_viw.Button1.Enabled = False
        MM_viw.t_open_docs()
    End Sub
End Module

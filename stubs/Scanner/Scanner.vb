' Stand-in for the document scanner program that EmploFile's scan button (Button3) starts: it "scans" one blank white
' page and stores it as a document of the employee that the hand-over files in My Documents name, the way EmploFile's
' own attachment code stores files in Tb_Files.
Module Scanner

    ' One line that EmploFile wrote to My Documents\<name>.txt.
    Function HandOver(name As String) As String
        Return File.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & name & ".txt").Trim()
    End Function

    ' HR starts "<folder>\Scanner.exe"; Mono then takes the folder above as this program's folder, so the assemblies
    ' it uses are looked up where this exe really is.
    Function FromOwnFolder(sender As Object, e As ResolveEventArgs) As Reflection.Assembly
        Dim folder As String = Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly().Location.Replace("\", "/"))
        Dim file As String = Path.Combine(folder, New Reflection.AssemblyName(e.Name).Name)
        For Each ext As String In {".dll", ".exe"}
            If IO.File.Exists(file & ext) Then Return Reflection.Assembly.LoadFrom(file & ext)
        Next
        Return Nothing
    End Function

    Sub Main()
        AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf FromOwnFolder
        Store()
    End Sub

    Sub Store()
        Try
            ' The scanned page: a blank white A4 sheet at 150 dpi.
            Dim page As Byte()
            Using bmp As New Bitmap(1240, 1754), g As Graphics = Graphics.FromImage(bmp), ms As New MemoryStream
                g.Clear(Color.White)
                bmp.SetResolution(150, 150)
                bmp.Save(ms, Imaging.ImageFormat.Jpeg)
                page = ms.ToArray()
            End Using

            Dim unique As String = Guid.NewGuid.ToString
            Dim ext As String = ".jpg"
            ' "out": the page also goes to the archive folder (fpath.txt) under its unique name, where open_out and the
            ' delete of an "out" row look for it. The bytes stay in files2 in both cases, as EmploFile's save keeps them,
            ' because its preview (GetRow) reads files2.
            Dim inout As String = "in"
            If HandOver("filesave") = "out" Then
                inout = "out"
                File.WriteAllBytes(HandOver("fpath") & "\" & unique & ext, page)
            End If

            Using cn As New SqlConnection(ConnectionStringDialogTest.MainForm.DecryptConnection(HandOver("conn")))
                Dim cmd As New SqlCommand("INSERT INTO [Tb_Files] ([doc_Id],[exctenseions],[FileName],[id_ky],[FileNameUnique],[Descriptions],[Date_Add],[Add_user],[emplo_id],[tbl_kind],[tbl_kind2],[lvl],[edara],[kesm],[folder1],[folder2],[folder3],[inout],[files2])" &
                                          " VALUES (@doc_Id,@exctenseions,@FileName,@id_ky,@FileNameUnique,@Descriptions,@Date_Add,@Add_user,@emplo_id,@tbl_kind,@tbl_kind2,@lvl,@edara,@kesm,@folder1,@folder2,@folder3,@inout,@files2)", cn)
                cmd.Parameters.Add("@doc_Id", SqlDbType.Int).Value = HandOver("doc_id2")
                cmd.Parameters.Add("@exctenseions", SqlDbType.NVarChar).Value = ext
                cmd.Parameters.Add("@FileName", SqlDbType.NVarChar).Value = "General"
                cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = HandOver("id_ky")
                cmd.Parameters.Add("@FileNameUnique", SqlDbType.NVarChar).Value = unique
                cmd.Parameters.Add("@Descriptions", SqlDbType.NVarChar).Value = "scan-" & Date.Now.ToString("yyyyMMdd-HHmmss") & ext
                cmd.Parameters.Add("@Date_Add", SqlDbType.DateTime).Value = Date.Now
                cmd.Parameters.Add("@Add_user", SqlDbType.NVarChar).Value = HandOver("emplo_name_in")
                cmd.Parameters.Add("@emplo_id", SqlDbType.NVarChar).Value = HandOver("emplo_id")
                cmd.Parameters.Add("@tbl_kind", SqlDbType.NVarChar).Value = HandOver("tbl_kind")
                cmd.Parameters.Add("@tbl_kind2", SqlDbType.NVarChar).Value = HandOver("tbl_kind2")
                cmd.Parameters.Add("@lvl", SqlDbType.NVarChar).Value = HandOver("lvl")
                cmd.Parameters.Add("@edara", SqlDbType.NVarChar).Value = HandOver("user_edara")
                cmd.Parameters.Add("@kesm", SqlDbType.NVarChar).Value = HandOver("user_kesm")
                cmd.Parameters.Add("@folder1", SqlDbType.NVarChar).Value = HandOver("folder1")
                cmd.Parameters.Add("@folder2", SqlDbType.NVarChar).Value = HandOver("folder2")
                cmd.Parameters.Add("@folder3", SqlDbType.NVarChar).Value = HandOver("p_name")
                cmd.Parameters.Add("@inout", SqlDbType.NVarChar).Value = inout
                cmd.Parameters.Add("@files2", SqlDbType.VarBinary).Value = page
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

End Module

' Keeps files as binary rows in the Tb_Files table, and lets the user list, view, print, export,
' open, delete and attach them from a grid. t_open_docs fills the grid from SQLstr_docs_for_all. A
' click on the view column copies the row's keys into text boxes. GetRow then writes the row's
' Files2 bytes under MyDocuments\WorkTemp, and picedit shows that file as an image, a PDF or a
' placeholder. The text boxes txt_autoId, txt_FileNameUniques and txt_exctenseions carry the
' current document between methods. Every database step opens and closes the one shared Conn.
Imports System.Data.SqlClient
Public Class DocsImage


    Dim DSet1 As New DataSet
    Dim DSet2 As New DataSet
    ''' <summary>
    ''' Holds the "docs" table bound to the grid; it is cleared before each Fill so a reload
    ''' replaces rows instead of appending them.
    ''' </summary>
    Dim DataSet1doc As New DataSet
    ''' <summary>
    ''' Source path of the file being attached; Button1_Click sets it before each save() call, and a
    ''' successful insert clears it.
    ''' </summary>
    Dim fill_full_Path As String
    Public Sub t_open_docs()


        ' Unbinding first keeps the grid from showing the old table while the DataSet is cleared
        ' and refilled.
        DataGridView1.DataSource = Nothing
        DataGridView1.DataMember = Nothing
        Try

            Dim adapter3 As New SqlDataAdapter(SQLstr_docs_for_all, Conn)
            Conn.Open()
            DataSet1doc.Clear()
            adapter3.Fill(DataSet1doc, "docs")
            Conn.Close()

            ' With auto-generation off, only designer columns are shown; CellClick reads cells by
            ' the names FileName, FileNameUnique, exctenseions and autoId, so those columns must
            ' exist in the grid.
            DataGridView1.AutoGenerateColumns = False
            DataGridView1.DataSource = DataSet1doc
            DataGridView1.DataMember = "docs"
            ' Numbers the row headers 1..n; CellFormatting keeps this numbering as rows repaint.
            For i As Integer = 0 To DataGridView1.RowCount - 1
                DataGridView1.Rows(i).HeaderCell.Value = CStr(i + 1)
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' Closing here matters because Conn is shared, and SqlConnection.Open throws if the
            ' connection is already open.
            Conn.Close()

        End Try
    End Sub

    Private Sub main01_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the WorkTemp folder is missing, DeleteFiles throws from GetFiles, and this line lets
        ' the load go on.
        On Error Resume Next
        DeleteFiles()


    End Sub


    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Gives OK to the code that opened this form with ShowDialog.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub sak_halat_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Any way of closing, including the title bar, reports OK to the caller.
        DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        t_open_docs()
    End Sub


    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting

        ' Paints the normal cell first, then the icon on top; Handled = True stops the default
        ' painting from covering it. Header cells (RowIndex -1) keep the default look.
        If e.ColumnIndex = 0 Then
            If e.RowIndex < 0 Then Exit Sub
            e.Paint(e.CellBounds, DataGridViewPaintParts.All)
            Dim image As Bitmap = My.Resources.delete
            e.Graphics.DrawImage(image, e.CellBounds.Left + 9, e.CellBounds.Top + 3, image.Width, image.Height)
            image.Dispose()
            e.Handled = True
        End If
        ' Same drawing for the view icon, placed 22 pixels in from the cell's left edge instead of
        ' 9.
        If e.ColumnIndex = 4 Then
            If e.RowIndex < 0 Then Exit Sub
            e.Paint(e.CellBounds, DataGridViewPaintParts.All)
            Dim image As Bitmap = My.Resources.view
            e.Graphics.DrawImage(image, e.CellBounds.Left + 22, e.CellBounds.Top + 3, image.Width, image.Height)
            image.Dispose()
            e.Handled = True
        End If
    End Sub

    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        DataGridView1.Rows(e.RowIndex).HeaderCell.Value = CStr(e.RowIndex + 1)
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim a_1, del_sql As String
        Dim a_2 As Boolean


        ' Header row and header column clicks give -1 indexes and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If DataGridView1.Columns(e.ColumnIndex).Name = "col4" Then
            If DataGridView1.Rows.Count > 0 Then

                ' DBNull cell values become empty strings through ToString.
                txt_FileName.Text = DataGridView1.Rows(e.RowIndex).Cells("FileName").Value.ToString
                txt_FileNameUniques.Text = DataGridView1.Rows(e.RowIndex).Cells("FileNameUnique").Value.ToString
                txt_exctenseions.Text = DataGridView1.Rows(e.RowIndex).Cells("exctenseions").Value.ToString
                txt_autoId.Text = DataGridView1.Rows(e.RowIndex).Cells("autoId").Value.ToString
                ' Order matters: GetRow replaces txt_FileNameUniques with the full temp path,
                ' which picedit then reads.
                GetRow()

                picedit()
            End If

        End If
        ' The delete column removes the row only after the user answers Yes in the msgbox_30
        ' confirmation, read back through msgbox_3.DialogResult.
        If DataGridView1.Columns(e.ColumnIndex).Name = "dell" Then
            txt_autoId.Text = DataGridView1.Rows(e.RowIndex).Cells("autoId").Value.ToString
            txt_FileName.Text = DataGridView1.Rows(e.RowIndex).Cells("FileName").Value.ToString
            txt_FileNameUniques.Text = DataGridView1.Rows(e.RowIndex).Cells("FileNameUnique").Value.ToString
            txt_exctenseions.Text = DataGridView1.Rows(e.RowIndex).Cells("exctenseions").Value.ToString

            msgbox_30("هل أنت متأكد من هذا الإجراء")
            If msgbox_3.DialogResult = System.Windows.Forms.DialogResult.Yes Then

                Try
                    Dim adapter3 As New SqlDataAdapter(del_sql, Conn)
                    Dim myCom1 As New SqlCommand()

                    myCom1.Connection = Conn
                    myCom1.CommandType = CommandType.Text
                    myCom1.CommandText = "DELETE FROM Tb_Files WHERE autoId=@autoId"
                    ' AddWithValue sends the text as NVarChar, and the server converts it to the
                    ' type of autoId.
                    myCom1.Parameters.AddWithValue("@autoId", txt_autoId.Text)


                    Conn.Open()
                    a_2 = myCom1.ExecuteNonQuery()
                    If a_2 Then
                    End If
                    Conn.Close()
                    ' Reloads the grid so the deleted row disappears.
                    t_open_docs()

                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()

                End Try
            End If
        End If

    End Sub

    Public Sub GetRow()
        ' WorkTemp (made at the start, g_mainform) is emptied first so it only holds the
        ' document being shown.
        DeleteFiles()


        Dim oNum As Integer
        Dim selt_s As String

        ' From here on errors are skipped; for example, non-numeric txt_autoId leaves oNum at 0,
        ' so the query looks for autoId=0.
        On Error Resume Next

        oNum = CInt(txt_autoId.Text)

        ' oNum is an Integer, so only digits are joined into the SQL text.
        selt_s = " select * from Tb_Files where autoId=" & oNum
        Dim comman As New Data.SqlClient.SqlCommand(selt_s, Conn)
        Conn.Open()
        Dim red = comman.ExecuteReader

        ' No matching row: the name fields are cleared, so picedit exits without showing anything.
        If Not red.Read() Then
            txt_FileNameUniques.Text = ""
            OldFileName.Text = ""
            Conn.Close()
            Exit Sub
        End If

        txt_autoId.Text = red("autoId").ToString
        txt_FileName.Text = red("FileName").ToString
        txt_exctenseions.Text = red("exctenseions").ToString
        txt_FileNameUniques.Text = red("FileNameUnique").ToString


        Dim FilePath As String
        ' The name is the stored unique name plus the stored extension, which includes its dot.
        ' For example, "g1" and ".pdf" give ...\WorkTemp\g1.pdf.
        FilePath = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\WorkTemp\" & txt_FileNameUniques.Text & txt_exctenseions.Text

        System.IO.File.WriteAllBytes(FilePath, red("Files2"))

        ' From now on this box holds a full path, not the stored unique name; picedit,
        ' Button12_Click and open_out_Click all read it as a path.
        txt_FileNameUniques.Text = FilePath

        ReadData(FilePath, red("Files2"))
        OldFileName.Text = red("FileName").ToString
        Conn.Close()

    End Sub
    ''' <summary>
    ''' Creates or overwrites fileName with the given bytes; any error is skipped.
    ''' </summary>
    Public Sub ReadData(ByVal fileName As String, ByVal datat As Byte())
        On Error Resume Next

        Dim fs As New IO.FileStream(fileName, IO.FileMode.Create)
        fs.Write(datat, 0, datat.Length)
        fs.Close()
        fs.Dispose()


    End Sub

    ''' <summary>
    ''' A double-click on the shown document prints it on one A4 page (report print_k).
    ''' </summary>
    Private Sub Pic1_DoubleClick(sender As Object, e As EventArgs) Handles Pic1.DoubleClick
        ' Only images can be printed; for PDFs and unknown types picedit leaves Pic1 empty or
        ' showing the placeholder.
        If Pic1.Image Is Nothing Then Exit Sub
        Dim rep As New print_k
        rep.Pic.Image = Pic1.Image
        rep.us.Text = U_UserName
        rep.ShowPreview()
    End Sub

    ''' <summary>
    ''' Picks the viewer from the extension of the temp path. ToLower makes ".JPG" match ".jpg". Any
    ''' extension not listed shows morf.jpg from the application folder.
    ''' </summary>
    Sub picedit()

        Dim extension As String

        Pic1.Image = Nothing

        If String.IsNullOrEmpty(txt_FileNameUniques.Text) Then
            Exit Sub
        End If
        extension = System.IO.Path.GetExtension(txt_FileNameUniques.Text).ToLower
        If extension = ".bmp" Or extension = ".tif" Or extension = ".jpeg" Or extension = ".jpg" _
        Or extension = ".tiff" Or extension = ".gif" Or extension = ".png" Then

            Pic1.Refresh()
            Pic1.Visible = True
            ' Image.FromFile keeps the file open while the image lives, so a later DeleteFiles may
            ' fail on that file; its per-file Catch then moves on to the next file.
            Pic1.Image = Image.FromFile(txt_FileNameUniques.Text.Replace("\", "/"))
            PdfViewer1.Visible = False
            open_out.Enabled = True
        ElseIf extension = ".pdf" Then
            PdfViewer1.Visible = True
            Pic1.Visible = False
            Pic1.Image = Nothing
            open_out.Enabled = True
            PdfViewer1.LoadDocument(txt_FileNameUniques.Text)
        Else
            Pic1.Visible = True
            PdfViewer1.Visible = False
            Pic1.Image = Image.FromFile(Application.StartupPath & "/morf.jpg")
            open_out.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Empties WorkTemp. GetFiles sits outside the Try, so a missing folder throws to the caller,
    ''' while a failure on one file only skips that file.
    ''' </summary>
    Sub DeleteFiles()
        Dim strPath As String = ""
        ' procedure to remove files from temp folder
        strPath = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\WorkTemp"
        For Each strFile As String In System.IO.Directory.GetFiles(strPath)
            Try
                Dim fInfo As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(strFile)
                ' File.Delete refuses read-only files, so that flag is cleared first.
                fInfo.IsReadOnly = False
                System.IO.File.Delete(strFile)

            Catch ex As Exception
            End Try
        Next
    End Sub


    ''' <summary>
    ''' Copies the temp file to a path the user picks, overwriting any file already there; the
    ''' dialog suggests the original name that GetRow put in OldFileName.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        If Trim(txt_FileNameUniques.Text) = "" Then
            msgbox_f0("يجب اختيار ملف للتنزيل")
            Exit Sub
        End If

        On Error Resume Next
        Dim binaryData As Byte() = System.IO.File.ReadAllBytes(txt_FileNameUniques.Text)
        Dim fileType As String = IO.Path.GetExtension(txt_FileNameUniques.Text)
        Dim fileName As String = Guid.NewGuid().ToString()
        fileName = IO.Path.GetFileNameWithoutExtension(txt_FileNameUniques.Text)
        SaveFileDialog1.FileName = IO.Path.GetFileName(OldFileName.Text)
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            System.IO.File.Copy(txt_FileNameUniques.Text, SaveFileDialog1.FileName, True)
        End If


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim usefname As String
        Dim nowfname As OpenFileDialog
        Dim UniqueName, subText As String
        ' In view mode (hala.Text = "view") attaching is blocked.
        If hala.Text = "view" Then
            msgbox_f0("لا يمكن الارفاق في وضعية الاستعراض")
            Exit Sub
        End If

        nowfname = New OpenFileDialog()
        nowfname.Filter = "All files (*.*)|*.*|All Pdffiles (*.pdf)|*.pdf|Image Files(*.BMP;*.JPG;*.JPeG;*.tif;*.tiff;*.GIF)|*.BMP;*.JPG;*.JPeG;*.tif;*.tiff;*.GIF"
        nowfname.Multiselect = True
        txt_Descriptions.Text = ""
        txt_FileNameUniques.Text = ""
        txt_FileName.Text = ""
        ' doc_path and a new GUID build the unique name, but save() stores only the name without
        ' folder or extension. For example, D:\d and g with "scan.PDF" give D:\d\g.PDF, which is
        ' stored as FileNameUnique "g" and exctenseions ".PDF".
        usefname = doc_path
        If nowfname.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' Each selected file gets its own GUID and its own insert through save();
            ' fill_full_Path passes the source path along.
            For Each subText In nowfname.FileNames

                UniqueName = Guid.NewGuid().ToString()
                Dim fType As String = System.IO.Path.GetExtension(subText)
                UniqueName = usefname + "\" + UniqueName + fType
                txt_Descriptions.Text = System.IO.Path.GetFileName(subText)
                txt_FileNameUniques.Text = UniqueName
                txt_FileName.Text = System.IO.Path.GetFileName(subText)
                fill_full_Path = subText
                save()
            Next

        End If
        ' The grid is reloaded once, after all files are saved.
        t_open_docs()

    End Sub
    ''' <summary>
    ''' Reads the bytes from fill_full_Path, and takes the other column values from the form's text
    ''' boxes folder1, folder2, id_ky, doc_Id, table_name and tbl_kind.
    ''' </summary>
    Sub save()
        Dim a1 As Boolean
        If Trim(txt_FileNameUniques.Text) = "" Then
            Exit Sub
        End If
        Dim fileType As String = IO.Path.GetExtension(txt_FileNameUniques.Text)
        Dim fileName As String = Guid.NewGuid().ToString()
        fileName = IO.Path.GetFileNameWithoutExtension(txt_FileNameUniques.Text)

        Try
            Dim binaryData As Byte() = System.IO.File.ReadAllBytes(fill_full_Path)
            Dim insrt As String = ""
            insrt += " "
            insrt += " INSERT INTO [Tb_Files]"
            insrt += " ([table_name],exctenseions"
            insrt += " ,[folder1]"
            insrt += " ,[folder2]"
            insrt += " ,[doc_Id]"
            insrt += " ,[FileName]"
            insrt += " ,[id_ky]"
            insrt += " ,[FileNameUnique]"
            insrt += " ,[Descriptions]"
            insrt += " ,[tbl_kind]"
            insrt += " ,[Files2]"
            insrt += " ,[inout]"
            insrt += "   )"
            insrt += "  VALUES "
            insrt += " (@table_name,@exctenseions "
            insrt += " ,@folder1"
            insrt += " ,@folder2"
            insrt += " ,@doc_Id"
            insrt += " ,@FileName"
            insrt += " ,@id_ky"
            insrt += " ,@FileNameUnique"
            insrt += " ,@Descriptions"
            insrt += " ,@tbl_kind"
            insrt += " ,@Files2"
            insrt += " ,@inout"
            insrt += " )"
            Dim command As New SqlCommand(insrt, Conn)
            ' Makes sure Conn is closed, so the Open below does not throw on an already open
            ' connection.
            If Conn.State = ConnectionState.Open Then Conn.Close()
            command.Parameters.Clear()
            command.CommandText = insrt
            ' doc_Id is an Int parameter. Text that is not a number fails at
            ' ExecuteNonQuery and goes to the Catch below.
            command.Parameters.Add("@folder1", SqlDbType.NVarChar).Value = folder1.Text
            command.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
            command.Parameters.Add("@folder2", SqlDbType.NVarChar).Value = folder2.Text
            command.Parameters.Add("@doc_Id", SqlDbType.Int).Value = doc_Id.Text
            command.Parameters.Add("@table_name", SqlDbType.NVarChar).Value = table_name.Text
            command.Parameters.Add("@exctenseions", SqlDbType.NVarChar).Value = fileType
            command.Parameters.Add("@FileName", SqlDbType.NVarChar).Value = txt_FileName.Text
            command.Parameters.Add("@FileNameUnique", SqlDbType.NVarChar).Value = fileName
            command.Parameters.Add("@Descriptions", SqlDbType.NVarChar).Value = txt_Descriptions.Text
            command.Parameters.Add("@tbl_kind", SqlDbType.NVarChar).Value = tbl_kind.Text
            ' SqlDbType.Image sends the whole byte array in one parameter.
            command.Parameters.Add("@Files2", SqlDbType.Image).Value = binaryData
            command.Parameters.Add("@inout", SqlDbType.NVarChar).Value = "in"

            Conn.Open()
            a1 = command.ExecuteNonQuery()
            ' One inserted row gives 1, which converts to True; only then is the success message
            ' shown and the fields cleared.
            If a1 Then
                msgbox_save2n("تم حفظ المستند بنجاح")
                Conn.Close()

                txt_Descriptions.Text = ""
                txt_FileNameUniques.Text = ""
                txt_FileName.Text = ""
                fill_full_Path = ""
            End If
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.ToString)
        End Try


    End Sub


    ''' <summary>
    ''' Opens the temp file through the shell with the program set for its type; errors are skipped.
    ''' </summary>
    Private Sub open_out_Click(sender As Object, e As EventArgs) Handles open_out.Click

        On Error Resume Next
        If Trim(txt_FileNameUniques.Text) = "" Then Exit Sub
        Process.Start(txt_FileNameUniques.Text)

    End Sub


    ''' <summary>
    ''' Opens the EmploIN_in picker, and on OK copies subitems 1 and 2 of the first selected item
    ''' into EmploGID and ArName.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        EmploIN_in.s1.Focus()
        EmploIN_in.fill_all_Emplos()
        EmploIN_in.s1.Focus()
        If EmploIN_in.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            EmploGID.Text = EmploIN_in.ListView1.SelectedItems.Item(0).SubItems(1).Text
            ArName.Text = EmploIN_in.ListView1.SelectedItems.Item(0).SubItems(2).Text

        End If


    End Sub
End Class

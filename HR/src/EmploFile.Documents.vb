' Handles an employee's attached documents: it adds picked files or starts an external scanner,
' stores each file as a Tb_Files row with its bytes in files2, lists the rows in DataGridView1,
' and previews, opens, rotates, prints and deletes them. A WorkTemp folder under My Documents is
' scratch space: DeleteFiles empties it before an add or a row load, Button1_Click copies picked
' files there under GUID names, save inserts from that copy, and GetRow writes a row's bytes back
' there. txt_FileNameUniques carries the current file path from one step to the next, and picedit
' reads it to choose the preview. Each query opens and closes the shared Conn around itself, and
' t_open_docs reloads the grid after adds and deletes.
Imports System.Data.SqlClient
Imports System.IO

Partial Public Class EmploFile
    Inherits Form

    ''' <summary>
    ''' Enables or disables the document buttons from the mode text in hala. The comparison is
    ''' case-sensitive, so text that matches none of the three exact strings leaves every button as
    ''' it was. Only "edit" goes on to call chk_per, and only "view" touches Button13.
    ''' </summary>
    Public Sub reset_butons()
        If hala.Text = "New" Then
            Button5.Enabled = False
            zoom.Enabled = False
            tad.Enabled = False
            open_out.Enabled = False
            SimpleButton3.Enabled = False
            Button1.Enabled = False
            Button3.Enabled = False
        ElseIf hala.Text = "edit" Then
            Button5.Enabled = True
            zoom.Enabled = True
            tad.Enabled = True
            open_out.Enabled = True
            SimpleButton3.Enabled = True
            Button5.Enabled = True
            Button1.Enabled = True
            Button3.Enabled = True
            chk_per()
        ElseIf hala.Text = "view" Then
            Button5.Enabled = False
            zoom.Enabled = False
            tad.Enabled = False
            open_out.Enabled = False
            SimpleButton3.Enabled = False
            Button1.Enabled = False
            Button3.Enabled = False
            Button13.Enabled = False
        End If
    End Sub
    Sub chk_per()


    End Sub
    ''' <summary>
    ''' Proposes the next employee number as the highest existing GID plus one and writes it to
    ''' GID.Text. Any failure, including a missing table or connection error, is swallowed and
    ''' leaves GID.Text unchanged.
    ''' </summary>
    Sub maxid_GID()

        Try

            Dim sql3 As String
            ' GID is converted to INT so the maximum is numeric. Compared as text, "9" would rank
            ' above "10".
            sql3 = "SELECT max(CONVERT(INT, GID)) as GID FROM EmploMain "
            Dim cmd3 As New SqlCommand(sql3, Conn)
            Conn.Open()
            Dim reader3 As SqlDataReader = cmd3.ExecuteReader
            reader3.Read()
            ' Example: with stored GIDs "9" and "41" the query returns 41, so GID.Text becomes 42.
            GID.Text = NZ(reader3("GID")) + 1
            reader3.Close()
            Conn.Close()
        Catch ex As Exception
            ' The connection is closed on failure as well, so the next Conn.Open elsewhere does
            ' not throw on an already open connection.
            Conn.Close()
        End Try

    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Close()
    End Sub
    ' Mono validates every bound box on closing, and an empty number or date box cancels the close.
    Private Sub EmploFile_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
    End Sub
    ''' <summary>
    ''' Adds documents from disk. The checks run in order (mode, add permission, non-empty GID), and
    ''' any failed check shows a message and returns before a file is touched.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If hala.Text = "new" Then
            msgbox_f0("لا يمكن إضافة بيانات فرعية قبل حفظ البيانات الرئيسية للموظف ، قم بالحفظ أولاً ثم أكمل الإدخالات ")

            Exit Sub
        End If
        If U_ULevel = "مستخدم" And U_EmploDocumentsAdd = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(GID.Text) Then
            msgbox_f0("لا يستطيع البرنامج حفظ مستند بدون رقم الموظف")
            Exit Sub

        End If

        ' Clears leftover scratch copies from earlier previews. Files still locked by an open
        ' image are skipped by DeleteFiles.
        DeleteFiles()

        Dim op As New OpenFileDialog

        op.Filter = "All files (*.*)|*.*|All Pdffiles (*.pdf)|*.pdf|Image Files(*.BMP;*.JPG;*.JPeG;*.tif;*.tiff;*.GIF)|*.BMP;*.JPG;*.JPeG;*.tif;*.tiff;*.GIF"
        op.Multiselect = True
        Dim Falefpath2, Falefpath2u As String
        Falefpath2 = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\WorkTemp"
        If op.ShowDialog = Windows.Forms.DialogResult.OK Then


            ' msg.Text acts as a flag for save: "1" for a single pick, so the success message
            ' shows, and "0" for several, so the batch saves without a message per file.
            If op.FileNames.Count > 1 Then
                msg.Text = 0
            ElseIf op.FileNames.Count = 1 Then
                msg.Text = 1
            End If

            Dim file, p1 As String
            For Each file In op.FileNames

                ' Each picked file gets a new GUID name in WorkTemp with its extension kept, so
                ' files with the same name from different folders do not collide. Example:
                ' D:\scan.pdf becomes WorkTemp\<guid>.pdf.
                Falefpath2u = Guid.NewGuid.ToString
                Dim ext As String = Path.GetExtension(file)
                Falefpath2u = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\WorkTemp\" & Falefpath2u & ext
                txt_Descriptions.Text = Path.GetFileName(file)
                System.IO.File.Copy(file, Falefpath2u)
                txt_FileNameUniques.Text = Falefpath2u
                txt_FileName.Text = Path.GetFileName(file)
                ' For the archive kind that Button3_Click maps to "out", a second copy goes into
                ' the archive folder u_arch_path_g under the same GUID file name.
                If u_arch_kind = "خارج قاعدة البيانات" Then

                    p1 = u_arch_path_g & "\" & Path.GetFileName(txt_FileNameUniques.Text)

                    System.IO.File.Copy(file, p1)


                End If
                picedit()
                ' From here to the end of the method, runtime errors are skipped. Image.FromFile
                ' throws on a PDF or other non-image, and the loop still reaches save. The second
                ' assignment replaces the first with the WorkTemp copy.
                On Error Resume Next
                Pic1.Image = Image.FromFile((u_arch_path_g & "\" & Path.GetFileName(txt_FileNameUniques.Text)).Replace("\", "/"))
                Pic1.Image = Image.FromFile(Falefpath2u.Replace("\", "/"))

                ' save reads txt_FileNameUniques, so it must run after that box holds this file's
                ' WorkTemp copy.
                save()

            Next

        End If

        t_open_docs()

    End Sub
    ''' <summary>
    ''' Inserts one Tb_Files row for the file named in txt_FileNameUniques. An empty path shows a
    ''' message and saves nothing. FileNameUnique is stored without its extension, which goes in
    ''' exctenseions, and GetRow later joins the two back together. Example: ...\WorkTemp\ab12.pdf
    ''' is stored as "ab12" and ".pdf".
    ''' </summary>
    Sub save()
        If Trim(txt_FileNameUniques.Text) = "" Then
            cls_massges.DataNoteComplete()
            Exit Sub
        End If

        Dim InFile1 As Byte()

        ' The whole file is read into memory and sent as the files2 value.
        InFile1 = File.ReadAllBytes(txt_FileNameUniques.Text)
        Dim ext As String = Path.GetExtension(txt_FileNameUniques.Text)
        Dim Falefpath2u As String
        Falefpath2u = Guid.NewGuid.ToString
        Falefpath2u = Path.GetFileNameWithoutExtension(txt_FileNameUniques.Text)
        Try
            Dim cms As String
            cms = ""
            cms = cms & " "
            cms = cms & " INSERT INTO [Tb_Files]"
            cms = cms & " ([doc_Id],exctenseions"
            cms = cms & " ,[FileName]"
            cms = cms & " ,[id_ky]"
            cms = cms & " ,[FileNameUnique]"
            cms = cms & " ,[Descriptions]"
            cms = cms & " ,[Date_Add]"
            cms = cms & " ,[Add_user]"
            cms = cms & " ,[emplo_id]"
            cms = cms & " ,[tbl_kind]"
            cms = cms & " ,[tbl_kind2]"
            cms = cms & " ,[lvl]"
            cms = cms & " ,[edara]"
            cms = cms & " ,[kesm]"
            cms = cms & " ,[folder1]"
            cms = cms & " ,[folder2]"
            cms = cms & " ,[folder3]"
            cms = cms & " ,[inout]"
            cms = cms & " ,[files2]"
            cms = cms & "   )"
            cms = cms & "  VALUES "
            cms = cms & " (@doc_Id,@exctenseions "
            cms = cms & " ,@FileName"
            cms = cms & " ,@id_ky"
            cms = cms & " ,@FileNameUnique"
            cms = cms & " ,@Descriptions"
            cms = cms & " ,@Date_Add"
            cms = cms & " ,@Add_user"
            cms = cms & " ,@emplo_id"
            cms = cms & " ,@tbl_kind"
            cms = cms & " ,@tbl_kind2"
            cms = cms & " ,@lvl"
            cms = cms & " ,@edara"
            cms = cms & " ,@kesm"
            cms = cms & " ,@folder1"
            cms = cms & " ,@folder2"
            cms = cms & " ,@folder3"
            cms = cms & " ,@inout"
            cms = cms & " ,@files2"
            cms = cms & " )"
            Dim cmd As New SqlCommand(cms, Conn)
            ' A connection left open elsewhere is closed first, so the Open call below does not
            ' throw.
            If Conn.State = ConnectionState.Open Then Conn.Close()
            cmd.Parameters.Clear()
            cmd.CommandText = cms
            cmd.Parameters.Add("@folder1", SqlDbType.NVarChar).Value = "Emplo"
            cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = GID.Text
            cmd.Parameters.Add("@folder2", SqlDbType.NVarChar).Value = "Archive"
            ' doc_Id is typed Int and takes the text of GID, so a non-numeric GID fails at
            ' execution and ends up in the Catch below.
            cmd.Parameters.Add("@doc_Id", SqlDbType.Int).Value = GID.Text
            cmd.Parameters.Add("@exctenseions", SqlDbType.NVarChar).Value = ext
            cmd.Parameters.Add("@FileName", SqlDbType.NVarChar).Value = "General"
            cmd.Parameters.Add("@FileNameUnique", SqlDbType.NVarChar).Value = Falefpath2u
            cmd.Parameters.Add("@Descriptions", SqlDbType.NVarChar).Value = txt_Descriptions.Text
            cmd.Parameters.Add("@Date_Add", SqlDbType.DateTime).Value = Date.Now
            cmd.Parameters.Add("@Add_user", SqlDbType.NVarChar).Value = emplo_name_in
            cmd.Parameters.Add("@tbl_kind", SqlDbType.NVarChar).Value = "Emplo"
            cmd.Parameters.Add("@tbl_kind2", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@lvl", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@edara", SqlDbType.NVarChar).Value = user_edara
            cmd.Parameters.Add("@kesm", SqlDbType.NVarChar).Value = user_kesm
            cmd.Parameters.Add("@folder3", SqlDbType.NVarChar).Value = folder_p_name.Text
            cmd.Parameters.Add("@inout", SqlDbType.NVarChar).Value = "in"
            cmd.Parameters.Add("@files2", SqlDbType.VarBinary).Value = InFile1
            cmd.Parameters.Add("@emplo_id", SqlDbType.NVarChar).Value = emplo_id
            Conn.Open()
            ' ExecuteNonQuery returns the affected row count, and a non-zero count converts to
            ' True. The message shows only when the msg flag is "1".
            If cmd.ExecuteNonQuery Then
                If msg.Text = 1 Then
                    msgbox_save2n("تم حفظ المستند بنجاح")
                End If
                Conn.Close()
            End If
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' Chooses the viewer from the lower-cased extension of txt_FileNameUniques, so ".JPG" matches
    ''' ".jpg". Images go to Pic1 with rotate and zoom enabled, PDFs go to PdfViewer1 with both
    ''' disabled, and any other type shows morf.jpg from the startup folder. An empty path only
    ''' clears Pic1 and leaves visibility and buttons as they were.
    ''' </summary>
    Sub picedit()
        Pic1.Image = Nothing

        If String.IsNullOrEmpty(txt_FileNameUniques.Text) Then
            Exit Sub
        End If

        Dim ext As String = Path.GetExtension(txt_FileNameUniques.Text).ToLower()


        Select Case ext
            Case ".bmp", ".tif", ".jpeg", ".jpg", ".tiff", ".gif", ".png"
                Pic1.Refresh()
                Pic1.Visible = True
                ' Image.FromFile keeps the source file locked while the image is alive, which is
                ' why DeleteFiles has to skip files in use.
                Pic1.Image = Image.FromFile(txt_FileNameUniques.Text.Replace("\", "/"))
                PdfViewer1.Visible = False
                open_out.Enabled = True
                tad.Enabled = True
                zoom.Enabled = True
            Case ".pdf"

                PdfViewer1.Visible = True
                Pic1.Visible = False
                Pic1.Image = Nothing
                open_out.Enabled = True
                tad.Enabled = False
                zoom.Enabled = False

                PdfViewer1.LoadDocument(txt_FileNameUniques.Text)
            Case Else
                Pic1.Visible = True
                PdfViewer1.Visible = False
                Pic1.Image = Image.FromFile(Application.StartupPath() & "/morf.jpg")
                open_out.Enabled = True
                tad.Enabled = False
                zoom.Enabled = False

        End Select
    End Sub
    ''' <summary>
    ''' Numbers row headers from 1. Example: RowIndex 0 shows "1". It runs for every formatted cell,
    ''' so the numbers follow sorting and reloads.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        DataGridView1.Rows.Item(e.RowIndex).HeaderCell.Value = CStr(e.RowIndex + 1)
    End Sub
    ''' <summary>
    ''' Clicks on headers (index -1) are ignored. The col4 column previews the row and the dell
    ''' column deletes it.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        If DataGridView1.Columns.Item(e.ColumnIndex).Name = "col4" Then
            Dim RowImg As DataGridViewRow
            RowImg = DataGridView1.Rows.Item(e.RowIndex)
            txt_FileName.Text = RowImg.Cells("FileName").Value.ToString
            txt_FileNameUniques.Text = RowImg.Cells("FileNameUnique").Value.ToString
            txt_exctenseions.Text = RowImg.Cells("exctenseions").Value.ToString
            filesave.Text = RowImg.Cells("inout").Value.ToString
            txt_autoId.Text = RowImg.Cells("autoId").Value.ToString
            ' GetRow must run before picedit: it writes the row's bytes to WorkTemp and points
            ' txt_FileNameUniques at that copy, which is the path picedit reads.
            GetRow()
            picedit()
        End If

        If DataGridView1.Columns.Item(e.ColumnIndex).Name = "dell" Then
            If U_ULevel = "مستخدم" And U_EmploDocumentsDell = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub

            End If
            Dim RowDell As DataGridViewRow

            RowDell = DataGridView1.Rows.Item(e.RowIndex)
            txt_autoId.Text = RowDell.Cells("autoId").Value.ToString
            txt_FileName.Text = RowDell.Cells("FileName").Value.ToString
            txt_FileNameUniques.Text = RowDell.Cells("FileNameUnique").Value.ToString
            txt_exctenseions.Text = RowDell.Cells("exctenseions").Value.ToString
            filesave.Text = RowDell.Cells("inout").Value.ToString

            Dim file_open As String
            ' Archive path for "out" rows is the folder plus the stored name plus the extension.
            ' Example: "ab12" and ".pdf" give <u_arch_path4>\ab12.pdf.
            file_open = u_arch_path4 & "\" & txt_FileNameUniques.Text & txt_exctenseions.Text
            Dim cKSQL As String
            msgbox_30("هل أنت متأكد من هذا الإجراء")
            ' Only a Yes answer deletes. The grid is reloaded after either answer.
            If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
                Dim sdaKs As New SqlDataAdapter(cKSQL, Conn)
                Dim ccmd As SqlCommand
                ccmd = New SqlCommand
                ccmd.Connection = Conn

                ccmd.CommandType = CommandType.Text
                ccmd.CommandText = "DELETE FROM Tb_Files WHERE autoId=@autoId"
                ccmd.Parameters.AddWithValue("@autoId", txt_autoId.Text)
                Conn.Open()

                If ccmd.ExecuteNonQuery Then


                    If filesave.Text = "out" Then
                        ' From here on, runtime errors are skipped, so a missing archive file at
                        ' Kill does not stop the method before Conn.Close.
                        On Error Resume Next
                        Pic1.Image = Nothing
                        Pic1.Refresh()
                        Kill(file_open)
                    End If

                End If

                Conn.Close()
            End If

            t_open_docs()
        End If
    End Sub
    ''' <summary>
    ''' Reloads the grid for the current GID. Without explore permission it returns and leaves the
    ''' grid as it was. Without merge permission only rows with folder2 'Archive' are listed.
    ''' Otherwise every 'Emplo' row for this id_ky is listed.
    ''' </summary>
    Sub t_open_docs()

        If U_ULevel = "مستخدم" And U_EmploDocumentsExplor = False Then
            Exit Sub
        End If
        If U_ULevel = "مستخدم" And U_EmploDocumentsMerg = False Then
            ' Single quotes in GID are doubled before being placed in the literal. Example: O'1
            ' becomes 'O''1'.
            SQLstr_docs_Emplo = "SELECT autoId,doc_Id,Descriptions ,FileName,FileNameUnique ,exctenseions,inout FROM Tb_Files WHERE folder1='Emplo' and folder2='Archive' and id_ky='" & GID.Text.Replace("'", "''") & "'"
        Else
            SQLstr_docs_Emplo = "SELECT autoId,doc_Id,Descriptions ,FileName,FileNameUnique ,exctenseions,inout FROM Tb_Files WHERE folder1='Emplo' and id_ky='" & GID.Text.Replace("'", "''") & "'"
        End If
        Dim sda As New SqlDataAdapter(SQLstr_docs_Emplo, Conn)
        Conn.Open()
        ' The dataset is cleared before Fill, so repeated reloads replace the rows instead of
        ' adding to them.
        DataSet1doc.Clear()
        sda.Fill(DataSet1doc, "docs")
        Conn.Close()
        DataGridView1.AutoGenerateColumns = False

        DataGridView1.DataSource = DataSet1doc
        DataGridView1.DataMember = "docs"


        ' Header numbers are set for all rows at once, so they show before any cell is formatted.
        For I As Integer = 0 To DataGridView1.RowCount - 1

            DataGridView1.Rows(I).HeaderCell.Value = CStr(I + 1)

        Next I

    End Sub
    ''' <summary>
    ''' Draws the delete icon over column 0 and the view icon over column 4 on data rows, after the
    ''' default painting. Handled stops the grid from painting those cells again over the icons.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting

        If e.ColumnIndex() = 0 AndAlso e.RowIndex >= 0 Then
            e.Paint(e.CellBounds, DataGridViewPaintParts.All)
            Dim image As Bitmap = My.Resources.delete
            e.Graphics.DrawImage(image, e.CellBounds.Left + 9, e.CellBounds.Top + 3, image.Width, image.Height)
            image.Dispose()
            e.Handled = True
        End If

        If e.ColumnIndex() = 4 AndAlso e.RowIndex >= 0 Then
            e.Paint(e.CellBounds, DataGridViewPaintParts.All)
            Dim image As Bitmap = My.Resources.view
            e.Graphics.DrawImage(image, e.CellBounds.Left + 22, e.CellBounds.Top + 3, image.Width, image.Height)
            image.Dispose()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Loads one Tb_Files row by autoId, writes its files2 bytes to WorkTemp as FileNameUnique plus
    ''' extension, and repoints txt_FileNameUniques at that file. With no matching row, the path and
    ''' OldFileName are cleared.
    ''' </summary>
    Sub GetRow()
        DeleteFiles()
        On Error Resume Next
        Dim idConv As Integer
        ' The conversion to Integer keeps anything but a number out of the query text. If the text
        ' is not numeric, the failed assignment is skipped under On Error Resume Next, idConv
        ' stays 0 and the query looks for autoId 0.
        idConv = (txt_autoId.Text)
        Dim strSql As String = " select * from Tb_Files where autoId=" & idConv
        Dim cmd As New SqlCommand(strSql, Conn)
        Conn.Open()


        Dim Reader As SqlDataReader = cmd.ExecuteReader
        If Not Reader.Read() Then
            txt_FileNameUniques.Text = ""
            OldFileName.Text = ""
            Conn.Close()
            Exit Sub
        End If
        txt_autoId.Text = Reader("autoId").ToString
        txt_FileName.Text = Reader("FileName").ToString
        txt_exctenseions.Text = Reader("exctenseions").ToString
        txt_FileNameUniques.Text = Reader("FileNameUnique").ToString

        ' Example: "ab12" and ".pdf" give <My Documents>\WorkTemp\ab12.pdf.
        Dim serFileD_path As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\WorkTemp\" & txt_FileNameUniques.Text & txt_exctenseions.Text

        File.WriteAllBytes(serFileD_path, CType(Reader("Files2"), Byte()))

        txt_FileNameUniques.Text = serFileD_path

        On Error Resume Next
        ' ReadData writes the same bytes to the same path again.
        ReadData(serFileD_path, CType(Reader("Files2"), Byte()))
        OldFileName.Text = Reader("FileName").ToString

        Conn.Close()


    End Sub
    ''' <summary>
    ''' Writes datat to fileName. FileMode.Create makes the file or truncates an existing one first.
    ''' Errors are skipped, so a locked file is left as it was.
    ''' </summary>
    Sub ReadData(ByVal fileName As String, ByVal datat As Byte())
        On Error Resume Next
        Dim str As New FileStream(fileName, FileMode.Create)
        str.Write(datat, 0, datat.Length)
        str.Close()
        str.Dispose()

    End Sub
    ''' <summary>
    ''' WorkTemp is made at the start (g_mainform). Read-only is cleared
    ''' so Delete can remove the file. Files in use are skipped by the empty catch.
    ''' </summary>
    Sub DeleteFiles()
        Dim fpath As String = ""
        fpath = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\WorkTemp"

        ' GetFiles sits outside the Try, so if WorkTemp is missing the exception goes to the
        ' caller. Only top-level files are listed.
        Dim files As String() = System.IO.Directory.GetFiles(fpath)
        For Each file As String In files
            Try

                Dim fi As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(file)
                fi.IsReadOnly = False

                System.IO.File.Delete(file)
            Catch ex As Exception

            End Try

        Next

    End Sub
    ''' <summary>
    ''' "out" rows open from the archive folder by rebuilt name (GetRow may have made the name a
    ''' full WorkTemp path, so only its file name is kept), and "in" rows open the WorkTemp copy.
    ''' Any other flag does nothing. The file opens with its shell association.
    ''' </summary>
    Private Sub open_out_Click(sender As Object, e As EventArgs) Handles open_out.Click
        If Trim(txt_FileNameUniques.Text) = "" Then
            Exit Sub
        End If


        Dim file_open As String

        If filesave.Text = "out" Then
            ' Example: txt_FileNameUniques "...\WorkTemp\ab12.pdf" with extension ".pdf" opens
            ' <u_arch_path_g>\ab12.pdf.
            file_open = u_arch_path_g & "\" & Path.GetFileNameWithoutExtension(txt_FileNameUniques.Text) & txt_exctenseions.Text
            Process.Start(file_open)
        ElseIf filesave.Text = "in" Then
            Dim ext As String = Path.GetExtension(txt_FileNameUniques.Text)
            Process.Start(txt_FileNameUniques.Text)
        End If
    End Sub

    ''' <summary>
    ''' A double-click on the shown document prints it on one A4 page (report print_k).
    ''' </summary>
    Private Sub Pic1_DoubleClick(sender As Object, e As EventArgs) Handles Pic1.DoubleClick
        ' PDF previews leave Pic1 empty (picedit sets it to Nothing), so they cannot be printed
        ' this way.
        If Pic1.Image Is Nothing Then Exit Sub
        Dim rep As New print_k
        rep.Pic.Image = Pic1.Image
        rep.us.Text = U_UserName
        rep.ShowPreview()
    End Sub

    ''' <summary>
    ''' Toggles Pic1 between CenterImage (actual size) and Zoom (fit), and swaps the button caption
    ''' between its two labels. Any other caption does nothing.
    ''' </summary>
    Private Sub zoom_Click(sender As Object, e As EventArgs) Handles zoom.Click
        If zoom.Text = "تكبير" Then
            Pic1.SizeMode = PictureBoxSizeMode.CenterImage
            zoom.Text = "تصغير"
        ElseIf zoom.Text = "تصغير" Then
            Pic1.SizeMode = PictureBoxSizeMode.Zoom
            zoom.Text = "تكبير"
        End If
    End Sub

    ''' <summary>
    ''' Hands the current employee context to the external Scanner.exe. Each value is written to its
    ''' own text file in My Documents, and each file is overwritten, not appended. All files are
    ''' written before the process starts. Mode and add-permission checks match Button1_Click.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If hala.Text = "new" Then
            msgbox_f0("لا يمكن إضافة بيانات فرعية قبل حفظ البيانات الرئيسية للموظف ، قم بالحفظ أولاً ثم أكمل الإدخالات ")

            Exit Sub
        End If

        If U_ULevel = "مستخدم" And U_EmploDocumentsAdd = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        Dim tbl_knd As System.IO.StreamWriter
        tbl_knd = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\tbl_kind.txt", False)
        tbl_knd.WriteLine("Emplo")
        tbl_knd.Close()

        Dim tbl_knd2 As System.IO.StreamWriter
        tbl_knd2 = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\tbl_kind2.txt", False)
        tbl_knd2.WriteLine("Emplo")
        tbl_knd2.Close()

        Dim doc_id As System.IO.StreamWriter
        doc_id = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\doc_id2.txt", False)
        doc_id.WriteLine(GID.Text)
        doc_id.Close()

        Dim lvl As System.IO.StreamWriter
        lvl = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\lvl.txt", False)
        lvl.WriteLine("")
        lvl.Close()

        Dim fuser_edara As System.IO.StreamWriter
        fuser_edara = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\user_edara.txt", False)
        fuser_edara.WriteLine(user_edara)
        fuser_edara.Close()

        Dim fuser_kesm As System.IO.StreamWriter
        fuser_kesm = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\user_kesm.txt", False)
        fuser_kesm.WriteLine(user_kesm)
        fuser_kesm.Close()

        Dim folder_id2 As System.IO.StreamWriter
        folder_id2 = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\id.txt", False)
        folder_id2.WriteLine(folder_id.Text)
        folder_id2.Close()

        Dim ffolder_w_s As System.IO.StreamWriter
        ffolder_w_s = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\w_s.txt", False)
        ffolder_w_s.WriteLine(folder_w_s.Text)
        ffolder_w_s.Close()

        Dim p_name As System.IO.StreamWriter
        p_name = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\p_name.txt", False)
        p_name.WriteLine(folder_p_name.Text)
        p_name.Close()


        Dim filesav As String
        ' The archive kind maps to "out" or "in". Any other value leaves filesav as Nothing, and
        ' filesave.txt gets an empty line.
        If u_arch_kind = "خارج قاعدة البيانات" Then
            filesav = "out"
        ElseIf u_arch_kind = "InDB" Then
            filesav = "in"
        End If

        Dim ffilesave As System.IO.StreamWriter
        ffilesave = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\filesave.txt", False)
        ffilesave.WriteLine(filesav)
        ffilesave.Close()


        Dim fconn As System.IO.StreamWriter
        fconn = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\conn.txt", False)
        fconn.WriteLine(My.MySettings.Default.contodb)
        fconn.Close()


        Dim id_ky As System.IO.StreamWriter
        id_ky = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\id_ky.txt", False)
        id_ky.WriteLine(GID.Text)
        id_ky.Close()

        Dim femplo_name_in As System.IO.StreamWriter
        femplo_name_in = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\emplo_name_in.txt", False)
        femplo_name_in.WriteLine(emplo_name_in)
        femplo_name_in.Close()


        Dim fp As System.IO.StreamWriter
        fp = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\fpath.txt", False)
        fp.WriteLine(u_arch_path4)
        fp.Close()


        Dim fe As System.IO.StreamWriter
        fe = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\emplo_id.txt", False)
        fe.WriteLine(U_UserID)
        fe.Close()

        Dim fe1 As System.IO.StreamWriter
        fe1 = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\folder1.txt", False)
        fe1.WriteLine("Emplo")
        fe1.Close()

        Dim fe2 As System.IO.StreamWriter
        fe2 = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\folder2.txt", False)
        fe2.WriteLine("Archive")
        fe2.Close()

        Dim p1 As String
        p1 = Application.StartupPath
        ' Process.Start returns without waiting for the scanner, so the grid is not refreshed
        ' here. SimpleButton3 reloads it by hand.
        Process.Start(p1 & "\Scanner.exe")
    End Sub

    ''' <summary>
    ''' Manual reload, used after the external scanner has added rows.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        t_open_docs()
    End Sub

    ''' <summary>
    ''' Rotates the shown image 90 degrees clockwise in memory only. The stored file and row are
    ''' unchanged. With no image, the error is skipped.
    ''' </summary>
    Private Sub tad_Click(sender As Object, e As EventArgs) Handles tad.Click
        On Error Resume Next

        Pic1.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
        Pic1.Refresh()
    End Sub

    ''' <summary>
    ''' Fills the card form from this form's photo, name and job fields. The ID number comes from
    ''' the AttentionNum of an EmploAttention row for this GID whose type contains "هوية".
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        print_Card.Show()
        print_Card.EmploPhotoV.Image = Photo.Image
        print_Card.EmploNameV.Text = ArName.Text
        print_Card.EmploJobV.Text = Job.Text
        print_Card.IDV.Text = NZ(DLookup("AttentionNum", "EmploAttention", "AttentionType like '%" & "هوية" & "%' and EmploGID='" & GID.Text.Replace("'", "''") & "'"))
        print_Card.GIDV.Text = GID.Text

    End Sub

    ' Check Font installation.
    Public Shared Function IsFontInstalled(ByVal FontName As String) As Boolean
        Using testFont As New Drawing.Font(FontName, 10)
            Return String.Compare(FontName, testFont.Name,
               StringComparison.InvariantCultureIgnoreCase) = 0
        End Using
    End Function

End Class

' Composes an email in this form and sends it through Outlook, with attachments, a right-aligned
' text body and optionally the contents of DataGrid1 as an HTML table. Chosen attachments are
' copied into Documents\etsalat, and their paths are kept in Attachment_ListBox and
' AttachmentCollection in the same order. The send button checks the recipient and body, then
' elook builds the HTML, adds the files, sends the message and closes the form. The preview fills
' a resource HTML template and shows it in a browser window. instodb writes one mail_out row per
' semicolon-separated recipient, taking recipient details from hikal by email.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.IO
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Net
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports System.Net.Dns
Imports System.Net.NetworkInformation
Imports System.Media
Imports System.Text

Public Class SendEMail1
    Dim CompanyLogoPath As String
    Dim Mail As New Net.Mail.MailMessage
    ''' <summary>
    ''' Holds the same paths as Attachment_ListBox in the same order; a VB Collection counts from 1,
    ''' which the delete handler relies on.
    ''' </summary>
    Dim AttachmentCollection As New Collection
    Dim MessageContaint As String = My.Resources.HTMLBodyText
    Friend WithEvents SmtpServer As New System.Net.Mail.SmtpClient
    Dim logo As System.Net.Mail.LinkedResource
    Private Sub mailform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The delete button stays off until at least one attachment has been chosen.
        DeleteSelectedAttachment.Enabled = False
    End Sub
    Private Sub SmtpServer_SendCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles SmtpServer.SendCompleted
        'This event will be raised if user cancels the inprocess send method while executing Send Mail Async
        PictureBox1.Visible = False
        Btclose.Enabled = True
        MsgBox("تم إرسال البريد بنجاح ..")
    End Sub
    Private Sub AddNewAttachment_Click(sender As Object, e As EventArgs) Handles AddNewAttachment.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Multiselect = True
        ' Cancelling the dialog keeps the current attachments; a confirmed selection replaces the
        ' whole list rather than adding to it.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        DeleteFiles()
        ' The list holds the copies in etsalat, so it is emptied with the folder.
        Attachment_ListBox.Items.Clear()
        AttachmentCollection.Clear()
        For Each f As String In OpenFileDialog1.FileNames
            ' Each copy keeps its original file name, and overwrite True replaces a same-named
            ' file already in etsalat.
            Dim copy As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\etsalat\" & Path.GetFileName(f)
            File.Copy(f, copy, True)
            Attachment_ListBox.Items.Add(copy)
            AttachmentCollection.Add(copy)
        Next
        DeleteSelectedAttachment.Enabled = True
    End Sub
    ''' <summary>
    ''' Removes every file in Documents\etsalat. The read-only flag is cleared first because
    ''' File.Delete refuses read-only files; a file that still fails is skipped. The folder is made
    ''' at the start (g_mainform).
    ''' </summary>
    Sub DeleteFiles()
        Dim FilesFolderPath As String = ""
        FilesFolderPath = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "etsalat"
        ' Directory.GetFiles is outside the Try, so a missing etsalat folder throws to the caller
        ' instead of being skipped like a single failed file.
        Dim dirs As String() = Directory.GetFiles(FilesFolderPath)
        For Each dir As String In dirs
            Try
                Dim fi As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(dir)
                fi.IsReadOnly = False
                File.Delete(dir)
            Catch ex As Exception
            End Try
        Next
    End Sub
    Private Sub DeleteSelectedAttachment_Click(sender As Object, e As EventArgs) Handles DeleteSelectedAttachment.Click
        Dim Index As Integer
        ' SelectedIndex is -1 when nothing is selected, so the click then changes nothing.
        Index = Attachment_ListBox.SelectedIndex
        If Index >= 0 Then
            Attachment_ListBox.Items.RemoveAt(Index)
            ' The list counts from 0 and the Collection from 1, so selecting the third entry
            ' (Index 2) removes item 3; the copied file stays in etsalat until the next
            ' DeleteFiles.
            AttachmentCollection.Remove(Index + 1)
            If Attachment_ListBox.Items.Count <= 0 Then
                DeleteSelectedAttachment.Enabled = False
            End If
        End If

    End Sub
    Private Sub PreveiwMassege_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreveiwMassege.Click
        Dim MBody As String = "<br>"
        For i As Integer = 0 To MessageBody.Lines.Count - 2
            MBody = MBody & MessageBody.Lines(i) & "<br>"
        Next

        ' The template's MY_LOGO, MY_MAIL_SUBJECT and MY_MESSAGE_BODY_TEXT markers are replaced in
        ' turn; the body that is actually sent is built separately in elook, so layout changes
        ' here do not reach the sent mail.
        Dim Html As String = My.Resources.HTMLBodyText
        Dim CompanyLogo As String

        ' The path is tested with Directory.Exists; when that is false, image.jpg in the startup
        ' folder is shown as the logo.
        If System.IO.Directory.Exists(CompanyLogoPath) = False Then
            CompanyLogo = "<img src='" & Application.StartupPath & "\" & "image.jpg' height='150' width='250'>"
        Else
            CompanyLogo = "<img src='" & CompanyLogoPath & "' height='150' width='250'>"
        End If
        Html = Html.Replace("MY_LOGO", CompanyLogo)
        Html = Html.Replace("MY_MAIL_SUBJECT", MailSubject.Text & "<hr/>")
        Html = Html.Replace("MY_MESSAGE_BODY_TEXT", MBody)

        ' The preview opens in a maximized modal window that is kept off the taskbar; closing it
        ' returns to this form.
        Dim Browser As New WebBrowser
        Browser.DocumentText = Html
        Browser.Dock = DockStyle.Fill
        Dim Form As New Form
        Form.WindowState = FormWindowState.Maximized
        Form.ShowInTaskbar = False
        Form.Controls.Add(Browser)
        Form.ShowDialog(Me)
    End Sub
    Private Sub CancelSendAsync_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelSendAsync.Click
        ' SendAsyncCancel acts on a send started with SendAsync on SmtpServer; the buttons are
        ' then reset so another send or preview can be started.
        SmtpServer.SendAsyncCancel()
        PictureBox1.Visible = False
        SendMassege.Enabled = True
        PreveiwMassege.Enabled = True
        CancelSendAsync.Enabled = False
    End Sub
    Private Sub SendMassege_Click(sender As Object, e As EventArgs) Handles SendMassege.Click
        ' Or evaluates both tests; if either field is empty the send stops here, while text made
        ' only of spaces still passes.
        If String.IsNullOrEmpty(ReseverEmail.Text) Or String.IsNullOrEmpty(MessageBody.Text) Then
            msgbox_f0("يجب تعبئة البيانات الأساسية")
            Exit Sub
        End If
        ' The id_ky value is copied into morfak_nom before elook sends the mail.
        morfak_nom = id_ky.Text
        elook()
    End Sub
    Private Sub instodb()
        ' Records the mail in mail_out, one row per recipient, with sender, recipient details,
        ' subject, body, attachment text and the send date and time.
        If String.IsNullOrEmpty(ReseverEmail.Text) = True Then
            Exit Sub
        End If
        Dim from_u_nom As String
        Dim to_u_nom As String
        Dim to_edara As String
        Dim to_kesm_name As String
        Dim to_emplo_name As String
        Dim heja As Date = GeneralHjDate
        ' GeneralHjDate is stored as a dd/MM/yyyy string in date_out_h, beside the typed date_out
        ' and time_out columns.
        Dim hj_date As String = Format(heja, "dd/MM/yyyy")
        Dim re() As String = ReseverEmail.Text.Split(";"c)
        Dim re2 As String = ""
        Dim failed As Boolean = False
        For x As Int32 = 0 To re.Length - 1
            re2 = re(x)
            from_u_nom = emplo_id
            ' Each recipient costs four DLookup queries: the email finds u_nom in hikal, and that
            ' u_nom finds edara, kesm_name and emplo_name; single quotes are doubled so they stay
            ' inside the SQL literal.
            to_u_nom = DLookup("u_nom", "hikal", "e_email='" & Replace(re2, "'", "''") & "'")
            to_edara = DLookup("edara", "hikal", "u_nom='" & Replace(to_u_nom, "'", "''") & "'")
            to_kesm_name = DLookup("kesm_name", "hikal", "u_nom='" & Replace(to_u_nom, "'", "''") & "'")
            to_emplo_name = DLookup("emplo_name", "hikal", "u_nom='" & Replace(to_u_nom, "'", "''") & "'")
            ' A failed insert for one recipient is noted and the loop goes on; the message below
            ' then reports the failure instead of success.
            Try
                Dim insertCommand As String
                insertCommand = "INSERT INTO mail_out" _
        & " (tabel_kind,id_ky,from_u_nom,to_u_nom,to_edara,to_kesm_name,to_emplo_name,Attachment,ReseverEmail,MailSubject," _
        & "MessageBody,date_out,time_out,date_out_h)" _
        & "values (@tabel_kind,@id_ky,@from_u_nom,@to_u_nom,@to_edara,@to_kesm_name,@to_emplo_name,@Attachment,@ReseverEmail,@MailSubject,@MessageBody,@date_out,@time_out,@date_out_h)"
                Dim cmd As New SqlClient.SqlCommand(insertCommand, Conn)
                ' The shared Conn is opened and closed for each recipient, and it is closed in
                ' both the success and error paths so the next iteration can open it again.
                Conn.Open()
                cmd.Parameters.Add("@tabel_kind", SqlDbType.NVarChar).Value = tabel_kind.EditValue
                cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.EditValue
                cmd.Parameters.Add("@from_u_nom", SqlDbType.NVarChar).Value = from_u_nom
                cmd.Parameters.Add("@to_u_nom", SqlDbType.NVarChar).Value = to_u_nom
                cmd.Parameters.Add("@to_edara", SqlDbType.NVarChar).Value = to_edara
                cmd.Parameters.Add("@to_kesm_name", SqlDbType.NVarChar).Value = to_kesm_name
                cmd.Parameters.Add("@to_emplo_name", SqlDbType.NVarChar).Value = to_emplo_name
                cmd.Parameters.Add("@Attachment", SqlDbType.NVarChar).Value = NZ(Attachment.EditValue)
                cmd.Parameters.Add("@ReseverEmail", SqlDbType.NVarChar).Value = ReseverEmail.EditValue
                cmd.Parameters.Add("@MailSubject", SqlDbType.NVarChar).Value = MailSubject.EditValue
                cmd.Parameters.Add("@MessageBody", SqlDbType.NVarChar).Value = MessageBody.EditValue
                cmd.Parameters.Add("@date_out", SqlDbType.Date).Value = Date.Today.Date
                cmd.Parameters.Add("@time_out", SqlDbType.Time).Value = DateTime.Now.TimeOfDay
                cmd.Parameters.Add("@date_out_h", SqlDbType.NVarChar).Value = hj_date
                cmd.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
                failed = True
            End Try
        Next
        ' One message covers the whole batch, so a single failed row reports the error even when
        ' the other rows were saved.
        If failed Then msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ") Else msgbox_save2n("تم التوثيق بنجاح")
    End Sub

    Private Sub Btclose_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles Btclose.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton2_Click_1(sender As Object, e As EventArgs)

        Try
            Dim h As IPHostEntry = System.Net.Dns.GetHostEntry("www.msn.com")
        Catch ex As Exception
            ' The offline message appears only when the exception text hashes to this exact value;
            ' any other lookup failure is ignored without a message.
            If ex.Message.GetHashCode = 2097666462 Then
                MsgBox("الإنترنت غير متصل ")
            End If
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)


    End Sub
    Private Sub elook()
        Try
            ' Needs Outlook available through COM interop; any failure while creating, filling or
            ' sending the item ends in the Catch below.
            Dim app As Outlook.Application = New Outlook.Application()
            Dim Message As Outlook.MailItem = app.CreateItem(Outlook.OlItemType.olMailItem)
            Message.Importance = Outlook.OlImportance.olImportanceHigh
            ' The recipient text is passed as typed, so several semicolon-separated addresses go
            ' into one message, unlike instodb, which splits them.
            Message.To = ReseverEmail.Text
            ' Get Mail body
            Dim MBody As String = "<br>"
            ' Each line is followed by " <br>" after a leading "<br>": lines "A" and "B" give
            ' "<br>A <br>B <br>".
            For i As Integer = 0 To MessageBody.Lines.Count - 1
                MBody = MBody & MessageBody.Lines(i) & " <br>"
            Next

            Message.Subject = MailSubject.Text
            ' Send attachments if any
            If Attachment_ListBox.Items.Count > 0 Then
                For i As Integer = 0 To Attachment_ListBox.Items.Count - 1
                    ' The attachments are the etsalat copies, so those files must still exist when
                    ' the mail is sent.
                    Message.Attachments.Add(Attachment_ListBox.Items(i))
                Next
            End If
            ' End of sending attachments
            Dim mail_body_table As New StringBuilder
            ' The last grid row is never written, so a table is built only from two rows up: three
            ' grid rows give two table rows, and a single row gives no table.
            If DataGrid1.Rows.Count > 1 Then
                mail_body_table.AppendLine("<html><body><center><table border='1' cellpadding='0' cellspacing='0'>")
                mail_body_table.AppendLine("<tr>")
                For k As Integer = 0 To DataGrid1.Columns.Count - 1
                    mail_body_table.AppendLine("<td align='center' valign='middle'>" & DataGrid1.Columns(k).HeaderText & "</td>")
                Next

                mail_body_table.AppendLine("<tr>")
                For i As Integer = 0 To DataGrid1.Rows.Count - 2
                    mail_body_table.AppendLine("<tr>")
                    For Each cell As DataGridViewCell In DataGrid1.Rows(i).Cells
                        ' Null cells become empty text, and the values are placed into the HTML
                        ' unescaped.
                        mail_body_table.AppendLine("<td align='center' valign='middle'>" & NZ(cell.Value, "") & "</td>")
                    Next cell
                    mail_body_table.AppendLine("</tr>")
                Next
                mail_body_table.AppendLine("</table></center></body></html>")
            End If
            ' Create Message body
            Dim Header As String = ""
            ' The body is put together in this order: the empty header, the text in right-aligned
            ' Verdana, the grid table, a horizontal rule and the grey signature line.
            Dim SPER As String = "<p><table width = 100%><td align = 'right'><font face = 'verdana' size = 3>  " & MBody & "</td></table></p>"
            Dim Footer As String = "<p><hr width = 100%>"
            Dim garvatro As String = "<p><table width = 100%><td align = 'right'><font face = 'Calibri' size = 4 color = '#C0C0C0'><b>GARVATRO Programs</b></td><font face = 'Calibri' size = 4 color = '#C0C0C0'><b>|</b>" & _
                "<font face = 'Calibri' size = 3 color = '#C0C0C0'>هذه الرسالة صادرة من برنامج الاتصالات الإدارية" & _
                "<font face = 'Calibri' size = 4 color = '#C0C0C0'><b>|</b>" & _
                "<font face = 'Calibri' size = 3 color = '#C0C0C0'> </table>"
            Message.HTMLBody = Header & SPER & mail_body_table.ToString & Footer & garvatro
            Message.Send()
            ' The form closes only after Send succeeds; on an error it stays open and the full
            ' exception text is shown.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub Button1_Click_1(sender As Object, e As EventArgs)
        ' Shows each semicolon-separated recipient in its own message box, using the same split as
        ' instodb.
        Dim re() As String = ReseverEmail.Text.Split(";"c)
        Dim re2 As String = ""
        For x As Int32 = 0 To re.Length - 1
            re2 = re(x)
            MsgBox(re2)
        Next
    End Sub
End Class

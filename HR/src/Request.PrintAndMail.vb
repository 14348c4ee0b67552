' Builds a PDF of the current request with a DevExpress report and emails it through Outlook to
' the next approver and, if chosen, to the employee. mail_to_next drives the flow: it reads the
' current approval step, exports the PDF through print_reqestNormal or print_reqestJaz, then looks
' up the next step's approver and address. Sending goes through elook, which reads the shared
' fields MailSubject, MessageBody and EobjMail, so callers set those first. elook attaches the PDF
' from the same Documents\mail path the export wrote, so the export must run before any send. Each
' database step opens and closes the shared Conn itself.
Imports System.IO
Imports System.Data.OleDb
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports System.Text
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.Parameters

Partial Public Class Request
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills a dataset from RequestMain for the request in RequestID, binds its columns to the
    ''' report's fields, writes the result as a PDF/A-3a file and previews it only when
    ''' ReportViewChek is True.
    ''' </summary>
    Sub print_reqestNormal()
        Dim report As New PrintReqestNormal

        report.ReportFooter.Controls.Add(CreateXRTable)
        Dim strSQL As String = ""
        Dim ds As New DataSet
        strSQL = "SELECT * FROM RequestMain "
        strSQL &= " WHERE RequestID = @RequestID"
        strSQL &= " Order By oto"
        ' The request id is passed as a parameter, and rows come ordered by oto. The table name
        ' "Print_in" must match the prefix of every binding path below, or the fields stay empty.
        Dim da As New SqlDataAdapter(strSQL, Conn)
        da.SelectCommand.Parameters.AddWithValue("@RequestID", RequestID.Text)

        ds.Clear()
        da.Fill(ds, "Print_in")
        report.DataAdapter = da
        report.DataMember = "Print_in"
        report.DataSource = ds
        ' The header logo and group names come from global values, not from the request rows.
        report.GroupLogo.Image = DLookup2streem("GroupLogo", "Prop")
        CType(report.GroupArName, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = G_GroupArName
        CType(report.GroupEnName, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = G_GroupEnName
        CType(report.GroupAdress, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = G_GroupAdress

        Dim Bind1 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Print_in.RequestID")
        report.RequestID.DataBindings.Add(Bind1)
        ' The slashes are quoted, so they print literally whatever the culture's date separator
        ' is, and day and month are padded to two digits.
        Dim Bind1_2 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Print_in.RequestDate", "{0:dd'/'MM'/'yyyy}")
        report.RequestDate.DataBindings.Add(Bind1_2)

        Dim Bind2 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Print_in.RequestEmploGID")
        report.RequestEmploGID.DataBindings.Add(Bind2)
        Dim Bind3 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Print_in.RequestEmploArName")
        report.RequestEmploArName.DataBindings.Add(Bind3)
        Dim Bind4 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Print_in.RequestRequestDate", "{0:dd'/'MM'/'yyyy}")
        report.RequestRequestDate.DataBindings.Add(Bind4)
        Dim Bind5 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Print_in.RequestType")
        report.RequestType.DataBindings.Add(Bind5)
        Dim Bind6 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Print_in.RequestText")
        report.RequestText.DataBindings.Add(Bind6)
        ' n0 rounds to whole numbers with group separators, e.g. 12345.6 prints as 12,346 under an
        ' English culture.
        Dim Bind7 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Print_in.SanctionsAmount", "{0:n0}")
        report.SanctionsAmount.DataBindings.Add(Bind7)
        Dim Bind8 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "Print_in.SanctionsCutDate")
        report.SanctionsCutDate.DataBindings.Add(Bind8)

        ' For RequestID "15" this gives Documents\mail\Request15.pdf. elook builds the identical
        ' path to find its attachment, so the two must change together; exporting the same id
        ' again reuses the file name.
        Dim path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\mail" & "\Request" & RequestID.Text & ".pdf"

        Dim pdfOptions As DevExpress.XtraPrinting.PdfExportOptions = report.ExportOptions.Pdf
        pdfOptions.PdfACompatibility = DevExpress.XtraPrinting.PdfACompatibility.PdfA3a
        report.ExportToPdf(path, pdfOptions)
        ' mail_to_next sets ReportViewChek to False before calling, so mailing runs without
        ' opening a preview window.
        If ReportViewChek = True Then report.ShowPreview()
    End Sub
    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click
        maxid_PunishmentID()
    End Sub
    ''' <summary>
    ''' Shows the next punishment number in MaxTblID as one more than the current maximum. CONVERT
    ''' to INT makes the maximum numeric, so "10" ranks above "9". On any error the connection is
    ''' closed and MaxTblID keeps its old text.
    ''' </summary>
    Sub maxid_PunishmentID()
        Try
            Dim strSQL As String
            strSQL = "SELECT max(CONVERT(INT, PunishmentID)) as PunishmentID FROM EmploPunishment"
            Dim cmd As New SqlCommand(strSQL, Conn)
            Conn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            dr.Read()
            MaxTblID.Text = NZ(dr("PunishmentID")) + 1
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    Private Sub elook()
        ' Create the Outlook application by using inline initialization.
        Try
            ' Builds a high-importance mail to EobjMail with subject MailSubject, attaches the
            ' exported PDF and sends it at once. Any exception is shown with its full text in a
            ' message box instead of reaching the caller.
            Dim oApp As New Outlook.Application
            'Create a new mail item.
            Dim oMsg As Outlook.MailItem = oApp.CreateItem(Outlook.OlItemType.olMailItem)

            oMsg.Importance = Outlook.OlImportance.olImportanceHigh

            Dim Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\mail" & "\Request" & RequestID.Text & ".pdf"

            ' Add a recipient.
            oMsg.To = EobjMail

            oMsg.Subject = MailSubject
            oMsg.Attachments.Add(Path)
            Dim sb As New StringBuilder
            ' CDATA XML literals hold the HTML as plain text, and .Value returns it without XML
            ' escaping; this string is an Office empty-paragraph marker used as a line break.
            Dim newline As String = <![CDATA[<o:p></o:p>]]>.Value
            ' The body is a right-aligned greeting, then MessageBody, then the empty sb, a rule, a
            ' footer line and two disclaimers. MessageBody is inserted raw, so callers add their
            ' own <br> tags.
            oMsg.HTMLBody = <![CDATA[<table width = 100%><td align = 'right'><font face = 'verdana' size = 3>السلام عليكم ورحمة الله وبركاته</td></table>]]>.Value & newline & <![CDATA[<p><table width = 100%><td align = 'right'><font face = 'verdana' size = 3>  ]]>.Value & MessageBody & <![CDATA[</td></table></p>]]>.Value & sb.ToString() & <![CDATA[<p><hr width = 100%>]]>.Value & <![CDATA[<p><table width = 100%><td align = 'right'><font face = 'Calibri' size = 2 color = '#C0C0C0'><b>Fabrikam Software</b></td><font face = 'Calibri' size = 2 color = '#C0C0C0'><b>|</b><font face = 'Calibri' size = 2 color = '#C0C0C0'>هذه الرسالة صادرة من برنامج شؤون الموظفين<font face = 'Calibri' size = 2 color = '#C0C0C0'><b>|</b><font face = 'Calibri' size = 2 color = '#C0C0C0'> </table>]]>.Value & <![CDATA[<p><table width = 100%><td align = 'right'><font face = 'Calibri' size = 1 color = '#C0C0C0'>تنويه: هذه الرسالة و مرفقاتها (إن وجدت) تمثل وثيقة سرية قد تحتوي على معلومات تتمتع بحماية وحصانة قانونية. إذا لم تكن الشخص المعني بهذه الرسالة يجب عليك تنبيه المُرسل بخطأ وصولها إليك، و حذف الرسالة و مرفقاتها (إن وجدت) من الحاسب الآلي الخاص بك. ولا يجوز لك نسخ هذه الرسالة أو مرفقاتها (إن وجدت) أو أي جزء منها، أو البوح بمحتوياتها لأي شخص أو استعمالها لأي غرض. علماً بأن الإفادات و الآراء التي تحويها هذه الرسالة تعبر فقط عن رأي المُرسل و ليس بالضرورة رأي مجموعة كونتوسو ولا تتحمل الشركة أي مسؤولية عن الأضرار الناتجة عن هذا البريد </table>]]>.Value & <![CDATA[<p><table width = 100%><td align = 'right'><font face = 'Calibri' size = 1 color = '#C0C0C0'>**Disclaimer: This transmission (including any attachments) may contain confidential information, privileged material (including material protected by the solicitor-client or other applicable privileges), or constitute non-public information. Any use of this information by anyone other than the intended recipient is prohibited. If you have received this transmission in error, please immediately reply to the sender and delete this information from your system. Use, dissemination, distribution, or reproduction of this transmission by unintended recipients is not authorized and may be unlawful. Statements and opinions contained in this message are solely of the sender. Contoso Group does not take any responsibility for the damages resulting from these statements<font face = 'Calibri' size = 1 color = '#C0C0C0'><b>|</b><font face = 'Calibri' size = 1 color = '#C0C0C0'> </table>]]>.Value
            oMsg.Send()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the EMail of the employee whose GID is gid. ExecuteScalar gives Nothing when no row
    ''' matches, and a failed query also leaves Nothing; both become DBNull.Value.
    ''' </summary>
    Private Function LookupEmploEMail(gid As String) As Object
        Dim result As Object = Nothing
        Try
            Dim cmd As New SqlCommand("SELECT EMail FROM EmploMain WHERE GID = @GID", Conn)
            cmd.Parameters.AddWithValue("@GID", gid)
            Conn.Open()
            result = cmd.ExecuteScalar()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        If result Is Nothing Then result = DBNull.Value
        Return result
    End Function
    ''' <summary>
    ''' Mails the request PDF to the employee on the form. It does not export the file itself, so
    ''' the PDF must already exist, as it does when mail_to_next calls this after printing.
    ''' </summary>
    Sub Send_Mail_To_Emplo()
        EmploMail = NZ(LookupEmploEMail(RequestEmploGID.Text))

        MailSubject = "مرفق  " & RequestType.Text & " رقم: " & RequestID.Text & " للموظف " & RequestEmploGID.Text & " : " & RequestEmploArName.Text
        MessageBody = "<br>عناية  : " & RequestEmploArName.Text & " مرفق صورة من الطلب الخاص بكم مع بيان آخر حالة على الطلب <br>"

        EobjMail = EmploMail
        elook()
    End Sub
    Sub mail_to_next()
        '1-This Brog will find "C_EmailToNext"
        C_EmailToNext = False
        ' Cleared first so that a failed lookup cannot reuse an approver from an earlier run;
        ' C_EmailToNext is reset just above for the same reason.
        Next_AprovePositionName = ""
        Next_AproveEmail = ""
        Try
            ' Reads the approval row chosen by Aprove_otoS. If no row matches, reading a column
            ' throws, the catch closes the connection, and C_EmailToNext stays cleared, so no
            ' approver mail goes out.
            Dim strSQL As String = "SELECT * FROM RequestAproves where Aprove_oto = @Aprove_oto"
            Dim cmd As New SqlCommand(strSQL, Conn)
            cmd.Parameters.AddWithValue("@Aprove_oto", Aprove_otoS.Text)
            Conn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            dr.Read()
            C_AproveOrder = dr("AproveOrder").ToString
            C_EmailToNext = dr("EmailToNext").ToString
            dr.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        ' Request types containing this word use print_reqestJaz, all others the normal report.
        ' Either way the PDF is written before any mail below needs it.
        If RequestType.Text.Contains("جزاء") Then
            ReportViewChek = False
            print_reqestJaz()
        Else
            ReportViewChek = False
            print_reqestNormal()
        End If

        If C_EmailToNext = "True" Then
            '2-EmailToNext=true then will find the next position ID
            Dim NextFound As Boolean = False

            Try
                ' Looks for the step after the current one for the same request, e.g. current
                ' AproveOrder 2 gives 3. NextFound becomes True only after every column is read,
                ' so a missing next step leaves it False.
                Dim strSQL As String = "SELECT * FROM RequestAproves where RequestID = @RequestID" & " and AproveOrder = @AproveOrder"
                Dim cmd As New SqlCommand(strSQL, Conn)
                cmd.Parameters.AddWithValue("@RequestID", RequestID.Text)
                cmd.Parameters.AddWithValue("@AproveOrder", CStr(C_AproveOrder + 1))
                Conn.Open()
                Dim dr As SqlDataReader = cmd.ExecuteReader()
                dr.Read()
                Next_AproveOrder = dr("AproveOrder").ToString
                Next_AprovePositionID = dr("AprovePositionID").ToString
                Next_AprovePositionName = dr("AprovePositionName").ToString
                NextFound = True
                dr.Close()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try
            '3-Find the oto depend on PositionID that has been found in step2
            If NextFound Then Next_AproveEmail = NZ(DLookup("EMail", "EmploMain", "PositionID='" & Next_AprovePositionID & "'"))

            '4-if there is oto then the system will send the email
            MailSubject = "مرفق  " & RequestType.Text & " رقم: " & RequestID.Text & " للموظف " & RequestEmploGID.Text & " : " & RequestEmploArName.Text
            ' When no next step or no matching address was found, Next_AproveEmail stays empty and
            ' the send below is skipped, so the final approval step mails no approver.
            MessageBody = "<br>عناية : " & Next_AprovePositionName & " نأمل الاطلاع وإبداء الرأي المناسب  <br>"
            EobjMail = Next_AproveEmail
            If Next_AproveEmail <> "" Then elook()

        End If

        ' The employee copy is independent of the approval chain and is sent even when EmailToNext
        ' is off.
        If MailToEmplo.Checked = True Then Send_Mail_To_Emplo()

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' Clears the chosen employee; assigning 0 leaves the text "0".
        RequestEmploGID.Text = 0
        RequestEmploArName.Text = ""
    End Sub
End Class

' Stand-in for Outlook's interop library: no mail leaves the machine; Send writes each message into an outbox folder
' (environment variable HR_OUTBOX, by default the folder "outbox" under My Documents) so a user can see what was sent.
Namespace Microsoft.Office.Interop.Outlook

    Public Enum OlItemType
        olMailItem = 0
    End Enum

    Public Enum OlImportance
        olImportanceLow = 0
        olImportanceNormal = 1
        olImportanceHigh = 2
    End Enum

    Public Class Application
        Public Function CreateItem(ItemType As OlItemType) As MailItem
            Return New MailItem
        End Function
    End Class

    Public Class Attachments
        Friend ReadOnly Files As New List(Of String)

        Public Sub Add(Source As Object)
            Files.Add(CStr(Source))
        End Sub
    End Class

    Public Class MailItem
        Public Property [To] As String = ""
        Public Property Subject As String = ""
        Public Property HTMLBody As String = ""
        Public Property Importance As OlImportance = OlImportance.olImportanceNormal
        Public ReadOnly Property Attachments As New Attachments

        ' Writes one folder per message: message.txt (recipient, subject, importance, attachments), body.html and
        ' a copy of every attachment.
        Public Sub Send()
            Dim outbox As String = Environment.GetEnvironmentVariable("HR_OUTBOX")
            If String.IsNullOrEmpty(outbox) Then
                outbox = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "outbox")
            End If
            Dim folder As String = Path.Combine(outbox, Date.Now.ToString("yyyyMMdd-HHmmss-fff"))
            Directory.CreateDirectory(folder)
            Dim names As New List(Of String)
            For Each f As String In Attachments.Files
                Dim source As String = f.Replace("\", Path.DirectorySeparatorChar)
                names.Add(Path.GetFileName(source))
                File.Copy(source, Path.Combine(folder, Path.GetFileName(source)), True)
            Next
            File.WriteAllText(Path.Combine(folder, "body.html"), HTMLBody, Text.Encoding.UTF8)
            File.WriteAllLines(Path.Combine(folder, "message.txt"), {
                "To: " & [To],
                "Subject: " & Subject,
                "Importance: " & Importance.ToString(),
                "Attachments: " & String.Join("; ", names)}, Text.Encoding.UTF8)
        End Sub
    End Class

End Namespace

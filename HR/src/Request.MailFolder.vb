Partial Class Request

    ''' <summary>
    ''' Empties MyDocuments\mail, where request PDFs are exported for e-mail. The folder is
    ''' created when missing, since the export writes into it.
    ''' </summary>
    Sub DeleteFilesMail()
        Dim FilesFolderPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\mail"
        My.Computer.FileSystem.CreateDirectory(FilesFolderPath)
        For Each f As String In System.IO.Directory.GetFiles(FilesFolderPath)
            Try
                Dim fi As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(f)
                fi.IsReadOnly = False
                System.IO.File.Delete(f)
            Catch ex As Exception
            End Try
        Next
    End Sub
End Class

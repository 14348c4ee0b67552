''' <summary>
''' Clicking the form's button closes the form, then disposes it.
''' </summary>
Public Class fix_date
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        MyBase.Dispose()
    End Sub
End Class

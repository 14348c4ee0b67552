' Stand-in for DevExpress (PDF viewer), written from the HR callers: shows which document was loaded.

Namespace DevExpress.XtraPdfViewer

    ''' <summary>Shows the path of the document given to LoadDocument.</summary>
    Public Class PdfViewer
        Inherits Control
        Private ReadOnly _label As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}

        Public Sub New()
            Controls.Add(_label)
        End Sub

        Public Sub LoadDocument(path As String)
            _label.Text = "PDF: " & path
        End Sub
    End Class

End Namespace

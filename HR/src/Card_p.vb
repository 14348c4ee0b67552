' Initializes the report's components and converts strings by replacing each digit with a
' character decoded from a two-byte UTF-8 sequence, copying other characters unchanged.
Imports System.Text
Imports DevExpress.XtraReports.UI

Public Class Card_p
    Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub enw_3_Draw(sender As Object, e As DevExpress.XtraReports.UI.DrawEventArgs)

    End Sub
    Public Function ConvertToEasternArabicNumerals(ByVal input As String) As String
        Dim utf8 As New UTF8Encoding()
        Dim decoder As System.Text.Decoder = utf8.GetDecoder()

        Dim convertedChars As StringBuilder = New StringBuilder()
        Dim outputChars As Char() = New Char(0) {}
        Dim bytes As Byte() = New Byte(1) {&HD9, &HA0}

        Dim inputChars As Char() = input.ToCharArray()
        For Each c As Char In inputChars
            If [Char].IsDigit(c) Then
                ' The second byte is 0xA0 plus the digit's value, so '7' gives &HA7.
                bytes(1) = Convert.ToByte(&HA0 + [Char].GetNumericValue(c))
                ' Each pair is complete, so the reused decoder yields exactly one char.
                decoder.GetChars(bytes, 0, 2, outputChars, 0)
                convertedChars.Append(outputChars(0))
            Else
                convertedChars.Append(c)
            End If
        Next
        Return convertedChars.ToString()
    End Function
End Class

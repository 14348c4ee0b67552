''' <summary>
''' Forms only create this; no member of it is called.
''' </summary>
Public Class ClassConvertNO
End Class

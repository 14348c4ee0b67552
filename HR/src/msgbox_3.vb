''' <summary>
''' Yes/No question shown by msgbox_30. Yes or No stays on DialogResult for the caller to read
''' after the dialog closes; closing it any other way leaves Cancel, which callers treat as No.
''' </summary>
Public Class msgbox_3
End Class

''' <summary>
''' The shared connections. cls_general.connect gives them their connection string; each stays
''' closed until a caller opens it and closes it again. ConnString keeps that string for the
''' lookups that open their own connection (an opened connection no longer shows its password).
''' </summary>
Module mod_main
    Public Conn As New SqlConnection
    Public Conn2 As New SqlConnection
    Public Conn3 As New SqlConnection
    Public Conn4 As New SqlConnection
    Public ConnString As String = ""
End Module

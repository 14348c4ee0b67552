Imports System.Data.SqlClient
''' <summary>
''' The shared connections. cls_general.connect gives them their connection string; each stays
''' closed until a caller opens it and closes it again.
''' </summary>
Module mod_main
    Public Conn As New SqlConnection
    Public Conn2 As New SqlConnection
    Public Conn3 As New SqlConnection
    Public Conn4 As New SqlConnection
End Module

''' <summary>
''' The signed-in user, filled by Admin at login.
''' </summary>
Public Class userinfo
    Public Shared User_ID As Integer
    Public Shared user_UId As String = ""
    Public Shared User_Pwd As String = ""
    Public Shared UsrName As String = ""
    Public Shared AllowAdd As Boolean
    Public Shared AlowUpdate As Boolean
    Public Shared allowdelete As Boolean
    Public Shared EditImages As Boolean
    Public Shared users_add_Groups As Integer
End Class

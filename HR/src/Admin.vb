''' <summary>
''' Signs a user in against either the single administrator account stored in the settings table or
''' the Tb_Users table, and fills the shared userinfo record with the identity and permissions that
''' other screens read. On load the form opens the database connection from the contodb setting,
''' unless locking is set, and then caches the settings rows in recSetting, which OK_Click relies
''' on. A match closes the form, while the third failed lookup on the same form instance ends the
''' whole program.
''' </summary>
Public Class Admin
    Private cls_general As New cls_general
    Private cls_message As New Cls_Messages
    ''' <summary>
    ''' Failed-login counter that lasts as long as this form instance and is never reset, so three
    ''' failures in total end the program even if other clicks come in between.
    ''' </summary>
    Dim count As Int32 = 0
    Private Sub OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_ok.Click
        If Trim(Me.txt_userName.Text) = "" Or Trim(Me.txt_Password.Text) = "" Then
            cls_message.DataNoteComplete()
        Else
            ' The administrator path needs a settings row whose two credential columns are not
            ' DBNull; AndAlso between the groups stops the text comparison from running when no
            ' row exists or a column is DBNull.
            If recSetting.Length > 0 AndAlso (Not IsDBNull(recSetting(0)("Adim_Password")) And Not IsDBNull(recSetting(0)("Admin_user"))) AndAlso (Trim(txt_userName.Text) = recSetting(0)("Admin_user") And Trim(txt_Password.Text) = recSetting(0)("Adim_Password")) Then ''' Admin 
                userinfo.User_ID = 0
                userinfo.user_UId = recSetting(0)("Admin_user")
                userinfo.User_Pwd = recSetting(0)("Adim_Password")
                userinfo.AllowAdd = True
                userinfo.AlowUpdate = True
                userinfo.allowdelete = True
                userinfo.EditImages = True
                userinfo.users_add_Groups = 1
                userinfo.UsrName = "Administrator"
            Else

                ' Normal users take users_add_Groups from the first settings row, whereas the
                ' administrator path always sets it to 1.
                If recSetting.Length > 0 Then userinfo.users_add_Groups = recSetting(0)("users_add_Groups")
                ' Single quotes in both inputs are doubled so the typed text stays inside the SQL
                ' string literals.
                Dim strsql As String = "SELECT     Id, UsrName, AllowAdd, AlowUpdate, EditImages,allowdelete, User_Id, User_Pwd FROM         Tb_Users where USER_ID ='" & Replace(Trim(txt_userName.Text), "'", "''") & "' and User_Pwd ='" & Replace(Trim(txt_Password.Text), "'", "''") & "'"
                Dim recuser As DataRow() = cls_general.excute(strsql).Select()
                If recuser.Length > 0 Then
                    userinfo.User_ID = recuser(0)("Id")
                    userinfo.user_UId = recuser(0)("User_Id")

                    userinfo.User_Pwd = recuser(0)("User_Pwd")
                    userinfo.AllowAdd = recuser(0)("AllowAdd")
                    userinfo.AlowUpdate = recuser(0)("AlowUpdate")
                    userinfo.UsrName = recuser(0)("UsrName")
                    userinfo.allowdelete = recuser(0)("allowdelete")
                    userinfo.EditImages = recuser(0)("EditImages")
                Else
                    cls_message.InvaliedUser()
                    count += 1
                    If count = 3 Then
                        End
                    End If
                    Exit Sub

                End If
            End If
            Me.Close()
        End If

    End Sub

    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_cancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' When True, Admin_Load does not open a connection and goes straight to reloading the
    ''' settings.
    ''' </summary>
    Private _locking As Boolean


    Public Property locking() As Boolean
        Get
            Return _locking
        End Get
        Set(ByVal value As Boolean)
            _locking = value
        End Set
    End Property

    Private Sub Admin_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        App_Defualt_Lanquage = App_Arabic_Lanquage
        ''connection 

        If locking = True Then

        Else
            If cls_general.connect(My.MySettings.Default.contodb) = False Then
                cls_message.InvaliedConnections()
                MessageBox.Show("خطا الاتصال بقاعدة البيانات ", "قم بالاتصال بالدعم الفنى لتصحيح  الخطا")
                End
            End If
        End If

        fillSetting()


    End Sub
    Sub fillSetting()

        Dim dt As New DataTable

        recSetting = cls_general.excute("select * from Tb_Setting").Select()


    End Sub

End Class

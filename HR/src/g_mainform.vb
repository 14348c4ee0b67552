Public Class g_mainform

    ''' <summary>
    ''' Shows the sign-in window Admin. Admin fills userinfo only on a good sign-in, so an empty
    ''' user_UId after it closes means nobody signed in.
    ''' </summary>
    Function sign_in(lock As Boolean) As Boolean
        Dim f As New Admin
        f.locking = lock
        userinfo.user_UId = ""
        f.ShowDialog()
        If userinfo.user_UId & "" = "" Then Return False
        load_user(f.txt_userName.Text, f.txt_Password.Text)
        ' Each good sign-in is logged for the users page (userscontrol fill_logs).
        Dim log As New SqlCommand("INSERT INTO logs (user_name, m_name, date_time) VALUES (@user_name, @m_name, GETDATE())", Conn)
        log.Parameters.AddWithValue("@user_name", U_UserName)
        log.Parameters.AddWithValue("@m_name", Environment.MachineName)
        Conn.Open()
        log.ExecuteNonQuery()
        Conn.Close()
        Return True
    End Function

    Private Sub g_mainform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not sign_in(False) Then
            Me.Close()
            Exit Sub
        End If
        load_settings()
        ' The work folders the screens empty and fill: WorkTemp (documents shown or attached) and
        ' etsalat (mail attachments).
        For Each folder As String In {"WorkTemp", "etsalat"}
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & folder)
        Next

        contorolform.TopLevel = False
        contorolform.Dock = DockStyle.Fill
        Panel1.Controls.Add(contorolform)
        contorolform.Show()
    End Sub

    Private Sub g_mainform_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If U_ULevel = "مستخدم" And U_EmploAttentionPupUp = False Then Exit Sub
        show_popup(PupUpCarsAttention, PupUpCarsAttention.Button9)
        show_popup(PupUpAttention, PupUpAttention.Button9)
    End Sub

    ''' <summary>
    ''' The alert pop-ups list their rows and write the counters of contorolform when their
    ''' refresh button (Button9) runs.
    ''' </summary>
    Sub show_popup(f As Form, refresh As Button)
        f.Show()
        f.Activate()
        refresh.PerformClick()
    End Sub

    Sub open_child(f As Form)
        f.MdiParent = Me
        f.Show()
        f.Activate()
    End Sub

    Private Sub All_EmploMenu_Click(sender As Object, e As EventArgs) Handles All_EmploMenu.Click
        open_child(All_Emplo)
    End Sub

    Private Sub BulkInputMenu_Click(sender As Object, e As EventArgs) Handles BulkInputMenu.Click
        open_child(BulkInput)
    End Sub

    Private Sub FinCommutationMenu_Click(sender As Object, e As EventArgs) Handles FinCommutationMenu.Click
        open_child(FinCommutation)
    End Sub

    Private Sub CardDisgnMenu_Click(sender As Object, e As EventArgs) Handles CardDisgnMenu.Click
        open_child(CardDisgn)
    End Sub

    Private Sub ADDPayrollMenu_Click(sender As Object, e As EventArgs) Handles ADDPayrollMenu.Click
        open_child(ADDPayroll)
    End Sub

    Private Sub AllGovSpendingMenu_Click(sender As Object, e As EventArgs) Handles AllGovSpendingMenu.Click
        open_child(AllGovSpending)
    End Sub

    Private Sub BindGovSpendMenu_Click(sender As Object, e As EventArgs) Handles BindGovSpendMenu.Click
        open_child(BindGovSpend)
    End Sub

    Private Sub AllEndFinalMenu_Click(sender As Object, e As EventArgs) Handles AllEndFinalMenu.Click
        open_child(AllEndFinal)
    End Sub

    Private Sub All_AttentionMenu_Click(sender As Object, e As EventArgs) Handles All_AttentionMenu.Click
        open_child(All_Attention)
    End Sub

    Private Sub All_CarsAndLicenMenu_Click(sender As Object, e As EventArgs) Handles All_CarsAndLicenMenu.Click
        open_child(All_CarsAndLicen)
    End Sub

    Private Sub PupUpAttentionMenu_Click(sender As Object, e As EventArgs) Handles PupUpAttentionMenu.Click
        show_popup(PupUpAttention, PupUpAttention.Button9)
    End Sub

    Private Sub PupUpCarsAttentionMenu_Click(sender As Object, e As EventArgs) Handles PupUpCarsAttentionMenu.Click
        show_popup(PupUpCarsAttention, PupUpCarsAttention.Button9)
    End Sub

    Private Sub NewRequestMenu_Click(sender As Object, e As EventArgs) Handles NewRequestMenu.Click
        If U_ULevel = "مستخدم" And U_RequestAdd = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        Dim f As New Request
        f.hala.Text = "new"
        f.hala2.Text = "جديد"
        f.maxid_RequestID()
        open_child(f)
        f.lok_docs()
    End Sub

    Private Sub RequestControlMenu_Click(sender As Object, e As EventArgs) Handles RequestControlMenu.Click
        open_child(RequestControl)
    End Sub

    Private Sub propsMenu_Click(sender As Object, e As EventArgs) Handles propsMenu.Click
        If U_ULevel = "مستخدم" And U_PropEdit <> "True" Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        open_child(props)
    End Sub

    Private Sub SendEMail1Menu_Click(sender As Object, e As EventArgs) Handles SendEMail1Menu.Click
        open_child(SendEMail1)
    End Sub

    Private Sub fix_dateMenu_Click(sender As Object, e As EventArgs) Handles fix_dateMenu.Click
        open_child(fix_date)
    End Sub

    ''' <summary>
    ''' Locks the program behind Admin in its locking mode (no new connection); leaving it without
    ''' signing in ends the program as at the start.
    ''' </summary>
    Private Sub LockMenu_Click(sender As Object, e As EventArgs) Handles LockMenu.Click
        If Not sign_in(True) Then Me.Close()
    End Sub

    Private Sub ExitMenu_Click(sender As Object, e As EventArgs) Handles ExitMenu.Click
        Me.Close()
    End Sub

    ' Mono validates the bound boxes of the open screens too, and an empty number or date box cancels the exit.
    Private Sub g_mainform_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = False
    End Sub
End Class

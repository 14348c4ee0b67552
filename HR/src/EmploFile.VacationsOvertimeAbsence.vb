' Handles the employee form's salary breakdown and its vacation, overtime and absence records. The
' salary boxes' Leave handlers re-total six amounts into SalaryAll, and the transportation percent
' box rescales one of those amounts first. Each fill_list_ method queries one child table by the
' employee's GID and rebuilds a ListView, but only if the user level check and that table's
' explore flag allow it. Add buttons open a preset child form only once the employee is saved,
' edit buttons reopen the selected row by oto, and vacation delete removes the row and then its
' files through deeldocs, all on the shared Conn that each method opens and closes itself.
Imports DevExpress.XtraEditors
Imports System.Data.OleDb


Partial Public Class EmploFile
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Removes every Tb_Files row attached to one record, keyed as attach_docs stores them: the
    ''' record's kind in folder2, its id in doc_Id and this file's GID in id_ky. Any failure is
    ''' swallowed and the connection is closed, so the caller gets no sign that the files were left
    ''' behind.
    ''' </summary>
    Sub deeldocs(tbl As String, id_ky As String)
        Dim SQLstr As String
        Try

            Dim Adp As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(SQLstr, Conn)
            Dim command As SqlClient.SqlCommand
            command = New SqlClient.SqlCommand
            command.Connection = Conn
            command.CommandType = CommandType.Text
            command.CommandText = "DELETE  FROM Tb_Files WHERE folder1='Emplo' and folder2=@tbl and doc_Id=@id_ky and id_ky=@gid"
            command.Parameters.AddWithValue("@tbl", tbl)
            command.Parameters.AddWithValue("@id_ky", id_ky)
            command.Parameters.AddWithValue("@gid", GID.Text)


            ' Conn must be closed when this is called, because Open on an already open connection
            ' throws and lands in the silent Catch; Button21 closes it before calling here for
            ' that reason.
            Conn.Open()
            Dim ir As Integer = command.ExecuteNonQuery()

            Conn.Close()
        Catch ex As Exception
            Conn.Close()

        End Try
    End Sub


    ''' <summary>
    ''' Deletes the files filed under the kind "Contract" for the contract id currently shown in
    ''' Contrct_ContractID.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs)

        Call deeldocs("Contract", Contrct_ContractID.Text)

    End Sub
    ''' <summary>
    ''' Val reads only the leading number of each box and gives 0 for empty or non-numeric text, so
    ''' "3000" basic, "750" housing and four empty boxes give 3750. The Double sum is converted to
    ''' text in SalaryAll.
    ''' </summary>
    Private Sub SalaryBasic_Leave(sender As Object, e As EventArgs) Handles SalaryBasic.Leave
        SalaryAll.Text = NZ(Val(SalaryBasic.Text)) + NZ(Val(SalaryHousing.Text)) + NZ(Val(SalaryTransportation.Text)) + NZ(Val(SalaryFood.Text)) + NZ(Val(SalaryContact.Text)) + NZ(Val(SalaryOther.Text))
    End Sub

    Private Sub SalaryHousing_Leave(sender As Object, e As EventArgs) Handles SalaryHousing.Leave
        SalaryAll.Text = NZ(Val(SalaryBasic.Text)) + NZ(Val(SalaryHousing.Text)) + NZ(Val(SalaryTransportation.Text)) + NZ(Val(SalaryFood.Text)) + NZ(Val(SalaryContact.Text)) + NZ(Val(SalaryOther.Text))
    End Sub

    ''' <summary>
    ''' The transportation amount from before the percent was applied, kept so that each percent is
    ''' applied to that amount and not to an earlier result.
    ''' </summary>
    Private SalaryTransportationBase As Double
    ''' <summary>
    ''' The text this code last wrote into SalaryTransportation; comparing against it tells whether
    ''' the user typed a new amount since.
    ''' </summary>
    Private SalaryTransportationResult As String

    Private Sub SalaryTransportationPer_Leave(sender As Object, e As EventArgs) Handles SalaryTransportationPer.Leave
        ' This replaces the transportation amount with the given percent of its own current value,
        ' then re-totals. For example, 1000 at 25 becomes 250. Leaving this box again reapplies the
        ' percent to the amount it started from.
        If SalaryTransportation.Text <> SalaryTransportationResult Then SalaryTransportationBase = Val(SalaryTransportation.Text)
        ' With base 1000, entering 25 writes 250 and stores "250" as the result. Leaving again
        ' with 50 finds the box still "250", keeps base 1000 and writes 500, not 125. If the user
        ' first types 800, that text differs from "500", so 800 becomes the new base.
        SalaryTransportation.Text = SalaryTransportationBase * Val(SalaryTransportationPer.Text) / 100
        SalaryTransportationResult = SalaryTransportation.Text
        SalaryAll.Text = NZ(Val(SalaryBasic.Text)) + NZ(Val(SalaryHousing.Text)) + NZ(Val(SalaryTransportation.Text)) + NZ(Val(SalaryFood.Text)) + NZ(Val(SalaryContact.Text)) + NZ(Val(SalaryOther.Text))
    End Sub

    Private Sub SalaryTransportation_Leave(sender As Object, e As EventArgs) Handles SalaryTransportation.Leave
        SalaryAll.Text = NZ(Val(SalaryBasic.Text)) + NZ(Val(SalaryHousing.Text)) + NZ(Val(SalaryTransportation.Text)) + NZ(Val(SalaryFood.Text)) + NZ(Val(SalaryContact.Text)) + NZ(Val(SalaryOther.Text))
    End Sub

    Private Sub SalaryFood_Leave(sender As Object, e As EventArgs) Handles SalaryFood.Leave
        SalaryAll.Text = NZ(Val(SalaryBasic.Text)) + NZ(Val(SalaryHousing.Text)) + NZ(Val(SalaryTransportation.Text)) + NZ(Val(SalaryFood.Text)) + NZ(Val(SalaryContact.Text)) + NZ(Val(SalaryOther.Text))
    End Sub

    Private Sub SalaryContact_Leave(sender As Object, e As EventArgs) Handles SalaryContact.Leave
        SalaryAll.Text = NZ(Val(SalaryBasic.Text)) + NZ(Val(SalaryHousing.Text)) + NZ(Val(SalaryTransportation.Text)) + NZ(Val(SalaryFood.Text)) + NZ(Val(SalaryContact.Text)) + NZ(Val(SalaryOther.Text))
    End Sub

    Private Sub SalaryOther_Leave(sender As Object, e As EventArgs) Handles SalaryOther.Leave
        SalaryAll.Text = NZ(Val(SalaryBasic.Text)) + NZ(Val(SalaryHousing.Text)) + NZ(Val(SalaryTransportation.Text)) + NZ(Val(SalaryFood.Text)) + NZ(Val(SalaryContact.Text)) + NZ(Val(SalaryOther.Text))
    End Sub

    ''' <summary>
    ''' Lists only this employee's vacation rows whose MakeEndVacation is 'True', with a fixed label
    ''' string in the second column.
    ''' </summary>
    Public Sub fill_list_VacationsEnd()


        ' A user whose U_ULevel equals this literal and whose explore flag is False gets no
        ' refresh, and the list keeps whatever it showed before.
        If U_ULevel = "مستخدم" And U_EmploVacationsExplor = False Then Exit Sub

        Try
            Me.ListVacationsEnd.Items.Clear()
            ' Conn is opened here and closed on both the success and error paths; if it is already
            ' open, Open throws and the error message box is shown.
            Conn.Open()

            Dim cmd As SqlClient.SqlCommand
            Dim Adp As SqlClient.SqlDataAdapter
            Dim ds As DataSet

            Dim mySQL As String = String.Empty

            mySQL = "Select * from EmploVacations " & " where "
            mySQL = mySQL & " EmploGID =@EmploGID and MakeEndVacation='True'"


            cmd = New SqlClient.SqlCommand(mySQL, Conn)
            ' The rows belong to whichever employee GID holds at call time, so the list must be
            ' refilled after GID changes.
            cmd.Parameters.AddWithValue("@EmploGID", GID.Text)

            Adp = New SqlClient.SqlDataAdapter(cmd)

            ds = New DataSet

            ds.Clear()
            Adp.Fill(ds, "Table1")
            Dim I As Integer = 0

            For I = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                ' Eleven slots (0 to 10) are allocated, and each array becomes one row of columns
                ' in the ListViewItem, with slot 0 as the item text.
                Dim dataArray(10) As String
                dataArray(0) = ds.Tables(0).Rows(I).Item("oto").ToString
                dataArray(1) = "بيان أجازة"
                dataArray(2) = ds.Tables(0).Rows(I).Item("VacationID").ToString
                ' An empty date stays empty; otherwise CDate parses the text and the date is
                ' turned back into a string in the current culture's format for display.
                If String.IsNullOrEmpty(ds.Tables(0).Rows(I).Item("VacationEditDate").ToString) Then dataArray(3) = ds.Tables(0).Rows(I).Item("VacationEditDate").ToString Else dataArray(3) = CDate(ds.Tables(0).Rows(I).Item("VacationEditDate").ToString)
                dataArray(4) = ds.Tables(0).Rows(I).Item("NormalVacationBalanceCut").ToString

                dataArray(5) = ds.Tables(0).Rows(I).Item("EndVacationAmount").ToString
                dataArray(6) = ds.Tables(0).Rows(I).Item("MoveToPayRoll").ToString


                Dim myListItem As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(dataArray)
                ListVacationsEnd.Items.Add(myListItem)
                ListVacationsEnd.EndUpdate()
            Next

            Conn.Close()

        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds ListVacations with every vacation row of this employee. Column 0 is oto and column
    ''' 1 is VacationID, the positions ListVacations_SelectedIndexChanged reads back.
    ''' </summary>
    Public Sub fill_list_Vacations()


        If U_ULevel = "مستخدم" And U_EmploVacationsExplor = False Then Exit Sub

        Try
            Me.ListVacations.Items.Clear()
            Conn.Open()

            Dim cmd As SqlClient.SqlCommand
            Dim Adp As SqlClient.SqlDataAdapter
            Dim ds As DataSet

            Dim mySQL As String = String.Empty

            mySQL = "Select * from EmploVacations " & " where "
            mySQL = mySQL & " EmploGID =@EmploGID"


            cmd = New SqlClient.SqlCommand(mySQL, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", GID.Text)

            Adp = New SqlClient.SqlDataAdapter(cmd)

            ds = New DataSet

            ds.Clear()
            Adp.Fill(ds, "Table1")
            Dim I As Integer = 0

            For I = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                Dim dataArray(10) As String
                dataArray(0) = ds.Tables(0).Rows(I).Item("oto").ToString
                dataArray(1) = ds.Tables(0).Rows(I).Item("VacationID").ToString
                dataArray(2) = ds.Tables(0).Rows(I).Item("VacationEmploSeq").ToString
                dataArray(3) = ds.Tables(0).Rows(I).Item("VacationTtype").ToString
                dataArray(4) = ds.Tables(0).Rows(I).Item("VacationCalculation").ToString

                dataArray(5) = ds.Tables(0).Rows(I).Item("VacationDays").ToString
                If String.IsNullOrEmpty(ds.Tables(0).Rows(I).Item("VacationFromDate").ToString) Then dataArray(6) = ds.Tables(0).Rows(I).Item("VacationFromDate").ToString Else dataArray(6) = CDate(ds.Tables(0).Rows(I).Item("VacationFromDate").ToString)
                If String.IsNullOrEmpty(ds.Tables(0).Rows(I).Item("VacationToDate").ToString) Then dataArray(7) = ds.Tables(0).Rows(I).Item("VacationToDate").ToString Else dataArray(7) = CDate(ds.Tables(0).Rows(I).Item("VacationToDate").ToString)
                ' Only the exact text "False" shows as one literal; any other value, including an
                ' empty or null field, shows as the other.
                If (ds.Tables(0).Rows(I).Item("VacationReturn").ToString = "False") Then dataArray(8) = "لا" Else dataArray(8) = "نعم"
                If String.IsNullOrEmpty(ds.Tables(0).Rows(I).Item("VacationReturnDate").ToString) Then dataArray(9) = ds.Tables(0).Rows(I).Item("VacationReturnDate").ToString Else dataArray(9) = CDate(ds.Tables(0).Rows(I).Item("VacationReturnDate").ToString)

                Dim myListItem As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(dataArray)
                ListVacations.Items.Add(myListItem)
                ListVacations.EndUpdate()
            Next

            Conn.Close()

        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as fill_list_Vacations over EmploOvertime, gated by the overtime explore flag,
    ''' with the date in column 4 and hours and memo after it.
    ''' </summary>
    Public Sub fill_list_Overtime()


        If U_ULevel = "مستخدم" And U_EmploOvertimeExplor = False Then Exit Sub

        Try
            Me.ListOvertime.Items.Clear()
            Conn.Open()

            Dim cmd As SqlClient.SqlCommand
            Dim Adp As SqlClient.SqlDataAdapter
            Dim ds As DataSet

            Dim mySQL As String = String.Empty

            mySQL = "Select * from EmploOvertime " & " where "
            mySQL = mySQL & " EmploGID =@EmploGID"


            cmd = New SqlClient.SqlCommand(mySQL, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", GID.Text)

            Adp = New SqlClient.SqlDataAdapter(cmd)

            ds = New DataSet

            ds.Clear()
            Adp.Fill(ds, "Table1")
            Dim I As Integer = 0

            For I = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                Dim dataArray(10) As String
                dataArray(0) = ds.Tables(0).Rows(I).Item("oto").ToString
                dataArray(1) = ds.Tables(0).Rows(I).Item("OvertimeID").ToString
                dataArray(2) = ds.Tables(0).Rows(I).Item("OvertimeEmploSeq").ToString
                dataArray(3) = ds.Tables(0).Rows(I).Item("OvertimeTtype").ToString

                If String.IsNullOrEmpty(ds.Tables(0).Rows(I).Item("OvertimeDate").ToString) Then dataArray(4) = ds.Tables(0).Rows(I).Item("OvertimeDate").ToString Else dataArray(4) = CDate(ds.Tables(0).Rows(I).Item("OvertimeDate").ToString)

                dataArray(5) = ds.Tables(0).Rows(I).Item("OvertimeHours").ToString

                dataArray(6) = ds.Tables(0).Rows(I).Item("OvertimeMemo").ToString


                Dim myListItem As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(dataArray)
                ListOvertime.Items.Add(myListItem)
                ListOvertime.EndUpdate()
            Next

            Conn.Close()

        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern over EmploAbsence, gated by the absence explore flag. Its error text carries a
    ''' trailing "1", which tells this failure apart from the other three lists.
    ''' </summary>
    Public Sub fill_list_Absence()


        If U_ULevel = "مستخدم" And U_EmploAbsenceExplor = False Then Exit Sub

        Try
            Me.ListAbsence.Items.Clear()
            Conn.Open()

            Dim cmd As SqlClient.SqlCommand
            Dim Adp As SqlClient.SqlDataAdapter
            Dim ds As DataSet

            Dim mySQL As String = String.Empty

            mySQL = "Select * from EmploAbsence " & " where "
            mySQL = mySQL & " EmploGID =@EmploGID"


            cmd = New SqlClient.SqlCommand(mySQL, Conn)
            cmd.Parameters.AddWithValue("@EmploGID", GID.Text)

            Adp = New SqlClient.SqlDataAdapter(cmd)

            ds = New DataSet

            ds.Clear()
            Adp.Fill(ds, "Table1")
            Dim I As Integer = 0

            For I = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                Dim dataArray(10) As String
                dataArray(0) = ds.Tables(0).Rows(I).Item("oto").ToString
                dataArray(1) = ds.Tables(0).Rows(I).Item("AbsenceID").ToString
                dataArray(2) = ds.Tables(0).Rows(I).Item("AbsenceEmploSeq").ToString
                dataArray(3) = ds.Tables(0).Rows(I).Item("AbsenceTtype").ToString
                dataArray(4) = ds.Tables(0).Rows(I).Item("AbsenceCalculation").ToString

                dataArray(5) = ds.Tables(0).Rows(I).Item("AbsenceDays").ToString
                If String.IsNullOrEmpty(ds.Tables(0).Rows(I).Item("AbsenceFromDate").ToString) Then dataArray(6) = ds.Tables(0).Rows(I).Item("AbsenceFromDate").ToString Else dataArray(6) = CDate(ds.Tables(0).Rows(I).Item("AbsenceFromDate").ToString)
                If String.IsNullOrEmpty(ds.Tables(0).Rows(I).Item("AbsenceToDate").ToString) Then dataArray(7) = ds.Tables(0).Rows(I).Item("AbsenceToDate").ToString Else dataArray(7) = CDate(ds.Tables(0).Rows(I).Item("AbsenceToDate").ToString)


                dataArray(8) = ds.Tables(0).Rows(I).Item("AbsenceMemo").ToString


                Dim myListItem As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(dataArray)
                ListAbsence.Items.Add(myListItem)
                ListAbsence.EndUpdate()
            Next

            Conn.Close()

        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى1 ")
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Opens a blank vacation form for this employee. The check on hala blocks this while the
    ''' employee is unsaved, since the child row is keyed by the GID copied in below.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        If hala.Text = "new" Then msgbox_f0("لا يمكن إضافة بيانات فرعية قبل حفظ البيانات الرئيسية للموظف ، قم بالحفظ أولاً ثم أكمل الإدخالات ") : Exit Sub


        If U_ULevel = "مستخدم" And U_EmploVacationsAdd = False Then Call msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub


        Dim f_Pr As New EmploVacations


        f_Pr.hala.Text = "new"
        f_Pr.hala2.Text = "جديد"
        f_Pr.EmploGID.Text = Me.GID.Text
        f_Pr.ArName.Text = Me.ArName.Text
        ' The edit date is taken from ServerDate and not from the local clock.
        f_Pr.VacationEditDate.Text = CStr(ServerDate)


        ' The two maxid calls run before Show, and lok_docs runs after it.
        f_Pr.maxid_VacatinID()
        f_Pr.maxid_VacationEmploSeq()
        f_Pr.Show()
        f_Pr.lok_docs()
        f_Pr.Focus()
    End Sub

    ''' <summary>
    ''' Copies oto and VacationID from the first selected row into hidden fields that the edit and
    ''' delete buttons read. When the selection empties, those fields keep their last values, and On
    ''' Error Resume Next skips any failure while reading the subitems.
    ''' </summary>
    Private Sub ListVacations_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListVacations.SelectedIndexChanged
        On Error Resume Next
        If Me.ListVacations.SelectedItems.Count > 0 Then
            Me.Vacation_oto.Text = Me.ListVacations.SelectedItems(0).SubItems(0).Text
            Me.Vacation_VacationID.Text = Me.ListVacations.SelectedItems(0).SubItems(1).Text

        End If
    End Sub

    ''' <summary>
    ''' Opens the selected vacation in edit mode. The row is chosen by oto, the identifier
    ''' fill_list_Vacations puts in column 0.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If U_ULevel = "مستخدم" And U_EmploVacationsEdit = False Then Call msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub

        If String.IsNullOrEmpty(Vacation_oto.Text) Then msgbox_f0("يرجى اختيار اجازة للتعديل عليه ") : Exit Sub


        Dim EmploOvertimef_Pr As New EmploVacations
        EmploOvertimef_Pr.hala.Text = "edit"
        EmploOvertimef_Pr.hala2.Text = "تعديل"
        EmploOvertimef_Pr.Show()
        ' The query is built by doubling single quotes in the oto text and stored in the shared
        ' SQLstr_EmploVacations field just before t_Open_EmploVacation is called on the already
        ' shown form.
        SQLstr_EmploVacations = "SELECT * FROM EmploVacations WHERE oto='" & Replace(Vacation_oto.Text, "'", "''") & "'"
        EmploOvertimef_Pr.t_Open_EmploVacation()

        EmploOvertimef_Pr.lok_docs()


    End Sub

    ''' <summary>
    ''' Deletes the selected vacation after a Yes on the confirmation dialog, which msgbox_30 shows
    ''' and msgbox_3.DialogResult reports.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click

        If U_ULevel = "مستخدم" And U_EmploVacationsDell = False Then Call msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub


        If String.IsNullOrEmpty(Vacation_oto.Text) Then msgbox_f0("يرجى اختيار اجازة للحذف ") : Exit Sub


        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then


            Dim SQLstr As String
            Try

                Dim Adp As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(SQLstr, Conn)
                Dim command As SqlClient.SqlCommand
                command = New SqlClient.SqlCommand
                command.Connection = Conn
                command.CommandType = CommandType.Text
                ' The row is deleted by oto, while its attached files are keyed by VacationID,
                ' which is why both are captured on selection.
                command.CommandText = "DELETE FROM EmploVacations WHERE oto=@oto"
                command.Parameters.AddWithValue("@oto", Vacation_oto.Text)


                Conn.Open()
                Dim I As Integer = command.ExecuteNonQuery
                ' The connection is closed before deeldocs runs, because deeldocs opens Conn
                ' itself.
                Conn.Close()

                ' ExecuteNonQuery returns the number of deleted rows, so a nonzero count counts as
                ' True. With zero rows, neither the files nor the list are touched and no message
                ' is shown.
                If I Then
                    Call deeldocs("Vacation", Vacation_VacationID.Text)
                    msgbox_save2n("تم حذف الاجازة الذي اخترتها بجميع ملحقاتها")
                    ' The list is refilled so the deleted row disappears, but Vacation_oto keeps
                    ' the deleted row's value until another row is selected.
                    Call fill_list_Vacations()

                End If

            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the name into ExtraEmploName on every change and copies GID into ExtraGID at that
    ''' moment. A later change to GID alone does not reach ExtraGID.
    ''' </summary>
    Private Sub ArName_TextChanged(sender As Object, e As EventArgs) Handles ArName.TextChanged
        Me.ExtraEmploName.Text = Me.ArName.Text
        Me.ExtraGID.Text = Me.GID.Text
    End Sub

    ''' <summary>
    ''' Opens a blank overtime form for this employee, with the same unsaved-employee and permission
    ''' checks as the vacation add button.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click

        If hala.Text = "new" Then msgbox_f0("لا يمكن إضافة بيانات فرعية قبل حفظ البيانات الرئيسية للموظف ، قم بالحفظ أولاً ثم أكمل الإدخالات ") : Exit Sub

        If U_ULevel = "مستخدم" And U_EmploOvertimeAdd = False Then Call msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub


        Dim f_Pr As New EmploOvertime


        f_Pr.hala.Text = "new"
        f_Pr.hala2.Text = "جديد"
        f_Pr.EmploGID.Text = Me.GID.Text
        f_Pr.ArName.Text = Me.ArName.Text

        f_Pr.maxid_OvertimeID()
        f_Pr.maxid_OvertimeEmploSeq()
        f_Pr.Show()
        f_Pr.lok_docs()
        f_Pr.Focus()
    End Sub

    ''' <summary>
    ''' Opens a blank absence form for this employee, with the same checks and the same order of
    ''' maxid calls, Show and lok_docs.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click

        If hala.Text = "new" Then msgbox_f0("لا يمكن إضافة بيانات فرعية قبل حفظ البيانات الرئيسية للموظف ، قم بالحفظ أولاً ثم أكمل الإدخالات ") : Exit Sub

        If U_ULevel = "مستخدم" And U_EmploAbsenceAdd = False Then Call msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub


        Dim f_Pr As New EmploAbsence


        f_Pr.hala.Text = "new"
        f_Pr.hala2.Text = "جديد"
        f_Pr.EmploGID.Text = Me.GID.Text
        f_Pr.ArName.Text = Me.ArName.Text

        f_Pr.maxid_AbsenceID()
        f_Pr.maxid_AbsenceEmploSeq()
        f_Pr.Show()
        f_Pr.lok_docs()
        f_Pr.Focus()
    End Sub

    ''' <summary>
    ''' Opens the overtime row whose oto is in OvertimeID_oto in edit mode, with its query placed in
    ''' the shared SQLstr_EmploOvertime before t_Open_EmploOvertime is called.
    ''' </summary>
    Private Sub Button22_Click_1(sender As Object, e As EventArgs) Handles Button22.Click
        If U_ULevel = "مستخدم" And U_EmploOvertimeEdit = False Then Call msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub

        If String.IsNullOrEmpty(OvertimeID_oto.Text) Then msgbox_f0("يرجى اختيار إضافي للتعديل عليه ") : Exit Sub


        Dim EmploOvertimef_Pr As New EmploOvertime
        EmploOvertimef_Pr.hala.Text = "edit"
        EmploOvertimef_Pr.hala2.Text = "تعديل"
        EmploOvertimef_Pr.Show()
        SQLstr_EmploOvertime = "SELECT * FROM EmploOvertime WHERE oto='" & Replace(OvertimeID_oto.Text, "'", "''") & "'"
        EmploOvertimef_Pr.t_Open_EmploOvertime()

        EmploOvertimef_Pr.lok_docs()
    End Sub

    ''' <summary>
    ''' Opens the absence row whose oto is in Absence_oto in edit mode, with its query placed in the
    ''' shared SQLstr_EmploAbsence before t_Open_EmploAbsence is called.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        If U_ULevel = "مستخدم" And U_EmploAbsenceEdit = False Then Call msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub

        If String.IsNullOrEmpty(Absence_oto.Text) Then msgbox_f0("يرجى اختيار اجازة للتعديل عليه ") : Exit Sub


        Dim EmploAbsencef_Pr As New EmploAbsence
        EmploAbsencef_Pr.hala.Text = "edit"
        EmploAbsencef_Pr.hala2.Text = "تعديل"
        EmploAbsencef_Pr.Show()
        SQLstr_EmploAbsence = "SELECT * FROM EmploAbsence WHERE oto='" & Replace(Absence_oto.Text, "'", "''") & "'"
        EmploAbsencef_Pr.t_Open_EmploAbsence()

        EmploAbsencef_Pr.lok_docs()
    End Sub
End Class

Partial Class EmploEndFinal

    ''' <summary>
    ''' After the settlement, writes the chosen work status and the two stop flags to the
    ''' employee's EmploMain row.
    ''' </summary>
    Sub update_stu()
        ' The update is keyed by GID, so without one there is no row to change.
        If String.IsNullOrEmpty(EmploGID.Text) Then
            msgbox_f0("لم يتم اختيار موظف")
            Exit Sub
        End If
        Try
            ' Only the status and the two flags are written; the settlement itself is left
            ' untouched.
            Dim cmd As New SqlCommand("UPDATE EmploMain SET EmploStatus=@EmploStatus, TurnOffAlerts=@TurnOffAlerts, StopEmployeeSalary=@StopEmployeeSalary WHERE GID=@GID", Conn)
            cmd.Parameters.AddWithValue("@EmploStatus", EmploStatus.Text)
            cmd.Parameters.AddWithValue("@TurnOffAlerts", TurnOffAlerts.Checked)
            cmd.Parameters.AddWithValue("@StopEmployeeSalary", StopEmployeeSalary.Checked)
            cmd.Parameters.AddWithValue("@GID", EmploGID.Text)
            Conn.Open()
            Dim n As Integer = cmd.ExecuteNonQuery()
            Conn.Close()
            ' n is tested as a Boolean, so a GID that matches no row shows no message at all.
            If n Then msgbox_save2n("تم تحديث حالة الموظف")
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub
End Class

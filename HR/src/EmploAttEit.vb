' A form for changing the end date and alert-stop flag of one record in one of four employee
' tables, chosen by TblName and keyed by oto_ky. The new date can come from the date picker, from
' typed entry, or from adding MonthAdd months to EndDate. Each route ends by refreshing
' AttentionToDateH through DateConvert. Button2 checks permission and the date, then maps the
' table to its fixed column names and calls Updat_Atten.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class EmploAttEit

    Private Sub DTP1_ValueChanged_1(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        NewEndDate.Text = Format(CDate(DTP1.Text), "dd/MM/yyyy")

        If NewEndDate.Text <> "  /  /" Then
            If IsDate(NewEndDate.Text) Then
                Dim DateText As String = CStr(CDate(NewEndDate.Text))
                Dim YearText As String = CStr(Year(CDate(DateText)))
                ' The year is compared as text, which matches numeric order for four-digit years;
                ' for example "1445" lies between "1000" and "1800".
                If YearText > "1000" And YearText < "1800" Then AttentionToDateH.Text = Format(CDate(DateText), "dd/MM/yyyy")
            End If
        End If
        AttentionToDateH.Text = Format(CDate(DateConvert(NewEndDate.Text)), "dd/MM/yyyy")
    End Sub

    Private Sub NewEndDate_Leave(sender As Object, e As EventArgs) Handles NewEndDate.Leave
        Call ChekDateFildAndConvert(sender)
        AttentionToDateH.Text = Format(CDate(DateConvert(NewEndDate.Text)), "dd/MM/yyyy")
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Sub Updat_Atten(tbl As String, Fld1 As String, Vald1 As Date, Fld2 As String, Vald2 As Boolean, Fldoto As String,
                     Valdoto As String)
        Try

            ' Each placeholder is the column name prefixed with @, so it matches the parameters
            ' added below.
            Dim inserQuery As String = "UPDATE " & tbl & " SET " & Fld1 & "=@" & Fld1 & "," & Fld2 & "=@" & Fld2 & " WHERE " & Fldoto & "=@" & Fldoto

            Dim command As New SqlCommand(inserQuery, Conn)
            command.Parameters.Add("@" & Fld1, SqlDbType.Date).Value = Vald1
            command.Parameters.Add("@" & Fld2, SqlDbType.Bit).Value = Vald2
            command.Parameters.Add("@" & Fldoto, SqlDbType.Int).Value = Valdoto
            Conn.Open()
            Dim ExcQuery As Integer = command.ExecuteNonQuery
            Conn.Close()

            ' The form closes only if at least one row matched the key; zero rows leaves it open
            ' with no message.
            If ExcQuery <> 0 Then
                msgbox_save2n("تم التحديث بنجاح")
                Me.Close()
            End If
        Catch ex As Exception
            msgbox_30("لم يستطيع البرنامج تحديث المطلوب")
            ' Closing here keeps the shared connection from staying open after a failure, so the
            ' next Open call can succeed.
            Conn.Close()
        End Try
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Only that level is checked against the edit permission; any other level passes straight
        ' through.
        If U_ULevel = "مستخدم" And U_EmploAttentionProsEdit = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If Not IsDate(NewEndDate.Text) Then
            msgbox_f0("تاريخ التحديث غير صالح")
            Exit Sub
        End If

        ' Any table name not listed falls through and nothing is updated.
        Select Case TblName.Text
            Case "EmploContracts"
                Updat_Atten("EmploContracts", "ContractToDate", NewEndDate.Text, "ContractTurnOffAlerts", AttStop.Checked, "oto", oto_ky.Text)
            Case "EmploVacations"
                Updat_Atten("EmploVacations", "VacationToDate", NewEndDate.Text, "VacationTurnOffAlerts", AttStop.Checked, "oto", oto_ky.Text)
            Case "EmploPaymentHousing"
                Updat_Atten("EmploPaymentHousing", "PaymentHousingToDate", NewEndDate.Text, "PaymentHousingTurnOffAlerts", AttStop.Checked, "oto", oto_ky.Text)
            Case "EmploAttention"
                Updat_Atten("EmploAttention", "AttentionToDate", NewEndDate.Text, "AttentionStop", AttStop.Checked, "oto", oto_ky.Text)
        End Select
    End Sub
    Private Sub MonthAdd_SelectedValueChanged(sender As Object, e As EventArgs) Handles MonthAdd.SelectedValueChanged
        If EndDate.Text <> "  /  /" Then

            ' DateAdd clamps to the target month's length, so the 31st of January plus one month
            ' gives the last day of February.
            NewEndDate.Text = Format(DateAdd(DateInterval.Month, CInt(MonthAdd.Text), CDate(EndDate.Text)), "dd/MM/yyyy")
            If IsDate(NewEndDate.Text) Then
                Dim DateText As String = CStr(CDate(NewEndDate.Text))
                Dim YearText As String = CStr(Year(CDate(DateText)))
                If YearText > "1000" And YearText < "1800" Then AttentionToDateH.Text = Format(CDate(DateText), "dd/MM/yyyy")
            End If

        End If
        AttentionToDateH.Text = Format(CDate(DateConvert(NewEndDate.Text)), "dd/MM/yyyy")
    End Sub
End Class

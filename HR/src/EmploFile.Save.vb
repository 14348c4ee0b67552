''' <summary>
''' Button4 "حفظ": writes the employee's file to EmploMain, every column t_Open_Emplo reads back.
''' </summary>
Partial Public Class EmploFile

    ''' <summary>The basic-data columns (page NavP1), each saved from the control of the same name.</summary>
    Const EmploBasicColumns As String = "GID,SpecialID,ArName,EnName,BirthDate,EType,CitizenNo,Nationality,Religion,Qualification" &
        ",WorkType,GropID,GropName,Job,Actualjob,PositionID,PositionName,HiringDate,EOrgID,EOrgArName,EmploStatus" &
        ",LMobile,OMobile,LAdress,OAdress,EMail,OtherInfo,Owner,TurnOffAlerts,CalculatedInRrange,SpecialNeeds,Photo"
    ''' <summary>The financial columns (page NavP2, with the loan instalment and the leave taken before).</summary>
    Const EmploFinancialColumns As String = "CostCenterID,CostCenterName,ContractType,WorkingHours,SalaryBasic,SalaryInsurance" &
        ",SalaryHousing,SalaryTransportationPer,SalaryTransportation,SalaryFood,SalaryContact,SalaryOther,SalaryAll" &
        ",OvertimeAverage,OvertimeSalaryHousing,OvertimeSalaryTransportation,OvertimeSalaryFood,OvertimeSalaryContact,OvertimeSalaryOther" &
        ",AbsenceAverage,AbsenceSalaryHousing,AbsenceSalaryTransportation,AbsenceSalaryFood,AbsenceSalaryContact,AbsenceSalaryOther" &
        ",StopEmployeeSalary,NotPayrollAppearing,HousingPolicy,HousingPolicyPayed,BankName,BankCode,BankAccountNumber,BankIBAN" &
        ",VacationLessYears,VacationSalaryHousing,VacationSalaryTransportation,VacationSalaryFood,VacationSalaryContact,VacationSalaryOther" &
        ",VacationFor5year,VacationForAfter5year,TicketsFull,TicketsHalf,TicketValue,TicketTotal" &
        ",EndServiceLessYears,EndServiceStart,EndServiceAdvancePayment,EndServiceSalaryHousing,EndServiceSalaryTransportation" &
        ",EndServiceSalaryFood,EndServiceSalaryContact,EndServiceSalaryOther,LoanInstallment,NormalVacationTakenBefor"
    ''' <summary>The text columns among them; the other text boxes hold numbers.</summary>
    Const EmploTextColumns As String = ",SpecialID,ArName,EnName,EType,CitizenNo,Nationality,Religion,Qualification,WorkType,GropName" &
        ",Job,Actualjob,PositionName,EOrgArName,EmploStatus,LMobile,OMobile,LAdress,OAdress,EMail,OtherInfo,Owner" &
        ",CostCenterName,ContractType,HousingPolicy,HousingPolicyPayed,BankName,BankCode,BankAccountNumber,BankIBAN,"

    ''' <summary>
    ''' With hala "new" inserts the row and turns the form to edit mode; with "edit" updates it by
    ''' Emplo_oto. The basic columns need the basic right, the financial ones the financial right;
    ''' a new file needs at least the basic one. Then the documents grid is saved.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If String.IsNullOrEmpty(GID.Text) Then
            msgbox_f0("يجب تسجيل رقم الموظف")
            Exit Sub
        End If
        If String.IsNullOrEmpty(ArName.Text) Then
            msgbox_f0("يجب تسجيل اسم الموظف")
            Exit Sub
        End If

        Dim NumTXT As List(Of Control) = New List(Of Control)
        For Each tb As TextBox In FindControlRecursive(NumTXT, Me, GetType(TextBox))
            If tb.Tag = "Num" And String.IsNullOrEmpty(tb.Text) Then
                tb.Text = "0"
            End If
        Next

        Dim cols As New List(Of String)
        If hala.Text = "new" Then
            If U_ULevel = "مستخدم" And U_EmlpoBasicAdd = False Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            cols.AddRange(EmploBasicColumns.Split(","c))
            If Not (U_ULevel = "مستخدم" And U_EmlpoFinancialAdd = False) Then cols.AddRange(EmploFinancialColumns.Split(","c))
            Try
                Dim cmd As New SqlClient.SqlCommand("INSERT INTO EmploMain (" & String.Join(",", cols) & ",UserCreated,DateCreated) values (@" &
                                                    String.Join(",@", cols) & ",@UserCreated,@DateCreated)", Conn)
                Emplo_params(cmd, cols)
                cmd.Parameters.Add("@UserCreated", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateCreated", SqlDbType.DateTime).Value = Date.Now
                Conn.Open()
                If cmd.ExecuteNonQuery() <> 0 Then
                    ' Emplo_oto is read back so the next click updates this row.
                    cmd.CommandText = "SELECT MAX(Emplo_oto) FROM EmploMain"
                    Emplo_oto.Text = cmd.ExecuteScalar
                    Conn.Close()
                    UserCreated.Text = cmd.Parameters("@UserCreated").Value
                    DateCreated.Text = cmd.Parameters("@DateCreated").Value
                    msgbox_save2n("تم الحفظ  بنجاح ")
                    hala.Text = "edit"
                    hala2.Text = "تعديل"
                    reset_butons()
                    save_docs_changes()
                End If
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        ElseIf hala.Text = "edit" Then
            If Not (U_ULevel = "مستخدم" And U_EmlpoBasicEdit = False) Then cols.AddRange(EmploBasicColumns.Split(","c))
            If Not (U_ULevel = "مستخدم" And U_EmlpoFinancialEdit = False) Then cols.AddRange(EmploFinancialColumns.Split(","c))
            If cols.Count = 0 Then
                msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
                Exit Sub
            End If
            Try
                Dim sets As New List(Of String)
                For Each col As String In cols
                    sets.Add(col & "=@" & col)
                Next
                Dim cmd As New SqlClient.SqlCommand("UPDATE EmploMain SET " & String.Join(",", sets) & ",UserModified=@UserModified,DateModified=@DateModified WHERE Emplo_oto=@Emplo_oto", Conn)
                Emplo_params(cmd, cols)
                cmd.Parameters.Add("@UserModified", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@DateModified", SqlDbType.DateTime).Value = Date.Now
                cmd.Parameters.Add("@Emplo_oto", SqlDbType.Int).Value = Emplo_oto.Text
                Conn.Open()
                If cmd.ExecuteNonQuery() <> 0 Then
                    Conn.Close()
                    UserModified.Text = cmd.Parameters("@UserModified").Value
                    DateModified.Text = cmd.Parameters("@DateModified").Value
                    msgbox_save2n("تم التعديل  بنجاح ")
                    save_docs_changes()
                End If
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' One parameter per column, typed by its control the way t_Open_Emplo binds it: a check box
    ''' gives a bit, a date box a date, a NumericUpDown its value, the photo its bytes (each NULL
    ''' when empty), a text column its text, any other box a number.
    ''' </summary>
    Sub Emplo_params(cmd As SqlClient.SqlCommand, cols As List(Of String))
        For Each col As String In cols
            Dim c As Control = Controls.Find(col, True)(0)
            If TypeOf c Is CheckBox Then
                cmd.Parameters.Add("@" & col, SqlDbType.Bit).Value = CType(c, CheckBox).Checked
            ElseIf TypeOf c Is MaskedTextBox Then
                cmd.Parameters.Add("@" & col, SqlDbType.Date).Value = If(IsDate(c.Text), CObj(CDate(c.Text)), DBNull.Value)
            ElseIf TypeOf c Is NumericUpDown Then
                cmd.Parameters.Add("@" & col, SqlDbType.Decimal).Value = CType(c, NumericUpDown).Value
            ElseIf TypeOf c Is PictureBox Then
                Dim img As Image = CType(c, PictureBox).Image
                If img Is Nothing Then
                    cmd.Parameters.Add("@" & col, SqlDbType.VarBinary, -1).Value = DBNull.Value
                Else
                    ' A picture made in memory has no file format of its own and is stored as PNG.
                    Dim fmt As System.Drawing.Imaging.ImageFormat = img.RawFormat
                    If fmt.Guid = System.Drawing.Imaging.ImageFormat.MemoryBmp.Guid Then fmt = System.Drawing.Imaging.ImageFormat.Png
                    Dim ms As New IO.MemoryStream
                    img.Save(ms, fmt)
                    cmd.Parameters.Add("@" & col, SqlDbType.VarBinary, -1).Value = ms.ToArray
                End If
            ElseIf EmploTextColumns.Contains("," & col & ",") Then
                cmd.Parameters.Add("@" & col, SqlDbType.NVarChar).Value = c.Text
            Else
                cmd.Parameters.Add("@" & col, SqlDbType.Decimal).Value = If(IsNumeric(c.Text), CObj(CDec(c.Text)), DBNull.Value)
            End If
        Next
    End Sub
End Class

' Loads one employee query result into a DataSet and binds the form's controls to its EmploMain
' table. It then derives the transportation base, age, service duration and the current month's
' date range from the bound values. If a global flag allows, it fills the related lists, cycles
' the navigation pages and hides pages depending on the user's level and rights. Bindings must be
' added before the derived values are computed, because those steps read the controls' Text. Two
' shared helpers collect every control of an exact type from a control tree.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Public Class EmploFile
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each call builds a new DataSet and adapter, and every binding points at the EmploMain table
    ''' in that DataSet. Any exception not caught locally jumps to the outer handlers, so bindings
    ''' added before the failure stay in place and later steps are skipped.
    ''' </summary>
    Sub t_Open_Emplo()
        Try
            Dim myData As New DataSet
            ' SQLstr_EmploFile and Conn are class members. Fill opens Conn if it is closed and
            ' closes it again afterwards.
            Dim EmploAdapter As New SqlDataAdapter(SQLstr_EmploFile, Conn)

            myData.Clear()
            ' Fill creates table EmploMain with one column per query column. Each binding below
            ' names its column as "EmploMain.<column>", and a name missing from the result makes
            ' that Add throw, which is reported by the General Error handler.
            EmploAdapter.Fill(myData, "EmploMain")

            ' Every binding uses the same DataSet and the same table-qualified path, so they share
            ' one binding manager and all show the same row of EmploMain.
            Me.Emplo_oto.DataBindings.Add("Text", myData, "EmploMain.Emplo_oto")
            'Main
            Me.GID.DataBindings.Add("Text", myData, "EmploMain.GID")
            Me.SpecialID.DataBindings.Add("Text", myData, "EmploMain.SpecialID")
            Me.ArName.DataBindings.Add("Text", myData, "EmploMain.ArName")
            ' ExtraEmploName and ExtraGID are bound to the same columns as ArName and GID, so they
            ' always show the same values as those fields.
            Me.ExtraEmploName.DataBindings.Add("Text", myData, "EmploMain.ArName")
            Me.ExtraGID.DataBindings.Add("Text", myData, "EmploMain.GID")
            Me.EnName.DataBindings.Add("Text", myData, "EmploMain.EnName")
            Me.BirthDate.DataBindings.Add("Text", myData, "EmploMain.BirthDate")
            Me.EType.DataBindings.Add("Text", myData, "EmploMain.EType")
            Me.CitizenNo.DataBindings.Add("Text", myData, "EmploMain.CitizenNo")
            Me.Nationality.DataBindings.Add("Text", myData, "EmploMain.Nationality")
            Me.Religion.DataBindings.Add("Text", myData, "EmploMain.Religion")
            Me.Qualification.DataBindings.Add("Text", myData, "EmploMain.Qualification")
            Me.WorkType.DataBindings.Add("Text", myData, "EmploMain.WorkType")
            Me.GropID.DataBindings.Add("Text", myData, "EmploMain.GropID")
            Me.GropName.DataBindings.Add("Text", myData, "EmploMain.GropName")
            Me.Job.DataBindings.Add("Text", myData, "EmploMain.Job")
            Me.Actualjob.DataBindings.Add("Text", myData, "EmploMain.Actualjob")
            Me.HiringDate.DataBindings.Add("Text", myData, "EmploMain.HiringDate")
            Me.EOrgID.DataBindings.Add("Text", myData, "EmploMain.EOrgID")
            Me.EOrgArName.DataBindings.Add("Text", myData, "EmploMain.EOrgArName")
            Me.EmploStatus.DataBindings.Add("Text", myData, "EmploMain.EmploStatus")
            Me.LMobile.DataBindings.Add("Text", myData, "EmploMain.LMobile")
            Me.OMobile.DataBindings.Add("Text", myData, "EmploMain.OMobile")
            Me.LAdress.DataBindings.Add("Text", myData, "EmploMain.LAdress")
            Me.OAdress.DataBindings.Add("Text", myData, "EmploMain.OAdress")
            Me.EMail.DataBindings.Add("Text", myData, "EmploMain.EMail")
            Me.OtherInfo.DataBindings.Add("Text", myData, "EmploMain.OtherInfo")
            ' These check boxes bind their Checked property, so the column values must convert to
            ' Boolean.
            Me.TurnOffAlerts.DataBindings.Add("Checked", myData, "EmploMain.TurnOffAlerts")
            Me.CalculatedInRrange.DataBindings.Add("Checked", myData, "EmploMain.CalculatedInRrange")
            Me.SpecialNeeds.DataBindings.Add("Checked", myData, "EmploMain.SpecialNeeds")
            ' cost center
            Me.CostCenterID.DataBindings.Add("Text", myData, "EmploMain.CostCenterID")
            Me.CostCenterName.DataBindings.Add("Text", myData, "EmploMain.CostCenterName")


            'Attachments
            Me.Photo.DataBindings.Add("Image", myData, "EmploMain.Photo", True)

            'Record Details
            Me.DateCreated.DataBindings.Add("Text", myData, "EmploMain.DateCreated")
            Me.UserCreated.DataBindings.Add("Text", myData, "EmploMain.UserCreated")
            Me.DateModified.DataBindings.Add("Text", myData, "EmploMain.DateModified")
            Me.UserModified.DataBindings.Add("Text", myData, "EmploMain.UserModified")

            Me.ContractType.DataBindings.Add("Text", myData, "EmploMain.ContractType")
            Me.SalaryBasic.DataBindings.Add("Text", myData, "EmploMain.SalaryBasic")
            Me.SalaryInsurance.DataBindings.Add("Text", myData, "EmploMain.SalaryInsurance")
            Me.SalaryHousing.DataBindings.Add("Text", myData, "EmploMain.SalaryHousing")
            Me.SalaryTransportationPer.DataBindings.Add("Text", myData, "EmploMain.SalaryTransportationPer")
            Me.SalaryTransportation.DataBindings.Add("Text", myData, "EmploMain.SalaryTransportation")
            Me.SalaryFood.DataBindings.Add("Text", myData, "EmploMain.SalaryFood")
            Me.SalaryContact.DataBindings.Add("Text", myData, "EmploMain.SalaryContact")
            Me.SalaryOther.DataBindings.Add("Text", myData, "EmploMain.SalaryOther")
            Me.SalaryAll.DataBindings.Add("Text", myData, "EmploMain.SalaryAll")
            Me.WorkingHours.DataBindings.Add("Text", myData, "EmploMain.WorkingHours")

            ' OvertimeAverage and AbsenceAverage bind to Value rather than Text, so these controls
            ' receive the column as a value instead of a string.
            Me.OvertimeAverage.DataBindings.Add("Value", myData, "EmploMain.OvertimeAverage")
            Me.OvertimeSalaryHousing.DataBindings.Add("Checked", myData, "EmploMain.OvertimeSalaryHousing")
            Me.OvertimeSalaryTransportation.DataBindings.Add("Checked", myData, "EmploMain.OvertimeSalaryTransportation")
            Me.OvertimeSalaryFood.DataBindings.Add("Checked", myData, "EmploMain.OvertimeSalaryFood")
            Me.OvertimeSalaryContact.DataBindings.Add("Checked", myData, "EmploMain.OvertimeSalaryContact")
            Me.OvertimeSalaryOther.DataBindings.Add("Checked", myData, "EmploMain.OvertimeSalaryOther")

            Me.AbsenceAverage.DataBindings.Add("Value", myData, "EmploMain.AbsenceAverage")
            Me.AbsenceSalaryHousing.DataBindings.Add("Checked", myData, "EmploMain.AbsenceSalaryHousing")
            Me.AbsenceSalaryTransportation.DataBindings.Add("Checked", myData, "EmploMain.AbsenceSalaryTransportation")
            Me.AbsenceSalaryFood.DataBindings.Add("Checked", myData, "EmploMain.AbsenceSalaryFood")
            Me.AbsenceSalaryContact.DataBindings.Add("Checked", myData, "EmploMain.AbsenceSalaryContact")
            Me.AbsenceSalaryOther.DataBindings.Add("Checked", myData, "EmploMain.AbsenceSalaryOther")
            Me.StopEmployeeSalary.DataBindings.Add("Checked", myData, "EmploMain.StopEmployeeSalary")
            Me.NotPayrollAppearing.DataBindings.Add("Checked", myData, "EmploMain.NotPayrollAppearing")

            Me.HousingPolicy.DataBindings.Add("Text", myData, "EmploMain.HousingPolicy")
            Me.HousingPolicyPayed.DataBindings.Add("Text", myData, "EmploMain.HousingPolicyPayed")

            Me.BankName.DataBindings.Add("Text", myData, "EmploMain.BankName")
            Me.BankCode.DataBindings.Add("Text", myData, "EmploMain.BankCode")
            Me.BankAccountNumber.DataBindings.Add("Text", myData, "EmploMain.BankAccountNumber")
            Me.BankIBAN.DataBindings.Add("Text", myData, "EmploMain.BankIBAN")

            Me.VacationLessYears.DataBindings.Add("Text", myData, "EmploMain.VacationLessYears")
            Me.VacationSalaryHousing.DataBindings.Add("Checked", myData, "EmploMain.VacationSalaryHousing")
            Me.VacationSalaryTransportation.DataBindings.Add("Checked", myData, "EmploMain.VacationSalaryTransportation")
            Me.VacationSalaryFood.DataBindings.Add("Checked", myData, "EmploMain.VacationSalaryFood")
            Me.VacationSalaryContact.DataBindings.Add("Checked", myData, "EmploMain.VacationSalaryContact")
            Me.VacationSalaryOther.DataBindings.Add("Checked", myData, "EmploMain.VacationSalaryOther")
            Me.VacationFor5year.DataBindings.Add("Text", myData, "EmploMain.VacationFor5year")
            Me.VacationForAfter5year.DataBindings.Add("Text", myData, "EmploMain.VacationForAfter5year")

            Me.TicketsFull.DataBindings.Add("Text", myData, "EmploMain.TicketsFull")
            Me.TicketsHalf.DataBindings.Add("Text", myData, "EmploMain.TicketsHalf")
            Me.TicketValue.DataBindings.Add("Text", myData, "EmploMain.TicketValue")
            Me.TicketTotal.DataBindings.Add("Text", myData, "EmploMain.TicketTotal")

            Me.EndServiceLessYears.DataBindings.Add("Text", myData, "EmploMain.EndServiceLessYears")
            Me.EndServiceStart.DataBindings.Add("Text", myData, "EmploMain.EndServiceStart")
            Me.EndServiceAdvancePayment.DataBindings.Add("Text", myData, "EmploMain.EndServiceAdvancePayment")
            Me.EndServiceSalaryHousing.DataBindings.Add("Checked", myData, "EmploMain.EndServiceSalaryHousing")
            Me.EndServiceSalaryTransportation.DataBindings.Add("Checked", myData, "EmploMain.EndServiceSalaryTransportation")
            Me.EndServiceSalaryFood.DataBindings.Add("Checked", myData, "EmploMain.EndServiceSalaryFood")
            Me.EndServiceSalaryContact.DataBindings.Add("Checked", myData, "EmploMain.EndServiceSalaryContact")
            Me.EndServiceSalaryOther.DataBindings.Add("Checked", myData, "EmploMain.EndServiceSalaryOther")

            Me.LoanInstallment.DataBindings.Add("Text", myData, "EmploMain.LoanInstallment")
            Me.NormalVacationTakenBefor.DataBindings.Add("Text", myData, "EmploMain.NormalVacationTakenBefor")

            Me.PositionID.DataBindings.Add("Text", myData, "EmploMain.PositionID")
            Me.PositionName.DataBindings.Add("Text", myData, "EmploMain.PositionName")
            Me.Owner.DataBindings.Add("Text", myData, "EmploMain.Owner")
            ' The stored transportation amount has its percent applied already: leaving the percent
            ' box keeps it, and a new percent applies to the amount it came from.
            SalaryTransportationResult = SalaryTransportation.Text
            ' Recovers the amount before the percent was applied. For example, a stored amount of
            ' 300 at 60 percent gives 300 * 100 / 60 = 500. Val reads the leading number of the
            ' text and gives 0 for empty text, so a zero or empty percent skips the division and
            ' leaves SalaryTransportationBase as it was.
            If Val(SalaryTransportationPer.Text) <> 0 Then SalaryTransportationBase = Val(SalaryTransportation.Text) * 100 / Val(SalaryTransportationPer.Text)

            Try
                ' Uses the BirthDate text just bound. Any exception from calculateAge is
                ' discarded, so the form still opens and Age keeps its previous text.
                Me.Age.Text = calculateAge(Me.BirthDate.Text)
            Catch
            End Try

            Try
                ' Works the same way as the age step, using the bound HiringDate text, and
                ' discards any exception from calculateServiceDuration.
                Me.ServiceDuration.Text = calculateServiceDuration(Me.HiringDate.Text)
            Catch
            End Try

            ' Builds the first day of the current month from its year, month and day numbers, so
            ' the result does not depend on the current culture's day and month order.
            Me.SFromDate.Text = New Date(DateAndTime.Year(Date.Today), DateAndTime.Month(Date.Today), 1)
            ' The day part is the number of days in the current month, giving the month's last
            ' day. For example, month 2 of a leap year gives day 29. It is built the same way as
            ' the line above.
            Me.SToDate.Text = New Date(DateAndTime.Year(Date.Today), DateAndTime.Month(Date.Today), System.DateTime.DaysInMonth(CInt(Date.Now.Year), CInt(Date.Now.Month)))

            ' When u_LoadListes is False, only the main record and its derived values are shown
            ' and none of the related lists or documents are loaded.
            If GlobalVariables2.u_LoadListes Then
                fill_EmploContracts()
                fill_list_Vacations()
                fill_list_Overtime()
                fill_list_Absence()
                fill_list_Custody()
                fill_list_Decision()
                fill_list_Punishment()
                fill_list_Reward()
                fill_list_Loan()
                fill_list_PaymentHousing()
                fill_list_Checkinout()
                fill_list_Payroll()
                fill_list_Attention()
                fill_GovSpending()
                t_open_docs()
            End If

            ' Each of NavP2, NavP6 and NavP10 becomes the selected page once in turn, and NavP1 is
            ' left selected at the end.
            Me.NavigationPane1.SelectedPage = Me.NavP2
            Me.NavigationPane1.SelectedPage = Me.NavP6
            Me.NavigationPane1.SelectedPage = Me.NavP10
            Me.NavigationPane1.SelectedPage = Me.NavP1

            ' Hides NavP2 only when the user's level equals this exact string and the financial
            ' view right is False. Any other level keeps the page visible whatever that right
            ' says. And evaluates both operands.
            If (GlobalVariables2.U_ULevel = "مستخدم" And GlobalVariables2.U_EmlpoFinancialExplor = False) Then
                Me.NavP2.PageVisible = False
            End If

            ' Uses the same rule with the basic view right, and hides NavP1, the page that was
            ' just selected.
            If (GlobalVariables2.U_ULevel = "مستخدم" And GlobalVariables2.U_EmlpoBasicExplor = False) Then
                Me.NavP1.PageVisible = False
            End If

        Catch ex As SqlException
            ' The SqlException handler comes before the Exception handler because SqlException
            ' derives from Exception. In the other order the general handler would catch every
            ' error.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub


    ''' <summary>
    ''' Walks the tree depth first, adding parent and then each descendant whose runtime type is
    ''' exactly ctrlType. Derived types do not match, because Is compares the Type objects
    ''' themselves. Matches are appended to the caller's list, which is also returned, so a fresh
    ''' list can be passed in and the result used directly. A Nothing parent returns the list
    ''' unchanged.
    ''' </summary>
    Public Shared Function FindControlRecursive(ByVal list As List(Of Control), ByVal parent As Control, ByVal ctrlType As Type) As List(Of Control)
        If parent Is Nothing Then
            Return list
        End If

        If parent.[GetType]() Is ctrlType Then
            list.Add(parent)
        End If

        ' Recursion goes one level deeper for each level of nested containers. Each child's whole
        ' subtree is searched before its next sibling, so matches appear in depth-first order.
        For Each child As Control In parent.Controls
            FindControlRecursive(list, child, ctrlType)
        Next

        Return list
    End Function

    ''' <summary>
    ''' Its body is the same as FindControlRecursive, but it recurses into itself. It returns the
    ''' same exact-type matches in the same depth-first order, appended to the passed list.
    ''' </summary>
    Public Shared Function FindControlHilight(ByVal list As List(Of Control), ByVal parent As Control, ByVal ctrlType As Type) As List(Of Control)
        If parent Is Nothing Then
            Return list
        End If

        If parent.[GetType]() Is ctrlType Then
            list.Add(parent)
        End If

        For Each child As Control In parent.Controls
            FindControlHilight(list, child, ctrlType)
        Next

        Return list
    End Function

End Class

' Loads the users table into DataSet1 and binds each user field and each permission flag to a
' control of the same name, so the form shows one user's record at a time. t_Open_users does the
' work in one pass. It fills the data set through a SqlDataAdapter on the shared Conn, attaches a
' Text or Checked binding for each column, then calls fill_Groups. Every binding uses DataSet1
' with a path starting "users.", so all the controls follow one shared current row. A failure in
' the load, in any binding or in fill_Groups ends in one Catch, which shows a fixed message and
' closes Conn.
Partial Public Class userscontrol
    Inherits System.Windows.Forms.Form

    Sub fil_comp()
    End Sub

    ''' <summary>
    ''' Closes the form; nothing here writes pending edits in the bound controls back to the
    ''' database first.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)

        Me.Close()

    End Sub

    ''' <summary>
    ''' Call once per form instance. Each call adds a new binding to every control, and Windows
    ''' Forms rejects a second binding on the same property of a control with an ArgumentException,
    ''' which lands in the Catch.
    ''' </summary>
    Sub t_Open_users()
        Try

            ' The SQL text comes from GlobalVariables2.SQLstr_users. Fill opens Conn itself if it
            ' is closed and closes it again afterwards, so on success Conn is left in the state it
            ' was found.
            Dim dad As New SqlClient.SqlDataAdapter(GlobalVariables2.SQLstr_users, Conn)
            ' Clear removes the rows of every table in DataSet1 but keeps their schema, so the
            ' Fill below does not add a second copy of each user on top of rows already loaded.
            DataSet1.Clear()
            ' Fill with the name "users" creates or reuses the table of that name. That name is
            ' the first part of every binding path below, so renaming it here means changing all
            ' of them.
            dad.Fill(DataSet1, "users")

            ' The path "users.UserID" means table users, column UserID. All controls bound through
            ' DataSet1 and table users share one CurrencyManager, so moving its Position, for
            ' example from 0 to 1, switches every control to the second user at once.
            UserID.DataBindings.Add("Text", DataSet1, "users.UserID")
            FullName.DataBindings.Add("Text", DataSet1, "users.FullName")
            UserName.DataBindings.Add("Text", DataSet1, "users.UserName")
            ' Text bindings show the column value as a string and, by default, write edited text
            ' back to the row when the control is validated.
            Password.DataBindings.Add("Text", DataSet1, "users.Password")
            Email.DataBindings.Add("Text", DataSet1, "users.Email")
            ' Checked bindings need a column value that converts to Boolean. Any error raised
            ' while adding a binding jumps straight to the Catch, so the bindings after it are
            ' never added.
            Stop0.DataBindings.Add("Checked", DataSet1, "users.Stop0")
            ULevel.DataBindings.Add("Text", DataSet1, "users.ULevel")
            UMobile.DataBindings.Add("Text", DataSet1, "users.UMobile")

            UBakup.DataBindings.Add("Checked", DataSet1, "users.UBakup")

            ' These four single flags stand alone. The groups that follow share a column prefix
            ' per area.
            PropEdit.DataBindings.Add("Checked", DataSet1, "users.PropEdit")
            EmlpoFileExplor.DataBindings.Add("Checked", DataSet1, "users.EmlpoFileExplor")
            PrintBasuc.DataBindings.Add("Checked", DataSet1, "users.PrintBasuc")
            PrintFinancial.DataBindings.Add("Checked", DataSet1, "users.PrintFinancial")

            ' Control names and column names match exactly, including spellings such as Emlpo,
            ' Dell and Explor. A rename therefore has to be made in both the query's columns and
            ' the designer's control names.
            EmlpoBasicExplor.DataBindings.Add("Checked", DataSet1, "users.EmlpoBasicExplor")
            EmlpoBasicAdd.DataBindings.Add("Checked", DataSet1, "users.EmlpoBasicAdd")
            EmlpoBasicEdit.DataBindings.Add("Checked", DataSet1, "users.EmlpoBasicEdit")
            EmlpoBasicDell.DataBindings.Add("Checked", DataSet1, "users.EmlpoBasicDell")

            EmlpoFinancialExplor.DataBindings.Add("Checked", DataSet1, "users.EmlpoFinancialExplor")
            EmlpoFinancialAdd.DataBindings.Add("Checked", DataSet1, "users.EmlpoFinancialAdd")
            EmlpoFinancialEdit.DataBindings.Add("Checked", DataSet1, "users.EmlpoFinancialEdit")
            EmlpoFinancialDell.DataBindings.Add("Checked", DataSet1, "users.EmlpoFinancialDell")

            EmploLicensesExplor.DataBindings.Add("Checked", DataSet1, "users.EmploLicensesExplor")
            EmploLicensesAdd.DataBindings.Add("Checked", DataSet1, "users.EmploLicensesAdd")
            EmploLicensesEdit.DataBindings.Add("Checked", DataSet1, "users.EmploLicensesEdit")
            EmploLicensesDell.DataBindings.Add("Checked", DataSet1, "users.EmploLicensesDell")

            EmploContractsExplor.DataBindings.Add("Checked", DataSet1, "users.EmploContractsExplor")
            EmploContractsAdd.DataBindings.Add("Checked", DataSet1, "users.EmploContractsAdd")
            EmploContractsEdit.DataBindings.Add("Checked", DataSet1, "users.EmploContractsEdit")
            EmploContractsDell.DataBindings.Add("Checked", DataSet1, "users.EmploContractsDell")

            EmploVacationsExplor.DataBindings.Add("Checked", DataSet1, "users.EmploVacationsExplor")
            ' Edit is bound before Add here. The order makes no difference, since each binding is
            ' independent of the others.
            EmploVacationsEdit.DataBindings.Add("Checked", DataSet1, "users.EmploVacationsEdit")
            EmploVacationsAdd.DataBindings.Add("Checked", DataSet1, "users.EmploVacationsAdd")
            EmploVacationsDell.DataBindings.Add("Checked", DataSet1, "users.EmploVacationsDell")

            EmploOvertimeExplor.DataBindings.Add("Checked", DataSet1, "users.EmploOvertimeExplor")
            EmploOvertimeAdd.DataBindings.Add("Checked", DataSet1, "users.EmploOvertimeAdd")
            EmploOvertimeEdit.DataBindings.Add("Checked", DataSet1, "users.EmploOvertimeEdit")
            EmploOvertimeDell.DataBindings.Add("Checked", DataSet1, "users.EmploOvertimeDell")

            EmploAbsenceExplor.DataBindings.Add("Checked", DataSet1, "users.EmploAbsenceExplor")
            EmploAbsenceAdd.DataBindings.Add("Checked", DataSet1, "users.EmploAbsenceAdd")
            EmploAbsenceEdit.DataBindings.Add("Checked", DataSet1, "users.EmploAbsenceEdit")
            EmploAbsenceDell.DataBindings.Add("Checked", DataSet1, "users.EmploAbsenceDell")

            EmploCustodyExplor.DataBindings.Add("Checked", DataSet1, "users.EmploCustodyExplor")
            EmploCustodyAdd.DataBindings.Add("Checked", DataSet1, "users.EmploCustodyAdd")
            EmploCustodyEdit.DataBindings.Add("Checked", DataSet1, "users.EmploCustodyEdit")
            EmploCustodyDell.DataBindings.Add("Checked", DataSet1, "users.EmploCustodyDell")

            EmploDecisionsExplor.DataBindings.Add("Checked", DataSet1, "users.EmploDecisionsExplor")
            EmploDecisionsAdd.DataBindings.Add("Checked", DataSet1, "users.EmploDecisionsAdd")
            EmploDecisionsEdit.DataBindings.Add("Checked", DataSet1, "users.EmploDecisionsEdit")
            EmploDecisionsDell.DataBindings.Add("Checked", DataSet1, "users.EmploDecisionsDell")

            ' This column is spelled EmploRewardEplor, not ...Explor. Paths are matched by exact
            ' name, so changing the spelling on one side only breaks this binding.
            EmploRewardEplor.DataBindings.Add("Checked", DataSet1, "users.EmploRewardEplor")
            EmploRewardAdd.DataBindings.Add("Checked", DataSet1, "users.EmploRewardAdd")
            EmploRewardEdit.DataBindings.Add("Checked", DataSet1, "users.EmploRewardEdit")
            EmploRewardDell.DataBindings.Add("Checked", DataSet1, "users.EmploRewardDell")

            EmploPunishmentExplor.DataBindings.Add("Checked", DataSet1, "users.EmploPunishmentExplor")
            EmploPunishmentAdd.DataBindings.Add("Checked", DataSet1, "users.EmploPunishmentAdd")
            EmploPunishmentEdit.DataBindings.Add("Checked", DataSet1, "users.EmploPunishmentEdit")
            EmploPunishmentDell.DataBindings.Add("Checked", DataSet1, "users.EmploPunishmentDell")

            EmploLoansExplor.DataBindings.Add("Checked", DataSet1, "users.EmploLoansExplor")
            EmploLoansAdd.DataBindings.Add("Checked", DataSet1, "users.EmploLoansAdd")
            EmploLoansEdit.DataBindings.Add("Checked", DataSet1, "users.EmploLoansEdit")
            EmploLoansDell.DataBindings.Add("Checked", DataSet1, "users.EmploLoansDell")

            EmploPaymentHousingExplor.DataBindings.Add("Checked", DataSet1, "users.EmploPaymentHousingExplor")
            EmploPaymentHousingAdd.DataBindings.Add("Checked", DataSet1, "users.EmploPaymentHousingAdd")
            EmploPaymentHousingEdit.DataBindings.Add("Checked", DataSet1, "users.EmploPaymentHousingEdit")
            EmploPaymentHousingDell.DataBindings.Add("Checked", DataSet1, "users.EmploPaymentHousingDell")

            EmploAttendingExplor.DataBindings.Add("Checked", DataSet1, "users.EmploAttendingExplor")
            EmploAttendingAdd.DataBindings.Add("Checked", DataSet1, "users.EmploAttendingAdd")
            EmploAttendingEdit.DataBindings.Add("Checked", DataSet1, "users.EmploAttendingEdit")
            EmploAttendingDell.DataBindings.Add("Checked", DataSet1, "users.EmploAttendingDell")

            EmploPayrollExplor.DataBindings.Add("Checked", DataSet1, "users.EmploPayrollExplor")
            EmploPayrollAdd.DataBindings.Add("Checked", DataSet1, "users.EmploPayrollAdd")
            EmploPayrollEdit.DataBindings.Add("Checked", DataSet1, "users.EmploPayrollEdit")
            EmploPayrollDell.DataBindings.Add("Checked", DataSet1, "users.EmploPayrollDell")

            EmploAttentionExplor.DataBindings.Add("Checked", DataSet1, "users.EmploAttentionExplor")
            EmploAttentionAdd.DataBindings.Add("Checked", DataSet1, "users.EmploAttentionAdd")
            EmploAttentionEdit.DataBindings.Add("Checked", DataSet1, "users.EmploAttentionEdit")
            EmploAttentionDell.DataBindings.Add("Checked", DataSet1, "users.EmploAttentionDell")

            EmploDocumentsExplor.DataBindings.Add("Checked", DataSet1, "users.EmploDocumentsExplor")
            EmploDocumentsAdd.DataBindings.Add("Checked", DataSet1, "users.EmploDocumentsAdd")
            EmploDocumentsEdit.DataBindings.Add("Checked", DataSet1, "users.EmploDocumentsEdit")
            EmploDocumentsDell.DataBindings.Add("Checked", DataSet1, "users.EmploDocumentsDell")
            ' Documents carries a fifth flag, EmploDocumentsMerg, beyond the Explor, Add, Edit and
            ' Dell flags of the other employee areas.
            EmploDocumentsMerg.DataBindings.Add("Checked", DataSet1, "users.EmploDocumentsMerg")

            EmploAttentionProsExplor.DataBindings.Add("Checked", DataSet1, "users.EmploAttentionProsExplor")
            EmploAttentionProsEdit.DataBindings.Add("Checked", DataSet1, "users.EmploAttentionProsEdit")
            ' AttentionPros has only view and edit flags, and EmploAttentionPupUp is a separate
            ' single flag.
            EmploAttentionPupUp.DataBindings.Add("Checked", DataSet1, "users.EmploAttentionPupUp")

            ' Two Text bindings sit among the flags. They follow the same current row as UserID
            ' above.
            UserPositionID.DataBindings.Add("Text", DataSet1, "users.UserPositionID")
            UserPositionName.DataBindings.Add("Text", DataSet1, "users.UserPositionName")
            CarsEplor.DataBindings.Add("Checked", DataSet1, "users.CarsEplor")
            CarsAdd.DataBindings.Add("Checked", DataSet1, "users.CarsAdd")
            CarsEdit.DataBindings.Add("Checked", DataSet1, "users.CarsEdit")
            CarsDell.DataBindings.Add("Checked", DataSet1, "users.CarsDell")
            ' GPayRoll has six flags with Print and Aprove. Request and Sanctions add Aprove and
            ' Spend adds Pind, giving five each instead of the usual four.
            GPayRollExplor.DataBindings.Add("Checked", DataSet1, "users.GPayRollExplor")
            GPayRollAdd.DataBindings.Add("Checked", DataSet1, "users.GPayRollAdd")
            GPayRollEdit.DataBindings.Add("Checked", DataSet1, "users.GPayRollEdit")
            GPayRollDell.DataBindings.Add("Checked", DataSet1, "users.GPayRollDell")
            GPayRollPrint.DataBindings.Add("Checked", DataSet1, "users.GPayRollPrint")
            GPayRollAprove.DataBindings.Add("Checked", DataSet1, "users.GPayRollAprove")
            SpendExplor.DataBindings.Add("Checked", DataSet1, "users.SpendExplor")
            SpendAdd.DataBindings.Add("Checked", DataSet1, "users.SpendAdd")
            SpendEdit.DataBindings.Add("Checked", DataSet1, "users.SpendEdit")
            SpendDell.DataBindings.Add("Checked", DataSet1, "users.SpendDell")
            SpendPind.DataBindings.Add("Checked", DataSet1, "users.SpendPind")
            RequestExplor.DataBindings.Add("Checked", DataSet1, "users.RequestExplor")
            RequestAdd.DataBindings.Add("Checked", DataSet1, "users.RequestAdd")
            RequestEdit.DataBindings.Add("Checked", DataSet1, "users.RequestEdit")
            RequestDell.DataBindings.Add("Checked", DataSet1, "users.RequestDell")
            RequestAprove.DataBindings.Add("Checked", DataSet1, "users.RequestAprove")
            SanctionsExplor.DataBindings.Add("Checked", DataSet1, "users.SanctionsExplor")
            SanctionsAdd.DataBindings.Add("Checked", DataSet1, "users.SanctionsAdd")
            SanctionsEdit.DataBindings.Add("Checked", DataSet1, "users.SanctionsEdit")
            SanctionsDell.DataBindings.Add("Checked", DataSet1, "users.SanctionsDell")
            SanctionsAprove.DataBindings.Add("Checked", DataSet1, "users.SanctionsAprove")
            FinalEndExplor.DataBindings.Add("Checked", DataSet1, "users.FinalEndExplor")
            FinalEndAdd.DataBindings.Add("Checked", DataSet1, "users.FinalEndAdd")
            FinalEndEdit.DataBindings.Add("Checked", DataSet1, "users.FinalEndEdit")
            FinalEndDell.DataBindings.Add("Checked", DataSet1, "users.FinalEndDell")

            ' fill_Groups runs only after every binding was added, and inside the Try, so an error
            ' from it also reaches the Catch below.
            fill_Groups()
        Catch
            ' The Catch names no exception, so any failure from the adapter, the bindings or
            ' fill_Groups gets the same fixed message, and no detail of the cause is kept.
            msgbox_f0("حدث خطأ غير معروف يرجى التدقيق والمحاوله مره أخرى ")
            ' Closes the shared Conn after a failure, whatever state the Fill left it in. On
            ' success Conn is not touched here.
            Conn.Close()
        End Try
    End Sub


End Class

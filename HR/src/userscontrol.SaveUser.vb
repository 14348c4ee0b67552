Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Partial Public Class userscontrol
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the user shown on the form. It inserts a new Users row or updates an existing one,
    ''' depending on the mode text held in hala. Validation runs as a chain of nested If blocks.
    ''' Each failed check shows one message through msgbox_f0 and stops without touching the
    ''' database. Both database paths use the shared connection object mod_main.Conn. Each path
    ''' opens it, closes it on success and in its Catch block, and calls Save_Groups only after the
    ''' Users row has been written.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click

        'حفظ المستخدم

        ' التأكد من أن الشروط متحققة
        If String.IsNullOrEmpty(UserName.Text) Or String.IsNullOrEmpty(ULevel.Text) Or String.IsNullOrEmpty(FullName.Text) Or String.IsNullOrEmpty(Password.Text) Then
            ' UserName, ULevel, FullName and Password must all be non-empty. Or evaluates every
            ' operand, so each text box is read even when an earlier one is already empty. A value
            ' made only of spaces passes, because IsNullOrEmpty does not trim.
            msgbox_f0("يجب كتابة اسم المستخدم وكلمة المرور ومستوى الصلاحية وصلاحية الإطلاع ")
        Else
            If String.IsNullOrEmpty(UserPositionName.Text) Then
                ' UserPositionName is required here, while UserPositionID may be left blank; it is
                ' given a default further down.
                msgbox_f0("لا يمكن حفظ مستخدم بدون الموقع الوظيفي /المسؤولية ")
            Else
                If ListGroup.Items.Count = 0 Then
                    ' At least one entry must be present in ListGroup, so the list is not empty by
                    ' the time Save_Groups runs after a successful write.
                    msgbox_f0("لا يمكن حفظ المستخدم بدون تخصيص المجموعات المسموح بها المسموح بها ")
                Else
                    ' Reads conn.txt from the application's startup folder with code page 1256 and
                    ' strips CRLF pairs, so a trailing line break does not reach
                    ' DecryptConnection, then decrypts the text. The decrypted string is used only
                    ' for the test on the next line; both SQL commands below run on mod_main.Conn.
                    ' This call is outside any Try, so a missing or unreadable file raises out of
                    ' the click handler before anything is saved.
                    Dim conn As String = DecryptConnection(System.IO.File.ReadAllText(Application.StartupPath & "\conn.txt", System.Text.Encoding.GetEncoding(1256)).Replace(vbCrLf, ""))
                    If conn.Contains("db_a2db0f_emplo") Then
                        ' When the decrypted connection string contains that particular database
                        ' name, the password box is emptied. The required-field check has already
                        ' passed at this point, so the INSERT or UPDATE writes the emptied text
                        ' box into the Password column.
                        Password.Text = ""
                    End If
                    ' Each of the four tab pages is selected in turn. Only the last assignment
                    ' decides what stays selected, so Page4 is the page shown after the save
                    ' proceeds or fails.
                    XTabCl1.SelectedTabPage = Page2
                    XTabCl1.SelectedTabPage = Page3
                    XTabCl1.SelectedTabPage = Page1
                    XTabCl1.SelectedTabPage = Page4
                    ' A blank position ID becomes "0" because the @UserPositionID parameter is
                    ' typed Int. An empty string could not be converted when the command executes,
                    ' and that failure would end in the generic error message instead.
                    If String.IsNullOrEmpty(UserPositionID.Text) Then UserPositionID.Text = "0"
                    ' hala carries the form mode as plain text: "new" takes the INSERT path and
                    ' "edit" the UPDATE path. Any other text saves nothing, although the password
                    ' check, the tab switch and the position default above have already run.
                    If hala.Text = "new" Then

                        ' A non-DBNull result from DLookup is treated as meaning the name is
                        ' already taken. Single quotes are doubled so the name stays one SQL
                        ' literal; for example ab'c becomes 'ab''c'. This lookup is outside the
                        ' Try, so an exception from it is not caught by this method.
                        If Not IsDBNull(DLookup("UserName", "Users", "UserName='" & UserName.Text.Replace("'", "''") & "'")) Then

                            ' On a name clash nothing is written, and the form stays open in "new"
                            ' mode so the user can choose another name.
                            msgbox_f0("اسم المستخدم موجود مسبقا ،، يرجى استخدام اسم آخر")

                        Else
                            ' The Try covers building the command, executing it, Save_Groups and
                            ' closing the form. Any exception in these steps ends in one generic
                            ' message, with the connection closed.
                            Try

                                ' The column list and the VALUES list are matched by position.
                                ' Each added permission column therefore needs a name here, a
                                ' placeholder at the same position in VALUES, and a parameter
                                ' below. UserID is taken from the form, not produced by the
                                ' database in this statement. In the vacations group, Edit comes
                                ' before Add in both lists, which keeps them aligned.
                                Dim CountName As String = "INSERT INTO Users (UserID,UserName,FullName,Password,Email,Stop0,ULevel,UMobile,UBakup
                                                ,PropEdit
                                                ,EmlpoFileExplor,PrintBasuc,PrintFinancial 
                                                ,EmlpoBasicExplor,EmlpoBasicAdd,EmlpoBasicEdit,EmlpoBasicDell
                                                ,EmlpoFinancialExplor,EmlpoFinancialAdd,EmlpoFinancialEdit,EmlpoFinancialDell
                                                ,EmploLicensesExplor,EmploLicensesAdd,EmploLicensesEdit,EmploLicensesDell
                                                ,EmploContractsExplor,EmploContractsAdd,EmploContractsEdit,EmploContractsDell
                                                ,EmploVacationsExplor,EmploVacationsEdit,EmploVacationsAdd,EmploVacationsDell
                                                ,EmploOvertimeExplor,EmploOvertimeAdd,EmploOvertimeEdit,EmploOvertimeDell
                                                ,EmploAbsenceExplor,EmploAbsenceAdd,EmploAbsenceEdit,EmploAbsenceDell
                                                ,EmploCustodyExplor,EmploCustodyAdd,EmploCustodyEdit,EmploCustodyDell
                                                ,EmploDecisionsExplor,EmploDecisionsAdd,EmploDecisionsEdit,EmploDecisionsDell
                                                ,EmploRewardEplor,EmploRewardAdd,EmploRewardEdit,EmploRewardDell
                                                ,EmploPunishmentExplor,EmploPunishmentAdd,EmploPunishmentEdit,EmploPunishmentDell
                                                ,EmploLoansExplor,EmploLoansAdd,EmploLoansEdit,EmploLoansDell
                                                ,EmploPaymentHousingExplor,EmploPaymentHousingAdd,EmploPaymentHousingEdit,EmploPaymentHousingDell
                                                ,EmploAttendingExplor,EmploAttendingAdd,EmploAttendingEdit,EmploAttendingDell
                                                ,EmploPayrollExplor,EmploPayrollAdd,EmploPayrollEdit,EmploPayrollDell
                                                ,EmploAttentionExplor,EmploAttentionAdd,EmploAttentionEdit,EmploAttentionDell
                                                ,EmploDocumentsExplor,EmploDocumentsAdd,EmploDocumentsEdit,EmploDocumentsDell,EmploDocumentsMerg
                                                ,EmploAttentionProsExplor,EmploAttentionProsEdit,EmploAttentionPupUp                                        
                                                ,UserPositionID,UserPositionName
                                                ,CarsEplor,CarsAdd,CarsEdit,CarsDell
                                                ,GPayRollExplor,GPayRollAdd,GPayRollEdit,GPayRollDell,GPayRollPrint,GPayRollAprove
                                                ,SpendExplor,SpendAdd,SpendEdit,SpendDell,SpendPind
                                                ,RequestExplor,RequestAdd,RequestEdit,RequestDell,RequestAprove
                                                ,SanctionsExplor,SanctionsAdd,SanctionsEdit,SanctionsDell,SanctionsAprove
                                                ,FinalEndExplor,FinalEndAdd,FinalEndEdit,FinalEndDell
                                  )values (@UserID,@UserName,@FullName,@Password,@Email,@Stop0,@ULevel,@UMobile,@UBakup
                                                ,@PropEdit
                                                ,@EmlpoFileExplor,@PrintBasuc,@PrintFinancial
                                                ,@EmlpoBasicExplor,@EmlpoBasicAdd,@EmlpoBasicEdit,@EmlpoBasicDell
                                                ,@EmlpoFinancialExplor,@EmlpoFinancialAdd,@EmlpoFinancialEdit,@EmlpoFinancialDell
                                                ,@EmploLicensesExplor,@EmploLicensesAdd,@EmploLicensesEdit,@EmploLicensesDell
                                                ,@EmploContractsExplor,@EmploContractsAdd,@EmploContractsEdit,@EmploContractsDell
                                                ,@EmploVacationsExplor,@EmploVacationsEdit,@EmploVacationsAdd,@EmploVacationsDell
                                                ,@EmploOvertimeExplor,@EmploOvertimeAdd,@EmploOvertimeEdit,@EmploOvertimeDell
                                                ,@EmploAbsenceExplor,@EmploAbsenceAdd,@EmploAbsenceEdit,@EmploAbsenceDell
                                                ,@EmploCustodyExplor,@EmploCustodyAdd,@EmploCustodyEdit,@EmploCustodyDell
                                                ,@EmploDecisionsExplor,@EmploDecisionsAdd,@EmploDecisionsEdit,@EmploDecisionsDell
                                                ,@EmploRewardEplor,@EmploRewardAdd,@EmploRewardEdit,@EmploRewardDell
                                                ,@EmploPunishmentExplor,@EmploPunishmentAdd,@EmploPunishmentEdit,@EmploPunishmentDell
                                                ,@EmploLoansExplor,@EmploLoansAdd,@EmploLoansEdit,@EmploLoansDell
                                                ,@EmploPaymentHousingExplor,@EmploPaymentHousingAdd,@EmploPaymentHousingEdit,@EmploPaymentHousingDell
                                                ,@EmploAttendingExplor,@EmploAttendingAdd,@EmploAttendingEdit,@EmploAttendingDell
                                                ,@EmploPayrollExplor,@EmploPayrollAdd,@EmploPayrollEdit,@EmploPayrollDell
                                                ,@EmploAttentionExplor,@EmploAttentionAdd,@EmploAttentionEdit,@EmploAttentionDell
                                                ,@EmploDocumentsExplor,@EmploDocumentsAdd,@EmploDocumentsEdit,@EmploDocumentsDell,@EmploDocumentsMerg
                                                ,@EmploAttentionProsExplor,@EmploAttentionProsEdit,@EmploAttentionPupUp                                        
                                                ,@UserPositionID,@UserPositionName
                                                ,@CarsEplor,@CarsAdd,@CarsEdit,@CarsDell
                                                ,@GPayRollExplor,@GPayRollAdd,@GPayRollEdit,@GPayRollDell,@GPayRollPrint,@GPayRollAprove
                                                ,@SpendExplor,@SpendAdd,@SpendEdit,@SpendDell,@SpendPind
                                                ,@RequestExplor,@RequestAdd,@RequestEdit,@RequestDell,@RequestAprove
                                                ,@SanctionsExplor,@SanctionsAdd,@SanctionsEdit,@SanctionsDell,@SanctionsAprove
                                                ,@FinalEndExplor,@FinalEndAdd,@FinalEndEdit,@FinalEndDell
                                   )"

                                ' The command runs on the shared mod_main.Conn. Open is called
                                ' before any parameter is added. SqlConnection.Open throws if the
                                ' connection is already open, and that case is caught and reported
                                ' like any other save error.
                                Dim CommandName1 As New SqlCommand(CountName, mod_main.Conn)
                                mod_main.Conn.Open()
                                ' UserID.Text is a string placed in an Int parameter. SqlClient
                                ' converts it at ExecuteNonQuery, so non-numeric text throws there
                                ' and reaches the Catch block. Parameters are matched to the SQL
                                ' by name, so the order of these Add calls need not follow the
                                ' column order.
                                CommandName1.Parameters.Add("@UserID", SqlDbType.Int).Value = UserID.Text
                                ' NVarChar parameters are added without a size, so SqlClient takes
                                ' the size from each value when the command executes.
                                CommandName1.Parameters.Add("@UserName", SqlDbType.NVarChar).Value = UserName.Text
                                CommandName1.Parameters.Add("@FullName", SqlDbType.NVarChar).Value = FullName.Text
                                ' The password text is stored in the row as the box holds it at
                                ' this point, including the case where the connection check above
                                ' emptied it.
                                CommandName1.Parameters.Add("@Password", SqlDbType.NVarChar).Value = Password.Text
                                CommandName1.Parameters.Add("@Email", SqlDbType.NVarChar).Value = Email.Text
                                ' Check boxes are written as bit values: Checked True stores 1 and
                                ' False stores 0. Stop0 and every flag after it follow this
                                ' pattern.
                                CommandName1.Parameters.Add("@Stop0", SqlDbType.Bit).Value = Stop0.Checked
                                ' ULevel is bound as NVarChar, so the level is stored as the text
                                ' shown in its box, not as a number.
                                CommandName1.Parameters.Add("@ULevel", SqlDbType.NVarChar).Value = ULevel.Text
                                CommandName1.Parameters.Add("@UMobile", SqlDbType.NVarChar).Value = UMobile.Text
                                ' UBakup and PropEdit are stand-alone flags that belong to none of
                                ' the permission groups that follow.
                                CommandName1.Parameters.Add("@UBakup", SqlDbType.Bit).Value = UBakup.Checked
                                CommandName1.Parameters.Add("@PropEdit", SqlDbType.Bit).Value = PropEdit.Checked
                                ' From here on, each permission check box writes its Checked state
                                ' to the parameter and column with the same spelling. A control,
                                ' its parameter and its column must keep identical names,
                                ' EmlpoFileExplor for instance, so renaming any one of them breaks
                                ' the save.
                                CommandName1.Parameters.Add("@EmlpoFileExplor", SqlDbType.Bit).Value = EmlpoFileExplor.Checked
                                CommandName1.Parameters.Add("@PrintBasuc", SqlDbType.Bit).Value = PrintBasuc.Checked
                                CommandName1.Parameters.Add("@PrintFinancial", SqlDbType.Bit).Value = PrintFinancial.Checked
                                ' Most permission groups have four flags in Explor, Add, Edit,
                                ' Dell order; Basic is the first of these groups.
                                CommandName1.Parameters.Add("@EmlpoBasicExplor", SqlDbType.Bit).Value = EmlpoBasicExplor.Checked
                                CommandName1.Parameters.Add("@EmlpoBasicAdd", SqlDbType.Bit).Value = EmlpoBasicAdd.Checked
                                CommandName1.Parameters.Add("@EmlpoBasicEdit", SqlDbType.Bit).Value = EmlpoBasicEdit.Checked
                                CommandName1.Parameters.Add("@EmlpoBasicDell", SqlDbType.Bit).Value = EmlpoBasicDell.Checked
                                CommandName1.Parameters.Add("@EmlpoFinancialExplor", SqlDbType.Bit).Value = EmlpoFinancialExplor.Checked
                                CommandName1.Parameters.Add("@EmlpoFinancialAdd", SqlDbType.Bit).Value = EmlpoFinancialAdd.Checked
                                CommandName1.Parameters.Add("@EmlpoFinancialEdit", SqlDbType.Bit).Value = EmlpoFinancialEdit.Checked
                                CommandName1.Parameters.Add("@EmlpoFinancialDell", SqlDbType.Bit).Value = EmlpoFinancialDell.Checked
                                CommandName1.Parameters.Add("@EmploLicensesExplor", SqlDbType.Bit).Value = EmploLicensesExplor.Checked
                                CommandName1.Parameters.Add("@EmploLicensesAdd", SqlDbType.Bit).Value = EmploLicensesAdd.Checked
                                CommandName1.Parameters.Add("@EmploLicensesEdit", SqlDbType.Bit).Value = EmploLicensesEdit.Checked
                                CommandName1.Parameters.Add("@EmploLicensesDell", SqlDbType.Bit).Value = EmploLicensesDell.Checked
                                CommandName1.Parameters.Add("@EmploContractsExplor", SqlDbType.Bit).Value = EmploContractsExplor.Checked
                                CommandName1.Parameters.Add("@EmploContractsAdd", SqlDbType.Bit).Value = EmploContractsAdd.Checked
                                CommandName1.Parameters.Add("@EmploContractsEdit", SqlDbType.Bit).Value = EmploContractsEdit.Checked
                                CommandName1.Parameters.Add("@EmploContractsDell", SqlDbType.Bit).Value = EmploContractsDell.Checked
                                CommandName1.Parameters.Add("@EmploVacationsExplor", SqlDbType.Bit).Value = EmploVacationsExplor.Checked
                                CommandName1.Parameters.Add("@EmploVacationsEdit", SqlDbType.Bit).Value = EmploVacationsEdit.Checked
                                ' Vacations adds Edit before Add, matching the order used in the
                                ' INSERT lists. Either order works here, because binding is by
                                ' name.
                                CommandName1.Parameters.Add("@EmploVacationsAdd", SqlDbType.Bit).Value = EmploVacationsAdd.Checked
                                CommandName1.Parameters.Add("@EmploVacationsDell", SqlDbType.Bit).Value = EmploVacationsDell.Checked
                                CommandName1.Parameters.Add("@EmploOvertimeExplor", SqlDbType.Bit).Value = EmploOvertimeExplor.Checked
                                CommandName1.Parameters.Add("@EmploOvertimeAdd", SqlDbType.Bit).Value = EmploOvertimeAdd.Checked
                                CommandName1.Parameters.Add("@EmploOvertimeEdit", SqlDbType.Bit).Value = EmploOvertimeEdit.Checked
                                CommandName1.Parameters.Add("@EmploOvertimeDell", SqlDbType.Bit).Value = EmploOvertimeDell.Checked
                                CommandName1.Parameters.Add("@EmploAbsenceExplor", SqlDbType.Bit).Value = EmploAbsenceExplor.Checked
                                CommandName1.Parameters.Add("@EmploAbsenceAdd", SqlDbType.Bit).Value = EmploAbsenceAdd.Checked
                                CommandName1.Parameters.Add("@EmploAbsenceEdit", SqlDbType.Bit).Value = EmploAbsenceEdit.Checked
                                CommandName1.Parameters.Add("@EmploAbsenceDell", SqlDbType.Bit).Value = EmploAbsenceDell.Checked
                                CommandName1.Parameters.Add("@EmploCustodyExplor", SqlDbType.Bit).Value = EmploCustodyExplor.Checked
                                CommandName1.Parameters.Add("@EmploCustodyAdd", SqlDbType.Bit).Value = EmploCustodyAdd.Checked
                                CommandName1.Parameters.Add("@EmploCustodyEdit", SqlDbType.Bit).Value = EmploCustodyEdit.Checked
                                CommandName1.Parameters.Add("@EmploCustodyDell", SqlDbType.Bit).Value = EmploCustodyDell.Checked
                                CommandName1.Parameters.Add("@EmploDecisionsExplor", SqlDbType.Bit).Value = EmploDecisionsExplor.Checked
                                CommandName1.Parameters.Add("@EmploDecisionsAdd", SqlDbType.Bit).Value = EmploDecisionsAdd.Checked
                                CommandName1.Parameters.Add("@EmploDecisionsEdit", SqlDbType.Bit).Value = EmploDecisionsEdit.Checked
                                CommandName1.Parameters.Add("@EmploDecisionsDell", SqlDbType.Bit).Value = EmploDecisionsDell.Checked
                                ' EmploRewardEplor keeps this spelling in the control, the
                                ' parameter and the column alike.
                                CommandName1.Parameters.Add("@EmploRewardEplor", SqlDbType.Bit).Value = EmploRewardEplor.Checked
                                CommandName1.Parameters.Add("@EmploRewardAdd", SqlDbType.Bit).Value = EmploRewardAdd.Checked
                                CommandName1.Parameters.Add("@EmploRewardEdit", SqlDbType.Bit).Value = EmploRewardEdit.Checked
                                CommandName1.Parameters.Add("@EmploRewardDell", SqlDbType.Bit).Value = EmploRewardDell.Checked
                                CommandName1.Parameters.Add("@EmploPunishmentExplor", SqlDbType.Bit).Value = EmploPunishmentExplor.Checked
                                CommandName1.Parameters.Add("@EmploPunishmentAdd", SqlDbType.Bit).Value = EmploPunishmentAdd.Checked
                                CommandName1.Parameters.Add("@EmploPunishmentEdit", SqlDbType.Bit).Value = EmploPunishmentEdit.Checked
                                CommandName1.Parameters.Add("@EmploPunishmentDell", SqlDbType.Bit).Value = EmploPunishmentDell.Checked
                                CommandName1.Parameters.Add("@EmploLoansExplor", SqlDbType.Bit).Value = EmploLoansExplor.Checked
                                CommandName1.Parameters.Add("@EmploLoansAdd", SqlDbType.Bit).Value = EmploLoansAdd.Checked
                                CommandName1.Parameters.Add("@EmploLoansEdit", SqlDbType.Bit).Value = EmploLoansEdit.Checked
                                CommandName1.Parameters.Add("@EmploLoansDell", SqlDbType.Bit).Value = EmploLoansDell.Checked
                                CommandName1.Parameters.Add("@EmploPaymentHousingExplor", SqlDbType.Bit).Value = EmploPaymentHousingExplor.Checked
                                CommandName1.Parameters.Add("@EmploPaymentHousingAdd", SqlDbType.Bit).Value = EmploPaymentHousingAdd.Checked
                                CommandName1.Parameters.Add("@EmploPaymentHousingEdit", SqlDbType.Bit).Value = EmploPaymentHousingEdit.Checked
                                CommandName1.Parameters.Add("@EmploPaymentHousingDell", SqlDbType.Bit).Value = EmploPaymentHousingDell.Checked
                                CommandName1.Parameters.Add("@EmploAttendingExplor", SqlDbType.Bit).Value = EmploAttendingExplor.Checked
                                CommandName1.Parameters.Add("@EmploAttendingAdd", SqlDbType.Bit).Value = EmploAttendingAdd.Checked
                                CommandName1.Parameters.Add("@EmploAttendingEdit", SqlDbType.Bit).Value = EmploAttendingEdit.Checked
                                CommandName1.Parameters.Add("@EmploAttendingDell", SqlDbType.Bit).Value = EmploAttendingDell.Checked
                                CommandName1.Parameters.Add("@EmploPayrollExplor", SqlDbType.Bit).Value = EmploPayrollExplor.Checked
                                CommandName1.Parameters.Add("@EmploPayrollAdd", SqlDbType.Bit).Value = EmploPayrollAdd.Checked
                                CommandName1.Parameters.Add("@EmploPayrollEdit", SqlDbType.Bit).Value = EmploPayrollEdit.Checked
                                CommandName1.Parameters.Add("@EmploPayrollDell", SqlDbType.Bit).Value = EmploPayrollDell.Checked
                                CommandName1.Parameters.Add("@EmploAttentionExplor", SqlDbType.Bit).Value = EmploAttentionExplor.Checked
                                CommandName1.Parameters.Add("@EmploAttentionAdd", SqlDbType.Bit).Value = EmploAttentionAdd.Checked
                                CommandName1.Parameters.Add("@EmploAttentionEdit", SqlDbType.Bit).Value = EmploAttentionEdit.Checked
                                CommandName1.Parameters.Add("@EmploAttentionDell", SqlDbType.Bit).Value = EmploAttentionDell.Checked
                                CommandName1.Parameters.Add("@EmploDocumentsExplor", SqlDbType.Bit).Value = EmploDocumentsExplor.Checked
                                CommandName1.Parameters.Add("@EmploDocumentsAdd", SqlDbType.Bit).Value = EmploDocumentsAdd.Checked
                                CommandName1.Parameters.Add("@EmploDocumentsEdit", SqlDbType.Bit).Value = EmploDocumentsEdit.Checked
                                CommandName1.Parameters.Add("@EmploDocumentsDell", SqlDbType.Bit).Value = EmploDocumentsDell.Checked
                                ' Documents carries a fifth flag, EmploDocumentsMerg, on top of
                                ' the four used by most groups.
                                CommandName1.Parameters.Add("@EmploDocumentsMerg", SqlDbType.Bit).Value = EmploDocumentsMerg.Checked
                                ' The AttentionPros group has only Explor and Edit flags; they are
                                ' followed by the separate EmploAttentionPupUp flag.
                                CommandName1.Parameters.Add("@EmploAttentionProsExplor", SqlDbType.Bit).Value = EmploAttentionProsExplor.Checked
                                CommandName1.Parameters.Add("@EmploAttentionProsEdit", SqlDbType.Bit).Value = EmploAttentionProsEdit.Checked
                                CommandName1.Parameters.Add("@EmploAttentionPupUp", SqlDbType.Bit).Value = EmploAttentionPupUp.Checked

                                ' Relies on the "0" default set earlier when the position ID box
                                ' was empty. Any other non-numeric text fails conversion when the
                                ' command executes.
                                CommandName1.Parameters.Add("@UserPositionID", SqlDbType.Int).Value = UserPositionID.Text
                                CommandName1.Parameters.Add("@UserPositionName", SqlDbType.NVarChar).Value = UserPositionName.Text


                                ' Cars uses CarsEplor, without an x, as the view flag name in the
                                ' control, parameter and column.
                                CommandName1.Parameters.Add("@CarsEplor", SqlDbType.Bit).Value = CarsEplor.Checked
                                CommandName1.Parameters.Add("@CarsAdd", SqlDbType.Bit).Value = CarsAdd.Checked
                                CommandName1.Parameters.Add("@CarsEdit", SqlDbType.Bit).Value = CarsEdit.Checked
                                CommandName1.Parameters.Add("@CarsDell", SqlDbType.Bit).Value = CarsDell.Checked


                                ' The GPayRoll group has six flags, adding Print and Aprove to the
                                ' usual four.
                                CommandName1.Parameters.Add("@GPayRollExplor", SqlDbType.Bit).Value = GPayRollExplor.Checked
                                CommandName1.Parameters.Add("@GPayRollAdd", SqlDbType.Bit).Value = GPayRollAdd.Checked
                                CommandName1.Parameters.Add("@GPayRollEdit", SqlDbType.Bit).Value = GPayRollEdit.Checked
                                CommandName1.Parameters.Add("@GPayRollDell", SqlDbType.Bit).Value = GPayRollDell.Checked
                                CommandName1.Parameters.Add("@GPayRollPrint", SqlDbType.Bit).Value = GPayRollPrint.Checked
                                CommandName1.Parameters.Add("@GPayRollAprove", SqlDbType.Bit).Value = GPayRollAprove.Checked

                                ' The Spend group adds SpendPind as a fifth flag.
                                CommandName1.Parameters.Add("@SpendExplor", SqlDbType.Bit).Value = SpendExplor.Checked
                                CommandName1.Parameters.Add("@SpendAdd", SqlDbType.Bit).Value = SpendAdd.Checked
                                CommandName1.Parameters.Add("@SpendEdit", SqlDbType.Bit).Value = SpendEdit.Checked
                                CommandName1.Parameters.Add("@SpendDell", SqlDbType.Bit).Value = SpendDell.Checked
                                CommandName1.Parameters.Add("@SpendPind", SqlDbType.Bit).Value = SpendPind.Checked

                                ' Request, and Sanctions below it, each add an Aprove flag as
                                ' their fifth.
                                CommandName1.Parameters.Add("@RequestExplor", SqlDbType.Bit).Value = RequestExplor.Checked
                                CommandName1.Parameters.Add("@RequestAdd", SqlDbType.Bit).Value = RequestAdd.Checked
                                CommandName1.Parameters.Add("@RequestEdit", SqlDbType.Bit).Value = RequestEdit.Checked
                                CommandName1.Parameters.Add("@RequestDell", SqlDbType.Bit).Value = RequestDell.Checked
                                CommandName1.Parameters.Add("@RequestAprove", SqlDbType.Bit).Value = RequestAprove.Checked

                                CommandName1.Parameters.Add("@SanctionsExplor", SqlDbType.Bit).Value = SanctionsExplor.Checked
                                CommandName1.Parameters.Add("@SanctionsAdd", SqlDbType.Bit).Value = SanctionsAdd.Checked
                                CommandName1.Parameters.Add("@SanctionsEdit", SqlDbType.Bit).Value = SanctionsEdit.Checked
                                CommandName1.Parameters.Add("@SanctionsDell", SqlDbType.Bit).Value = SanctionsDell.Checked
                                CommandName1.Parameters.Add("@SanctionsAprove", SqlDbType.Bit).Value = SanctionsAprove.Checked

                                ' FinalEnd is the last group and has the usual four flags. A new
                                ' group would be appended after it in the column list, in the
                                ' VALUES list and here.
                                CommandName1.Parameters.Add("@FinalEndExplor", SqlDbType.Bit).Value = FinalEndExplor.Checked
                                CommandName1.Parameters.Add("@FinalEndAdd", SqlDbType.Bit).Value = FinalEndAdd.Checked
                                CommandName1.Parameters.Add("@FinalEndEdit", SqlDbType.Bit).Value = FinalEndEdit.Checked
                                CommandName1.Parameters.Add("@FinalEndDell", SqlDbType.Bit).Value = FinalEndDell.Checked


                                ' For this single-row INSERT the count is 1 on success. A database
                                ' error, such as a key clash on UserID, throws instead and goes to
                                ' the Catch block.
                                Dim rowsaffected As Integer = CommandName1.ExecuteNonQuery()
                                ' Only a non-zero row count leads to the group save and the
                                ' success message. With zero, execution skips straight to closing
                                ' the connection and the form.
                                If rowsaffected <> 0 Then

                                    ' The shared connection is closed before Save_Groups, so that
                                    ' routine starts with mod_main.Conn closed.
                                    mod_main.Conn.Close()
                                    ' Groups are saved only after the Users row exists. If
                                    ' Save_Groups throws, the Catch below reports a failure even
                                    ' though the Users row has already been inserted.
                                    Save_Groups()
                                    msgbox_save2n("تم الحفظ  بنجاح ")
                                    ' Switches the mode text to "edit" now that the row exists;
                                    ' the form is closed and disposed just below.
                                    hala.Text = "edit"

                                End If
                                ' Reached on both outcomes of the INSERT. SqlConnection.Close may
                                ' be called on a connection that is already closed without raising
                                ' an error.
                                mod_main.Conn.Close()
                                ' The form is closed and then disposed whether or not a row was
                                ' inserted, so the zero-row case ends without any message.
                                Me.Close()

                                Me.Dispose()
                            Catch ex As Exception
                                ' The exception object is neither shown nor kept; only the generic
                                ' message reaches the user.
                                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                                ' Closing here lets a later save call Open again on the shared
                                ' connection.
                                mod_main.Conn.Close()
                            End Try
                        End If

                    Else
                        ' On the update path the row is found only by UserID. No duplicate-name
                        ' lookup runs here, so UserName can be changed to any value the database
                        ' accepts.
                        If hala.Text = "edit" Then
                            Try

                                ' Built property by property rather than through the constructor,
                                ' on the same shared mod_main.Conn.
                                Dim sqlCmd As New SqlCommand()

                                sqlCmd.Connection = mod_main.Conn
                                ' Plain SQL text, the same kind of statement the insert path runs.
                                sqlCmd.CommandType = CommandType.Text
                                ' Every column except UserID is overwritten from the form, so a
                                ' permission box left unchecked clears that flag in the row.
                                ' UserID appears only in the WHERE clause. Each new permission
                                ' column needs a "column =@param" pair here and a matching
                                ' parameter below.
                                sqlCmd.CommandText = "UPDATE Users SET UserName=@UserName,FullName=@FullName,Password=@Password,Email=@Email,Stop0=@Stop0,ULevel=@ULevel,UMobile=@UMobile,UBakup=@UBakup,PropEdit=@PropEdit" &
                                    ",EmlpoFileExplor =@EmlpoFileExplor,PrintBasuc =@PrintBasuc,PrintFinancial =@PrintFinancial" &
                                    ",EmlpoBasicExplor =@EmlpoBasicExplor,EmlpoBasicAdd =@EmlpoBasicAdd,EmlpoBasicEdit =@EmlpoBasicEdit,EmlpoBasicDell =@EmlpoBasicDell" &
                                    ",EmlpoFinancialExplor =@EmlpoFinancialExplor,EmlpoFinancialAdd =@EmlpoFinancialAdd,EmlpoFinancialEdit =@EmlpoFinancialEdit,EmlpoFinancialDell =@EmlpoFinancialDell" &
                                    ",EmploLicensesExplor =@EmploLicensesExplor,EmploLicensesAdd =@EmploLicensesAdd,EmploLicensesEdit =@EmploLicensesEdit,EmploLicensesDell =@EmploLicensesDell" &
                                    ",EmploContractsExplor =@EmploContractsExplor,EmploContractsAdd =@EmploContractsAdd,EmploContractsEdit =@EmploContractsEdit,EmploContractsDell =@EmploContractsDell" &
                                    ",EmploVacationsExplor =@EmploVacationsExplor,EmploVacationsEdit =@EmploVacationsEdit,EmploVacationsAdd =@EmploVacationsAdd,EmploVacationsDell =@EmploVacationsDell" &
                                    ",EmploOvertimeExplor =@EmploOvertimeExplor,EmploOvertimeAdd =@EmploOvertimeAdd,EmploOvertimeEdit =@EmploOvertimeEdit,EmploOvertimeDell =@EmploOvertimeDell" &
                                    ",EmploAbsenceExplor =@EmploAbsenceExplor,EmploAbsenceAdd =@EmploAbsenceAdd,EmploAbsenceEdit =@EmploAbsenceEdit,EmploAbsenceDell =@EmploAbsenceDell" &
                                    ",EmploCustodyExplor =@EmploCustodyExplor,EmploCustodyAdd =@EmploCustodyAdd,EmploCustodyEdit =@EmploCustodyEdit,EmploCustodyDell =@EmploCustodyDell" &
                                    ",EmploDecisionsExplor =@EmploDecisionsExplor,EmploDecisionsAdd =@EmploDecisionsAdd,EmploDecisionsEdit =@EmploDecisionsEdit,EmploDecisionsDell =@EmploDecisionsDell" &
                                    ",EmploRewardEplor =@EmploRewardEplor,EmploRewardAdd =@EmploRewardAdd,EmploRewardEdit =@EmploRewardEdit,EmploRewardDell =@EmploRewardDell" &
                                    ",EmploPunishmentExplor =@EmploPunishmentExplor,EmploPunishmentAdd =@EmploPunishmentAdd,EmploPunishmentEdit =@EmploPunishmentEdit,EmploPunishmentDell =@EmploPunishmentDell" &
                                    ",EmploLoansExplor =@EmploLoansExplor,EmploLoansAdd =@EmploLoansAdd,EmploLoansEdit =@EmploLoansEdit,EmploLoansDell =@EmploLoansDell" &
                                    ",EmploPaymentHousingExplor =@EmploPaymentHousingExplor,EmploPaymentHousingAdd =@EmploPaymentHousingAdd,EmploPaymentHousingEdit =@EmploPaymentHousingEdit,EmploPaymentHousingDell =@EmploPaymentHousingDell" &
                                    ",EmploAttendingExplor =@EmploAttendingExplor,EmploAttendingAdd =@EmploAttendingAdd,EmploAttendingEdit =@EmploAttendingEdit,EmploAttendingDell =@EmploAttendingDell" &
                                    ",EmploPayrollExplor =@EmploPayrollExplor,EmploPayrollAdd =@EmploPayrollAdd,EmploPayrollEdit =@EmploPayrollEdit,EmploPayrollDell =@EmploPayrollDell" &
                                    ",EmploAttentionExplor =@EmploAttentionExplor,EmploAttentionAdd =@EmploAttentionAdd,EmploAttentionEdit =@EmploAttentionEdit,EmploAttentionDell =@EmploAttentionDell" &
                                    ",EmploDocumentsExplor =@EmploDocumentsExplor,EmploDocumentsAdd =@EmploDocumentsAdd,EmploDocumentsEdit =@EmploDocumentsEdit,EmploDocumentsDell =@EmploDocumentsDell,EmploDocumentsMerg =@EmploDocumentsMerg" &
                                    ",EmploAttentionProsExplor =@EmploAttentionProsExplor,EmploAttentionProsEdit =@EmploAttentionProsEdit,EmploAttentionPupUp =@EmploAttentionPupUp" &
                                    ",UserPositionID =@UserPositionID,UserPositionName =@UserPositionName" &
                                    ",CarsEplor =@CarsEplor,CarsAdd =@CarsAdd,CarsEdit =@CarsEdit,CarsDell =@CarsDell" &
                                    ",GPayRollExplor =@GPayRollExplor,GPayRollAdd =@GPayRollAdd,GPayRollEdit =@GPayRollEdit,GPayRollDell =@GPayRollDell,GPayRollPrint =@GPayRollPrint,GPayRollAprove =@GPayRollAprove" &
                                    ",SpendExplor =@SpendExplor,SpendAdd =@SpendAdd,SpendEdit =@SpendEdit,SpendDell =@SpendDell,SpendPind =@SpendPind" &
                                    ",RequestExplor =@RequestExplor,RequestAdd =@RequestAdd,RequestEdit =@RequestEdit,RequestDell =@RequestDell,RequestAprove =@RequestAprove" &
                                    ",SanctionsExplor =@SanctionsExplor,SanctionsAdd =@SanctionsAdd,SanctionsEdit =@SanctionsEdit,SanctionsDell =@SanctionsDell,SanctionsAprove =@SanctionsAprove" &
                                    ",FinalEndExplor =@FinalEndExplor,FinalEndAdd =@FinalEndAdd,FinalEndEdit =@FinalEndEdit,FinalEndDell =@FinalEndDell" &
                                    " WHERE UserID=@UserID"

                                ' Parameters bind by name, so the same set as the insert is added
                                ' here, with @UserID placed last.
                                sqlCmd.Parameters.Add("@UserName", SqlDbType.NVarChar).Value = UserName.Text
                                sqlCmd.Parameters.Add("@FullName", SqlDbType.NVarChar).Value = FullName.Text
                                sqlCmd.Parameters.Add("@Password", SqlDbType.NVarChar).Value = Password.Text
                                sqlCmd.Parameters.Add("@Email", SqlDbType.NVarChar).Value = Email.Text
                                ' Stop0 is written from the box on every update, so the stored
                                ' flag always follows the box's state at the time of saving.
                                sqlCmd.Parameters.Add("@Stop0", SqlDbType.Bit).Value = Stop0.Checked
                                sqlCmd.Parameters.Add("@ULevel", SqlDbType.NVarChar).Value = ULevel.Text
                                sqlCmd.Parameters.Add("@UMobile", SqlDbType.NVarChar).Value = UMobile.Text
                                sqlCmd.Parameters.Add("@UBakup", SqlDbType.Bit).Value = UBakup.Checked
                                sqlCmd.Parameters.Add("@PropEdit", SqlDbType.Bit).Value = PropEdit.Checked
                                sqlCmd.Parameters.Add("@EmlpoFileExplor", SqlDbType.Bit).Value = EmlpoFileExplor.Checked
                                sqlCmd.Parameters.Add("@PrintBasuc", SqlDbType.Bit).Value = PrintBasuc.Checked
                                sqlCmd.Parameters.Add("@PrintFinancial", SqlDbType.Bit).Value = PrintFinancial.Checked
                                sqlCmd.Parameters.Add("@EmlpoBasicExplor", SqlDbType.Bit).Value = EmlpoBasicExplor.Checked
                                sqlCmd.Parameters.Add("@EmlpoBasicAdd", SqlDbType.Bit).Value = EmlpoBasicAdd.Checked
                                sqlCmd.Parameters.Add("@EmlpoBasicEdit", SqlDbType.Bit).Value = EmlpoBasicEdit.Checked
                                sqlCmd.Parameters.Add("@EmlpoBasicDell", SqlDbType.Bit).Value = EmlpoBasicDell.Checked
                                sqlCmd.Parameters.Add("@EmlpoFinancialExplor", SqlDbType.Bit).Value = EmlpoFinancialExplor.Checked
                                sqlCmd.Parameters.Add("@EmlpoFinancialAdd", SqlDbType.Bit).Value = EmlpoFinancialAdd.Checked
                                sqlCmd.Parameters.Add("@EmlpoFinancialEdit", SqlDbType.Bit).Value = EmlpoFinancialEdit.Checked
                                sqlCmd.Parameters.Add("@EmlpoFinancialDell", SqlDbType.Bit).Value = EmlpoFinancialDell.Checked
                                sqlCmd.Parameters.Add("@EmploLicensesExplor", SqlDbType.Bit).Value = EmploLicensesExplor.Checked
                                sqlCmd.Parameters.Add("@EmploLicensesAdd", SqlDbType.Bit).Value = EmploLicensesAdd.Checked
                                sqlCmd.Parameters.Add("@EmploLicensesEdit", SqlDbType.Bit).Value = EmploLicensesEdit.Checked
                                sqlCmd.Parameters.Add("@EmploLicensesDell", SqlDbType.Bit).Value = EmploLicensesDell.Checked
                                sqlCmd.Parameters.Add("@EmploContractsExplor", SqlDbType.Bit).Value = EmploContractsExplor.Checked
                                sqlCmd.Parameters.Add("@EmploContractsAdd", SqlDbType.Bit).Value = EmploContractsAdd.Checked
                                sqlCmd.Parameters.Add("@EmploContractsEdit", SqlDbType.Bit).Value = EmploContractsEdit.Checked
                                sqlCmd.Parameters.Add("@EmploContractsDell", SqlDbType.Bit).Value = EmploContractsDell.Checked
                                sqlCmd.Parameters.Add("@EmploVacationsExplor", SqlDbType.Bit).Value = EmploVacationsExplor.Checked
                                sqlCmd.Parameters.Add("@EmploVacationsEdit", SqlDbType.Bit).Value = EmploVacationsEdit.Checked
                                sqlCmd.Parameters.Add("@EmploVacationsAdd", SqlDbType.Bit).Value = EmploVacationsAdd.Checked
                                sqlCmd.Parameters.Add("@EmploVacationsDell", SqlDbType.Bit).Value = EmploVacationsDell.Checked
                                sqlCmd.Parameters.Add("@EmploOvertimeExplor", SqlDbType.Bit).Value = EmploOvertimeExplor.Checked
                                sqlCmd.Parameters.Add("@EmploOvertimeAdd", SqlDbType.Bit).Value = EmploOvertimeAdd.Checked
                                sqlCmd.Parameters.Add("@EmploOvertimeEdit", SqlDbType.Bit).Value = EmploOvertimeEdit.Checked
                                sqlCmd.Parameters.Add("@EmploOvertimeDell", SqlDbType.Bit).Value = EmploOvertimeDell.Checked
                                sqlCmd.Parameters.Add("@EmploAbsenceExplor", SqlDbType.Bit).Value = EmploAbsenceExplor.Checked
                                sqlCmd.Parameters.Add("@EmploAbsenceAdd", SqlDbType.Bit).Value = EmploAbsenceAdd.Checked
                                sqlCmd.Parameters.Add("@EmploAbsenceEdit", SqlDbType.Bit).Value = EmploAbsenceEdit.Checked
                                sqlCmd.Parameters.Add("@EmploAbsenceDell", SqlDbType.Bit).Value = EmploAbsenceDell.Checked
                                sqlCmd.Parameters.Add("@EmploCustodyExplor", SqlDbType.Bit).Value = EmploCustodyExplor.Checked
                                sqlCmd.Parameters.Add("@EmploCustodyAdd", SqlDbType.Bit).Value = EmploCustodyAdd.Checked
                                sqlCmd.Parameters.Add("@EmploCustodyEdit", SqlDbType.Bit).Value = EmploCustodyEdit.Checked
                                sqlCmd.Parameters.Add("@EmploCustodyDell", SqlDbType.Bit).Value = EmploCustodyDell.Checked
                                sqlCmd.Parameters.Add("@EmploDecisionsExplor", SqlDbType.Bit).Value = EmploDecisionsExplor.Checked
                                sqlCmd.Parameters.Add("@EmploDecisionsAdd", SqlDbType.Bit).Value = EmploDecisionsAdd.Checked
                                sqlCmd.Parameters.Add("@EmploDecisionsEdit", SqlDbType.Bit).Value = EmploDecisionsEdit.Checked
                                sqlCmd.Parameters.Add("@EmploDecisionsDell", SqlDbType.Bit).Value = EmploDecisionsDell.Checked
                                sqlCmd.Parameters.Add("@EmploRewardEplor", SqlDbType.Bit).Value = EmploRewardEplor.Checked
                                sqlCmd.Parameters.Add("@EmploRewardAdd", SqlDbType.Bit).Value = EmploRewardAdd.Checked
                                sqlCmd.Parameters.Add("@EmploRewardEdit", SqlDbType.Bit).Value = EmploRewardEdit.Checked
                                sqlCmd.Parameters.Add("@EmploRewardDell", SqlDbType.Bit).Value = EmploRewardDell.Checked
                                sqlCmd.Parameters.Add("@EmploPunishmentExplor", SqlDbType.Bit).Value = EmploPunishmentExplor.Checked
                                sqlCmd.Parameters.Add("@EmploPunishmentAdd", SqlDbType.Bit).Value = EmploPunishmentAdd.Checked
                                sqlCmd.Parameters.Add("@EmploPunishmentEdit", SqlDbType.Bit).Value = EmploPunishmentEdit.Checked
                                sqlCmd.Parameters.Add("@EmploPunishmentDell", SqlDbType.Bit).Value = EmploPunishmentDell.Checked
                                sqlCmd.Parameters.Add("@EmploLoansExplor", SqlDbType.Bit).Value = EmploLoansExplor.Checked
                                sqlCmd.Parameters.Add("@EmploLoansAdd", SqlDbType.Bit).Value = EmploLoansAdd.Checked
                                sqlCmd.Parameters.Add("@EmploLoansEdit", SqlDbType.Bit).Value = EmploLoansEdit.Checked
                                sqlCmd.Parameters.Add("@EmploLoansDell", SqlDbType.Bit).Value = EmploLoansDell.Checked
                                sqlCmd.Parameters.Add("@EmploPaymentHousingExplor", SqlDbType.Bit).Value = EmploPaymentHousingExplor.Checked
                                sqlCmd.Parameters.Add("@EmploPaymentHousingAdd", SqlDbType.Bit).Value = EmploPaymentHousingAdd.Checked
                                sqlCmd.Parameters.Add("@EmploPaymentHousingEdit", SqlDbType.Bit).Value = EmploPaymentHousingEdit.Checked
                                sqlCmd.Parameters.Add("@EmploPaymentHousingDell", SqlDbType.Bit).Value = EmploPaymentHousingDell.Checked
                                sqlCmd.Parameters.Add("@EmploAttendingExplor", SqlDbType.Bit).Value = EmploAttendingExplor.Checked
                                sqlCmd.Parameters.Add("@EmploAttendingAdd", SqlDbType.Bit).Value = EmploAttendingAdd.Checked
                                sqlCmd.Parameters.Add("@EmploAttendingEdit", SqlDbType.Bit).Value = EmploAttendingEdit.Checked
                                sqlCmd.Parameters.Add("@EmploAttendingDell", SqlDbType.Bit).Value = EmploAttendingDell.Checked
                                sqlCmd.Parameters.Add("@EmploPayrollExplor", SqlDbType.Bit).Value = EmploPayrollExplor.Checked
                                sqlCmd.Parameters.Add("@EmploPayrollAdd", SqlDbType.Bit).Value = EmploPayrollAdd.Checked
                                sqlCmd.Parameters.Add("@EmploPayrollEdit", SqlDbType.Bit).Value = EmploPayrollEdit.Checked
                                sqlCmd.Parameters.Add("@EmploPayrollDell", SqlDbType.Bit).Value = EmploPayrollDell.Checked
                                sqlCmd.Parameters.Add("@EmploAttentionExplor", SqlDbType.Bit).Value = EmploAttentionExplor.Checked
                                sqlCmd.Parameters.Add("@EmploAttentionAdd", SqlDbType.Bit).Value = EmploAttentionAdd.Checked
                                sqlCmd.Parameters.Add("@EmploAttentionEdit", SqlDbType.Bit).Value = EmploAttentionEdit.Checked
                                sqlCmd.Parameters.Add("@EmploAttentionDell", SqlDbType.Bit).Value = EmploAttentionDell.Checked
                                sqlCmd.Parameters.Add("@EmploDocumentsExplor", SqlDbType.Bit).Value = EmploDocumentsExplor.Checked
                                sqlCmd.Parameters.Add("@EmploDocumentsAdd", SqlDbType.Bit).Value = EmploDocumentsAdd.Checked
                                sqlCmd.Parameters.Add("@EmploDocumentsEdit", SqlDbType.Bit).Value = EmploDocumentsEdit.Checked
                                sqlCmd.Parameters.Add("@EmploDocumentsDell", SqlDbType.Bit).Value = EmploDocumentsDell.Checked
                                sqlCmd.Parameters.Add("@EmploDocumentsMerg", SqlDbType.Bit).Value = EmploDocumentsMerg.Checked
                                sqlCmd.Parameters.Add("@EmploAttentionProsExplor", SqlDbType.Bit).Value = EmploAttentionProsExplor.Checked
                                sqlCmd.Parameters.Add("@EmploAttentionProsEdit", SqlDbType.Bit).Value = EmploAttentionProsEdit.Checked
                                sqlCmd.Parameters.Add("@EmploAttentionPupUp", SqlDbType.Bit).Value = EmploAttentionPupUp.Checked
                                ' As on the insert path, an empty position ID has already become
                                ' "0" before this Int conversion.
                                sqlCmd.Parameters.Add("@UserPositionID", SqlDbType.Int).Value = UserPositionID.Text
                                sqlCmd.Parameters.Add("@UserPositionName", SqlDbType.NVarChar).Value = UserPositionName.Text
                                sqlCmd.Parameters.Add("@CarsEplor", SqlDbType.Bit).Value = CarsEplor.Checked
                                sqlCmd.Parameters.Add("@CarsAdd", SqlDbType.Bit).Value = CarsAdd.Checked
                                sqlCmd.Parameters.Add("@CarsEdit", SqlDbType.Bit).Value = CarsEdit.Checked
                                sqlCmd.Parameters.Add("@CarsDell", SqlDbType.Bit).Value = CarsDell.Checked
                                sqlCmd.Parameters.Add("@GPayRollExplor", SqlDbType.Bit).Value = GPayRollExplor.Checked
                                sqlCmd.Parameters.Add("@GPayRollAdd", SqlDbType.Bit).Value = GPayRollAdd.Checked
                                sqlCmd.Parameters.Add("@GPayRollEdit", SqlDbType.Bit).Value = GPayRollEdit.Checked
                                sqlCmd.Parameters.Add("@GPayRollDell", SqlDbType.Bit).Value = GPayRollDell.Checked
                                sqlCmd.Parameters.Add("@GPayRollPrint", SqlDbType.Bit).Value = GPayRollPrint.Checked
                                sqlCmd.Parameters.Add("@GPayRollAprove", SqlDbType.Bit).Value = GPayRollAprove.Checked
                                sqlCmd.Parameters.Add("@SpendExplor", SqlDbType.Bit).Value = SpendExplor.Checked
                                sqlCmd.Parameters.Add("@SpendAdd", SqlDbType.Bit).Value = SpendAdd.Checked
                                sqlCmd.Parameters.Add("@SpendEdit", SqlDbType.Bit).Value = SpendEdit.Checked
                                sqlCmd.Parameters.Add("@SpendDell", SqlDbType.Bit).Value = SpendDell.Checked
                                sqlCmd.Parameters.Add("@SpendPind", SqlDbType.Bit).Value = SpendPind.Checked
                                sqlCmd.Parameters.Add("@RequestExplor", SqlDbType.Bit).Value = RequestExplor.Checked
                                sqlCmd.Parameters.Add("@RequestAdd", SqlDbType.Bit).Value = RequestAdd.Checked
                                sqlCmd.Parameters.Add("@RequestEdit", SqlDbType.Bit).Value = RequestEdit.Checked
                                sqlCmd.Parameters.Add("@RequestDell", SqlDbType.Bit).Value = RequestDell.Checked
                                sqlCmd.Parameters.Add("@RequestAprove", SqlDbType.Bit).Value = RequestAprove.Checked
                                sqlCmd.Parameters.Add("@SanctionsExplor", SqlDbType.Bit).Value = SanctionsExplor.Checked
                                sqlCmd.Parameters.Add("@SanctionsAdd", SqlDbType.Bit).Value = SanctionsAdd.Checked
                                sqlCmd.Parameters.Add("@SanctionsEdit", SqlDbType.Bit).Value = SanctionsEdit.Checked
                                sqlCmd.Parameters.Add("@SanctionsDell", SqlDbType.Bit).Value = SanctionsDell.Checked
                                sqlCmd.Parameters.Add("@SanctionsAprove", SqlDbType.Bit).Value = SanctionsAprove.Checked
                                sqlCmd.Parameters.Add("@FinalEndExplor", SqlDbType.Bit).Value = FinalEndExplor.Checked
                                sqlCmd.Parameters.Add("@FinalEndAdd", SqlDbType.Bit).Value = FinalEndAdd.Checked
                                sqlCmd.Parameters.Add("@FinalEndEdit", SqlDbType.Bit).Value = FinalEndEdit.Checked
                                sqlCmd.Parameters.Add("@FinalEndDell", SqlDbType.Bit).Value = FinalEndDell.Checked
                                ' This is the key for the WHERE clause. If no row has this ID,
                                ' nothing is updated and the row count is 0.
                                sqlCmd.Parameters.Add("@UserID", SqlDbType.Int).Value = UserID.Text

                                ' Unlike the insert path, the connection is opened only after
                                ' every parameter has been set.
                                mod_main.Conn.Open()
                                ' Returns the number of rows matched by the WHERE clause, which is
                                ' 1 when one user has this ID.
                                Dim rowsaffected4 As Integer = sqlCmd.ExecuteNonQuery()
                                ' A zero count shows no message and leaves the form open.
                                If rowsaffected4 <> 0 Then
                                    ' On this path the success message comes before Save_Groups,
                                    ' the reverse of the insert path.
                                    msgbox_save2n("تم التعديل على المستخدم بنجاح")
                                    ' Closed before Save_Groups, as on the insert path, so that
                                    ' routine starts with the connection closed.
                                    mod_main.Conn.Close()
                                    Save_Groups()
                                    ' The form is closed here; unlike the insert path, it is not
                                    ' disposed by this method.
                                    Me.Close()
                                End If
                                ' Runs on both outcomes. Closing a connection that is already
                                ' closed raises no error.
                                mod_main.Conn.Close()
                                ' props.users_list_fill runs after a zero-row update, and on
                                ' success after Me.Close; the insert path has no such call. It is
                                ' inside the Try, so an exception from it shows the generic save
                                ' error even though the update already succeeded.
                                props.users_list_fill()
                            Catch ex As Exception
                                ' Same generic message as the insert path. It also appears when
                                ' Save_Groups or props.users_list_fill fails after the row has
                                ' been updated.
                                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                                ' Leaves mod_main.Conn closed, so the next save attempt can open
                                ' it again.
                                mod_main.Conn.Close()
                            End Try

                        End If
                    End If
                End If
            End If
        End If
    End Sub

End Class

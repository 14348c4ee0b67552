-- AspEmplo database schema (SQL Server T-SQL) for the HR program in HR/src.
-- Tables, views and the seed rows the program needs to start. Column names are spelled as the code spells them.
-- Loaded by the SQL Server stand-in (stubs/SqlServer) or by sqlcmd on a real server.

CREATE TABLE [dbo].[CarsAndLicenses] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [CALID] int NULL,
    [CALType] nvarchar(255) NULL,
    [CALName] nvarchar(255) NULL,
    [CALNumber] nvarchar(255) NULL,
    [CALSPNumber] nvarchar(255) NULL,
    [CALStartDate] date NULL,
    [CALEndDate] date NULL,
    [CALStartDateH] date NULL,
    [CALEndDateH] date NULL,
    [CALAttentionDays] int NULL,
    [CALAttentionStop] bit NULL,
    [CALMemo] nvarchar(max) NULL,
    [CALDescription] nvarchar(255) NULL,
    [CALOner] nvarchar(255) NULL,
    [CALDriver] nvarchar(255) NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_CarsAndLicenses] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[Checkinout] (
    [Userid] int NULL,
    [CheckTime] datetime NULL,
    [CheckType] nvarchar(50) NULL
)
GO

CREATE TABLE [dbo].[Dept] (
    [Deptid] int NULL,
    [DeptName] nvarchar(255) NULL,
    [SupDeptid] int NULL
)
GO

CREATE TABLE [dbo].[EmploAbsence] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [EmploGID] int NULL,
    [ArName] nvarchar(255) NULL,
    [AbsenceID] int NULL,
    [AbsenceEmploSeq] int NULL,
    [AbsenceRequestID] int NULL,
    [AbsenceSource] nvarchar(255) NULL,
    [AbsenceTtypeID] int NULL,
    [AbsenceTtype] nvarchar(255) NULL,
    [AbsenceCalculationID] int NULL,
    [AbsenceCalculation] nvarchar(255) NULL,
    [AbsenceDays] decimal(18,2) NULL,
    [AbsenceFromDate] date NULL,
    [AbsenceToDate] date NULL,
    [AbsenceMemo] nvarchar(max) NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploAbsence] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploAttention] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [EmploGID] int NULL,
    [ArName] nvarchar(255) NULL,
    [AttentionID] int NULL,
    [AttentionEmploSeq] int NULL,
    [AttentionType] nvarchar(255) NULL,
    [AttentionNum] nvarchar(255) NULL,
    [AttentionFromDate] date NULL,
    [AttentionToDate] date NULL,
    [AttentionStop] bit NULL,
    [AttentionFromDateH] date NULL,
    [AttentionToDateH] date NULL,
    [AttentionDays] int NULL,
    [AttentionMemo] nvarchar(max) NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploAttention] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploBindSpend] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [BindID] int NULL,
    [BindDate] date NULL,
    [BindYear] int NULL,
    [BindMonth] int NULL,
    [GovSpendingIDMain] int NULL,
    [GovSpendingIDSub] int NULL,
    [EmploGID] int NULL,
    [ArName] nvarchar(255) NULL,
    [CostCenterID] int NULL,
    [CostCenterName] nvarchar(255) NULL,
    [GovID] int NULL,
    [GovName] nvarchar(255) NULL,
    [AmountSpnM] decimal(18,2) NULL,
    [AmountCutD] decimal(18,2) NULL,
    [BindMemo] nvarchar(max) NULL,
    CONSTRAINT [PK_EmploBindSpend] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploCardDi] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [CardWidth] int NULL,
    [CardHight] int NULL,
    [CardTopMerg] int NULL,
    [CardLeftMerg] int NULL,
    [CardRightMerg] int NULL,
    [CardPrinter] nvarchar(255) NULL,
    [CardSignText] nvarchar(255) NULL,
    [LogoView] bit NULL,
    [Logo] varbinary(max) NULL,
    [LogoZoom] nvarchar(50) NULL,
    [LogoTop] int NULL,
    [LogoHight] int NULL,
    [LogoWidth] int NULL,
    [EmploPhotoView] bit NULL,
    [EmploPhotoZoom] nvarchar(50) NULL,
    [EmploPhotoTop] int NULL,
    [EmploPhotoHight] int NULL,
    [EmploPhotoWidth] int NULL,
    [SignView] bit NULL,
    [Sign] varbinary(max) NULL,
    [SignZoom] nvarchar(50) NULL,
    [SignTop] int NULL,
    [SignHight] int NULL,
    [SignWidth] int NULL,
    [MemoView] bit NULL,
    [MemoFont] nvarchar(255) NULL,
    [MemoColor] nvarchar(50) NULL,
    [MemoTop] int NULL,
    [MemoHight] int NULL,
    [MemoWidth] int NULL,
    [MemoSize] int NULL,
    [MemoBold] bit NULL,
    [EmploNameView] bit NULL,
    [EmploNameFont] nvarchar(255) NULL,
    [EmploNameColor] nvarchar(50) NULL,
    [EmploNameTop] int NULL,
    [EmploNameHight] int NULL,
    [EmploNameWidth] int NULL,
    [EmploNameSize] int NULL,
    [EmploNameBold] bit NULL,
    [EmploJobView] bit NULL,
    [EmploJobFont] nvarchar(255) NULL,
    [EmploJobColor] nvarchar(50) NULL,
    [EmploJobTop] int NULL,
    [EmploJobHight] int NULL,
    [EmploJobWidth] int NULL,
    [EmploJobSize] int NULL,
    [EmploJobBold] bit NULL,
    [SignNameView] bit NULL,
    [SignNameFont] nvarchar(255) NULL,
    [SignNameColor] nvarchar(50) NULL,
    [SignNameTop] int NULL,
    [SignNameHight] int NULL,
    [SignNameWidth] int NULL,
    [SignNameSize] int NULL,
    [SignNameBold] bit NULL,
    [IDView] bit NULL,
    [IDFont] nvarchar(255) NULL,
    [IDColor] nvarchar(50) NULL,
    [IDTop] int NULL,
    [IDHight] int NULL,
    [IDWidth] int NULL,
    [IDSize] int NULL,
    [IDBold] bit NULL,
    [GIDView] bit NULL,
    [GIDFont] nvarchar(255) NULL,
    [GIDColor] nvarchar(50) NULL,
    [GIDTop] int NULL,
    [GIDHight] int NULL,
    [GIDWidth] int NULL,
    [GIDSize] int NULL,
    [GIDBold] bit NULL,
    CONSTRAINT [PK_EmploCardDi] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploContracts] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [EmploGID] int NULL,
    [ArName] nvarchar(255) NULL,
    [ContractID] int NULL,
    [ContractEmploSeq] int NULL,
    [ContractRequestID] int NULL,
    [ContractSource] nvarchar(255) NULL,
    [ContractType] nvarchar(255) NULL,
    [ContractFromDate] date NULL,
    [ContractToDate] date NULL,
    [ContractDuration] nvarchar(255) NULL,
    [ContractMemom] nvarchar(max) NULL,
    [ContractTurnOffAlerts] bit NULL,
    [ContractAlertsDayes] int NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploContracts] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploCustody] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [EmploGID] int NULL,
    [ArName] nvarchar(255) NULL,
    [CustodyID] int NULL,
    [CustodyEmploSeq] int NULL,
    [CustodyRequestID] int NULL,
    [CustodySource] nvarchar(255) NULL,
    [CustodyDate] date NULL,
    [CustodyKind] nvarchar(255) NULL,
    [CustodyFromEmplo] nvarchar(255) NULL,
    [CustodyCount] decimal(18,2) NULL,
    [CustodyAmount] decimal(18,2) NULL,
    [CustodyOver] bit NULL,
    [CustodyMemo] nvarchar(max) NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploCustody] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploDecisions] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [EmploGID] int NULL,
    [ArName] nvarchar(255) NULL,
    [DecisionID] int NULL,
    [DecisionEmploSeq] int NULL,
    [DecisionRequestID] int NULL,
    [DecisionSource] nvarchar(255) NULL,
    [DecisionDate] date NULL,
    [DecisionAdmin] nvarchar(255) NULL,
    [DecisionContent] nvarchar(max) NULL,
    [DecisionMemo] nvarchar(max) NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploDecisions] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploEndFinal] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [EmploGID] int NULL,
    [ArName] nvarchar(255) NULL,
    [EndID] int NULL,
    [EndEmploSeq] int NULL,
    [EndRequestID] int NULL,
    [EndEditDate] date NULL,
    [EndTtypeID] int NULL,
    [EndTtype] nvarchar(255) NULL,
    [EndTargetDate] date NULL,
    [GenerakHiringDate] date NULL,
    [GeneralServiceDuration] nvarchar(255) NULL,
    [ContractTypeEnd] nvarchar(255) NULL,
    [VacationCalc] bit NULL,
    [VacationHiringDate] date NULL,
    [VacationServiceDuration] nvarchar(255) NULL,
    [NormalVacationDeserv] decimal(18,2) NULL,
    [NormalVacationTaken] decimal(18,2) NULL,
    [NormalVacationTakenBefor] decimal(18,2) NULL,
    [NormalVacationBalance] decimal(18,2) NULL,
    [NormalVacationBalanceCut] decimal(18,2) NULL,
    [EndVacationAmount] decimal(18,2) NULL,
    [EndCalc] bit NULL,
    [EndHiringDate] date NULL,
    [EndServiceDuration] nvarchar(255) NULL,
    [EndDeserv] decimal(18,2) NULL,
    [EndTotal] decimal(18,2) NULL,
    [EndServiceAdvancePayment] decimal(18,2) NULL,
    [EndAmount] decimal(18,2) NULL,
    [DayLesthan5] decimal(18,2) NULL,
    [DayFrom5To10] decimal(18,2) NULL,
    [DayMorThan10] decimal(18,2) NULL,
    [TicketCalc] bit NULL,
    [TicketsFull] decimal(18,2) NULL,
    [TicketsHalf] decimal(18,2) NULL,
    [TicketValue] decimal(18,2) NULL,
    [TicketTotal] decimal(18,2) NULL,
    [PayRollCalc] bit NULL,
    [PayrollYear] int NULL,
    [PayrollMonthNum] int NULL,
    [PayrollMonthName] nvarchar(255) NULL,
    [PayrollCostCenterID] int NULL,
    [PayrollCostCenterName] nvarchar(255) NULL,
    [PayrollMemo] nvarchar(max) NULL,
    [PayrollInDayes] decimal(18,2) NULL,
    [PayrollSalaryBasic] decimal(18,2) NULL,
    [PayrollSalaryHousing] decimal(18,2) NULL,
    [PayrollSalaryTransportation] decimal(18,2) NULL,
    [PayrollSalaryFood] decimal(18,2) NULL,
    [PayrollSalaryContact] decimal(18,2) NULL,
    [PayrollSalaryOther] decimal(18,2) NULL,
    [PayrollTotalSalary] decimal(18,2) NULL,
    [PayrollOvertimeHours] decimal(18,2) NULL,
    [PayrollOvertimeAmount] decimal(18,2) NULL,
    [PayrollReward] decimal(18,2) NULL,
    [PayrollOtherAdds] decimal(18,2) NULL,
    [PayrollTotalAdds] decimal(18,2) NULL,
    [PayrollEmploAbsenceDay] decimal(18,2) NULL,
    [PayrollEmploAbsenceAmount] decimal(18,2) NULL,
    [PayrollPunishment] decimal(18,2) NULL,
    [PayrollDelay] decimal(18,2) NULL,
    [PayrollLoans] decimal(18,2) NULL,
    [PayrollTotalLoans] decimal(18,2) NULL,
    [PayrollEmploSocialSecurity] decimal(18,2) NULL,
    [PayrollCompSocialSecurity] decimal(18,2) NULL,
    [PayrollOtherCut] decimal(18,2) NULL,
    [PayrollTotalCut] decimal(18,2) NULL,
    [PayrollNet] decimal(18,2) NULL,
    [BindAmount] decimal(18,2) NULL,
    [PaymentHousingCut] decimal(18,2) NULL,
    [SpendCut] decimal(18,2) NULL,
    [OtherCuts] decimal(18,2) NULL,
    [OtherAdds] decimal(18,2) NULL,
    [FinalEndNet] decimal(18,2) NULL,
    [FinalEndMemo] nvarchar(max) NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploEndFinal] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploEndFinalDessc] (
    [EndID] int NULL,
    [Type] nvarchar(255) NULL,
    [Description] nvarchar(255) NULL,
    [AmountM] decimal(18,2) NULL,
    [AmountD] decimal(18,2) NULL
)
GO

CREATE TABLE [dbo].[EmploGovSpendingMain] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [GovSpendingID] int NULL,
    [GovSpendingeRequestID] int NULL,
    [GovSpendingDate] date NULL,
    [GovSpendingTotal] decimal(18,2) NULL,
    [GovSpendingCount] int NULL,
    [GovSpendingmemo] nvarchar(max) NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploGovSpendingMain] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploGrovSpendingSub] (
    [oto_sub] int IDENTITY(1,1) NOT NULL,
    [GovSpendingIDMain] int NULL,
    [GovSpendingIDSub] int NULL,
    [EmploGID] int NULL,
    [ArName] nvarchar(255) NULL,
    [GovID] int NULL,
    [GovName] nvarchar(255) NULL,
    [GovSpendingAmount] decimal(18,2) NULL,
    [GovSpendingCut] decimal(18,2) NULL,
    [GovSpendingMemoSub] nvarchar(max) NULL,
    [CostCenterID] int NULL,
    [CostCenterName] nvarchar(255) NULL,
    [MainDate] date NULL,
    [MainYear] int NULL,
    [MainMonth] int NULL,
    CONSTRAINT [PK_EmploGrovSpendingSub] PRIMARY KEY ([oto_sub])
)
GO

CREATE TABLE [dbo].[EmploJobs] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [JobAName] nvarchar(255) NULL,
    CONSTRAINT [PK_EmploJobs] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploLoans] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [EmploGID] int NULL,
    [ArName] nvarchar(255) NULL,
    [LoanID] int NULL,
    [LoanEmploSeq] int NULL,
    [LoanRequestID] int NULL,
    [LoanSource] nvarchar(255) NULL,
    [LoanDate] date NULL,
    [LoanType] nvarchar(255) NULL,
    [LoanDebitM] decimal(18,2) NULL,
    [LoanCreditD] decimal(18,2) NULL,
    [LoanPaymentMethod] nvarchar(255) NULL,
    [LoanMemo] nvarchar(max) NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploLoans] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploMain] (
    [Emplo_oto] int IDENTITY(1,1) NOT NULL,
    [GID] int NULL,
    [SpecialID] nvarchar(50) NULL,
    [IDNumber] nvarchar(50) NULL,
    [ArName] nvarchar(255) NULL,
    [EnName] nvarchar(255) NULL,
    [BirthDate] date NULL,
    [EType] nvarchar(50) NULL,
    [CitizenNo] nvarchar(50) NULL,
    [Nationality] nvarchar(255) NULL,
    [Religion] nvarchar(255) NULL,
    [Qualification] nvarchar(255) NULL,
    [WorkType] nvarchar(50) NULL,
    [GropID] int NULL,
    [GropName] nvarchar(255) NULL,
    [Job] nvarchar(255) NULL,
    [Actualjob] nvarchar(255) NULL,
    [PositionID] int NULL,
    [PositionName] nvarchar(255) NULL,
    [HiringDate] date NULL,
    [EOrgID] int NULL,
    [EOrgArName] nvarchar(255) NULL,
    [CostCenterID] int NULL,
    [CostCenterName] nvarchar(255) NULL,
    [EmploStatus] nvarchar(255) NULL,
    [LMobile] nvarchar(50) NULL,
    [OMobile] nvarchar(50) NULL,
    [LAdress] nvarchar(255) NULL,
    [OAdress] nvarchar(255) NULL,
    [EMail] nvarchar(255) NULL,
    [OtherInfo] nvarchar(max) NULL,
    [Owner] nvarchar(255) NULL,
    [TurnOffAlerts] bit NULL,
    [CalculatedInRrange] bit NULL,
    [SpecialNeeds] bit NULL,
    [Photo] varbinary(max) NULL,
    [ContractType] nvarchar(50) NULL,
    [WorkingHours] decimal(18,2) NULL,
    [SalaryBasic] decimal(18,2) NULL,
    [SalaryHousing] decimal(18,2) NULL,
    [SalaryTransportationPer] decimal(18,2) NULL,
    [SalaryTransportation] decimal(18,2) NULL,
    [SalaryFood] decimal(18,2) NULL,
    [SalaryContact] decimal(18,2) NULL,
    [SalaryOther] decimal(18,2) NULL,
    [SalaryAll] decimal(18,2) NULL,
    [SalaryInsurance] decimal(18,2) NULL,
    [BankName] nvarchar(255) NULL,
    [BankCode] nvarchar(50) NULL,
    [BankAccountNumber] nvarchar(50) NULL,
    [BankIBAN] nvarchar(50) NULL,
    [LoanInstallment] decimal(18,2) NULL,
    [StopEmployeeSalary] bit NULL,
    [NotPayrollAppearing] bit NULL,
    [HousingPolicy] nvarchar(255) NULL,
    [HousingPolicyPayed] nvarchar(255) NULL,
    [OvertimeAverage] decimal(18,2) NULL,
    [OvertimeSalaryHousing] bit NULL,
    [OvertimeSalaryTransportation] bit NULL,
    [OvertimeSalaryFood] bit NULL,
    [OvertimeSalaryContact] bit NULL,
    [OvertimeSalaryOther] bit NULL,
    [AbsenceAverage] decimal(18,2) NULL,
    [AbsenceSalaryHousing] bit NULL,
    [AbsenceSalaryTransportation] bit NULL,
    [AbsenceSalaryFood] bit NULL,
    [AbsenceSalaryContact] bit NULL,
    [AbsenceSalaryOther] bit NULL,
    [VacationLessYears] decimal(18,2) NULL,
    [VacationFor5year] decimal(18,2) NULL,
    [VacationForAfter5year] decimal(18,2) NULL,
    [NormalVacationTakenBefor] decimal(18,2) NULL,
    [VacationSalaryHousing] bit NULL,
    [VacationSalaryTransportation] bit NULL,
    [VacationSalaryFood] bit NULL,
    [VacationSalaryContact] bit NULL,
    [VacationSalaryOther] bit NULL,
    [EndServiceStart] date NULL,
    [EndServiceLessYears] decimal(18,2) NULL,
    [EndServiceAdvancePayment] decimal(18,2) NULL,
    [EndServiceSalaryHousing] bit NULL,
    [EndServiceSalaryTransportation] bit NULL,
    [EndServiceSalaryFood] bit NULL,
    [EndServiceSalaryContact] bit NULL,
    [EndServiceSalaryOther] bit NULL,
    [TicketsFull] decimal(18,2) NULL,
    [TicketsHalf] decimal(18,2) NULL,
    [TicketValue] decimal(18,2) NULL,
    [TicketTotal] decimal(18,2) NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploMain] PRIMARY KEY ([Emplo_oto])
)
GO

CREATE TABLE [dbo].[EmploNationalities] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [NatioName] nvarchar(255) NULL,
    CONSTRAINT [PK_EmploNationalities] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploOvertime] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [EmploGID] int NULL,
    [ArName] nvarchar(255) NULL,
    [OvertimeID] int NULL,
    [OvertimeEmploSeq] int NULL,
    [OvertimeRequestID] int NULL,
    [OvertimeSource] nvarchar(255) NULL,
    [OvertimeTtype] nvarchar(255) NULL,
    [OvertimeDate] date NULL,
    [OvertimeHours] decimal(18,2) NULL,
    [OvertimeMemo] nvarchar(max) NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploOvertime] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploPaymentHousing] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [EmploGID] int NULL,
    [ArName] nvarchar(255) NULL,
    [PaymentHousingID] int NULL,
    [PaymentHousingEmploSeq] int NULL,
    [PaymentHousingRequestID] int NULL,
    [PaymentHousingSource] nvarchar(255) NULL,
    [PaymentHousingDate] date NULL,
    [PaymentHousingType] nvarchar(255) NULL,
    [PaymentHousingAmount] decimal(18,2) NULL,
    [PaymentHousingFromDate] date NULL,
    [PaymentHousingToDate] date NULL,
    [PaymentHousingTurnOffAlerts] bit NULL,
    [PaymentHousingAlertsDayes] int NULL,
    [PaymentHousingMemo] nvarchar(max) NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploPaymentHousing] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploPayroll] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [EmploGID] int NULL,
    [EmploName] nvarchar(255) NULL,
    [PayrollID] int NULL,
    [PayrollEmploSeq] int NULL,
    [PayrollRequestID] int NULL,
    [PayrollSource] nvarchar(255) NULL,
    [PayrollYear] int NULL,
    [PayrollMonthNum] int NULL,
    [PayrollMonthName] nvarchar(255) NULL,
    [PayrollCostCenterID] int NULL,
    [PayrollCostCenterName] nvarchar(255) NULL,
    [PayrollMemo] nvarchar(max) NULL,
    [PayrollInDayes] decimal(18,2) NULL,
    [PayrollSalaryBasic] decimal(18,2) NULL,
    [PayrollSalaryHousing] decimal(18,2) NULL,
    [PayrollSalaryTransportation] decimal(18,2) NULL,
    [PayrollSalaryFood] decimal(18,2) NULL,
    [PayrollSalaryContact] decimal(18,2) NULL,
    [PayrollSalaryOther] decimal(18,2) NULL,
    [PayrollTotalSalary] decimal(18,2) NULL,
    [PayrollOvertimeHours] decimal(18,2) NULL,
    [PayrollOvertimeAmount] decimal(18,2) NULL,
    [PayrollReward] decimal(18,2) NULL,
    [PayrollOtherAdds] decimal(18,2) NULL,
    [PayrollTotalAdds] decimal(18,2) NULL,
    [PayrollEmploAbsenceDay] decimal(18,2) NULL,
    [PayrollEmploAbsenceAmount] decimal(18,2) NULL,
    [PayrollPunishment] decimal(18,2) NULL,
    [PayrollDelay] decimal(18,2) NULL,
    [PayrollLoans] decimal(18,2) NULL,
    [PayrollTotalLoans] decimal(18,2) NULL,
    [PayrollEmploSocialSecurity] decimal(18,2) NULL,
    [PayrollCompSocialSecurity] decimal(18,2) NULL,
    [PayrollOtherCut] decimal(18,2) NULL,
    [PayrollTotalCut] decimal(18,2) NULL,
    [PayrollNet] decimal(18,2) NULL,
    [BindAmount] decimal(18,2) NULL,
    [PayrollPaymentMethod] nvarchar(255) NULL,
    [PayrollIBAN] nvarchar(50) NULL,
    [Aproved] bit NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploPayroll] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploPunishment] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [EmploGID] int NULL,
    [ArName] nvarchar(255) NULL,
    [PunishmentID] int NULL,
    [PunishmentEmploSeq] int NULL,
    [PunishmentRequestID] int NULL,
    [PunishmentSource] nvarchar(255) NULL,
    [PunishmentDate] date NULL,
    [PunishmentAmount] decimal(18,2) NULL,
    [PunishmentApprovalDate] date NULL,
    [PunishmentMemo] nvarchar(max) NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploPunishment] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploReward] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [EmploGID] int NULL,
    [ArName] nvarchar(255) NULL,
    [RewardID] int NULL,
    [RewardEmploSeq] int NULL,
    [RewardRequestID] int NULL,
    [RewardSource] nvarchar(255) NULL,
    [RewardDate] date NULL,
    [RewardAmount] decimal(18,2) NULL,
    [RewardApprovalDate] date NULL,
    [RewardMemo] nvarchar(max) NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploReward] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploSecurityGroups] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [SecurityGroupsID] int NULL,
    [SecurityGroupsName] nvarchar(255) NULL,
    CONSTRAINT [PK_EmploSecurityGroups] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploStatus] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [Hname] nvarchar(255) NULL,
    CONSTRAINT [PK_EmploStatus] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[EmploVacations] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [EmploGID] int NULL,
    [ArName] nvarchar(255) NULL,
    [VacationEditDate] date NULL,
    [VacationID] int NULL,
    [VacationEmploSeq] int NULL,
    [VacationRequestID] int NULL,
    [VacationSource] nvarchar(255) NULL,
    [VacationTtypeID] int NULL,
    [VacationTtype] nvarchar(255) NULL,
    [VacationCalculationID] int NULL,
    [VacationCalculation] nvarchar(255) NULL,
    [VacationDays] decimal(18,2) NULL,
    [VacationFromDate] date NULL,
    [VacationToDate] date NULL,
    [VacationReturn] bit NULL,
    [VacationReturnDate] date NULL,
    [VacationOver] bit NULL,
    [VacationOverDayes] int NULL,
    [VacationOverCut] bit NULL,
    [VacationMemo] nvarchar(max) NULL,
    [VacationTurnOffAlerts] bit NULL,
    [VacationAlertsDayes] int NULL,
    [HiringDate] date NULL,
    [ServiceDuration] nvarchar(255) NULL,
    [NormalVacationDeserv] decimal(18,2) NULL,
    [NormalVacationTaken] decimal(18,2) NULL,
    [NormalVacationTakenBefor] decimal(18,2) NULL,
    [NormalVacationBalance] decimal(18,2) NULL,
    [MakeEndVacation] bit NULL,
    [NormalVacationBalanceCut] decimal(18,2) NULL,
    [EndVacationAmount] decimal(18,2) NULL,
    [MoveToPayRoll] date NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_EmploVacations] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[hikal] (
    [u_nom] nvarchar(255) NULL,
    [emplo_name] nvarchar(255) NULL,
    [edara] nvarchar(255) NULL,
    [kesm_name] nvarchar(255) NULL,
    [e_email] nvarchar(255) NULL
)
GO

CREATE TABLE [dbo].[logs] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [user_name] nvarchar(255) NULL,
    [m_name] nvarchar(max) NULL,
    [date_time] datetime NULL,
    CONSTRAINT [PK_logs] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[mail_out] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [tabel_kind] nvarchar(255) NULL,
    [id_ky] nvarchar(255) NULL,
    [from_u_nom] nvarchar(255) NULL,
    [to_u_nom] nvarchar(255) NULL,
    [to_edara] nvarchar(255) NULL,
    [to_kesm_name] nvarchar(255) NULL,
    [to_emplo_name] nvarchar(255) NULL,
    [Attachment] nvarchar(max) NULL,
    [ReseverEmail] nvarchar(max) NULL,
    [MailSubject] nvarchar(255) NULL,
    [MessageBody] nvarchar(max) NULL,
    [date_out] date NULL,
    [time_out] time NULL,
    [date_out_h] nvarchar(50) NULL,
    CONSTRAINT [PK_mail_out] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[OrganStructure] (
    [OrgID] int NOT NULL,
    [OrgPrID] int NULL,
    [OrgArName] nvarchar(255) NULL,
    [OrgEnName] nvarchar(255) NULL,
    [OrgFullPath] nvarchar(max) NULL,
    [nom] nvarchar(255) NULL,
    [OrgAdress] nvarchar(255) NULL,
    [Orglicense] nvarchar(255) NULL,
    [OrgCommlic] nvarchar(255) NULL,
    [OrgWorklic1] nvarchar(255) NULL,
    [OrgWorklic2] nvarchar(255) NULL,
    [OrgIden] nvarchar(255) NULL,
    [OrgLogo] varbinary(max) NULL,
    CONSTRAINT [PK_OrganStructure] PRIMARY KEY ([OrgID])
)
GO

CREATE TABLE [dbo].[Prop] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [GroupArName] nvarchar(255) NULL,
    [GroupEnName] nvarchar(255) NULL,
    [GroupAdress] nvarchar(255) NULL,
    [GroupLogo] varbinary(max) NULL,
    [PropWorkingHours] decimal(18,2) NULL,
    [PropOvertimeAverage] decimal(18,2) NULL,
    [PropAbsenceAverage] decimal(18,2) NULL,
    [PropSalaryTransportationPer] decimal(18,2) NULL,
    [PropHousingPolicy] nvarchar(255) NULL,
    [PropHousingPolicyPayed] nvarchar(255) NULL,
    [PropVacationLessYears] decimal(18,2) NULL,
    [PropVacationFor5year] decimal(18,2) NULL,
    [PropVacationForAfter5year] decimal(18,2) NULL,
    [PropVacationSalaryHousing] bit NULL,
    [PropVacationSalaryTransportation] bit NULL,
    [PropVacationSalaryFood] bit NULL,
    [PropVacationSalaryContact] bit NULL,
    [PropVacationSalaryOther] bit NULL,
    [PropEndServiceLessYears] decimal(18,2) NULL,
    [PropEndServiceFor5year] decimal(18,2) NULL,
    [PropEndServiceForAfter5year] decimal(18,2) NULL,
    [PropEndServiceSalaryHousing] bit NULL,
    [PropEndServiceSalaryTransportation] bit NULL,
    [PropEndServiceSalaryFood] bit NULL,
    [PropEndServiceSalaryContact] bit NULL,
    [PropEndServiceSalaryOther] bit NULL,
    [PropCitizenCompanySoInsurance] decimal(18,2) NULL,
    [PropCitizenEmploSoInsurance] decimal(18,2) NULL,
    [PropNonCitizenCompanySoInsurance] decimal(18,2) NULL,
    [PropNonCitizenEmploSoInsurance] decimal(18,2) NULL,
    [PropDayesEffect] nvarchar(255) NULL,
    [PropOvertimeDivision] bit NULL,
    [PropColumnAddName] nvarchar(255) NULL,
    [PropColumnCutName] nvarchar(255) NULL,
    [PropLocationInsert] nvarchar(255) NULL,
    [PropMinimumTransportation] decimal(18,2) NULL,
    [PropMaximumTransportation] decimal(18,2) NULL,
    [PropSanctionsSalaryHousing] bit NULL,
    [PropSanctionsSalaryTransportation] bit NULL,
    [PropSanctionsSalaryFood] bit NULL,
    [PropSanctionsSalaryContact] bit NULL,
    [PropSanctionsSalaryOther] bit NULL,
    [PropContractAttention] int NULL,
    [PropWorkeAttention] int NULL,
    [PropPassportAttention] int NULL,
    [PropIDAttention] int NULL,
    [PropOtherLicensesAttention] int NULL,
    [PropGovernmentLicensesAttention] int NULL,
    [PropCarMedicalAttention] int NULL,
    [PropCarCheckAttention] int NULL,
    [PropCarLicenseAttention] int NULL,
    [PropVacationAttention] int NULL,
    [PropExtraLicenseAttention] int NULL,
    [PropDrivingLicenseAttention] int NULL,
    [PropHealthLicenseAttention] int NULL,
    [PropMedicalInsuranceAttention] int NULL,
    [PropTransitLicenseAttention] int NULL,
    [SMSOK] bit NULL,
    [MobileSender] nvarchar(255) NULL,
    [MobileName] nvarchar(255) NULL,
    [MobilePass] nvarchar(255) NULL,
    [SMSGate] nvarchar(255) NULL,
    [SMS_Text_1] nvarchar(max) NULL,
    [LoadListes] bit NULL,
    CONSTRAINT [PK_Prop] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[PropDocKind] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [DocID] int NULL,
    [DocName] nvarchar(255) NULL,
    [DocAttDayes] int NULL,
    CONSTRAINT [PK_PropDocKind] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[PropEndPolicy] (
    [id] int IDENTITY(1,1) NOT NULL,
    [EndType] nvarchar(255) NULL,
    [ContractKind] nvarchar(255) NULL,
    CONSTRAINT [PK_PropEndPolicy] PRIMARY KEY ([id])
)
GO

CREATE TABLE [dbo].[PropGovSpending] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [PropGovID] int NULL,
    [PropGovName] nvarchar(255) NULL,
    CONSTRAINT [PK_PropGovSpending] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[propMonthes] (
    [PropMonthID] int NOT NULL,
    [PropMonthName] nvarchar(255) NULL,
    CONSTRAINT [PK_propMonthes] PRIMARY KEY ([PropMonthID])
)
GO

CREATE TABLE [dbo].[PropRequest] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [RequestID] int NULL,
    [RequestType] nvarchar(255) NULL,
    [RequestLink] nvarchar(255) NULL,
    [RequestLinkTable] nvarchar(255) NULL,
    [RequestName] nvarchar(255) NULL,
    [RequestMemo] nvarchar(max) NULL,
    [RequestTemplata] nvarchar(max) NULL,
    [RequestTemplataLok] bit NULL,
    CONSTRAINT [PK_PropRequest] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[PropRequestSub] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [RequestID] int NULL,
    [RequestStep] int NULL,
    [PositionID] int NULL,
    [PositionName] nvarchar(255) NULL,
    [PositionPerID] int NULL,
    [SMSToMe] bit NULL,
    [SMSToNext] bit NULL,
    [EmailToNext] bit NULL,
    CONSTRAINT [PK_PropRequestSub] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[PropSanctions] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [ID] int NULL,
    [Stype] nvarchar(50) NULL,
    [Sanctions] nvarchar(max) NULL,
    [Punishment1] nvarchar(255) NULL,
    [Punishment1DayCut1] decimal(18,2) NULL,
    [Punishment2] nvarchar(255) NULL,
    [Punishment2DayCut2] decimal(18,2) NULL,
    [Punishment3] nvarchar(255) NULL,
    [Punishment3DayCut3] decimal(18,2) NULL,
    [Punishment4] nvarchar(255) NULL,
    [Punishment4DayCut4] decimal(18,2) NULL,
    [ExtraPun] nvarchar(255) NULL,
    CONSTRAINT [PK_PropSanctions] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[PropStructure] (
    [ST_oto] int IDENTITY(1,1) NOT NULL,
    [PositionID] int NULL,
    [PositionPerID] int NULL,
    [PositionName] nvarchar(255) NULL,
    [Degree] nvarchar(255) NULL,
    CONSTRAINT [PK_PropStructure] PRIMARY KEY ([ST_oto])
)
GO

CREATE TABLE [dbo].[PropYears] (
    [PropYear] int NOT NULL,
    CONSTRAINT [PK_PropYears] PRIMARY KEY ([PropYear])
)
GO

CREATE TABLE [dbo].[RequestAproves] (
    [Aprove_oto] int IDENTITY(1,1) NOT NULL,
    [RequestID] int NULL,
    [AproveOrder] int NULL,
    [AproveCaseID] int NULL,
    [AproveCase] nvarchar(255) NULL,
    [AprovePositionID] int NULL,
    [AprovePositionName] nvarchar(255) NULL,
    [AproveGID] int NULL,
    [AproveArName] nvarchar(255) NULL,
    [AproveDate] date NULL,
    [AproveSe] bit NULL,
    [AproveSeDateTime] datetime NULL,
    [AproveMemo] nvarchar(max) NULL,
    [SMSToMe] bit NULL,
    [SMSToNext] bit NULL,
    [EmailToNext] bit NULL,
    CONSTRAINT [PK_RequestAproves] PRIMARY KEY ([Aprove_oto])
)
GO

CREATE TABLE [dbo].[RequestMain] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [RequestID] int NULL,
    [RequestSource] nvarchar(255) NULL,
    [RequestDate] date NULL,
    [RequestType] nvarchar(255) NULL,
    [RequestTypeID] int NULL,
    [RequestUserIDIn] int NULL,
    [RequestUserNameIn] nvarchar(255) NULL,
    [RequestEmploGID] int NULL,
    [RequestEmploArName] nvarchar(255) NULL,
    [EOrgID] int NULL,
    [EOrgArName] nvarchar(255) NULL,
    [RequestRequestDate] date NULL,
    [RequestText] nvarchar(max) NULL,
    [SanctionsDate] date NULL,
    [SanctionsType] nvarchar(255) NULL,
    [SanctionsID] int NULL,
    [SanctionsName] nvarchar(max) NULL,
    [SanctionsRepet] int NULL,
    [SanctionsAction] nvarchar(max) NULL,
    [SanctionsAmount] decimal(18,2) NULL,
    [SanctionsCutDate] date NULL,
    [UserCreated] nvarchar(255) NULL,
    [DateCreated] datetime NULL,
    [UserModified] nvarchar(255) NULL,
    [DateModified] datetime NULL,
    CONSTRAINT [PK_RequestMain] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[sms_temp] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [temp_id] nvarchar(255) NULL,
    [temp_desc] nvarchar(max) NULL,
    [sms_view] bit NULL,
    CONSTRAINT [PK_sms_temp] PRIMARY KEY ([oto])
)
GO

CREATE TABLE [dbo].[Tb_Files] (
    [autoId] int IDENTITY(1,1) NOT NULL,
    [doc_Id] int NULL,
    [id_ky] nvarchar(255) NULL,
    [emplo_id] nvarchar(255) NULL,
    [table_name] nvarchar(255) NULL,
    [folder1] nvarchar(255) NULL,
    [folder2] nvarchar(255) NULL,
    [folder3] nvarchar(255) NULL,
    [tbl_kind] nvarchar(255) NULL,
    [tbl_kind2] nvarchar(255) NULL,
    [lvl] nvarchar(255) NULL,
    [edara] nvarchar(255) NULL,
    [kesm] nvarchar(255) NULL,
    [FileName] nvarchar(255) NULL,
    [FileNameUnique] nvarchar(255) NULL,
    [exctenseions] nvarchar(50) NULL,
    [Descriptions] nvarchar(max) NULL,
    [Date_Add] datetime NULL,
    [Add_user] nvarchar(255) NULL,
    [inout] nvarchar(50) NULL,
    [Files2] varbinary(max) NULL,
    CONSTRAINT [PK_Tb_Files] PRIMARY KEY ([autoId])
)
GO

CREATE TABLE [dbo].[Tb_Setting] (
    [Id] int IDENTITY(1,1) NOT NULL,
    [Admin_user] nvarchar(255) NULL,
    [Adim_Password] nvarchar(255) NULL,
    [users_add_Groups] int NULL,
    [doc_path] nvarchar(255) NULL,
    [u_arch_kind] nvarchar(255) NULL,
    [u_arch_path_g] nvarchar(255) NULL,
    [u_arch_path4] nvarchar(255) NULL,
    CONSTRAINT [PK_Tb_Setting] PRIMARY KEY ([Id])
)
GO


CREATE TABLE [dbo].[Userinfo] (
    [Userid] int NULL,
    [Deptid] int NULL,
    [Name] varchar(255) NULL,
    [Sex] varchar(255) NULL,
    [Educated] varchar(255) NULL,
    [Duty] varchar(255) NULL,
    [Brithday] smalldatetime NULL,
    [EmployDate] smalldatetime NULL,
    [Mobile] varchar(255) NULL,
    [Address] varchar(255) NULL
)
GO

CREATE TABLE [dbo].[Users] (
    [UserID] int NOT NULL,
    [UserName] nvarchar(255) NULL,
    [FullName] nvarchar(255) NULL,
    [Password] nvarchar(255) NULL,
    [Email] nvarchar(255) NULL,
    [Stop0] bit NULL,
    [ULevel] nvarchar(255) NULL,
    [UMobile] nvarchar(255) NULL,
    [UBakup] bit NULL,
    [PropEdit] bit NULL,
    [EmlpoFileExplor] bit NULL,
    [PrintBasuc] bit NULL,
    [PrintFinancial] bit NULL,
    [EmlpoBasicExplor] bit NULL,
    [EmlpoBasicAdd] bit NULL,
    [EmlpoBasicEdit] bit NULL,
    [EmlpoBasicDell] bit NULL,
    [EmlpoFinancialExplor] bit NULL,
    [EmlpoFinancialAdd] bit NULL,
    [EmlpoFinancialEdit] bit NULL,
    [EmlpoFinancialDell] bit NULL,
    [EmploLicensesExplor] bit NULL,
    [EmploLicensesAdd] bit NULL,
    [EmploLicensesEdit] bit NULL,
    [EmploLicensesDell] bit NULL,
    [EmploContractsExplor] bit NULL,
    [EmploContractsAdd] bit NULL,
    [EmploContractsEdit] bit NULL,
    [EmploContractsDell] bit NULL,
    [EmploVacationsExplor] bit NULL,
    [EmploVacationsEdit] bit NULL,
    [EmploVacationsAdd] bit NULL,
    [EmploVacationsDell] bit NULL,
    [EmploOvertimeExplor] bit NULL,
    [EmploOvertimeAdd] bit NULL,
    [EmploOvertimeEdit] bit NULL,
    [EmploOvertimeDell] bit NULL,
    [EmploAbsenceExplor] bit NULL,
    [EmploAbsenceAdd] bit NULL,
    [EmploAbsenceEdit] bit NULL,
    [EmploAbsenceDell] bit NULL,
    [EmploCustodyExplor] bit NULL,
    [EmploCustodyAdd] bit NULL,
    [EmploCustodyEdit] bit NULL,
    [EmploCustodyDell] bit NULL,
    [EmploDecisionsExplor] bit NULL,
    [EmploDecisionsAdd] bit NULL,
    [EmploDecisionsEdit] bit NULL,
    [EmploDecisionsDell] bit NULL,
    [EmploRewardEplor] bit NULL,
    [EmploRewardAdd] bit NULL,
    [EmploRewardEdit] bit NULL,
    [EmploRewardDell] bit NULL,
    [EmploPunishmentExplor] bit NULL,
    [EmploPunishmentAdd] bit NULL,
    [EmploPunishmentEdit] bit NULL,
    [EmploPunishmentDell] bit NULL,
    [EmploLoansExplor] bit NULL,
    [EmploLoansAdd] bit NULL,
    [EmploLoansEdit] bit NULL,
    [EmploLoansDell] bit NULL,
    [EmploPaymentHousingExplor] bit NULL,
    [EmploPaymentHousingAdd] bit NULL,
    [EmploPaymentHousingEdit] bit NULL,
    [EmploPaymentHousingDell] bit NULL,
    [EmploAttendingExplor] bit NULL,
    [EmploAttendingAdd] bit NULL,
    [EmploAttendingEdit] bit NULL,
    [EmploAttendingDell] bit NULL,
    [EmploPayrollExplor] bit NULL,
    [EmploPayrollAdd] bit NULL,
    [EmploPayrollEdit] bit NULL,
    [EmploPayrollDell] bit NULL,
    [EmploAttentionExplor] bit NULL,
    [EmploAttentionAdd] bit NULL,
    [EmploAttentionEdit] bit NULL,
    [EmploAttentionDell] bit NULL,
    [EmploDocumentsExplor] bit NULL,
    [EmploDocumentsAdd] bit NULL,
    [EmploDocumentsEdit] bit NULL,
    [EmploDocumentsDell] bit NULL,
    [EmploDocumentsMerg] bit NULL,
    [EmploAttentionProsExplor] bit NULL,
    [EmploAttentionProsEdit] bit NULL,
    [EmploAttentionPupUp] bit NULL,
    [UserPositionID] int NULL,
    [CarsEplor] bit NULL,
    [CarsAdd] bit NULL,
    [CarsEdit] bit NULL,
    [CarsDell] bit NULL,
    [GPayRollExplor] bit NULL,
    [GPayRollAdd] bit NULL,
    [GPayRollEdit] bit NULL,
    [GPayRollDell] bit NULL,
    [GPayRollPrint] bit NULL,
    [GPayRollAprove] bit NULL,
    [SpendExplor] bit NULL,
    [SpendAdd] bit NULL,
    [SpendEdit] bit NULL,
    [SpendDell] bit NULL,
    [SpendPind] bit NULL,
    [RequestExplor] bit NULL,
    [RequestAdd] bit NULL,
    [RequestEdit] bit NULL,
    [RequestDell] bit NULL,
    [RequestAprove] bit NULL,
    [SanctionsExplor] bit NULL,
    [SanctionsAdd] bit NULL,
    [SanctionsEdit] bit NULL,
    [SanctionsDell] bit NULL,
    [SanctionsAprove] bit NULL,
    [FinalEndExplor] bit NULL,
    [FinalEndAdd] bit NULL,
    [FinalEndEdit] bit NULL,
    [FinalEndDell] bit NULL,
    [UserPositionName] nvarchar(255) NULL,
    CONSTRAINT [PK_Users] PRIMARY KEY ([UserID])
)
GO

-- The sign-in window reads Tb_Users; the users it signs in are the ones userscontrol saves in Users,
-- but not those marked suspended (Stop0, موقوف).
CREATE VIEW [dbo].[Tb_Users] AS
SELECT [UserID] AS [Id], [FullName] AS [UsrName], [UserName] AS [User_Id], [Password] AS [User_Pwd],
    CAST(1 AS bit) AS [AllowAdd], CAST(1 AS bit) AS [AlowUpdate], CAST(1 AS bit) AS [EditImages], CAST(1 AS bit) AS [allowdelete]
FROM [dbo].[Users]
WHERE [Stop0] IS NULL OR [Stop0] = 0
GO

CREATE TABLE [dbo].[UsersSecurityGroups] (
    [oto] int IDENTITY(1,1) NOT NULL,
    [UserID] int NULL,
    [SecurityGroupsID] int NULL,
    [SecurityGroupsName] nvarchar(255) NULL,
    CONSTRAINT [PK_UsersSecurityGroups] PRIMARY KEY ([oto])
)
GO
-- V_Attentions: one row per dated item that can fall due (contracts, vacations, housing payments,
-- documents), with the employee's columns. betdayes = days left until EndDate (negative when past);
-- PupUp = betdayes less the item's alert days (the pop-up lists PupUp <= 0).
CREATE VIEW [dbo].[V_Attentions] AS
SELECT c.[oto] AS [oto_sub], m.[GID], N'عقد العمل' AS [TblKind], m.[SpecialID], m.[ArName], m.[EnName], m.[Nationality],
    m.[EOrgID], m.[EOrgArName], m.[EmploStatus], m.[GropID],
    CAST(c.[ContractID] AS nvarchar(255)) AS [KindNumber], c.[ContractToDate] AS [EndDate],
    DATEDIFF(day, GETDATE(), c.[ContractToDate]) AS [betdayes],
    DATEDIFF(day, GETDATE(), c.[ContractToDate]) - ISNULL(c.[ContractAlertsDayes], 0) AS [PupUp],
    CAST(CASE WHEN c.[ContractTurnOffAlerts] = 1 OR m.[TurnOffAlerts] = 1 THEN 1 ELSE 0 END AS bit) AS [TurnOffAlerts],
    N'EmploContracts' AS [TblName]
FROM [dbo].[EmploContracts] c INNER JOIN [dbo].[EmploMain] m ON m.[GID] = c.[EmploGID]
UNION ALL
SELECT v.[oto], m.[GID], N'إجازة', m.[SpecialID], m.[ArName], m.[EnName], m.[Nationality],
    m.[EOrgID], m.[EOrgArName], m.[EmploStatus], m.[GropID],
    CAST(v.[VacationID] AS nvarchar(255)), v.[VacationToDate],
    DATEDIFF(day, GETDATE(), v.[VacationToDate]),
    DATEDIFF(day, GETDATE(), v.[VacationToDate]) - ISNULL(v.[VacationAlertsDayes], 0),
    CAST(CASE WHEN v.[VacationTurnOffAlerts] = 1 OR m.[TurnOffAlerts] = 1 THEN 1 ELSE 0 END AS bit),
    N'EmploVacations'
FROM [dbo].[EmploVacations] v INNER JOIN [dbo].[EmploMain] m ON m.[GID] = v.[EmploGID]
WHERE v.[VacationReturn] IS NULL OR v.[VacationReturn] = 0
UNION ALL
SELECT h.[oto], m.[GID], N'بدل سكن', m.[SpecialID], m.[ArName], m.[EnName], m.[Nationality],
    m.[EOrgID], m.[EOrgArName], m.[EmploStatus], m.[GropID],
    CAST(h.[PaymentHousingID] AS nvarchar(255)), h.[PaymentHousingToDate],
    DATEDIFF(day, GETDATE(), h.[PaymentHousingToDate]),
    DATEDIFF(day, GETDATE(), h.[PaymentHousingToDate]) - ISNULL(h.[PaymentHousingAlertsDayes], 0),
    CAST(CASE WHEN h.[PaymentHousingTurnOffAlerts] = 1 OR m.[TurnOffAlerts] = 1 THEN 1 ELSE 0 END AS bit),
    N'EmploPaymentHousing'
FROM [dbo].[EmploPaymentHousing] h INNER JOIN [dbo].[EmploMain] m ON m.[GID] = h.[EmploGID]
UNION ALL
SELECT a.[oto], m.[GID], a.[AttentionType], m.[SpecialID], m.[ArName], m.[EnName], m.[Nationality],
    m.[EOrgID], m.[EOrgArName], m.[EmploStatus], m.[GropID],
    a.[AttentionNum], a.[AttentionToDate],
    DATEDIFF(day, GETDATE(), a.[AttentionToDate]),
    DATEDIFF(day, GETDATE(), a.[AttentionToDate]) - ISNULL(a.[AttentionDays], ISNULL(k.[DocAttDayes], 0)),
    CAST(CASE WHEN a.[AttentionStop] = 1 OR m.[TurnOffAlerts] = 1 THEN 1 ELSE 0 END AS bit),
    N'EmploAttention'
FROM [dbo].[EmploAttention] a INNER JOIN [dbo].[EmploMain] m ON m.[GID] = a.[EmploGID]
    LEFT JOIN [dbo].[PropDocKind] k ON k.[DocName] = a.[AttentionType]
GO

-- V_CarsAttention: every car or licence with days left (betdayes) and PupUp (days left less its
-- alert days; NULL when its alerts are stopped, so the pop-up's PupUp <= 0 leaves it out).
CREATE VIEW [dbo].[V_CarsAttention] AS
SELECT c.[oto], c.[CALID], c.[CALType], c.[CALName], c.[CALNumber], c.[CALSPNumber], c.[CALStartDate], c.[CALEndDate],
    c.[CALStartDateH], c.[CALEndDateH], c.[CALAttentionDays], c.[CALAttentionStop], c.[CALMemo], c.[CALDescription],
    c.[CALOner], c.[CALDriver],
    DATEDIFF(day, GETDATE(), c.[CALEndDate]) AS [betdayes],
    CASE WHEN c.[CALAttentionStop] = 1 THEN NULL ELSE DATEDIFF(day, GETDATE(), c.[CALEndDate]) - ISNULL(c.[CALAttentionDays], 0) END AS [PupUp]
FROM [dbo].[CarsAndLicenses] c
GO

-- V_BindSbend: an employee's government-spending ledger: each spending line (SpendingAmountM)
-- and each amount bound to payroll against it (BindAmounD).
CREATE VIEW [dbo].[V_BindSbend] AS
SELECT s.[EmploGID], s.[GovSpendingIDSub], s.[GovSpendingIDMain], s.[CostCenterName], s.[MainDate], s.[GovName],
    s.[GovSpendingAmount] AS [SpendingAmountM], CAST(0 AS decimal(18,2)) AS [BindAmounD], s.[GovSpendingMemoSub]
FROM [dbo].[EmploGrovSpendingSub] s
UNION ALL
SELECT b.[EmploGID], b.[GovSpendingIDSub], b.[GovSpendingIDMain], b.[CostCenterName], b.[BindDate], b.[GovName],
    CAST(0 AS decimal(18,2)), b.[AmountCutD], b.[BindMemo]
FROM [dbo].[EmploBindSpend] b
GO

-- Seed rows --------------------------------------------------------------------------------

-- First administrator's sign-in (Admin.vb compares Admin_user / Adim_Password). Change it after the first start.
INSERT INTO [dbo].[Tb_Setting] ([Admin_user], [Adim_Password], [users_add_Groups]) VALUES (N'admin', N'admin', 1)
GO

INSERT INTO [dbo].[Prop] ([GroupArName], [GroupEnName], [GroupAdress],
    [PropWorkingHours], [PropOvertimeAverage], [PropAbsenceAverage], [PropSalaryTransportationPer], [PropHousingPolicy], [PropHousingPolicyPayed],
    [PropVacationLessYears], [PropVacationFor5year], [PropVacationForAfter5year],
    [PropVacationSalaryHousing], [PropVacationSalaryTransportation], [PropVacationSalaryFood], [PropVacationSalaryContact], [PropVacationSalaryOther],
    [PropEndServiceLessYears], [PropEndServiceFor5year], [PropEndServiceForAfter5year],
    [PropEndServiceSalaryHousing], [PropEndServiceSalaryTransportation], [PropEndServiceSalaryFood], [PropEndServiceSalaryContact], [PropEndServiceSalaryOther],
    [PropCitizenCompanySoInsurance], [PropCitizenEmploSoInsurance], [PropNonCitizenCompanySoInsurance], [PropNonCitizenEmploSoInsurance],
    [PropDayesEffect], [PropOvertimeDivision], [PropColumnAddName], [PropColumnCutName], [PropLocationInsert], [PropMinimumTransportation], [PropMaximumTransportation],
    [PropSanctionsSalaryHousing], [PropSanctionsSalaryTransportation], [PropSanctionsSalaryFood], [PropSanctionsSalaryContact], [PropSanctionsSalaryOther],
    [PropContractAttention], [PropWorkeAttention], [PropPassportAttention], [PropIDAttention], [PropOtherLicensesAttention], [PropGovernmentLicensesAttention],
    [PropCarMedicalAttention], [PropCarCheckAttention], [PropCarLicenseAttention], [PropVacationAttention], [PropExtraLicenseAttention],
    [PropDrivingLicenseAttention], [PropHealthLicenseAttention], [PropMedicalInsuranceAttention], [PropTransitLicenseAttention],
    [SMSOK], [MobileSender], [MobileName], [MobilePass], [SMSGate], [SMS_Text_1], [LoadListes])
VALUES (N'اسم الشركة', N'Company Name', N'',
    8, 1.5, 1, 10, N'بدون', N'يضاف إلى الراتب - إستلام شهري',
    5, 21, 30,
    1, 1, 0, 0, 0,
    2, 0.5, 1,
    1, 1, 0, 0, 0,
    0, 0, 0, 0,
    N'جميع الشهور 30 يوم', 0, N'', N'', N'', 0, 0,
    0, 0, 0, 0, 0,
    30, 30, 30, 30, 30, 30,
    30, 30, 30, 7, 30,
    30, 30, 30, 30,
    0, N'', N'', N'', N'', N'', 1)
GO

INSERT INTO [dbo].[propMonthes] ([PropMonthID], [PropMonthName]) VALUES (1, N'يناير')
GO
INSERT INTO [dbo].[propMonthes] ([PropMonthID], [PropMonthName]) VALUES (2, N'فبراير')
GO
INSERT INTO [dbo].[propMonthes] ([PropMonthID], [PropMonthName]) VALUES (3, N'مارس')
GO
INSERT INTO [dbo].[propMonthes] ([PropMonthID], [PropMonthName]) VALUES (4, N'أبريل')
GO
INSERT INTO [dbo].[propMonthes] ([PropMonthID], [PropMonthName]) VALUES (5, N'مايو')
GO
INSERT INTO [dbo].[propMonthes] ([PropMonthID], [PropMonthName]) VALUES (6, N'يونيو')
GO
INSERT INTO [dbo].[propMonthes] ([PropMonthID], [PropMonthName]) VALUES (7, N'يوليو')
GO
INSERT INTO [dbo].[propMonthes] ([PropMonthID], [PropMonthName]) VALUES (8, N'أغسطس')
GO
INSERT INTO [dbo].[propMonthes] ([PropMonthID], [PropMonthName]) VALUES (9, N'سبتمبر')
GO
INSERT INTO [dbo].[propMonthes] ([PropMonthID], [PropMonthName]) VALUES (10, N'أكتوبر')
GO
INSERT INTO [dbo].[propMonthes] ([PropMonthID], [PropMonthName]) VALUES (11, N'نوفمبر')
GO
INSERT INTO [dbo].[propMonthes] ([PropMonthID], [PropMonthName]) VALUES (12, N'ديسمبر')
GO

INSERT INTO [dbo].[PropYears] ([PropYear]) VALUES (2020)
GO
INSERT INTO [dbo].[PropYears] ([PropYear]) VALUES (2021)
GO
INSERT INTO [dbo].[PropYears] ([PropYear]) VALUES (2022)
GO
INSERT INTO [dbo].[PropYears] ([PropYear]) VALUES (2023)
GO
INSERT INTO [dbo].[PropYears] ([PropYear]) VALUES (2024)
GO
INSERT INTO [dbo].[PropYears] ([PropYear]) VALUES (2025)
GO
INSERT INTO [dbo].[PropYears] ([PropYear]) VALUES (2026)
GO
INSERT INTO [dbo].[PropYears] ([PropYear]) VALUES (2027)
GO
INSERT INTO [dbo].[PropYears] ([PropYear]) VALUES (2028)
GO
INSERT INTO [dbo].[PropYears] ([PropYear]) VALUES (2029)
GO
INSERT INTO [dbo].[PropYears] ([PropYear]) VALUES (2030)
GO
INSERT INTO [dbo].[EmploStatus] ([Hname]) VALUES (N'على رأس العمل')
GO
INSERT INTO [dbo].[EmploStatus] ([Hname]) VALUES (N'إجازة')
GO
INSERT INTO [dbo].[EmploStatus] ([Hname]) VALUES (N'منتهي الخدمة')
GO
INSERT INTO [dbo].[PropEndPolicy] ([EndType], [ContractKind]) VALUES (N'طلب استقالة من الموظف', N'محدد المدة')
GO
INSERT INTO [dbo].[PropEndPolicy] ([EndType], [ContractKind]) VALUES (N'إنهاء خدمات من الشركة', N'محدد المدة')
GO
INSERT INTO [dbo].[PropEndPolicy] ([EndType], [ContractKind]) VALUES (N'طلب استقالة من الموظف', N'غير محدد المدة')
GO
INSERT INTO [dbo].[PropEndPolicy] ([EndType], [ContractKind]) VALUES (N'إنهاء خدمات من الشركة', N'غير محدد المدة')
GO
INSERT INTO [dbo].[PropDocKind] ([DocID], [DocName], [DocAttDayes]) VALUES (1, N'الهوية', 30)
GO
INSERT INTO [dbo].[PropDocKind] ([DocID], [DocName], [DocAttDayes]) VALUES (2, N'جواز السفر', 30)
GO
INSERT INTO [dbo].[PropDocKind] ([DocID], [DocName], [DocAttDayes]) VALUES (3, N'رخصة العمل', 30)
GO
INSERT INTO [dbo].[PropDocKind] ([DocID], [DocName], [DocAttDayes]) VALUES (4, N'رخصة القيادة', 30)
GO
INSERT INTO [dbo].[PropDocKind] ([DocID], [DocName], [DocAttDayes]) VALUES (5, N'التأمين الطبي', 30)
GO
INSERT INTO [dbo].[EmploSecurityGroups] ([SecurityGroupsID], [SecurityGroupsName]) VALUES (1, N'المجموعة الرئيسية')
GO
INSERT INTO [dbo].[OrganStructure] ([OrgID], [OrgPrID], [OrgArName], [OrgFullPath], [nom]) VALUES (1, 0, N'الإدارة العامة', N'الإدارة العامة', N'1')
GO
INSERT INTO [dbo].[EmploNationalities] ([NatioName]) VALUES (N'سعودي')
GO
INSERT INTO [dbo].[EmploNationalities] ([NatioName]) VALUES (N'مصري')
GO
INSERT INTO [dbo].[EmploNationalities] ([NatioName]) VALUES (N'أردني')
GO
INSERT INTO [dbo].[EmploNationalities] ([NatioName]) VALUES (N'سوري')
GO
INSERT INTO [dbo].[EmploNationalities] ([NatioName]) VALUES (N'يمني')
GO
INSERT INTO [dbo].[EmploNationalities] ([NatioName]) VALUES (N'هندي')
GO
INSERT INTO [dbo].[EmploNationalities] ([NatioName]) VALUES (N'باكستاني')
GO
INSERT INTO [dbo].[EmploNationalities] ([NatioName]) VALUES (N'فلبيني')
GO
INSERT INTO [dbo].[EmploJobs] ([JobAName]) VALUES (N'مدير')
GO
INSERT INTO [dbo].[EmploJobs] ([JobAName]) VALUES (N'محاسب')
GO
INSERT INTO [dbo].[EmploJobs] ([JobAName]) VALUES (N'موظف إداري')
GO
INSERT INTO [dbo].[EmploJobs] ([JobAName]) VALUES (N'سائق')
GO
INSERT INTO [dbo].[EmploJobs] ([JobAName]) VALUES (N'فني')
GO
INSERT INTO [dbo].[PropSanctions] ([ID], [Stype], [Sanctions], [Punishment1], [Punishment1DayCut1], [Punishment2], [Punishment2DayCut2], [Punishment3], [Punishment3DayCut3], [Punishment4], [Punishment4DayCut4], [ExtraPun]) VALUES (1, N'SB', N'التأخر عن موعد الحضور للعمل حتى 15 دقيقة دون إذن أو عذر مقبول', N'إنذار كتابي', 0, N'حسم ربع يوم', 0.25, N'حسم نصف يوم', 0.5, N'حسم يوم', 1, N'')
GO
INSERT INTO [dbo].[PropSanctions] ([ID], [Stype], [Sanctions], [Punishment1], [Punishment1DayCut1], [Punishment2], [Punishment2DayCut2], [Punishment3], [Punishment3DayCut3], [Punishment4], [Punishment4DayCut4], [ExtraPun]) VALUES (2, N'SO', N'التواجد دون مبرر في غير مكان العمل المخصص للعامل أثناء وقت الدوام', N'إنذار كتابي', 0, N'حسم ربع يوم', 0.25, N'حسم نصف يوم', 0.5, N'حسم يوم', 1, N'')
GO
INSERT INTO [dbo].[PropSanctions] ([ID], [Stype], [Sanctions], [Punishment1], [Punishment1DayCut1], [Punishment2], [Punishment2DayCut2], [Punishment3], [Punishment3DayCut3], [Punishment4], [Punishment4DayCut4], [ExtraPun]) VALUES (3, N'ST', N'التشاجر مع الزملاء أو إحداث مشاغبات في مكان العمل', N'إنذار كتابي', 0, N'حسم ربع يوم', 0.25, N'حسم نصف يوم', 0.5, N'حسم يوم', 1, N'')
GO
INSERT INTO [dbo].[sms_temp] ([temp_id], [temp_desc], [sms_view]) VALUES (N'قالب 1', N'نص الرسالة', 0)
GO
-- The sanction request type Request names; its approval copies the penalty to EmploPunishment. Its path is set in settings.
INSERT INTO [dbo].[PropRequest] ([RequestID], [RequestType], [RequestLinkTable], [RequestName], [RequestTemplataLok]) VALUES (1, N'داخلي', N'EmploPunishment', N'توقيع جزاء', 0)
GO
-- The card layout; its logo and signature are blank placeholder pictures. Sizes are in the report's tenths of a millimetre
-- (an upright card, 54 x 85.6 mm, as the card screens' panels are drawn for). print_Card starts every element at the left
-- margin, so they lie in rows one below another across the card: logo, photo, then the name in three 10-point lines (a
-- five-word name of up to 50 characters), the job in two, and identity, number, signature caption and memo in one each.
-- The signature picture is hidden; shown, it shares the caption's row.
INSERT INTO [dbo].[EmploCardDi] ([Logo], [Sign], [CardWidth], [CardHight], [CardTopMerg], [CardLeftMerg], [CardRightMerg], [CardPrinter], [CardSignText], [LogoView], [LogoZoom], [LogoTop], [LogoHight], [LogoWidth], [EmploPhotoView], [EmploPhotoZoom], [EmploPhotoTop], [EmploPhotoHight], [EmploPhotoWidth], [SignView], [SignZoom], [SignTop], [SignHight], [SignWidth], [EmploNameView], [EmploNameFont], [EmploNameColor], [EmploNameTop], [EmploNameHight], [EmploNameWidth], [EmploNameSize], [EmploNameBold], [EmploJobView], [EmploJobFont], [EmploJobColor], [EmploJobTop], [EmploJobHight], [EmploJobWidth], [EmploJobSize], [EmploJobBold], [IDView], [IDFont], [IDColor], [IDTop], [IDHight], [IDWidth], [IDSize], [IDBold], [GIDView], [GIDFont], [GIDColor], [GIDTop], [GIDHight], [GIDWidth], [GIDSize], [GIDBold], [SignNameView], [SignNameFont], [SignNameColor], [SignNameTop], [SignNameHight], [SignNameWidth], [SignNameSize], [SignNameBold], [MemoView], [MemoFont], [MemoColor], [MemoTop], [MemoHight], [MemoWidth], [MemoSize], [MemoBold])
VALUES (0x89504E470D0A1A0A0000000D4948445200000001000000010802000000907753DE0000000C49444154789C63F8FFFF3F0005FE02FE0DEF46B80000000049454E44AE426082, 0x89504E470D0A1A0A0000000D4948445200000001000000010802000000907753DE0000000C49444154789C63F8FFFF3F0005FE02FE0DEF46B80000000049454E44AE426082, 540, 856, 0, 20, 20, N'', N'', 1, N'زوم', 20, 100, 540, 1, N'زوم', 130, 240, 540, 0, N'زوم', 730, 90, 203, 1, N'Arial', N'Black', 380, 140, 540, 10, 1, 1, N'Arial', N'Black', 530, 90, 540, 10, 0, 1, N'Arial', N'Black', 630, 45, 540, 10, 0, 1, N'Arial', N'Black', 680, 45, 540, 10, 0, 1, N'Arial', N'Black', 730, 45, 540, 10, 0, 1, N'Arial', N'Black', 780, 45, 540, 10, 0)
GO

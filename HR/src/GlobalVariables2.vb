' Holds the HR application's program-wide state as public fields of one module, so any form or
' class can read and write them by bare name without holding a reference. The fields cover server
' dates, payroll and insurance settings, SMS settings, the signed-in user's identity and
' permission flags, printer names, account codes and many SQL text strings. There are no methods
' here: each field keeps its initializer until some code assigns it, and the last value assigned
' is what every reader sees for the rest of the run. Most Boolean flags start False and most
' strings start empty; fields without an initializer take their type's default value.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.LookAndFeel
''' <summary>
''' Members of a VB Module are implicitly Shared, so there is exactly one copy of each field per
''' process, and every open form sees the same values; nothing in the module synchronizes access, so
''' code writing these from several threads has to coordinate on its own.
''' </summary>
Module GlobalVariables2

    Public repet As Boolean = False
    ''' <summary>
    ''' The tax_*0 fields start False or empty, so code reading them before they are set sees False
    ''' and empty strings, not Nothing.
    ''' </summary>
    Public tax_ok0 As Boolean = False
    Public tax_file0 As String = ""
    Public tax_valu0 As String = ""
    Public tax_view0 As Boolean = False
    Public tax_view_a0 As Boolean = False
    Public u_h_aten As Boolean = False
    Public u_tar As Boolean = False
    ''' <summary>
    ''' ServerDate and ServerDateTime have no initializer, so until assigned they hold Date's
    ''' default, Date.MinValue; any comparison made before assignment treats them as earlier than
    ''' every real date.
    ''' </summary>
    Public ServerDate As Date
    Public ServerDateTime As Date

    ''' <summary>
    ''' Also uninitialized, so it starts at Date.MinValue like the server dates above.
    ''' </summary>
    Public GeneralHjDate As Date
    Public G_PropDayesEffect As String = ""
    ''' <summary>
    ''' The four insurance Decimal fields default to 0, so a product taken before they are loaded is
    ''' 0, for example 5000 × 0 = 0, not an error.
    ''' </summary>
    Public G_PropCitizenCompanySoInsurance As Decimal
    Public G_PropCitizenEmploSoInsurance As Decimal
    Public G_PropNonCitizenCompanySoInsurance As Decimal
    Public G_PropNonCitizenEmploSoInsurance As Decimal
    ''' <summary>
    ''' Booleans declared without an initializer default to False, exactly as if "= False" were
    ''' written.
    ''' </summary>
    Public G_PropOvertimeDivision As Boolean
    Public G_PropSanctionsSalaryHousing As Boolean
    Public G_PropSanctionsSalaryTransportation As Boolean
    Public G_PropSanctionsSalaryFood As Boolean
    Public G_PropSanctionsSalaryContact As Boolean
    Public G_PropSanctionsSalaryOther As Boolean
    ''' <summary>
    ''' Both end-service Decimal fields default to 0 until assigned.
    ''' </summary>
    Public G_PropEndServiceForAfter5year As Decimal
    Public G_PropEndServiceFor5year As Decimal


    ''' <summary>
    ''' G_SMSOK defaults to False, and the SMS strings below start empty rather than Nothing.
    ''' </summary>
    Public G_SMSOK As Boolean
    Public G_MobileSender As String = ""
    Public G_MobileName As String = ""
    Public G_MobilePass As String = ""
    Public G_SMSGate As String = ""
    Public G_SMS_Text_1 As String = ""
    Public doc_path As String = ""

    ''' <summary>
    ''' SerialGeneralDate defaults to Date.MinValue and the four NZ counters default to 0.
    ''' </summary>
    Public SerialGeneralDate As Date
    Public NZEmloAtt As Integer
    Public NZCArsAtt As Integer
    Public NZjazCout As Integer
    Public NZNormlCout As Integer

    ''' <summary>
    ''' Unlike its neighbours, p_id_1 has no initializer and starts as Nothing; VB's "=" treats
    ''' Nothing as equal to "", but calling an instance member such as Length on it throws
    ''' NullReferenceException until it is assigned.
    ''' </summary>
    Public p_id_1 As String

    Public prog_i As Integer = 0
    ''' <summary>
    ''' A value multiplied by this factor scales by about 0.378: 100 gives 37.795, while the
    ''' four-decimal value in the trailing comment would give 37.79, and at 1000 the results are
    ''' 377.95 and 377.9, so the full precision matters for larger sizes.
    ''' </summary>
    Public mli_to_pixl As Double = 0.37795275590551175    '0.3779 
    ''' <summary>
    ''' Declared as a String holding "1", not an Integer, so comparisons against it are text
    ''' comparisons unless the value is converted first.
    ''' </summary>
    Public cr_nom As String = "1"
    Public logopath As String = ""
    Public G_GroupArName As String = ""
    Public G_GroupEnName As String = ""
    Public G_GroupAdress As String = ""

    Public SQLstr_docs_for_all As String = ""
    Public eta_t As String = ""
    Public ete_t As String = ""

    Public u_date_kind As String = ""
    Public u_arch_kind As String = ""
    Public u_arch_path1 As String = ""
    Public u_arch_path2 As String = ""
    Public u_arch_path3 As String = ""
    Public u_arch_path4 As String = ""
    Public u_arch_path_g As String = ""
    Public u_damg As Boolean = False

    Public u_use_server_date As Boolean = False
    Public u_bak_ok As Boolean = False

    Public u_share_on As Boolean = False

    Public u_acc_path As String = ""
    Public g_ac As String = ""

    Public u_eh_ros As Boolean = False
    Public u_project As Boolean = False
    Public u_k_name As Boolean = False
    Public u_LoadListes As Boolean = False
    '_____صلاحيات القوائم_______
#Region "صلاحيات المستخدم"
    ''' <summary>
    ''' The identity fields start empty; U_ULevel and U_PropEdit are Strings, so any check against
    ''' them compares text.
    ''' </summary>
    Public U_UserID As String = ""
    Public U_FullName As String = ""
    Public U_UserName As String = ""
    Public U_Email As String = ""
    Public U_ULevel As String = ""
    Public U_UMobile As String = ""
    Public U_PropEdit As String = ""
    Public U_UserPositionID As String = ""
    Public U_UserPositionName As String = ""

    ''' <summary>
    ''' Every permission flag in this region starts False, so an area reads as not permitted until
    ''' some code sets its flag True.
    ''' </summary>
    Public U_EmlpoFileExplor As Boolean = False
    Public U_PrintBasuc As Boolean = False
    Public U_PrintFinancial As Boolean = False

    ''' <summary>
    ''' Most areas use four flags, Explor, Add, Edit and Dell; each is an independent field, so
    ''' setting one never implies another.
    ''' </summary>
    Public U_EmlpoBasicExplor As Boolean = False
    Public U_EmlpoBasicAdd As Boolean = False
    Public U_EmlpoBasicEdit As Boolean = False
    Public U_EmlpoBasicDell As Boolean = False

    Public U_EmlpoFinancialExplor As Boolean = False
    Public U_EmlpoFinancialAdd As Boolean = False
    Public U_EmlpoFinancialEdit As Boolean = False
    Public U_EmlpoFinancialDell As Boolean = False

    Public U_EmploLicensesExplor As Boolean = False
    Public U_EmploLicensesAdd As Boolean = False
    Public U_EmploLicensesEdit As Boolean = False
    Public U_EmploLicensesDell As Boolean = False

    Public U_EmploContractsExplor As Boolean = False
    Public U_EmploContractsAdd As Boolean = False
    Public U_EmploContractsEdit As Boolean = False
    Public U_EmploContractsDell As Boolean = False

    Public U_EmploVacationsExplor As Boolean = False
    ''' <summary>
    ''' Here Edit is declared before Add; declaration order has no effect on the values or on how
    ''' the flags are read.
    ''' </summary>
    Public U_EmploVacationsEdit As Boolean = False
    Public U_EmploVacationsAdd As Boolean = False
    Public U_EmploVacationsDell As Boolean = False

    Public U_EmploOvertimeExplor As Boolean = False
    Public U_EmploOvertimeAdd As Boolean = False
    Public U_EmploOvertimeEdit As Boolean = False
    Public U_EmploOvertimeDell As Boolean = False

    Public U_EmploAbsenceExplor As Boolean = False
    Public U_EmploAbsenceAdd As Boolean = False
    Public U_EmploAbsenceEdit As Boolean = False
    Public U_EmploAbsenceDell As Boolean = False

    Public U_EmploCustodyExplor As Boolean = False
    Public U_EmploCustodyAdd As Boolean = False
    Public U_EmploCustodyEdit As Boolean = False
    Public U_EmploCustodyDell As Boolean = False

    Public U_EmploDecisionsExplor As Boolean = False
    Public U_EmploDecisionsAdd As Boolean = False
    Public U_EmploDecisionsEdit As Boolean = False
    Public U_EmploDecisionsDell As Boolean = False

    ''' <summary>
    ''' This group spells its first flag Eplor rather than Explor, so code must use the name exactly
    ''' as declared.
    ''' </summary>
    Public U_EmploRewardEplor As Boolean = False
    Public U_EmploRewardAdd As Boolean = False
    Public U_EmploRewardEdit As Boolean = False
    Public U_EmploRewardDell As Boolean = False


    Public U_EmploPunishmentExplor As Boolean = False
    Public U_EmploPunishmentAdd As Boolean = False
    Public U_EmploPunishmentEdit As Boolean = False
    Public U_EmploPunishmentDell As Boolean = False

    Public U_EmploLoansExplor As Boolean = False
    Public U_EmploLoansAdd As Boolean = False
    Public U_EmploLoansEdit As Boolean = False
    Public U_EmploLoansDell As Boolean = False

    Public U_EmploPaymentHousingExplor As Boolean = False
    Public U_EmploPaymentHousingAdd As Boolean = False
    Public U_EmploPaymentHousingEdit As Boolean = False
    Public U_EmploPaymentHousingDell As Boolean = False

    Public U_EmploAttendingExplor As Boolean = False
    Public U_EmploAttendingAdd As Boolean = False
    Public U_EmploAttendingEdit As Boolean = False
    Public U_EmploAttendingDell As Boolean = False

    Public U_EmploPayrollExplor As Boolean = False
    Public U_EmploPayrollAdd As Boolean = False
    Public U_EmploPayrollEdit As Boolean = False
    Public U_EmploPayrollDell As Boolean = False

    Public U_EmploAttentionExplor As Boolean = False
    Public U_EmploAttentionAdd As Boolean = False
    Public U_EmploAttentionEdit As Boolean = False
    Public U_EmploAttentionDell As Boolean = False

    Public U_EmploDocumentsExplor As Boolean = False
    Public U_EmploDocumentsAdd As Boolean = False
    Public U_EmploDocumentsEdit As Boolean = False
    Public U_EmploDocumentsDell As Boolean = False
    ''' <summary>
    ''' The documents area carries a fifth flag, Merg, in addition to the usual four.
    ''' </summary>
    Public U_EmploDocumentsMerg As Boolean = False

    ''' <summary>
    ''' This area has only Explor and Edit flags, and the next line is a single stand-alone flag.
    ''' </summary>
    Public U_EmploAttentionProsExplor As Boolean = False
    Public U_EmploAttentionProsEdit As Boolean = False

    Public U_EmploAttentionPupUp As Boolean = False

    ''' <summary>
    ''' The cars group also uses the Eplor spelling.
    ''' </summary>
    Public U_CarsEplor As Boolean = False
    Public U_CarsAdd As Boolean = False
    Public U_CarsEdit As Boolean = False
    Public U_CarsDell As Boolean = False

    Public U_GPayRollExplor As Boolean = False
    Public U_GPayRollAdd As Boolean = False
    Public U_GPayRollEdit As Boolean = False
    Public U_GPayRollDell As Boolean = False
    ''' <summary>
    ''' GPayRoll adds Print and Aprove flags beyond the usual four.
    ''' </summary>
    Public U_GPayRollPrint As Boolean = False
    Public U_GPayRollAprove As Boolean = False

    Public U_SpendExplor As Boolean = False
    Public U_SpendAdd As Boolean = False
    Public U_SpendEdit As Boolean = False
    Public U_SpendDell As Boolean = False
    ''' <summary>
    ''' Spend adds a fifth flag, Pind.
    ''' </summary>
    Public U_SpendPind As Boolean = False

    Public U_RequestExplor As Boolean = False
    Public U_RequestAdd As Boolean = False
    Public U_RequestEdit As Boolean = False
    Public U_RequestDell As Boolean = False
    ''' <summary>
    ''' Request and Sanctions each add an Aprove flag beyond the usual four.
    ''' </summary>
    Public U_RequestAprove As Boolean = False


    Public U_SanctionsExplor As Boolean = False
    Public U_SanctionsAdd As Boolean = False
    Public U_SanctionsEdit As Boolean = False
    Public U_SanctionsDell As Boolean = False
    Public U_SanctionsAprove As Boolean = False

    Public U_FinalEndExplor As Boolean = False
    Public U_FinalEndAdd As Boolean = False
    Public U_FinalEndEdit As Boolean = False
    Public U_FinalEndDell As Boolean = False


#End Region
    ''' <summary>
    ''' U_ULevel2 is a separate field from U_ULevel; assigning one leaves the other unchanged.
    ''' </summary>
    Public U_ULevel2 As String = ""
    Public gcurncy As String = ""
    Public gsub_curncy As String = ""
    Public Separated_inv As String = ""
    Public Separated_Cash As String = ""
    Public Separated_acounts As String = ""
    Public Separated_ac_kind As String = ""
    ''' <summary>
    ''' These three flags start True, unlike most Booleans in this module, so they read as on until
    ''' something sets them False.
    ''' </summary>
    Public v_hed_1_t As Boolean = True
    Public v_hed_2_t As Boolean = True
    Public v_hed_3_t As Boolean = True
    Public u_miz_ok As Boolean = False
    Public u_miz_tall As Boolean = False
    Public u_miz_begn As String = ""
    Public u_miz_code As String = ""
    Public u_miz_wzn As String = ""
    ''' <summary>
    ''' p_v_t also starts True.
    ''' </summary>
    Public p_v_t As Boolean = True

    Public uu_ss As String = ""
    Public user_edara As String = ""
    Public user_kesm As String = ""
    Public user_k_nom As String = ""
    Public emplo_name_in As String = ""
    Public emplo_id As String = ""
    Public user_name As String = ""
    Public u_inpass As String = ""
    Public u_arch_01 As Boolean = False
    Public u_arch_02 As Boolean = False
    Public u_arch_03 As Boolean = False
    Public u_arch_04 As Boolean = False
    Public u_arch_05 As Boolean = False
    Public u_arch_06 As Boolean = False
    Public u_arch_07 As Boolean = False
    Public u_arch_08 As Boolean = False

    Public u_mail_01 As Boolean = False
    Public u_mail_02 As Boolean = False
    Public u_mail_03 As Boolean = False
    Public u_mail_04 As Boolean = False

    ''' <summary>
    ''' Each of these flags starts False; the trailing tags repeat across the b through g groups, so
    ''' the letter and number together identify a flag.
    ''' </summary>
    Public u_a01 As Boolean = False 'all
    Public u_b01 As Boolean = False 'trsh
    Public u_b02 As Boolean = False 'edaf
    Public u_b03 As Boolean = False 'sarf
    Public u_b04 As Boolean = False 'kabd
    Public u_c01 As Boolean = False 'trsh
    Public u_c02 As Boolean = False 'edaf
    Public u_c03 As Boolean = False 'sarf
    Public u_c04 As Boolean = False 'kabd
    Public u_d01 As Boolean = False 'trsh
    Public u_d02 As Boolean = False 'edaf
    Public u_d03 As Boolean = False 'sarf
    Public u_d04 As Boolean = False 'kabd
    Public u_e01 As Boolean = False 'trsh
    Public u_e02 As Boolean = False 'edaf
    Public u_e03 As Boolean = False 'sarf
    Public u_e04 As Boolean = False 'kabd
    Public u_f01 As Boolean = False 'trsh
    Public u_f02 As Boolean = False 'edaf
    Public u_f03 As Boolean = False 'sarf
    Public u_f04 As Boolean = False 'kabd
    Public u_g01 As Boolean = False 'trsh
    Public u_g02 As Boolean = False 'edaf
    Public u_g03 As Boolean = False 'sarf
    Public u_g04 As Boolean = False 'kabd
    Public u_h01 As Boolean = False 'tatem
    Public u_h02 As Boolean = False 'tax
    Public u_h03 As Boolean = False 'disk
    Public u_h04 As Boolean = False 'emplo
    Public u_h05 As Boolean = False 'car
    Public u_i01 As Boolean = False 'kaz
    Public u_j01 As Boolean = False 'pal
    Public u_k01 As Boolean = False 'smsa
    Public u_l01 As Boolean = False 'sart
    Public u_acc01 As Boolean = False 'acc
    Public u_acc02 As Boolean = False 'acc
    Public u_acc03 As Boolean = False 'acc
    Public u_tam_01 As Boolean = False 'ar
    Public u_tam_02 As Boolean = False 'ad
    Public u_tam_03 As Boolean = False 'dfa
    Public u_tam_04 As Boolean = False 'dra
    Public u_tam_05 As Boolean = False 'des
    ''' <summary>
    ''' u_tam_06 through u_tam_12 carry no trailing tags and start False like the rest.
    ''' </summary>
    Public u_tam_06 As Boolean = False
    Public u_tam_07 As Boolean = False
    Public u_tam_08 As Boolean = False
    Public u_tam_09 As Boolean = False
    Public u_tam_10 As Boolean = False
    Public u_tam_11 As Boolean = False
    Public u_tam_12 As Boolean = False
    Public u_wared_05 As Boolean = False 'ar
    Public u_wared_06 As Boolean = False 'ad
    Public u_wared_07 As Boolean = False 'dfa
    Public u_wared_08 As Boolean = False 'dra
    Public u_wared_09 As Boolean = False 'des
    Public u_wared_10 As Boolean = False 'view
    Public u_sader_05 As Boolean = False 'ar
    Public u_sader_06 As Boolean = False 'ad
    Public u_sader_07 As Boolean = False 'dfa
    Public u_sader_08 As Boolean = False 'dra
    Public u_sader_09 As Boolean = False 'des
    Public u_sader_10 As Boolean = False 'view
    ''' <summary>
    ''' The ehala and box flags are independent of the per-group flags above; setting u_ehala_all
    ''' does not change any of them.
    ''' </summary>
    Public u_wared_ehala As Boolean = False 'ehala
    Public u_sader_ehala As Boolean = False 'ehala
    Public u_tam_ehala As Boolean = False
    Public u_wared_box As Boolean = False
    Public u_sader_box As Boolean = False
    Public u_tamem_box As Boolean = False
    Public u_ehala_all As Boolean = False
    Public u_edit_arch_trasl As Boolean = False
    Public u_copydb As Boolean = False
    Public u_new_op1 As Boolean = False
    Public u_new_op2 As Boolean = False
    Public u_faw_01 As Boolean = False
    Public u_faw_02 As Boolean = False
    Public u_faw_03 As Boolean = False
    Public u_faw_04 As Boolean = False
    Public u_faw_05 As Boolean = False
    Public u_email_on As Boolean = False
    Public u_sms_on As Boolean = False
    ''' <summary>
    ''' The wared and sader groups declare parallel flag sets with matching suffixes, but each flag
    ''' is a separate field that starts False.
    ''' </summary>
    Public u_wared_am As Boolean = False  'ام
    Public u_wared_ser As Boolean = False 'l
    Public u_wared_khs As Boolean = False 'هاتف 
    Public u_wared_12 As Boolean = False 'تاريخ
    Public u_wared_122 As Boolean = False 'تاريخ
    Public u_wared_sms_1 As Boolean = False 'sms1
    Public u_wared_sms_2 As Boolean = False 'sms2
    Public u_wared_search As Boolean = False 'sms2
    Public u_wared_view As Boolean = False 'عرض
    Public u_wared_add As Boolean = False 'اضافة
    Public u_wared_edit As Boolean = False
    Public u_wared_dell As Boolean = False
    Public u_sader_am As Boolean = False
    Public u_sader_ser As Boolean = False
    Public u_sader_khs As Boolean = False
    Public u_sader_122 As Boolean = False
    Public u_sader_12 As Boolean = False
    Public u_sader_sms_1 As Boolean = False
    Public u_sader_sms_2 As Boolean = False
    Public u_sader_search As Boolean = False
    Public u_sader_view As Boolean = False
    Public u_sader_add As Boolean = False
    Public u_sader_edit As Boolean = False
    Public u_sader_dell As Boolean = False
    Public u_barcode As Boolean = False ' BarcodeRead
    Public u_ppar As String = "" 'ppar
    Public def_box As String = ""
    Public reph_view As Boolean = False
    Public inv_kind As String = "" 'ar
    Public ard_kind As String = "" 'ar
    Public re_sale_kind As String = "" 'ar
    Public purch_kind As String = "" 'ar
    Public re_purch_kind As String = "" 'ar
    ''' <summary>
    ''' Assigning the Integer literal 0 to a String relies on implicit conversion, so nakd starts as
    ''' the text "0", not empty, unlike nakd_t below it.
    ''' </summary>
    Public nakd As String = 0
    Public nakd_t As String = ""
    ''' <summary>
    ''' The literal 0 converts to False for a Boolean, so this starts False, the same as
    ''' nakd_purch_tax.
    ''' </summary>
    Public nakd_tax As Boolean = 0
    ''' <summary>
    ''' Like nakd, this starts as the text "0" through implicit conversion.
    ''' </summary>
    Public nakd_purch As String = 0
    Public nakd_purch_t As String = ""
    Public nakd_purch_tax As Boolean = False
    ''' <summary>
    ''' Every SQL text field starts empty; if one is used as SqlCommand text while still empty,
    ''' executing the command throws because its CommandText is not initialized.
    ''' </summary>
    Public SQLstr_users2 As String = ""
    Public SQLstr_users As String = ""
    Public SQLstrACC As String = ""

    Public SQLstr_gornal As String = ""
    Public SQLstr_sub_gornal As String = ""
    Public SQLstr_acounts As String = ""
    Public SQLstr_props As String = ""
    Public SQLstr_bar As String = ""
    Public SQLstr_EmploCardDi As String = "" 'Card ID

    ''' <summary>
    ''' SQLstr_prop2 and SQLstr_props2 are distinct fields, as are SQLstr_props and SQLstr_prop2, so
    ''' each must be assigned by its exact name.
    ''' </summary>
    Public SQLstr_prop2 As String = ""
    Public SQLstr_props2 As String = ""

    Public SQLstr_kinds As String = ""


    Public SQLstr_EmploGovSpendingMain As String = ""

    Public SQLstr_tamem As String = ""
    Public SQLstr_wared As String = ""
    Public SQLstr_EmploFile As String = ""
    Public SQLstr_sader As String = ""
    Public SQLstr_edit_atten_wared As String = ""
    Public SQLstr_edit_atten_sader As String = ""
    Public SQLstr_docs_tamem As String = ""
    Public SQLstr_docs_Emplo As String = ""
    Public SQLstr_docs_sader As String = ""

    Public SQLstr_EmploContract As String = ""

    Public SQLstr_EmploVacations As String = ""
    Public SQLstr_EmploAbsence As String = ""
    Public SQLstr_EmploOvertime As String = ""
    Public SQLstr_Emplopayroll As String = ""

    Public SQLstr_RequestMain As String = ""

    Public SQLstr_Request As String = ""
    Public SQLstr_EndFinal As String = ""

    Public SQLstr_EmploCustody As String = ""
    Public SQLstr_EmploDecisions As String = ""

    ''' <summary>
    ''' SQLstr_EmploPaymentHousing and SQLstr_EmpPaymentHousing further down are separate fields;
    ''' assigning one leaves the other empty.
    ''' </summary>
    Public SQLstr_EmploPaymentHousing As String = ""
    Public SQLstr_EmploPunishment As String = ""
    Public SQLstr_EmploRewards As String = ""
    Public SQLstr_EmploLoan As String = ""
    Public SQLstr_EmpPaymentHousing As String = ""
    Public SQLstr_EmploAttention As String = ""

    Public SQLstr_EmploSecurityGroups As String = ""
    Public SQLstr_PropGovSpending As String = ""

    Public SQLstr_PropEmploStatus As String = ""

    Public SQLstr_EmploGrovSpendingSub As String = ""

    Public SQLstr_t_group As String = ""
    Public SQLstr_t_group_units As String = ""
    Public SQLstr_PropDocKind As String = ""
    Public SQLstr_CarsAndLicenses As String = ""
    Public SQLstr_PropRequest As String = ""
    ''' <summary>
    ''' s1 and s2 are plain shared strings that start empty.
    ''' </summary>
    Public s1 As String = ""
    Public s2 As String = ""
    Public SQLstr_sarf As String = ""
    Public SQLstr_kabd As String = ""
    Public SQLstr_trans As String = ""

    ''' <summary>
    ''' The purchase, return, ard, gard, store-transfer and tas statements each pair a main string
    ''' with a sub string; both halves start empty and are assigned independently.
    ''' </summary>
    Public sql_kind_first As String = ""
    Public sql_kind_units As String = ""
    Public SQLstr0 As String = ""
    Public SQLstr_f_purch As String = ""
    Public SQLstr_sub_purch As String = ""
    Public SQLstr_f_re_purch As String = ""
    Public SQLstr_sub_re_purch As String = ""
    Public SQLstr_re_sale As String = ""
    Public SQLstr_sub_re_sale As String = ""
    Public SQLstr_ard As String = ""
    Public SQLstr_sub_ard As String = ""
    Public SQLstr_gard As String = ""
    Public SQLstr_sub_gard As String = ""
    Public SQLstr_stor_trans As String = ""
    Public SQLstr_sub_stor_trans As String = ""

    Public SQLstr_tas As String = ""
    Public SQLstr_sub_tas As String = ""

    Public str_bar As String = ""
    ''' <summary>
    ''' u_v_f1 through u_v_f8 and u_v_f_hala are Strings that start empty.
    ''' </summary>
    Public u_v_f1 As String = ""
    Public u_v_f2 As String = ""
    Public u_v_f3 As String = ""
    Public u_v_f4 As String = ""
    Public u_v_f5 As String = ""
    Public u_v_f6 As String = ""
    Public u_v_f7 As String = ""
    Public u_v_f8 As String = ""
    Public u_v_f_hala As String = ""
    Public u_reph_view As String = ""
    Public u_cost_view As String = ""
    Public view_user2 As String = ""
    ''' <summary>
    ''' v_chk1 through v_chk9 are Strings, not Booleans, so any test on them compares text unless
    ''' the value is converted first.
    ''' </summary>
    Public v_chk1 As String = ""
    Public v_chk2 As String = ""
    Public v_chk3 As String = ""
    Public v_chk4 As String = ""
    Public v_chk5 As String = ""
    Public v_chk6 As String = ""
    Public v_chk7 As String = ""
    Public v_chk8 As String = ""
    Public v_chk9 As String = ""
    ''' <summary>
    ''' Printer-related fields start empty, and u_print_count is a String, so it must be converted
    ''' before it is used as a number.
    ''' </summary>
    Public u_par_printer As String = ""
    Public u_invoice_printer As String = ""
    Public u_invoice_printer_2 As String = ""
    Public u_else_printer As String = ""
    Public u_defult_form As String = ""
    Public u_print_count As String = ""
    Public u_print_kind As String = ""
    ''' <summary>
    ''' The account codes form four sets of four, net, tax, erad and khasm, prefixed f1, re_s, f_p
    ''' and re_p, all starting empty.
    ''' </summary>
    Public f1_net_code As String = ""
    Public f1_tax_code As String = ""
    Public f1_erad_code As String = ""
    Public f1_khasm_code As String = ""
    Public re_s_net_code As String = ""
    Public re_s_tax_code As String = ""
    Public re_s_erad_code As String = ""
    Public re_s_khasm_code As String = ""
    Public f_p_net_code As String = ""
    Public f_p_tax_code As String = ""
    Public f_p_erad_code As String = ""
    Public f_p_khasm_code As String = ""
    Public re_p_net_code As String = ""
    Public re_p_tax_code As String = ""
    Public re_p_erad_code As String = ""
    Public re_p_khasm_code As String = ""

    ''' <summary>
    ''' curnt_year and c_Branch_Id start at 0, so anything built from them before assignment uses 0.
    ''' </summary>
    Public curnt_year As Integer = 0
    Public c_Branch_Id As Integer = 0
    Public u_rep03 As String = ""
    Public u_rep04 As String = ""
    Public u_am_raseed As String = ""
    Public u_end_prog As String = ""
    Public u_cash As String = ""
    Public morfak_nom As String = ""
    Public form_kind As String = "" 'arf
    ''' <summary>
    ''' PayrollPervewKind starts empty, like form_kind above it.
    ''' </summary>
    Public PayrollPervewKind As String = ""

End Module

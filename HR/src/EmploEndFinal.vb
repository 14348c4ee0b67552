Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class EmploEndFinal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OtherCutsMemo As TextBox
    Friend WithEvents SpendCutMemo As TextBox
    Friend WithEvents PaymentHousingCutMemo As TextBox
    Friend WithEvents OtherAdds As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents OtherCuts As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents SpendCut As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents PaymentHousingCut As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents TicketTotal As TextBox
    Friend WithEvents Label78 As Label
    Friend WithEvents TicketsHalf As TextBox
    Friend WithEvents TicketValue As TextBox
    Friend WithEvents TicketsFull As TextBox
    Friend WithEvents Label80 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents EndTtypeID As TextBox
    Friend WithEvents EndTotal As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents PayrollCostCenterID As TextBox
    Friend WithEvents PayrollMonthName As TextBox
    Friend WithEvents PayrollMonthNum As TextBox
    Friend WithEvents PayrollYear As TextBox
    Friend WithEvents PayrollCostCenterName As TextBox
    Friend WithEvents DayLesthan5 As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents DayMorThan10 As TextBox
    Friend WithEvents DayFrom5To10 As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label67 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents ContractTypeEnd As ComboBox
    Friend WithEvents Policy As TextBox
    Friend WithEvents TurnOffAlerts As CheckBox
    Friend WithEvents StopEmployeeSalary As CheckBox
    Friend WithEvents EmploStatus As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Button8 As Button
    Friend WithEvents GroupBox1 As GroupBox

    ''' <summary>
    ''' Nothing in this part of the class assigns CON, so it stays Nothing until other code sets it.
    ''' </summary>
    Private CON As ClassConvertNO
    Dim txt_Descriptions As String
    ''' <summary>
    ''' In VB one As clause types every name in the Dim, so all three of these are String. Until
    ''' assigned they are Nothing, not an empty string.
    ''' </summary>
    Dim txt_FileNameUniques, txt_FileName, fill_full_Path As String

    ''' <summary>
    ''' The six salary parts are Decimal, so a fractional amount is kept; V_VacationLessYears is
    ''' Integer. All seven start at 0.
    ''' </summary>
    Dim V_FileSalaryBasic, V_FileSalaryHousing, V_FileSalaryTransportation, V_FileSalaryFood, V_FileSalaryContact, V_FileSalaryOther As Decimal, V_VacationLessYears As Integer

    ''' <summary>
    ''' This is one Boolean per allowance, named to match V_FileSalaryHousing through
    ''' V_FileSalaryOther. There is no flag for the basic salary. All start as False.
    ''' </summary>
    Dim V_VacationSalaryHousing, V_VacationSalaryTransportation, V_VacationSalaryFood, V_VacationSalaryContact, V_VacationSalaryOther As Boolean

    ''' <summary>
    ''' An unassigned Date holds 1 January 0001, so a service length measured from it before it is
    ''' set would span about two thousand years.
    ''' </summary>
    Dim V_HiringDate As Date


    ''' <summary>
    ''' The day counts are whole-number fields; the salary total is Decimal like the parts it adds.
    ''' </summary>
    Dim V_VacationFor5year, V_VacationForAfter5year, V_NormalVacationTakenBefor As Integer, TotalSalaryForVacation As Decimal

    ''' <summary>
    ''' This is Decimal, so a per-day share keeps its fraction. For example, 1000 / 30 stored here
    ''' is 33.33…, where an Integer would hold 33.
    ''' </summary>
    Dim SallaryFoDayForVacation As Decimal

    ''' <summary>
    ''' The end-of-service fields from here down mirror the vacation fields above, with one set per
    ''' calculation. A change to how one set is typed or flagged usually needs the same change in
    ''' the other.
    ''' </summary>
    Dim V_EndLessYears As Integer

    ''' <summary>
    ''' This is one Boolean per allowance, parallel to V_VacationSalaryHousing through
    ''' V_VacationSalaryOther but kept apart. An allowance can therefore count toward one
    ''' calculation and not the other.
    ''' </summary>
    Dim V_EndSalaryHousing, V_EndSalaryTransportation, V_EndSalaryFood, V_EndSalaryContact, V_EndSalaryOther As Boolean


    ''' <summary>
    ''' V_EndServiceAdvancePaymentr is Integer like the day counts beside it, so an advance with a
    ''' fractional part is rounded when stored. TotalSalaryForEnd is Decimal like the salary parts.
    ''' </summary>
    Dim V_EndFor5year, V_EndForAfter5year, V_EndServiceAdvancePaymentr As Integer, TotalSalaryForEnd As Decimal

    ''' <summary>
    ''' This is Decimal for the same reason as SallaryFoDayForVacation: a per-day share of
    ''' TotalSalaryForEnd keeps its fraction.
    ''' </summary>
    Dim SallaryFoDayForEnd As Decimal

End Class

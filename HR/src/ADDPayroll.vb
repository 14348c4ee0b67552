' Holds the state of a designer-generated Windows payroll form: text boxes for payroll, loan and
' employee values, two separate SQL command, adapter and dataset sets, and fields for salary
' parts, overtime and absence settings.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ADDPayroll
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents EmploPayroll_oto As TextBox
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents PayrollTotalLoans As TextBox
    Friend WithEvents LPayrollLoans As ColumnHeader
    Friend WithEvents LoanID As TextBox
    Friend WithEvents LoanEmploSeq As TextBox
    Friend WithEvents EmploGIDForLoan As TextBox

    ''' <summary>
    ''' Two separate command, adapter and dataset sets let a second query's results be kept without
    ''' replacing the first's.
    ''' </summary>
    Dim cmd As SqlCommand
    Dim da As SqlDataAdapter
    Dim ds As DataSet
    Dim cmd2 As SqlCommand
    Dim da2 As SqlDataAdapter
    Dim ds2 As DataSet

    '------------------Payroll Variables
    Dim FileCostCenterID As Integer

    Dim FileCostCenterName As String
    Dim DaysInMOnth As Integer

    ''' <summary>
    ''' The salary parts keep their fractions, so 2500.5 stays 2500.5.
    ''' </summary>
    Dim FileSalaryBasic As Decimal
    Dim FileSalaryHousing As Decimal
    Dim FileSalaryTransportation As Decimal
    Dim FileSalaryFood As Decimal
    Dim FileSalaryContact As Decimal
    Dim FileSalaryOther As Decimal
    Dim HYear As Integer
    Dim HMontheID As Integer


    Dim FileWorkingHours As Decimal
'------------------- OverTime Variable
    Dim FileOvertimeAverage As Decimal
    ''' <summary>
    ''' There is one flag per salary part except basic, matching the housing-to-other Decimal fields
    ''' above.
    ''' </summary>
    Dim FileOvertimeSalaryHousing As Boolean
    Dim FileOvertimeSalaryTransportation As Boolean
    Dim FileOvertimeSalaryFood As Boolean
    Dim FileOvertimeSalaryContact As Boolean
    Dim FileOvertimeSalaryOther As Boolean
    Dim TotalSalaryForOvertime As Decimal
    Dim OverTimeHourAmountWithDivision As Decimal
    Dim OverTimeHourAmountWithoutDivision As Decimal
    '------------------- Absence Variable
    Dim TotalSalaryForAbsence As Decimal
    Dim FileAbsenceAverage As Decimal
    ''' <summary>
    ''' These absence flags mirror the overtime flags one for one, over the same five salary parts.
    ''' </summary>
    Dim FileAbsenceSalaryHousing As Boolean
    Dim FileAbsenceSalaryTransportation As Boolean

    Dim FileAbsenceSalaryFood As Boolean
    Dim FileAbsenceSalaryContact As Boolean
    Dim FileAbsenceSalaryOther As Boolean
    ''' <summary>
    ''' Being Decimal rather than Integer, absence days can hold part days such as 1.5.
    ''' </summary>
    Dim MonthAbsenceDayes As Decimal

End Class

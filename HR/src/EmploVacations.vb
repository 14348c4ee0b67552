' A Windows Forms form for employee vacation data: it declares the form's controls, private salary
' and vacation fields, a constructor and a Dispose override. The constructor builds the controls,
' and Dispose releases the component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EmploVacations
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring each control WithEvents lets Handles clauses bind to its events; Friend opens the
    ''' controls to code in the same assembly.
    ''' </summary>
    Friend WithEvents NormalVacationDeserv As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents ServiceDuration As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents HiringDate As MaskedTextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DT4 As DateTimePicker
    Friend WithEvents MoveToPayRoll As MaskedTextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents EndVacationAmount As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents NormalVacationBalanceCut As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents MakeEndVacation As CheckBox
    Friend WithEvents Label24 As Label
    Friend WithEvents EmploGID As TextBox
    Friend WithEvents Button6 As Button
    Friend WithEvents Label25 As Label
    Friend WithEvents ArName As TextBox

    ''' <summary>
    ''' Field initializers run before the constructor body, so CON already exists when
    ''' InitializeComponent runs.
    ''' </summary>
    Dim CON As New ClassConvertNO

    Dim txt_Descriptions As String
    Dim txt_FileNameUniques As String
    Dim txt_FileName As String
    Dim fill_full_Path As String
    ''' <summary>
    ''' The salary parts are Decimal, so a fractional amount is kept.
    ''' </summary>
    Dim V_FileSalaryBasic As Decimal
    Dim V_FileSalaryHousing As Decimal
    Dim V_FileSalaryTransportation As Decimal
    Dim V_FileSalaryFood As Decimal
    Dim V_FileSalaryContact As Decimal
    Dim V_FileSalaryOther As Decimal
    ''' <summary>
    ''' Until assigned, these fields hold their defaults: 0 for the numbers, False for the flags and
    ''' 1/1/0001 for V_HiringDate.
    ''' </summary>
    Dim V_VacationLessYears As Integer
    Dim V_VacationSalaryHousing As Boolean
    Dim V_VacationSalaryTransportation As Boolean
    Dim V_VacationSalaryFood As Boolean
    Dim V_VacationSalaryContact As Boolean
    Dim V_VacationSalaryOther As Boolean
    Dim V_HiringDate As Date
    Dim V_VacationFor5year As Integer
    Dim V_VacationForAfter5year As Integer
    Dim V_NormalVacationTakenBefor As Integer

    Dim TotalSalaryForVacation As Decimal
    ''' <summary>
    ''' The per-day amount is Decimal, like the total it divides, so its fraction is kept.
    ''' </summary>
    Dim SallaryFoDayForVacation As Decimal

    ''' <summary>
    ''' InitializeComponent must run here, or the declared controls stay Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing components throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed container
            ' is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

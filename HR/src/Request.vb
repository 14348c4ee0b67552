' Declares the designer-managed part of a Windows Forms window that shows approval data in two
' list views, a step progress bar and DevExpress check boxes. It also holds the form-level fields
' the rest of the class shares for approval order, next approver, email and report state. The
' constructor builds the controls, and Dispose releases them.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Request
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class bind to these controls' events.
    ''' </summary>
    Friend WithEvents Button3 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents AproveMemoIN As TextBox
    Friend WithEvents LoopL As ListView
    Friend WithEvents ST_oto As ColumnHeader
    Friend WithEvents PositionID As ColumnHeader
    Friend WithEvents PositionPerID As ColumnHeader
    Friend WithEvents PositionName As ColumnHeader
    Friend WithEvents SMSToMe As ColumnHeader
    Friend WithEvents SMSToNext As ColumnHeader
    Friend WithEvents EmailToNext As ColumnHeader
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents MoveAfterLastAprove As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents MaxTblID As TextBox
    Friend WithEvents Button7 As Button
    Friend WithEvents StepBar1 As DevExpress.XtraEditors.StepProgressBar
    Friend WithEvents StepProgressBarItem1 As DevExpress.XtraEditors.StepProgressBarItem
    Friend WithEvents SvgImageCollection1 As DevExpress.Utils.SvgImageCollection
    Friend WithEvents Button8 As Button
    Friend WithEvents MailToEmplo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents aprove_oto As ColumnHeader
    Friend WithEvents AproveOrder As ColumnHeader
    Friend WithEvents AproveCase As ColumnHeader
    Friend WithEvents AproveDate As ColumnHeader
    Friend WithEvents AprovePositionName As ColumnHeader
    Friend WithEvents AproveArName As ColumnHeader
    Friend WithEvents AproveMemo As ColumnHeader
    Friend WithEvents ListAprove As ListView

    ''' <summary>
    ''' Only C_EmailToNext, ReportViewChek, MailSubject and MessageBody get starting values here.
    ''' The other fields start at their type's default (0 or Nothing) until code assigns them.
    ''' </summary>
    Dim CON As New ClassConvertNO
    Dim txt_Descriptions As String
    Dim txt_FileNameUniques As String
    Dim txt_FileName As String
    Dim fill_full_Path As String
    Dim sqx As Integer
    Dim maxid_PunishmentIDIN As Integer
    Dim C_AproveOrder As Integer
    Dim C_EmailToNext As Boolean = False
    Dim Next_AproveOrder As Integer
    Dim Next_AprovePositionID As Integer
    Dim Next_AprovePositionName As String
    Dim Next_AproveEmail As String

    Dim EmploMail As String
    Dim EobjMail As String

    Dim ReportViewChek As Boolean = False
    Dim MailSubject As String = ""
    Dim MessageBody As String = ""

    ''' <summary>
    ''' InitializeComponent must run first, so the WithEvents controls exist before any handler or
    ''' caller uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Container components are released only on an explicit Dispose call (disposing True),
            ' and only when a container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base form release its resources even if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

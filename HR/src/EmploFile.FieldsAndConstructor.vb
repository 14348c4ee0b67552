' Holds the form-level state shared by the other partial parts of this form: two datasets, an
' adapter bound to SQLstr_EmploFile over Conn, a second dataset and adapter pair, and helper class
' instances. The constructor builds the designer controls, and Dispose releases them.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraTreeList.Nodes
Imports System.Security.Principal
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraBars.Docking2010.Views.NativeMdi
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPdfViewer
Imports System.Net.Mail
Imports HR.clsParam
Imports HR.TelerikReports
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.ClipboardSource.SpreadsheetML
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.Utils
Imports System.Management
Imports DevExpress.Utils.About

Partial Public Class EmploFile
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim DSet1 As New DataSet, DSet2 As New DataSet
    Dim Cls_save_def As New cls_Tb_Files
    ''' <summary>
    ''' Field initializers run before the constructor body, so SQLstr_EmploFile and Conn must
    ''' already be set when the form is created.
    ''' </summary>
    Dim da1 As New SqlDataAdapter(SQLstr_EmploFile, Conn)

    Dim cls_general As New cls_general
    Dim cls_massges As New Cls_Messages


    Private DataSet1doc As New DataSet

    ''' <summary>
    ''' Created without a command, so one must be assigned before any Fill.
    ''' </summary>
    Private DataAdapter2doc As New SqlDataAdapter

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block lets the base form dispose even if releasing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

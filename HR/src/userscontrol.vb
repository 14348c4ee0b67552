' Declares the controls and data fields of the userscontrol form. Its check boxes fall into four
' groups named by prefix (GPayRoll, Request, Sanctions and FinalEnd), plus a separate SpendPind
' box. Alongside them are labels, a tab page, a text box, and data-set, adapter and SQL-string
' fields. Controls are Friend WithEvents fields, so other code in the project can reach them and
' this class can attach handlers with Handles clauses.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userscontrol
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every group has Explor, Add, Edit and Dell boxes; only GPayRoll also has a Print box.
    ''' </summary>
    Friend WithEvents GPayRollPrint As System.Windows.Forms.CheckBox
    Friend WithEvents GPayRollDell As System.Windows.Forms.CheckBox
    Friend WithEvents GPayRollEdit As System.Windows.Forms.CheckBox
    Friend WithEvents GPayRollAdd As System.Windows.Forms.CheckBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GPayRollExplor As System.Windows.Forms.CheckBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents SpendPind As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' GPayRoll, Request and Sanctions each have an Aprove box, while FinalEnd has none.
    ''' </summary>
    Friend WithEvents GPayRollAprove As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Page6 is a DevExpress tab page, while the other controls here are Windows Forms types.
    ''' </summary>
    Friend WithEvents Page6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RequestDell As System.Windows.Forms.CheckBox
    Friend WithEvents RequestEdit As System.Windows.Forms.CheckBox
    Friend WithEvents RequestAdd As System.Windows.Forms.CheckBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents RequestExplor As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents SanctionsDell As System.Windows.Forms.CheckBox
    Friend WithEvents SanctionsEdit As System.Windows.Forms.CheckBox
    Friend WithEvents SanctionsAdd As System.Windows.Forms.CheckBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents SanctionsExplor As System.Windows.Forms.CheckBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents SanctionsAprove As System.Windows.Forms.CheckBox
    Friend WithEvents RequestAprove As System.Windows.Forms.CheckBox
    Friend WithEvents UserPositionName As System.Windows.Forms.TextBox
    Friend WithEvents FinalEndDell As System.Windows.Forms.CheckBox
    Friend WithEvents FinalEndEdit As System.Windows.Forms.CheckBox
    Friend WithEvents FinalEndAdd As System.Windows.Forms.CheckBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents FinalEndExplor As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Class-level Dim fields are Private to this form and start as Nothing. Any use before a
    ''' method assigns them throws a NullReferenceException. DataSet1 is made here, because
    ''' t_Open_users fills it without assigning it.
    ''' </summary>
    Dim DataSet1 As New DataSet
    Dim DSetL As DataSet
    Dim DSet12 As DataSet
    Dim SQLsthr As String
    ''' <summary>
    ''' SqlDataAdapter comes from the System.Data.SqlClient import.
    ''' </summary>
    Dim DA12 As SqlDataAdapter
End Class

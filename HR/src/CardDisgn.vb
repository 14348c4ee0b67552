' Declares, in a designer-generated partial Windows Forms form, the controls that style text and
' image elements: color pickers, spin editors, font combo boxes, bold toggles, visibility check
' boxes, picture boxes and a timer. It also holds the datasets and the per-element font style
' fields. Each element's settings share a name prefix such as GID or ID.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CardDisgn
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields use WithEvents, handlers bind to them through Handles clauses, and
    ''' assigning a field a new control moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents EmploNameColor As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents MemoColor As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents Label14 As Label
    Friend WithEvents SignZoom As ComboBox
    Friend WithEvents EmploPhotoV As PictureBox
    Friend WithEvents SignPicV As PictureBox
    Friend WithEvents GIDV As Label
    Friend WithEvents IDV As Label
    Friend WithEvents GIDColor As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents GIDView As CheckBox
    Friend WithEvents GIDWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GIDBold As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GIDHight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label26 As Label
    Friend WithEvents GIDTop As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GIDSize As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GIDFont As ComboBox
    Friend WithEvents IDColor As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents IDView As CheckBox
    Friend WithEvents IDWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IDBold As DevExpress.XtraEditors.CheckButton
    Friend WithEvents IDHight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label25 As Label
    Friend WithEvents IDTop As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IDSize As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IDFont As ComboBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents vi As CheckBox

    ''' <summary>
    ''' Only DS_bar gets an instance here; the other three datasets stay Nothing until assigned.
    ''' </summary>
    Dim DataSet1, DSetL, DS_prop2 As DataSet, DS_bar As New DataSet
    ''' <summary>
    ''' Each FontStyle field starts at zero, which is FontStyle.Regular.
    ''' </summary>
    Dim boldstrMemo, boldstrEmploName, boldstrEmploJob, boldstrSignName, boldstrID, boldstrGID, boldstr7 As System.Drawing.FontStyle
End Class

Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmploFile
    Inherits System.Windows.Forms.Form

    'Required by Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses in this partial class bind to the control, and assigning a
    ''' new instance to the field moves those handlers to it, so code that swaps controls keeps its
    ''' event wiring.
    ''' </summary>
    Friend WithEvents ListVacationsEnd As ListView
    ''' <summary>
    ''' A ColumnHeader shows in a ListView only once added to that view's Columns collection, and
    ''' its position there, not the order of these fields, sets which SubItems index fills it.
    ''' </summary>
    Friend WithEvents oto_end As ColumnHeader
    Friend WithEvents VacationIDEnd As ColumnHeader
    Friend WithEvents NormalVacationBalanceCut As ColumnHeader
    Friend WithEvents EndVacationAmount As ColumnHeader
    ''' <summary>
    ''' LabelControl and NavigationPage come from DevExpress, so the form needs those assemblies
    ''' referenced beside Windows Forms.
    ''' </summary>
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Navp14 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Button72 As Button
    Friend WithEvents Button73 As Button
    Friend WithEvents Button74 As Button
    Friend WithEvents Button75 As Button
    Friend WithEvents ListView2 As ListView
    Friend WithEvents Spend_oto As TextBox
    Friend WithEvents Button76 As Button
    Friend WithEvents Button78 As Button
    Friend WithEvents ListGovSpending As ListView
    Friend WithEvents Grov_oto As ColumnHeader
    Friend WithEvents GovSpendingIDMain As ColumnHeader
    Friend WithEvents GovName As ColumnHeader
    Friend WithEvents M As ColumnHeader
    Friend WithEvents GovSpendingMemoSub As ColumnHeader
    Friend WithEvents GovCostCenterName As ColumnHeader
    Friend WithEvents GovSpendingDate As ColumnHeader
    Friend WithEvents Vacation_VacationID As TextBox
    Friend WithEvents D As ColumnHeader
    Friend WithEvents Label30 As Label
    Friend WithEvents SpendBalance As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents TotalBind As TextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents TotalSpend As TextBox
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents NormalVacationTakenBefor As TextBox
    Friend WithEvents Label53 As Label
    Friend WithEvents NormalVacationDeserv As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents ServiceDuration2 As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents NormalVacationTaken As TextBox
    Friend WithEvents NormalVacationBalance As TextBox
    Friend WithEvents VacationEditDate As ColumnHeader
    Friend WithEvents source As ColumnHeader
    Friend WithEvents Label27 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Button77 As Button
    Friend WithEvents Button79 As Button
    Friend WithEvents PositionName As TextBox
    Friend WithEvents PositionID As TextBox
    ''' <summary>
    ''' A field named Owner shadows the inherited Form.Owner property, so inside this class Owner
    ''' means the ComboBox, and the owning form must be reached through MyBase.Owner.
    ''' </summary>
    Friend WithEvents Owner As ComboBox
    Friend WithEvents Label24 As Label
    Friend WithEvents Button16 As Button
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or set these controls directly, not
    ''' only this form's own methods.
    ''' </summary>
    Friend WithEvents ExtraGID As Label
End Class

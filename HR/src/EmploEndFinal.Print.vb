' Prints the final end-of-service settlement for the record whose ID is in the EndID box, using a
' DevExpress report. print_report fills the report header from shared lookups. It then loads the
' settlement joined to its description rows into a DataSet table named "EndFinal". The report is
' pointed at that table, and each label is bound to one column, so detail values repeat once per
' joined row. The preview opens only after every binding is added.
Imports System
Imports System.Data
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UI.XRTable
Partial Public Class EmploEndFinal
    Inherits System.Windows.Forms.Form

    Sub print_report()
        Dim RPT1 As New PrintEndFinal
        ' The logo is read from the GroupLogo column of Prop through DLookup2streem, while the
        ' group names and address come from shared global values.
        RPT1.GroupLogo.Image = DLookup2streem("GroupLogo", "Prop")
        RPT1.GroupArName.Text = G_GroupArName
        RPT1.GroupEnName.Text = G_GroupEnName
        RPT1.GroupAdress.Text = G_GroupAdress

        Dim sp As String
        Dim Comm As SqlCommand
        Dim DataAdapter As SqlDataAdapter
        Dim DataSetPrint As DataSet


        sp = String.Empty
        sp = " SELECT EmploEndFinal.*, EmploEndFinalDessc.* From EmploEndFinal "
        sp = sp & "  INNER Join EmploEndFinalDessc ON EmploEndFinal.EndID = EmploEndFinalDessc.EndID  "
        ' The inner join gives one row per description row, so a settlement with no description
        ' rows returns nothing and the report prints empty. EndID.Text goes in as a parameter
        ' rather than being spliced into the SQL text.
        sp = sp & " WHERE EmploEndFinal.EndID = @EndID"
        Comm = New SqlCommand(sp, Conn)
        Comm.Parameters.AddWithValue("@EndID", EndID.Text)
        DataAdapter = New SqlDataAdapter(Comm)
        DataSetPrint = New DataSet
        DataSetPrint.Clear()
        DataAdapter.Fill(DataSetPrint, "EndFinal")

        ' Any data source the report object already carries is cleared before the new adapter,
        ' member and data set are assigned.
        RPT1.DataAdapter = Nothing
        RPT1.DataMember = Nothing
        RPT1.DataSource = Nothing

        RPT1.DataAdapter = DataAdapter

        ' DataMember must match the table name passed to Fill, and every binding path below starts
        ' with that same "EndFinal" prefix.
        RPT1.DataMember = "EndFinal"
        RPT1.DataSource = DataSetPrint

        Dim BindEndID As New XRBinding("Text", DataSetPrint, "EndFinal.EndID")
        RPT1.EndID.DataBindings.Add(BindEndID)

        ' The quoted slashes print literally instead of using the current culture's date
        ' separator, giving a two-digit day, a two-digit month and a four-digit year.
        Dim BindEndEditDate As New XRBinding("Text", DataSetPrint, "EndFinal.EndEditDate", "{0:dd'/'MM'/'yyyy}")
        RPT1.EndEditDate.DataBindings.Add(BindEndEditDate)

        Dim BindEmploGID As New XRBinding("Text", DataSetPrint, "EndFinal.EmploGID")
        RPT1.EmploGID.DataBindings.Add(BindEmploGID)

        Dim BindArName As New XRBinding("Text", DataSetPrint, "EndFinal.ArName")
        RPT1.ArName.DataBindings.Add(BindArName)

        Dim BindPayrollCostCenterName As New XRBinding("Text", DataSetPrint, "EndFinal.PayrollCostCenterName")
        RPT1.PayrollCostCenterName.DataBindings.Add(BindPayrollCostCenterName)

        Dim BindContractTypeEnd As New XRBinding("Text", DataSetPrint, "EndFinal.ContractTypeEnd")
        RPT1.ContractTypeEnd.DataBindings.Add(BindContractTypeEnd)

        Dim BindEndTtype As New XRBinding("Text", DataSetPrint, "EndFinal.EndTtype")
        RPT1.EndTtype.DataBindings.Add(BindEndTtype)

        Dim BindEndTargetDate As New XRBinding("Text", DataSetPrint, "EndFinal.EndTargetDate", "{0:dd'/'MM'/'yyyy}")
        RPT1.EndTargetDate.DataBindings.Add(BindEndTargetDate)

        Dim BindGenerakHiringDate As New XRBinding("Text", DataSetPrint, "EndFinal.GenerakHiringDate", "{0:dd'/'MM'/'yyyy}")
        RPT1.GenerakHiringDate.DataBindings.Add(BindGenerakHiringDate)

        Dim BindGeneralServiceDuration As New XRBinding("Text", DataSetPrint, "EndFinal.GeneralServiceDuration")
        RPT1.GeneralServiceDuration.DataBindings.Add(BindGeneralServiceDuration)

        Dim BindAmountM As New XRBinding("Text", DataSetPrint, "EndFinal.AmountM")
        RPT1.AmountM.DataBindings.Add(BindAmountM)

        ' AmountMT shows the same AmountM column as AmountM, and AmountDT likewise repeats AmountD
        ' below.
        Dim BindAmountMT As New XRBinding("Text", DataSetPrint, "EndFinal.AmountM")
        RPT1.AmountMT.DataBindings.Add(BindAmountMT)

        Dim BindAmountD As New XRBinding("Text", DataSetPrint, "EndFinal.AmountD")
        RPT1.AmountD.DataBindings.Add(BindAmountD)

        Dim BindAmountDT As New XRBinding("Text", DataSetPrint, "EndFinal.AmountD")
        RPT1.AmountDT.DataBindings.Add(BindAmountDT)

        Dim BindType As New XRBinding("Text", DataSetPrint, "EndFinal.Type")
        RPT1.Type.DataBindings.Add(BindType)

        Dim BindDescription As New XRBinding("Text", DataSetPrint, "EndFinal.Description")
        RPT1.Description.DataBindings.Add(BindDescription)

        Dim BindFinalEndNet As New XRBinding("Text", DataSetPrint, "EndFinal.FinalEndNet")
        RPT1.FinalEndNet.DataBindings.Add(BindFinalEndNet)

        ' The preview is shown only after the data set is filled and all bindings are attached.
        RPT1.ShowPreview()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        update_stu()
    End Sub
End Class

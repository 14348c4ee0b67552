Partial Public Class EmploFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every lookup list first, then connects and clears files, in that order.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Mod2.ComboBoxData_non2(Me.EmploStatus, "EmploStatus", "Hname", "Hname")

        Mod2.ComboBoxData_non2(Me.Nationality, "EmploNationalities", "NatioName", "NatioName")

        ' These three lists draw on values already stored in EmploMain, not on a separate lookup
        ' table.
        Mod2.ComboBoxData_non3(Me.Qualification, "EmploMain", "Qualification", "Qualification")
        Mod2.ComboBoxData_non3(Me.BankName, "EmploMain", "BankName", "BankName")
        Mod2.ComboBoxData_non3(Me.Owner, "EmploMain", "Owner", "Owner")

        ' Unlike most lists here, this call passes a different column as the last argument (the
        ' group ID rather than the name). Code reading this box's value gets an ID.
        Mod2.ComboBoxData_non_orderby(Me.GropName, "EmploSecurityGroups", "SecurityGroupsName", "SecurityGroupsID")
        Mod2.ComboBoxData_non2(Me.Job, "EmploJobs", "JobAName", "JobAName")
        ' Job and Actualjob read the same table, but each is filled by its own call.
        Mod2.ComboBoxData_non2(Me.Actualjob, "EmploJobs", "JobAName", "JobAName")
        Mod2.ComboBoxData_non2(Me.SearchYear, "PropYears", "PropYear", "PropYear")

        ' The months also pass PropMonthID as the last argument, so their values are IDs rather
        ' than month names.
        Mod2.ComboBoxData_non_orderby(Me.SearchMonth, "propMonthes", "PropMonthName", "PropMonthID")
        ' An exception in the list fills above ends Load before the connect and cleanup steps.
        ' connect catches its own errors and returns False, which drives nothing here.
        If cls_general.connect(My.MySettings.Default.contodb) = False Then
        End If
        ' This runs whether or not connect succeeded; an error in it is shown to the user.
        Try
            Call DeleteFiles()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class

' Event handlers on the employee form for government spending and pickers. A repaint clears text
' highlighting in ComboBoxes, the add button opens a GovSpending child form set up as a new record
' after a permission check, and selecting a spending row copies its first column into Spend_oto.
' The position picker fills PositionID and PositionName from a modal dialog, and other buttons
' blank fields.
Imports HR.GlobalVariables2

Partial Public Class EmploFile
    Inherits System.Windows.Forms.Form

    Private Sub NavigationPane1_Paint(sender As Object, e As PaintEventArgs) Handles NavigationPane1.Paint
        Dim cont As New List(Of Control)
        Dim x As Control
        ' Each ComboBox that FindControlHilight returns for this form gets its selection length
        ' set to zero on every navigation pane repaint.
        For Each x In FindControlHilight(cont, Me, GetType(ComboBox))
            CType(x, ComboBox).SelectionLength = 0
        Next
    End Sub
    Private Sub Button78_Click(sender As Object, e As EventArgs) Handles Button78.Click
        ' Only the plain-user level is checked against the add flag; any other level passes.
        If U_ULevel = "مستخدم" And U_SpendAdd = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub
        End If

        Dim f As New HR.GovSpending
        ' The date, both mode markers and the MDI parent are set before the record-number call and
        ' Show.
        f.GovSpendingDate.Text = Date.Today
        f.hala.Text = "new"
        f.hala2.Text = "جديد"
        f.MdiParent = g_mainform
        f.maxid_EmploGovSpendingMain()
        f.Show()
        f.Focus()
    End Sub

    Private Sub Button79_Click(sender As Object, e As EventArgs)
        If U_ULevel = "مستخدم" And U_SpendDell = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية") : Exit Sub
        End If
        msgbox_f0("حذف الرسوم وتحميلها على الرواتب يتم من شاشة ")
    End Sub

    Private Sub ListGovSpending_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListGovSpending.SelectedIndexChanged
        ' Any error here is skipped silently.
        On Error Resume Next
        If ListGovSpending.SelectedItems.Count > 0 Then
            Spend_oto.Text = ListGovSpending.SelectedItems.Item(0).SubItems(0).Text
        End If
    End Sub

    Private Sub Button77_Click(sender As Object, e As EventArgs) Handles Button77.Click
        PositionID.Text = "" : PositionName.Text = ""
    End Sub

    Private Sub Button79_Click_1(sender As Object, e As EventArgs) Handles Button79.Click
        Position_in.s1.Focus()
        Position_in.fill_all_PropStructure()
        Position_in.s1.Focus()
        If Position_in.ShowDialog = DialogResult.OK Then
            ' Columns one and two of the first selected row hold the position ID and name.
            PositionID.Text = Position_in.ListView1.SelectedItems(0).SubItems(1).Text
            PositionName.Text = Position_in.ListView1.SelectedItems(0).SubItems(2).Text

        End If
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Owner.Text = ""
    End Sub

End Class

' Stand-in for the ConnectionStringDialog library: the dialog that edits a connection string's keys, tests it and hands it back.
Namespace System.Data.Common.ConnectionStringDialog

    Public Class DBConnectionStringDialog
        Inherits System.ComponentModel.Component

        Public Property ConnectionString As String = ""
        Public Property ConnectionType As ConnectionType = ConnectionType.SqlServer
        Public Property Caption As String = ""
        Public Property Title As String = ""
        Public Property AllowAdvancedProperties As Boolean = True
        Public Property AllowTestConnection As Boolean = True
        Public Property UsePreferedSize As Boolean = True
        Public Property DialogStartPosition As FormStartPosition = FormStartPosition.CenterParent
        Public Property CustomEditorControl As ConnectionEditorBase

        ' SQL Server keys shown as fields: server, database, user, password.
        Private Shared ReadOnly keys As String() = {"Data Source", "Initial Catalog", "User ID", "Password"}
        Private Shared ReadOnly names As String() = {"Server", "Database", "User", "Password"}
        Private builder As SqlConnectionStringBuilder
        Private fields(3) As TextBox
        Private grid As PropertyGrid
        Private result As Label
        Private filling As Boolean

        Public Function ShowDialog(owner As IWin32Window) As DialogResult
            Dim frm As New Form
            frm.Name = "DBConnectionStringDialogForm"
            frm.Text = Caption
            frm.StartPosition = DialogStartPosition
            frm.FormBorderStyle = FormBorderStyle.FixedDialog
            frm.MaximizeBox = False
            frm.MinimizeBox = False
            frm.ShowInTaskbar = False

            Dim main As New TableLayoutPanel
            main.ColumnCount = 1
            main.AutoSize = True
            main.Padding = New Padding(8)
            If Title <> "" Then
                main.Controls.Add(New Label With {.Text = Title, .AutoSize = True, .Font = New Font(frm.Font, FontStyle.Bold)})
            End If

            Dim custom As Boolean = CustomEditorControl IsNot Nothing
            If custom Then
                CustomEditorControl.ConnectionString = ConnectionString
                main.Controls.Add(CustomEditorControl)
            Else
                builder = New SqlConnectionStringBuilder
                Try
                    builder.ConnectionString = ConnectionString
                Catch ex As Exception
                End Try
                Dim keyTable As New TableLayoutPanel With {.ColumnCount = 2, .AutoSize = True}
                For i As Integer = 0 To 3
                    fields(i) = New TextBox With {.Name = names(i) & "TextBox", .Width = 260}
                    If i = 3 Then fields(i).UseSystemPasswordChar = True
                    keyTable.Controls.Add(New Label With {.Text = names(i) & ":", .AutoSize = True, .Anchor = AnchorStyles.Left})
                    keyTable.Controls.Add(fields(i))
                    AddHandler fields(i).TextChanged, AddressOf Field_TextChanged
                Next
                main.Controls.Add(keyTable)
                If AllowAdvancedProperties Then
                    grid = New PropertyGrid With {.Name = "AdvancedPropertyGrid", .Size = New Size(360, 260), .SelectedObject = builder}
                    AddHandler grid.PropertyValueChanged, AddressOf Grid_PropertyValueChanged
                    main.Controls.Add(grid)
                Else
                    grid = Nothing
                End If
                FillFields()
            End If

            result = New Label With {.Name = "TestResultLabel", .Size = New Size(360, 40)}
            main.Controls.Add(result)

            Dim buttons As New FlowLayoutPanel With {.AutoSize = True, .FlowDirection = FlowDirection.RightToLeft, .Dock = DockStyle.Fill}
            Dim cancel As New Button With {.Name = "CancelButton", .Text = "Cancel", .DialogResult = DialogResult.Cancel}
            Dim ok As New Button With {.Name = "OkButton", .Text = "OK", .DialogResult = DialogResult.OK}
            AddHandler ok.Click, Sub() ConnectionString = If(custom, CustomEditorControl.ConnectionString, builder.ConnectionString)
            buttons.Controls.Add(cancel)
            buttons.Controls.Add(ok)
            ' The custom kinds have no provider here, so only SQL Server connections are tested.
            If AllowTestConnection AndAlso Not custom Then
                Dim test As New Button With {.Name = "TestButton", .Text = "Test", .AutoSize = True}
                AddHandler test.Click, AddressOf Test_Click
                buttons.Controls.Add(test)
            End If
            main.Controls.Add(buttons)
            frm.AcceptButton = ok
            frm.CancelButton = cancel

            frm.Controls.Add(main)
            If UsePreferedSize Then
                frm.ClientSize = main.GetPreferredSize(Size.Empty)
            Else
                frm.ClientSize = New Size(420, 480)
            End If
            main.Dock = DockStyle.Fill

            Dim answer As DialogResult = frm.ShowDialog(owner)
            ' The caller keeps its editor for the next call.
            If custom Then main.Controls.Remove(CustomEditorControl)
            frm.Dispose()
            Return answer
        End Function

        Private Sub FillFields()
            filling = True
            For i As Integer = 0 To 3
                fields(i).Text = CStr(builder(keys(i)))
            Next
            filling = False
        End Sub

        Private Sub Field_TextChanged(sender As Object, e As EventArgs)
            If filling Then Exit Sub
            Dim i As Integer = Array.IndexOf(fields, sender)
            If fields(i).Text = "" Then
                builder.Remove(keys(i))
            Else
                builder(keys(i)) = fields(i).Text
            End If
            If grid IsNot Nothing Then grid.Refresh()
        End Sub

        Private Sub Grid_PropertyValueChanged(s As Object, e As PropertyValueChangedEventArgs)
            FillFields()
        End Sub

        ' Opens a real connection with the edited string and says in the dialog whether it worked.
        Private Sub Test_Click(sender As Object, e As EventArgs)
            result.Text = "Testing ..."
            result.ForeColor = Color.Black
            result.FindForm().Refresh()
            Try
                Using cn As New SqlConnection(builder.ConnectionString)
                    cn.Open()
                End Using
                result.Text = "Test connection succeeded."
                result.ForeColor = Color.Green
            Catch ex As Exception
                result.Text = "Test connection failed: " & ex.Message
                result.ForeColor = Color.Red
            End Try
        End Sub

    End Class

End Namespace

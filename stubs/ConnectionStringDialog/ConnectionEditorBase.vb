' Stand-in for the ConnectionStringDialog library: the base of the editors a caller hands to the dialog as CustomEditorControl.
Namespace System.Data.Common.ConnectionStringDialog

    Public Class ConnectionEditorBase
        Inherits UserControl

        Private _connectionString As String = ""

        Public Overridable Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
            End Set
        End Property

    End Class

End Namespace

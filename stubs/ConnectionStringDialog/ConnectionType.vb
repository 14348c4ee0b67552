' Stand-in for the ConnectionStringDialog library: the kinds of connection the dialog edits.
Namespace System.Data.Common.ConnectionStringDialog

    Public Enum ConnectionType
        ' Edited by the caller's CustomEditorControl.
        Custom = -1
        SqlServer = 0
    End Enum

End Namespace

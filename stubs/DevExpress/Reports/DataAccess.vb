' Stand-in for DevExpress DataAccess (SqlDataSource and its query description), written from HR's report designers.

Namespace DevExpress.DataAccess.Sql
    ''' <summary>Keeps the designer's query description; the forms hand the reports their own DataSet.</summary>
    Public Class SqlDataSource
        Inherits Component
        ''' <summary>
        ''' Unlike DevExpress's SqlDataSource, which can run these queries over the connection
        ''' ConnectionName names and fill itself, this stub never connects or runs anything.
        ''' </summary>
        Public Property Name As String
        Public Property ConnectionName As String
        Public Property ResultSchemaSerializable As String
        Public ReadOnly Property Queries As New SqlQueryCollection
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class SqlQueryCollection
        Inherits ObjectModel.Collection(Of SqlQuery)
        Public Sub AddRange(queries As SqlQuery())
            For Each q In queries : Add(q) : Next
        End Sub
    End Class

    Public MustInherit Class SqlQuery
        Public Property Name As String
    End Class

    Public Class SelectQuery
        Inherits SqlQuery
        Public ReadOnly Property Columns As New List(Of Column)
        Public ReadOnly Property Tables As New List(Of Table)
    End Class

    Public Class Table
        Public Property Name As String
    End Class

    Public Class Column
        Public Property Expression As ColumnExpression
    End Class

    Public Class ColumnExpression
        Public Property ColumnName As String
        Public Property Table As Table
    End Class
End Namespace

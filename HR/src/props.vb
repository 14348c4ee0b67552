' Declares the props form's designer component container and its form-level fields: datasets, SQL
' Server data adapters, query strings and font style values.
Imports System.Data.OleDb
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class props
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' One Dim declares all three datasets, each Nothing until created.
    ''' </summary>
    Dim DataSet1, DSetL, DS_bar As DataSet

    ''' <summary>
    ''' Each of these seven starts at FontStyle's zero value, Regular, until code assigns it.
    ''' </summary>
    Dim boldstr1, boldstr2, boldstr3, boldstr4, boldstr5, boldstr6, boldstr7 As System.Drawing.FontStyle

    Dim dsttree As DataSet
    Dim str As String
    Dim DAtree As SqlDataAdapter

    Dim DSet1 As DataSet
    Dim SQLstr As String
    Dim DA1 As SqlDataAdapter

#Region "Variables Declartions"
    Dim dsttree2 As DataSet
    Dim str2 As String
    Dim DAtree2 As SqlDataAdapter

    Dim DSet12 As DataSet
    Dim SQLstr2 As String
    Dim DA12 As SqlDataAdapter
#End Region

End Class

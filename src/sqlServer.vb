Imports System.Data.SqlClient

Module sqlServer

    Public ixrezoServerUrl As String = "db.example"
    ''' <summary>
    ''' Built once from ixrezoServerUrl when the module initializes, so later changes to that field
    ''' do not reach this string.
    ''' </summary>
    Public ixrezoSql As String = ("data source=" & ixrezoServerUrl) + ";Initial Catalog=发货记录;Persist Security Info=true;user id=sa;pwd=<password>"

    Public Function ixrezo_select(str As String) As DataTable
        Dim conn As New SqlConnection(ixrezoSql)
        Dim SqlDataAdapter As New SqlDataAdapter(str, conn)
        Dim dss As New DataSet
        ' Fill opens and closes the connection itself.
        SqlDataAdapter.Fill(dss, "table")
        Return dss.Tables(0)
    End Function

End Module

Namespace Cylaza.Mediware.CAS.Core
    ' Runs a query on the database named by the "MLC" connection string in Web.config.
    Friend Module DataAccess
        Function GetTable(ByVal sql As String) As DataTable
            Dim table As New DataTable()
            Using adapter As New NpgsqlDataAdapter(sql, ConfigurationManager.ConnectionStrings("MLC").ConnectionString)
                adapter.Fill(table)
            End Using
            Return table
        End Function
    End Module
End Namespace

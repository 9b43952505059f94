' Stand-in for System.Data.Sql.SqlDataSourceEnumerator: lists the servers of the SQL Server stand-in
' (see OleDbConnection.vb): every folder under the root folder (DISPATCHGATE_SQLSERVER_ROOT) is a
' server (ServerName = folder name, InstanceName empty) and every folder inside a server folder is a
' named instance of it (InstanceName = that folder's name).
Namespace Global.System.Data.Sql

    Public NotInheritable Class SqlDataSourceEnumerator
        Inherits Global.System.Data.Common.DbDataSourceEnumerator

        Private Shared ReadOnly s_Instance As New SqlDataSourceEnumerator

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property Instance As SqlDataSourceEnumerator
            Get
                Return s_Instance
            End Get
        End Property

        Public Overrides Function GetDataSources() As DataTable
            Dim table As New DataTable("SqlDataSources")
            table.Columns.Add("ServerName", GetType(String))
            table.Columns.Add("InstanceName", GetType(String))
            Dim root As String = Global.System.Data.OleDb.OleDbConnection.SqlServerRoot
            If Global.System.IO.Directory.Exists(root) Then
                For Each server As String In Global.System.IO.Directory.GetDirectories(root)
                    Dim serverName As String = Global.System.IO.Path.GetFileName(server)
                    table.Rows.Add(serverName, String.Empty)
                    For Each instance As String In Global.System.IO.Directory.GetDirectories(server)
                        table.Rows.Add(serverName, Global.System.IO.Path.GetFileName(instance))
                    Next
                Next
            End If
            Return table
        End Function
    End Class

End Namespace

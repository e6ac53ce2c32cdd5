Imports System.Configuration
Imports System.Data.OleDb

Namespace Passwordstate

    ''' <summary>
    ''' Runs the business classes' SQL over the connection string that the page reads, in the page's
    ''' own OleDb style: the provider is prefixed and the values go in as positional parameters.
    ''' </summary>
    Friend Module Database

        Private Function OpenConnection() As OleDbConnection
            Dim cn As New OleDbConnection("Provider=SQLNCLI11;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            cn.Open()
            Return cn
        End Function

        Private Function NewCommand(ByVal cn As OleDbConnection, ByVal sql As String, ByVal values As Object()) As OleDbCommand
            Dim cmd As New OleDbCommand(sql, cn)
            For Each value In values
                cmd.Parameters.AddWithValue("", value)
            Next
            Return cmd
        End Function

        Public Function Query(ByVal sql As String, ByVal ParamArray values As Object()) As DataTable
            Dim dt As New DataTable()
            Using cn = OpenConnection()
                Dim da As New OleDbDataAdapter(NewCommand(cn, sql, values))
                da.Fill(dt)
            End Using
            Return dt
        End Function

        Public Function Execute(ByVal sql As String, ByVal ParamArray values As Object()) As Integer
            Using cn = OpenConnection()
                Return NewCommand(cn, sql, values).ExecuteNonQuery()
            End Using
        End Function

    End Module

End Namespace

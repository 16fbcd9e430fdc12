Imports System.Data.SqlClient

Partial Class UniversalGridControl
    ''' <summary>The program's database connection, or Nothing when none can be made.</summary>
    Protected ReadOnly Property Connection As SqlConnection
        Get
            Try
                Return UltraXLS.CommonMisc.db
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Rows of the stored procedure, given the search text as @SearchStr and each pair as a
    ''' parameter (name, value).
    ''' </summary>
    Protected Function GetList(spName As String, SearchStr As String, spParams As KeyValuePair(Of String, String)()) As DataTable
        Dim cmd As New SqlCommand(spName, Connection) With {.CommandType = CommandType.StoredProcedure, .CommandTimeout = 0}
        cmd.Parameters.AddWithValue("@SearchStr", If(SearchStr, String.Empty))
        If spParams IsNot Nothing Then
            For Each p In spParams
                cmd.Parameters.AddWithValue(If(p.Key.StartsWith("@"), p.Key, "@" & p.Key), p.Value)
            Next
        End If
        Return GetList(cmd)
    End Function

    ''' <summary>Rows that the command returns.</summary>
    Protected Function GetList(cmd As SqlCommand) As DataTable
        Dim dt As New DataTable
        Using da As New SqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function
End Class

' Reads one resource through the stored procedure pm.ResourcePool_Get, passing the pool type and
' resource code. The procedure's output parameters become the fields of the returned Resource.
Imports Microsoft.VisualBasic.CompilerServices
Imports ConstructionProject.ResourcePoolControl
Imports UltraXLS.CommonMisc
Imports System.Data.SqlClient

Friend Class ResourcePoolAdapter
    Public Shared Function ResourcePool_Get(PoolType As ResPoolType, ResourceCode As String) As ResourcePoolControl.Resource
        Dim cmd As SqlCommand = New SqlCommand("pm.ResourcePool_Get")
        cmd.CommandType = CommandType.StoredProcedure
        ' Uses the shared connection db, which must already be open because ExecuteNonQuery does
        ' not open it.
        cmd.Connection = db
        cmd.Parameters.AddWithValue("@PoolType", PoolType)
        cmd.Parameters.AddWithValue("@ResourceCode", ResourceCode)
        cmd.Parameters.Add(OutputParameter("@Code", SqlDbType.NVarChar))
        cmd.Parameters.Add(OutputParameter("@Name", SqlDbType.NVarChar))
        cmd.Parameters.Add(OutputParameter("@Type", SqlDbType.Int))
        cmd.Parameters.Add(OutputParameter("@Measure", SqlDbType.NVarChar))
        cmd.ExecuteNonQuery()
        ' Output values can be read only after execution, and a DBNull output makes CStr or CInt
        ' throw.
        Return New Resource() With {
            .Code = CStr(cmd.Parameters("@Code").Value),
            .Name = CStr(cmd.Parameters("@Name").Value),
            .Type = CInt(cmd.Parameters("@Type").Value),
            .Measure = CStr(cmd.Parameters("@Measure").Value)
        }
    End Function

    Private Shared Function OutputParameter(Name As String, Type As SqlDbType) As SqlParameter
        Dim prm As New SqlParameter(Name, Type)
        prm.Direction = ParameterDirection.Output
        ' Variable-length output parameters need a size set before execution, and 4000 is the
        ' largest non-max nvarchar length.
        If Type = SqlDbType.NVarChar Then prm.Size = 4000
        Return prm
    End Function
End Class

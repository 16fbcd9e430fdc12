' Holds one resource kind record. GetByCode fills it by code, and Delete removes it by Code,
' reporting any message the server returns. Properties marked CmdParamIgnore are skipped when
' DbOperation.SetCmdParam turns the object into command parameters.
Imports UltraXLS

<Serializable()>
Public Class PmResourceKind
#Region "Properties"
    Public Property Name As String
    Public Property Parent As String
    Public Property Code As String
    Public Property Measure As String
    Public Property Type As Integer
    ''' <summary>
    ''' Left out of command parameters, but SetProperty still fills it when the reader has a column
    ''' of the same name.
    ''' </summary>
    <CmdParamIgnore()>
    Public Property TypeName As String
    <CmdParamIgnore()>
    Public Property Owner As Integer
#End Region

    ''' <summary>
    ''' Only the first row is copied through reflection. There is no Try here, so errors reach the
    ''' caller.
    ''' </summary>
    Sub GetByCode(resKindCode As String)
        Dim cmd As New SqlClient.SqlCommand("pm.ResourceKind_SelectByCode", CommonMisc.db)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("Code", resKindCode)
        Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader

        While reader.Read
            DbOperation.SetProperty(Me, reader)
            Exit While
        End While
    End Sub
    ''' <summary>
    ''' Returns False when the procedure sets the ErrorMessage output, which is then shown, or when
    ''' the command throws. Otherwise it returns True.
    ''' </summary>
    Function Delete() As Boolean
        Try
            Dim cmd As New SqlClient.SqlCommand("pm.ResourceKind_Delete", CommonMisc.db)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("Code", Code)
            Dim p2 As New SqlClient.SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000)
            p2.Direction = ParameterDirection.Output
            cmd.Parameters.Add(p2)
            cmd.ExecuteNonQuery()
            If Not p2 Is Nothing AndAlso Not IsDBNull(p2.Value) Then
                Misc.ErrorMsg(p2.Value)
                Return False
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
            Return False
        End Try
        Return True
    End Function
End Class

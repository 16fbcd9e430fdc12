' Loads, saves and deletes a single norm record through pm stored procedures on the shared
' connection db. GetByCode fills the current instance from the returned row. Save chooses insert
' or update from isNew. A message in the ErrorMessage output parameter is shown to the user and
' makes Save return False. Save and Delete catch any exception and display it, and Save then
' returns False.
Imports System.Data.SqlClient
Imports UltraXLS.CommonMisc

<Serializable()>
Public Class PmNorm
    Public Property Name As String
    Public Property Parent As String
    Public Property Code As String
    Public Property Measure As String

    Public Sub GetByCode(normCode As String)
        Dim cmd As SqlCommand = New SqlCommand("pm.Norm_SelectByCode", db) With {.CommandType = CommandType.StoredProcedure}
        cmd.Parameters.AddWithValue("Code", normCode)
        Dim dr As SqlDataReader = cmd.ExecuteReader()

        ' Only the first row is mapped. If no row comes back, the properties keep whatever values
        ' they already had.
        While dr.Read()
            DbOperation.SetProperty(Me, dr)
            Exit While
        End While
    End Sub

    Public Function Save(isNew As Boolean, Optional oldCode As String = "") As Boolean
        Dim isSuccess As Boolean

        Try
            Dim sqlText As String = IIf(isNew, "pm.Norm_Insert", "pm.Norm_Update")
            Dim cmd As SqlCommand = New SqlCommand(sqlText, db)
            cmd.CommandType = CommandType.StoredProcedure
            DbOperation.SetCmdParam(Me, cmd)
            Dim paramError As SqlParameter = New SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000)
            paramError.Direction = ParameterDirection.Output
            cmd.Parameters.Add(paramError)
            ' OldCode is sent only for an update, added after the mapped properties and the error
            ' parameter.
            If isNew = False Then cmd.Parameters.AddWithValue("OldCode", oldCode)
            cmd.ExecuteNonQuery()

            If Not paramError Is Nothing AndAlso Not IsDBNull(paramError.Value) Then
                Misc.ErrorMsg(CStr(paramError.Value))
                Return False
            End If

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString())
            Return False
        End Try

        isSuccess = True
        Return isSuccess
    End Function

    Public Sub Delete()
        Try
            Dim cmd As SqlCommand = New SqlCommand("pm.Norm_Delete ", db) With {.CommandType = CommandType.StoredProcedure}
            cmd.Parameters.AddWithValue("Code", Me.Code)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString())
        End Try
    End Sub

End Class

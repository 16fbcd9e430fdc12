' Holds one location record (name, code, priority) and moves it to and from the database through
' stored procedures on db. GetByCode fills the current instance from the first row returned. Save
' and Delete send the instance's values, read back an ErrorMessage output parameter, and report
' failure with a message box and a False result.
Imports System.Data
Imports System.Data.SqlClient
Imports UltraXLS.CommonMisc

<Serializable()>
Public Class PmLocation
    Public Property Name() As String
    Public Property Code() As String
    Public Property Prio() As Integer
    ''' <summary>
    ''' Overwrites this instance's properties from the first row only, since Exit While stops after
    ''' one row; when no row matches, the properties keep the values they already had.
    ''' </summary>
    Sub GetByCode(ByVal locationCode As String)
        Dim Cmd As New SqlClient.SqlCommand("pm.Location_SelectByCode", db)
        Cmd.CommandType = Data.CommandType.StoredProcedure
        Cmd.Parameters.AddWithValue("Code", locationCode)
        Dim dr = Cmd.ExecuteReader
        While dr.Read
            DbOperation.SetProperty(Me, dr)
            Exit While
        End While
    End Sub
    ''' <summary>
    ''' isNew picks the insert or the update procedure, and OldCode is added only for updates, so
    ''' Save(False, "A") runs pm.Location_Update with the current values plus OldCode "A". Returns
    ''' False when the procedure sets ErrorMessage or any exception is raised, and True otherwise.
    ''' </summary>
    Function Save(isNew As Boolean, Optional ByVal oldCode As String = "") As Boolean
        Try
            Dim cmdName As String = IIf(isNew, "pm.Location_Insert", "pm.Location_Update")
            Dim cmd As New SqlClient.SqlCommand(cmdName, db)
            cmd.CommandType = Data.CommandType.StoredProcedure
            DbOperation.SetCmdParam(Me, cmd)
            Dim param1 As SqlClient.SqlParameter = New SqlClient.SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000)
            param1.Direction = Data.ParameterDirection.Output
            cmd.Parameters.Add(param1)
            If Not isNew Then
                cmd.Parameters.AddWithValue("OldCode", oldCode)
            End If
            cmd.ExecuteNonQuery()
            If Not param1 Is Nothing AndAlso Not IsDBNull(param1.Value) Then
                MessageBox.Show(param1.Value, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Deletes by the current Code; a non-null ErrorMessage from the procedure is shown and turns
    ''' into a False result.
    ''' </summary>
    Function Delete() As Boolean
        Try
            Dim cmd As New SqlClient.SqlCommand("pm.Location_Delete", db)
            cmd.CommandType = Data.CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("Code", Code)
            Dim param1 As SqlClient.SqlParameter = New SqlClient.SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000)
            param1.Direction = Data.ParameterDirection.Output
            cmd.Parameters.Add(param1)
            cmd.ExecuteNonQuery()
            If Not param1 Is Nothing AndAlso Not IsDBNull(param1.Value) Then
                MessageBox.Show(param1.Value, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
            Return False
        End Try
        Return True
    End Function
End Class

' Reads scale records (Code, Name) from the database into a bindable list or into a single
' instance, and writes them back through stored procedures. PmScaleRascenka loads dated price rows
' for one resource kind and scale pair. Every read runs a command on the shared connection
' UltraXLS.CommonMisc.db and passes each reader row to DbOperation.SetProperty, which fills the
' target object. Save and Delete can fail in two ways. If the procedure sets the ErrorMessage
' output parameter, the message is shown through Misc.ErrorMsg. If an exception is thrown, it is
' shown through Misc.ShowExtError. Both cases return False; otherwise the methods return True.
Option Explicit On

Imports System.ComponentModel

Public Class PmScale
    Public Property Code As String
    Public Property Name As String

    ''' <summary>
    ''' PmScale list
    ''' </summary>
    ''' <returns></returns>
    Public Shared Function GetList() As BindingList(Of PmScale)
        Dim list As BindingList(Of PmScale) = New BindingList(Of PmScale)
        ' The view is read ordered by Name, and rows are appended in the order they are read, so
        ' the list stays sorted by Name.
        Dim sqlStatement As String = "Select * from pm.vScale order by Name"
        Dim cmd As New SqlClient.SqlCommand(sqlStatement, UltraXLS.CommonMisc.db) With {.CommandType = CommandType.Text}
        Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader()
        While rd.Read()
            ' SetProperty returns the filled object as a general type, so it is cast back to
            ' PmScale before it is added.
            list.Add(CType(DbOperation.SetProperty(New PmScale(), rd), PmScale))
        End While
        Return list
    End Function

    ''' <summary>
    ''' Get PmScale by Code
    ''' </summary>
    ''' <param name="resKindCode">PmScale Code</param>
    ''' <remarks></remarks>
    Sub GetByCode(ByVal resKindCode As String)
        Dim cmd As New SqlClient.SqlCommand("pm.Scale_SelectByCode", UltraXLS.CommonMisc.db) With {.CommandType = CommandType.StoredProcedure}
        cmd.Parameters.AddWithValue("Code", resKindCode)
        Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader()
        While rd.Read()
            DbOperation.SetProperty(Me, rd)
            ' Only the first returned row is applied. If the procedure returns no rows, the
            ' instance keeps its current values and the caller gets no signal.
            Exit While
        End While
    End Sub

    ''' <summary>
    ''' Save scale
    ''' </summary>
    ''' <param name="isNew">is new?</param>
    ''' <param name="oldCode">Old code</param>
    ''' <returns></returns>
    Public Function Save(ByVal isNew As Boolean, Optional ByVal oldCode As String = "") As Boolean
        Try
            ' isNew selects the procedure. True calls pm.Scale_Insert and False calls
            ' pm.Scale_Update, and both receive the same property parameters.
            Dim cmdText As String = IIf(isNew, "pm.Scale_Insert", "pm.Scale_Update")
            Dim cmd As New SqlClient.SqlCommand(cmdText, UltraXLS.CommonMisc.db) With {.CommandType = CommandType.StoredProcedure}
            DbOperation.SetCmdParam(Me, cmd)
            Dim cp As New SqlClient.SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000) With {.Direction = ParameterDirection.Output}
            cmd.Parameters.Add(cp)
            ' Only updates send OldCode. For example, isNew False with Code "B" and oldCode "A"
            ' passes both values, so the procedure sees the code as it was before the edit. If
            ' oldCode is omitted, an empty string is sent.
            If Not isNew Then
                cmd.Parameters.AddWithValue("OldCode", oldCode)
            End If
            cmd.ExecuteNonQuery()
            ' A DBNull output value means the procedure reported no error.
            If cp IsNot Nothing AndAlso Not IsDBNull(cp.Value) Then
                Misc.ErrorMsg(cp.Value)
                Return False
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString())
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Delete Scale
    ''' </summary>
    ''' <returns></returns>
    Public Function Delete() As Boolean
        Try
            Dim cmd As New SqlClient.SqlCommand("pm.Scale_Delete", UltraXLS.CommonMisc.db) With {.CommandType = CommandType.StoredProcedure}
            ' Deletion is keyed by Code alone, and Name is not sent.
            cmd.Parameters.AddWithValue("Code", Me.Code)
            Dim cp As New SqlClient.SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000) With {.Direction = ParameterDirection.Output}
            cmd.Parameters.Add(cp)
            cmd.ExecuteNonQuery()
            If cp IsNot Nothing AndAlso Not IsDBNull(cp.Value) Then
                Misc.ErrorMsg(cp.Value)
                Return False
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString())
            Return False
        End Try
        Return True
    End Function

End Class

''' <summary>
''' Расценка ресурса
''' </summary>
<Serializable>
Public Class PmScaleRascenka
    Public Property [Start] As DateTime
    Public Property SmetaPrice_OUT As Double
    Public Property PlanCost_IN As Double

    ''' <summary>
    ''' Список расценок по типу ресурса
    ''' </summary>
    ''' <param name="resKindCode">Тип ресурса</param>
    ''' <returns></returns>
    Public Shared Function GetList(ByVal resKindCode As String, ByVal scaleCode As String) As BindingList(Of PmScaleRascenka)
        Dim list As BindingList(Of PmScaleRascenka) = New BindingList(Of PmScaleRascenka)
        Dim cmd As New SqlClient.SqlCommand("pm.ScaleRascenka_Select", UltraXLS.CommonMisc.db) With {.CommandType = CommandType.StoredProcedure}
        ' Both filters are passed through unchanged, and each returned row becomes one price entry
        ' with its Start date and its two costs.
        cmd.Parameters.AddWithValue("ResourceKind", resKindCode)
        cmd.Parameters.AddWithValue("Scale", scaleCode)
        Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader()
        While rd.Read()
            list.Add(CType(DbOperation.SetProperty(New PmScaleRascenka(), rd), PmScaleRascenka))
        End While
        Return list
    End Function

End Class

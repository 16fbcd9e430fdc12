' Loads and saves records of the xls schema on SQL Server, mostly through stored procedures and,
' for table types and processors, through views. Each class pairs plain properties with shared or
' instance methods that run a SqlCommand on db and copy reader columns by name into new objects or
' a BindingList. Every method catches any exception, passes it to ErrorMessage.Show and returns
' what it has built so far, so callers get a partial or default result instead of an error.
' XlsSettingsTS.Save picks insert or update from its flag and sends SettingId in both cases, and
' XlsSettings.GetNewId reads an id from an output parameter. XlsUser.UserCheck calls
' XlsUser.GetList and then decides which name dialog to show.
Imports System.Data.SqlClient
Imports System.ComponentModel

''' <summary>
''' One field of a scheme: its header, column position, formula, width, flags, and a reference to
''' another scheme through RefSchemaId.
''' </summary>
Public Class XlsSchemeFields
    Public Property Id As Integer
    Public Property SchemeId As Integer
    Public Property FieldId As Integer
    Public Property FieldName As String
    Public Property Header As String
    Public Property ColNo As Integer
    Public Property Formula As String
    Public Property Width As Integer
    Public Property Ro As Boolean
    Public Property IsExpandLevels As Boolean
    Public Property RefSchemaId As Integer
    ''' <summary>
    ''' Выбор цепочки к схеме по id схемы
    ''' </summary>
    ''' <param name="schemeId"></param>
    Public Shared Function GetListBySchemeId(schemeId As Integer) As BindingList(Of XlsSchemeFields)
        ' The list is created before Try, so the caller always gets a list back. If reading fails
        ' on the third row, the first two rows are still returned.
        Dim result = New BindingList(Of XlsSchemeFields)
        Try
            ' The procedure and parameter names must match the server exactly. AddWithValue infers
            ' an int parameter from the Integer argument.
            Dim sql = New SqlCommand("xls.UserSchemeFields_SelectByScheme", db) With {.CommandType = CommandType.StoredProcedure}
            sql.Parameters.AddWithValue("SchemeId", schemeId)
            ' Rows are added in the order the procedure returns them, and no sorting happens here,
            ' so the list order follows the server.
            Dim r = sql.ExecuteReader
            Do While r.Read
                Dim x = New XlsSchemeFields
                ' CInt on a DBNull column throws InvalidCastException, which the Catch below
                ' handles. A NULL in any integer or boolean column therefore stops loading at that
                ' row.
                x.Id = CInt(r("Id"))
                x.SchemeId = CInt(r("SchemeId"))
                ' ToString on a DBNull value gives an empty string, so NULL text columns become ""
                ' rather than Nothing.
                x.FieldName = r("FieldName").ToString
                x.FieldId = CInt(r("FieldId"))
                x.Header = r("Header").ToString
                x.ColNo = CInt(r("ColNo"))
                x.Formula = r("Formula").ToString
                x.Width = CInt(r("Width"))
                x.Ro = CBool(r("RO"))
                x.IsExpandLevels = CBool(r("IsExpandLevels"))
                x.RefSchemaId = CInt(r("RefSchemaId"))

                result.Add(x)
            Loop
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return result
    End Function
End Class

Public Class XlsTableType
    Public Property Id As Integer
    Public Property Name As String

    ''' <summary>
    ''' Reads every row of the view with no filter, following the same pattern as the other loaders.
    ''' On failure the list is empty or partly filled.
    ''' </summary>
    Public Shared Function GetList() As BindingList(Of XlsTableType)
        Dim result = New BindingList(Of XlsTableType)
        Try
            ' The view is queried with plain text rather than a procedure, so CommandType.Text is
            ' required.
            Dim sql = New SqlCommand("Select * from xls.vTableType", db) With {.CommandType = CommandType.Text}
            Dim r = sql.ExecuteReader
            Do While r.Read
                Dim x = New XlsTableType
                x.Id = CInt(r("Id"))
                x.Name = r("Name").ToString
                result.Add(x)
            Loop
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return result
    End Function

End Class

Public Class XlsSettings
    ''' <summary>
    ''' Reads a new id from the SettingsId output parameter after ExecuteNonQuery. If anything
    ''' throws, the function ends without a Return, and VB then yields the Integer default of 0.
    ''' </summary>
    Public Shared Function GetNewId() As Integer
        Try
            Dim sql As New SqlCommand("xls.Settings_GetNewId", db)
            sql.CommandType = CommandType.StoredProcedure
            Dim settingsId As New SqlParameter("SettingsId", SqlDbType.Int)
            settingsId.Direction = ParameterDirection.Output
            sql.Parameters.Add(settingsId)
            sql.ExecuteNonQuery()
            ' If the procedure leaves the output parameter NULL, CInt throws here, and the result
            ' falls to 0 through the Catch.
            Return CInt(settingsId.Value)
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Function
End Class

''' <summary>
''' Period settings for one settings id. StartDate and EndDate are nullable, so "no date" can be
''' stored, unlike the Date fields elsewhere in this file.
''' </summary>
Public Class XlsSettingsTS
    Public Property SettingId As Integer
    Public Property IsEntireProject As Boolean
    Public Property IsSelectedRange As Boolean
    Public Property IsOpenPeriod As Boolean
    ''' <summary>
    ''' Together with the constructor, a new object starts as entire project by month, which GetById
    ''' keeps when no row is found.
    ''' </summary>
    Public Property IsMonth As Boolean = True
    Public Property IsWeek As Boolean
    Public Property IsDay As Boolean
    Public Property StartDate As Date?
    Public Property EndDate As Date?
    Public Property StartFieldId As Integer
    Public Property EndFieldId As Integer
    Public Sub New()
        IsEntireProject = True
    End Sub
    ''' <summary>
    ''' Starts from a default object and overwrites it from the reader. With no matching row, the
    ''' defaults come back and SettingId is 0. With several rows, the last one wins.
    ''' </summary>
    Public Shared Function GetById(settingId As Integer) As XlsSettingsTS
        Dim result As New XlsSettingsTS
        Try
            Dim sql As New SqlCommand("xls.SettingsTS_SelectById", db)
            sql.CommandType = CommandType.StoredProcedure
            sql.Parameters.AddWithValue("SettingId", settingId)
            Dim r As SqlDataReader = sql.ExecuteReader
            Do While r.Read
                result.SettingId = CInt(r("SettingId"))
                result.IsEntireProject = CBool(r("IsEntireProject"))
                result.IsOpenPeriod = CBool(r("IsOpenPeriod"))
                result.IsSelectedRange = CBool(r("IsSelectedRange"))
                result.IsMonth = CBool(r("IsMonth"))
                result.IsWeek = CBool(r("IsWeek"))
                result.IsDay = CBool(r("IsDay"))
                ' New Date?() is an empty nullable, so a NULL StartDate stays Nothing instead of
                ' failing in CDate.
                result.StartDate = If(IsDBNull(r("StartDate")), New Date?(), CDate(r("StartDate")))
                result.EndDate = If(IsDBNull(r("EndDate")), New Date?(), CDate(r("EndDate")))
                result.StartFieldId = CInt(r("StartFieldId"))
                result.EndFieldId = CInt(r("EndFieldId"))
            Loop
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Сохранение настроек
    ''' </summary>
    ''' <param name="isNewSettings">Если настроек нет, добавление. isNewSettings = true  обновление. isNewSettings = false</param>
    Public Sub Save(isNewSettings As Boolean)
        Try
            ' True selects SettingsTS_Insert and False selects SettingsTS_Update. Both receive the
            ' same parameter set, including SettingId, so SettingId must hold the wanted id before
            ' an insert.
            Dim cmdStr As String = CStr(IIf(isNewSettings, "xls.SettingsTS_Insert", "xls.SettingsTS_Update"))
            Dim sql As New SqlCommand(cmdStr, db)
            sql.CommandType = CommandType.StoredProcedure
            sql.Parameters.AddWithValue("SettingId", SettingId)
            sql.Parameters.AddWithValue("IsEntireProject", IsEntireProject)
            sql.Parameters.AddWithValue("IsSelectedRange", IsSelectedRange)
            sql.Parameters.AddWithValue("IsOpenPeriod", IsOpenPeriod)
            sql.Parameters.AddWithValue("IsMonth", IsMonth)
            sql.Parameters.AddWithValue("IsWeek", IsWeek)
            sql.Parameters.AddWithValue("IsDay", IsDay)
            sql.Parameters.AddWithValue("StartDate", StartDate)
            sql.Parameters.AddWithValue("EndDate", EndDate)
            sql.Parameters.AddWithValue("StartFieldId", StartFieldId)
            sql.Parameters.AddWithValue("EndFieldId", EndFieldId)
            sql.ExecuteNonQuery()
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub
End Class

''' <summary>
''' A user row as returned by xls.User_SelectAll, including ownership, the IsMsp flag and a Path
''' string.
''' </summary>
Public Class XlsUser
    Public Property Id As Integer
    Public Property Name As String
    Public Property Login As String
    Public Property IsOwner As Boolean
    Public Property IsMsp As Boolean
    Public Property Path As String
    ''' <summary>
    ''' isMsp defaults to False and is passed straight to the procedure, which decides how the list
    ''' is filtered.
    ''' </summary>
    Public Shared Function GetList(Optional isMsp As Boolean = False) As BindingList(Of XlsUser)
        Dim result = New BindingList(Of XlsUser)
        Try
            Dim sql = New SqlCommand("xls.User_SelectAll", db) With {
                    .CommandType = CommandType.StoredProcedure
                }
            sql.Parameters.AddWithValue("IsMsp", isMsp)
            Dim r = sql.ExecuteReader
            Do While r.Read
                Dim x = New XlsUser
                x.Id = CInt(r("Id"))
                x.Login = r("Login").ToString
                x.Name = r("Name").ToString
                x.IsOwner = CBool(r("IsOwner"))
                x.IsMsp = CBool(r("IsMsp"))
                x.Path = r("Path").ToString
                result.Add(x)
            Loop
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Returns an empty string unless the procedure writes text into the ErrorMessage output
    ''' parameter, limited to 1000 characters. In that case the text is returned for the caller to
    ''' show.
    ''' </summary>
    Public Shared Function SetName(name As String) As String
        Dim result As String = String.Empty
        Try
            Dim sql As New SqlCommand("xls.User_SetName", db) With {.CommandType = CommandType.StoredProcedure}
            sql.Parameters.AddWithValue("UserName", name)
            Dim errorParam = New SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000) With {.Direction = ParameterDirection.Output}
            sql.Parameters.Add(errorParam)
            sql.ExecuteNonQuery()
            ' The output value is read only after ExecuteNonQuery, because output parameters are
            ' filled when the command completes.
            If Not String.IsNullOrEmpty(CStr(errorParam.Value)) Then
                result = CStr(errorParam.Value)
            End If
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Sends only the id. Nothing is read back, and errors go to ErrorMessage.Show.
    ''' </summary>
    Public Shared Sub SetLogin(id As Integer)
        Try
            Dim sql As New SqlCommand("xls.User_SetLogin", db) With {.CommandType = CommandType.StoredProcedure}
            sql.Parameters.AddWithValue("Id", id)
            sql.ExecuteNonQuery()
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Reads IsAdmin and IsNeedWriteName from xls.UserCheck. If a name is needed, it first offers
    ''' the existing users in SelectUserName and only falls back to SetUserName when that is not
    ''' confirmed.
    ''' </summary>
    Public Shared Sub UserCheck()
        Try
            Dim sql As New SqlClient.SqlCommand("xls.UserCheck", db)
            sql.CommandType = CommandType.StoredProcedure
            Dim r As SqlClient.SqlDataReader = sql.ExecuteReader
            ' This stays False when the procedure returns no rows, so no dialog is shown in that
            ' case. If several rows come back, the last row sets both flags.
            Dim isNeedWriteName As Boolean
            Do While r.Read
                IsAdmin = CBool(r("IsAdmin"))
                isNeedWriteName = CBool(r("IsNeedWriteName"))
            Loop
            If isNeedWriteName Then
                ' Asks for the list with isMsp True. If that list is empty, SelectUserName is
                ' skipped and the code goes straight to SetUserName.
                Dim users As BindingList(Of XlsUser) = XlsUser.GetList(True)
                If users.Count > 0 Then
                    Dim f = New SelectUserName(users)
                    ' Only an OK result ends the check. Cancel or any other result falls through
                    ' to SetUserName, started with an empty string.
                    If f.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                        Exit Sub
                    End If
                End If
                Dim f2 = New SetUserName("")
                f2.ShowDialog()
            End If
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub
End Class
''' <summary>
''' A processor row from the xls.vProcessors view: id, name and GlobalPath.
''' </summary>
Public Class XlsProcessors
    Public Property Id As Integer
    Public Property Name As String
    Public Property GlobalPath As String


    Public Shared Function GetList() As BindingList(Of XlsProcessors)
        Dim result = New BindingList(Of XlsProcessors)
        Try
            Dim sql As New SqlClient.SqlCommand("SELECT * FROM xls.vProcessors", db)
            sql.CommandType = CommandType.Text
            Dim r As SqlClient.SqlDataReader = sql.ExecuteReader
            Do While r.Read
                Dim x As New XlsProcessors
                x.Id = CInt(r("Id"))
                x.Name = r("Name").ToString
                x.GlobalPath = r("GlobalPath").ToString
                result.Add(x)
            Loop
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return result
    End Function
End Class

''' <summary>
''' A queued form for one processor, with its current and next start dates and a TypeUnloading code.
''' </summary>
Public Class XlsFormQueue
    Public Property Id As Integer
    Public Property FormId As Integer
    Public Property UserCode As String
    Public Property UserName As String
    Public Property FormName As String
    Public Property UserPath As String
    Public Property Status As String
    Public Property CurStartDate As Date
    Public Property NextStartDate As Date
    Public Property TypeUnloading As Integer
    Public Property SummaryTaskCode As String

    Public Shared Function GetList(ProcessorId As Integer) As BindingList(Of XlsFormQueue)
        Dim result = New BindingList(Of XlsFormQueue)
        Try
            Dim sql As New SqlClient.SqlCommand("xls.FormQueue_Select", db)
            sql.CommandType = CommandType.StoredProcedure
            sql.Parameters.AddWithValue("ProcessorId", ProcessorId)
            Dim r As SqlClient.SqlDataReader = sql.ExecuteReader
            Do While r.Read
                Dim x = New XlsFormQueue
                x.Id = CInt(r("Id"))
                x.FormId = CInt(r("FormId"))
                x.TypeUnloading = CInt(r("TypeUnloading"))
                x.UserCode = r("UserCode").ToString
                x.FormName = r("FormName").ToString
                x.UserName = r("UserName").ToString
                x.UserPath = r("UserPath").ToString
                x.SummaryTaskCode = r("SummaryTaskCode").ToString
                ' Both date columns go through CDate with no DBNull check, so a NULL date throws
                ' and ends the list at that row.
                x.CurStartDate = CDate(r("CurStartDate"))
                x.NextStartDate = CDate(r("NextStartDate"))
                x.Status = r("Status").ToString
                result.Add(x)
            Loop
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return result
    End Function

End Class
''' <summary>
''' A log entry for a processed form. A NULL end date or error is tolerated, unlike in XlsFormQueue.
''' </summary>
Public Class XlsFormQueueLog
    Public Property Id As Integer
    Public Property FormId As Integer
    Public Property UserCode As String
    Public Property UserName As String
    Public Property FormName As String
    Public Property UserPath As String
    Public Property Status As String
    Public Property ErrorText As String
    Public Property WorkStartDate As Date
    Public Property WorkEndDate As Date
    Public Shared Function GetList(ProcessorId As Integer) As BindingList(Of XlsFormQueueLog)
        Dim result = New BindingList(Of XlsFormQueueLog)
        Try
            Dim sql As New SqlClient.SqlCommand("xls.FormQueueLog_Select", db)
            sql.CommandType = CommandType.StoredProcedure
            sql.Parameters.AddWithValue("ProcessorId", ProcessorId)
            Dim r As SqlClient.SqlDataReader = sql.ExecuteReader
            Do While r.Read
                Dim x = New XlsFormQueueLog
                x.Id = CInt(r("Id"))
                x.FormId = CInt(r("FormId"))
                x.UserCode = r("UserCode").ToString
                x.FormName = r("FormName").ToString
                x.UserName = r("UserName").ToString
                x.UserPath = r("UserPath").ToString
                x.WorkStartDate = CDate(r("WorkStartDate"))
                ' When WorkEndDate is NULL, the property keeps the Date default value rather than
                ' Nothing, so callers cannot tell "not finished" from that default by type alone.
                If Not IsDBNull(r("WorkEndDate")) Then
                    x.WorkEndDate = CDate(r("WorkEndDate"))
                End If
                x.Status = r("Status").ToString
                ' A NULL Error leaves ErrorText as Nothing, whereas the ToString reads above turn
                ' NULL into "".
                If Not IsDBNull(r("Error")) Then
                    x.ErrorText = r("Error").ToString
                End If
                result.Add(x)
            Loop
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return result
    End Function

End Class
''' <summary>
''' A tracking row that combines the fields of the queue and the log, adding CheckField. Its Status
''' may carry the error text.
''' </summary>
Public Class XlsFormTracking
    Public Property Id As Integer
    Public Property FormId As Integer
    Public Property UserCode As String
    Public Property UserName As String
    Public Property FormName As String
    Public Property UserPath As String
    Public Property Status As String
    Public Property ErrorText As String
    Public Property CheckField As String
    Public Property WorkStartDate As Date
    Public Property WorkEndDate As Date
    Public Property TypeUnloading As Integer
    Public Property SummaryTaskCode As String
    ''' <summary>
    ''' Same reading pattern as XlsFormQueueLog.GetList. It differs in adding TypeUnloading,
    ''' SummaryTaskCode and CheckField, and in merging the error into Status.
    ''' </summary>
    Public Shared Function GetList(ProcessorId As Integer) As BindingList(Of XlsFormTracking)
        Dim result = New BindingList(Of XlsFormTracking)
        Try
            Dim sql As New SqlClient.SqlCommand("xls.FormTrackingList_Select", db)
            sql.CommandType = CommandType.StoredProcedure
            sql.Parameters.AddWithValue("ProcessorId", ProcessorId)
            Dim r As SqlClient.SqlDataReader = sql.ExecuteReader
            Do While r.Read
                Dim x = New XlsFormTracking
                x.Id = CInt(r("Id"))
                x.FormId = CInt(r("FormId"))
                x.TypeUnloading = CInt(r("TypeUnloading"))
                x.UserCode = r("UserCode").ToString
                x.FormName = r("FormName").ToString
                x.UserName = r("UserName").ToString
                x.UserPath = r("UserPath").ToString
                x.SummaryTaskCode = r("SummaryTaskCode").ToString
                x.WorkStartDate = CDate(r("WorkStartDate"))
                If Not IsDBNull(r("WorkEndDate")) Then
                    x.WorkEndDate = CDate(r("WorkEndDate"))
                End If
                x.Status = r("Status").ToString
                If Not IsDBNull(r("CheckField")) Then
                    x.CheckField = r("CheckField").ToString
                End If
                If Not IsDBNull(r("Error")) Then
                    x.ErrorText = r("Error").ToString
                    ' The error is appended to Status only when there is error text and the status
                    ' is not exactly "работает". For example, status "stopped" with error
                    ' "timeout" becomes "stopped-timeout".
                    If x.ErrorText.Length > 0 And x.Status <> "работает" Then
                        x.Status += "-" + x.ErrorText
                    End If
                End If
                result.Add(x)
            Loop
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return result
    End Function
    ''' <summary>
    ''' The Id parameter is sent even when left at the default 0, and the procedure decides what
    ''' that value removes.
    ''' </summary>
    Public Shared Sub Delete(Optional id As Integer = 0)
        Try
            Dim sql As New SqlClient.SqlCommand("xls.FormTrackingList_Delete", db)
            sql.CommandType = CommandType.StoredProcedure
            sql.Parameters.AddWithValue("Id", id)
            sql.ExecuteNonQuery()
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

End Class

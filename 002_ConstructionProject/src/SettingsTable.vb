' Holds custom-field settings as a DataTable keyed by field name, where each row mirrors one
' non-summary task of an MS Project file. A shared map, built once by the shared constructor,
' links each column name to the task field that stores it, in the order the table's columns are
' added. Rows come from a project or from XML through ConfigManager, and only added or modified
' rows are written back into tasks. Every add or change is validated on RowChanged, and rows that
' fail revert.
Imports msp = Microsoft.Office.Interop.MSProject

Public Class SettingsTable
    Inherits DataTable

    ''' <summary>
    ''' True until LoadFromMPP or LoadFromXMl succeeds.
    ''' </summary>
    Public Empty As Boolean = True

    Sub New(ByVal name As String)
        MyBase.New(name)
        initDataTable()
    End Sub
    ''' <summary>
    ''' Adds no columns or primary key. Only the named constructor calls initDataTable.
    ''' </summary>
    Sub New()
    End Sub

#Region "Properties"

    Friend Const Const_Mode As String = "Mode"
    Friend Const Const_FieldName As String = "FieldName"
    Friend Const Const_FieldAlias As String = "FieldAlias"
    Friend Const Const_ReservedBy As String = "ReservedBy"
    Friend Const Const_LinkWithAssn As String = "LinkWithAssn"
    Friend Const Const_LinkMethod As String = "LinkMethod"
    Friend Const Const_LinkParam As String = "LinkParam"
    Friend Const Const_OnPeriod As String = "OnPeriod"
    Friend Const Const_DataType As String = "DataType"
    Friend Const Const_PrimaveraExport As String = "PrimaveraExport"

    Friend Const Const_Mode_On As String = "ON"
    Friend Const Const_Mode_Onf As String = "ONF"
    Friend Const Const_Mode_Off As String = "OFF"
    ''' <summary>
    ''' Default for ReservedBy; in ValidateRow it counts as unreserved, as an empty string does.
    ''' </summary>
    Friend Const Const_Reserved_Null As String = "--"

    ''' <summary>
    ''' Column name to MS Project task field name, shared by all instances and used both to read and
    ''' to write tasks.
    ''' </summary>
    Friend Shared SettingsStruct As Dictionary(Of String, String)

#End Region

#Region "Table setup"
    Shared Sub New()
        SettingsStruct = New Dictionary(Of String, String)
        setFileStruct()
    End Sub

    ''' <summary>
    ''' Dictionary.Add throws on a repeated key, so each column name may appear only once.
    ''' </summary>
    Private Shared Sub setFileStruct()
        SettingsStruct.Add(Const_Mode, "Text10")
        SettingsStruct.Add(Const_FieldName, "Name")
        SettingsStruct.Add(Const_FieldAlias, "Text2")
        SettingsStruct.Add(Const_ReservedBy, "OutlineCode1")
        SettingsStruct.Add(Const_LinkWithAssn, "Text8")
        SettingsStruct.Add(Const_LinkMethod, "Text11")
        SettingsStruct.Add(Const_LinkParam, "Text12")
        SettingsStruct.Add(Const_OnPeriod, "Text3")
        SettingsStruct.Add(Const_DataType, "Text4")
        SettingsStruct.Add(Const_PrimaveraExport, "Flag3")
    End Sub

    Private Sub initDataTable()

        For Each f As KeyValuePair(Of String, String) In SettingsStruct
            Dim c As DataColumn = Me.Columns.Add(f.Key)
            If f.Key = Const_ReservedBy Then c.DefaultValue = Const_Reserved_Null
        Next

        ' With FieldName as primary key, two tasks with the same name make Rows.Add throw, and
        ' FieldName cannot be null.
        Dim pk(0) As DataColumn
        pk(0) = Me.Columns(Const_FieldName)
        Me.PrimaryKey = pk
    End Sub

#End Region

    ''' <summary>
    ''' FieldName must be a name Project resolves as a task field. A reserved row must also not be
    ''' linked with assignments: ReservedBy "A" with LinkWithAssn "ON" throws, while "OFF" or an
    ''' empty value passes.
    ''' </summary>
    Public Sub ValidateRow(row As DataRow)  'Throws exception
        Try
            PPInterop.application.FieldNameToFieldConstant(CStr(row(Const_FieldName)), msp.PjFieldType.pjTask)
        Catch ex As Exception
            Throw New Exception(My.Resources.messages.Invalid_custom_field_name & " " & row(Const_FieldName))
        End Try
        ' The conflict check is skipped when either value is null.
        If Not (row(Const_ReservedBy) Is Convert.DBNull) And Not row(Const_LinkWithAssn) Is Convert.DBNull Then
            If (row(Const_ReservedBy) <> "" And row(Const_ReservedBy) <> SettingsTable.Const_Reserved_Null) And (row(Const_LinkWithAssn) <> SettingsTable.Const_Mode_Off And row(Const_LinkWithAssn) <> "") Then
                Throw New Exception(My.Resources.messages.Settings_LinkWithAssn)
            End If
        End If
    End Sub

    Public Sub LoadFromMPP(project As Microsoft.Office.Interop.MSProject.Project)
        Me.Clear()
        ' Blank task lines in a Project Tasks collection come back as Nothing, hence the check.
        For Each t As Microsoft.Office.Interop.MSProject.Task In project.Tasks
            If Not t Is Nothing Then
                If Not t.Summary Then
                    Dim row As DataRow = getSettingRow(t)
                    ' Adding the row raises RowChanged, so a row that fails validation is dropped
                    ' here.
                    Rows.Add(row)
                End If
            End If
        Next
        ' Marks loaded rows Unchanged, so SaveModifiedRowsToMPP writes only later edits.
        AcceptChanges()
        Empty = False
    End Sub

    Public Sub SaveModifiedRowsToMPP(project As Microsoft.Office.Interop.MSProject.Project)
        For Each r As DataRow In Rows
            ' AcceptChanges is not called here, so the same rows are written again on the next
            ' call.
            If r.RowState = DataRowState.Modified Or r.RowState = DataRowState.Added Then
                Dim t As Microsoft.Office.Interop.MSProject.Task
                ' Finds the task by its name. If that lookup throws, a task with that name is
                ' created.
                Try
                    t = project.Tasks(r(Const_FieldName))
                Catch ex As Exception
                    t = project.Tasks.Add(r(Const_FieldName))
                End Try
                If Not t Is Nothing Then
                    For Each f As KeyValuePair(Of String, String) In SettingsStruct
                        Dim field As msp.PjField = PPInterop.application.FieldNameToFieldConstant(f.Value, msp.PjFieldType.pjTask)
                        ' A null cell leaves the task's field as it is.
                        If r(f.Key) IsNot Convert.DBNull Then t.SetField(field, r(f.Key))
                    Next
                End If
            End If
        Next
    End Sub

    Public Function LoadFromXMl(path As String, configName As String, Optional fromFile As Boolean = False) As Boolean
        Try
            Dim toLoadSettingsTable As SettingsTable = Nothing
            ' Clear runs only after the load call returns, so an exception there keeps the current
            ' rows. Any exception returns False.
            ConfigManager.LoadObj(path, configName, toLoadSettingsTable, GetType(SettingsTable), fromFile)
            Dim newST As SettingsTable = toLoadSettingsTable
            Me.Clear()
            MyBase.Merge(newST)
            AcceptChanges()
            Me.Empty = False
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function SaveToXml(path As String, configName As String) As Boolean
        Return ConfigManager.SaveObj(path, configName, Me, GetType(SettingsTable))
    End Function

    Private Function getSettingRow(t As Microsoft.Office.Interop.MSProject.Task) As DataRow
        Dim row As DataRow = Me.NewRow
        For Each f As KeyValuePair(Of String, String) In SettingsStruct
            ' SettingsStruct(f.Key) is the task field name paired with this column.
            row(f.Key) = TaskHelper.GetFieldByName(SettingsStruct(f.Key), t)
        Next
        Return row
    End Function

    Private Sub SettingsTable_RowChanged(sender As Object, e As DataRowChangeEventArgs) Handles Me.RowChanged
        If (e.Row.RowState = DataRowState.Added Or e.Row.RowState = DataRowState.Modified) Then
            Try
                ValidateRow(e.Row)
            Catch ex As Exception
                ' RowChanged fires after the change. RejectChanges removes an invalid added row
                ' and restores an invalid modified row to its original values, with no message
                ' shown.
                e.Row.RejectChanges()
            End Try
        End If
    End Sub

End Class

' Stores named string settings either in the registry or as rows of a lookup-table dataset,
' choosing the store once in the constructor from whether the location starts with "HKEY". A
' dataset is kept in an XML file when PSI.PROJECT_SERVER_URI is empty and goes through
' PSI.LookupTableSvc otherwise. Callers run Load first, then SetItem for each value, then Save;
' ltSettingsGuid and ltSettingsDS carry the table between these calls. CFSetting holds a custom
' field name with its numeric id.
Imports System.IO
Imports Microsoft.Office.Interop
Imports psiinterop
Imports ixlemex.Misc

''' <summary>
''' Class that provides functions for storing Turbo settings either on network or locally (in registry in this case).
''' </summary>
''' <remarks>
''' Method family LT* is used to work with lookup table settings which locations are PSI-LT or xml file on network. Other methods work as usual.
''' </remarks>
Friend Class SettingsSaver

    ''' <summary>
    ''' Chooses both the XML folder and the config name, so shared and per-user settings are kept in
    ''' separate files.
    ''' </summary>
    Friend sharedSettings As Boolean = False

    'Store xml locally by default
    Private ReadOnly Property xmlLocation() As String
        Get
            ' With location "Tools", the result is the chosen SM folder followed by "\Tools.xml".
            Return IIf(sharedSettings, SM.SharedLocalSettingsPath, SM.LocalSettingsPath).ToString & "\" & location & ".xml"
        End Get
    End Property

    Private ReadOnly Property xmlConfigName() As String
        Get
            Return IIf(sharedSettings, "OrgSettings", "UserSettings")
        End Get
    End Property

    ''' <summary>
    ''' One string serves as the registry key path, the lookup table name and the XML file base
    ''' name.
    ''' </summary>
    Dim location As String = String.Empty
    Protected localStore As Boolean = True
    Protected application As MSProject.Application
    Protected loaded As Boolean = False
    ''' <summary>
    ''' GetSettingsLTGuid reads these two fields; an empty notification text falls back to the
    ''' resource message formatted with location.
    ''' </summary>
    Protected notifyUserAboutLTAbsence As Boolean = True
    Protected LTAbsenceNotification As String

    ''' <summary>
    ''' Guid.Empty means no table is known yet; CreateSettingsLT, Save and SetItem test for it.
    ''' </summary>
    Private ltSettingsGuid As Guid = Guid.Empty
    Private ltSettingsLCID As Integer = 0
    ''' <summary>
    ''' Each setting is one row of LookupTableTrees: the name is in LT_VALUE_TEXT and the value is
    ''' in LT_VALUE_DESC.
    ''' </summary>
    Protected ltSettingsDS As psiinterop.LookupTableWS.LookupTableDataSet

    Friend Sub New(ByVal settingsLocation As String, ByVal sharedSettings As Boolean, ByVal applicationObject As MSProject.Application)
        localStore = settingsLocation.StartsWith("HKEY")
        location = settingsLocation
        application = applicationObject
        Me.sharedSettings = sharedSettings
    End Sub

    Friend ReadOnly Property settingsLoaded() As Boolean
        Get
            Return loaded
        End Get
    End Property

    'Notify the user in case the lookup table that contains the setting set is missing.
    Private Sub GetSettingsLTGuid()
        ' Only warns; it does not stop Save, which checks the guid again itself.
        If ltSettingsGuid = Guid.Empty And notifyUserAboutLTAbsence Then
            If LTAbsenceNotification = String.Empty Then
                MsgBox(Printf(My.Resources.messages.SyneVik_settings_lookup_table_not_found, location))
            Else
                MsgBox(LTAbsenceNotification)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does nothing for registry stores; without a server URI it reads the XML file, and with one
    ''' it reads the table by its known guid.
    ''' </summary>
    Private Sub LoadLT()
        If Not localStore Then
            If PSI.PROJECT_SERVER_URI = String.Empty Then
                'Load from xml
                ltSettingsDS = New psiinterop.LookupTableWS.LookupTableDataSet
                Dim retrieved As Boolean = False
                If DatasetSaver.Read(ltSettingsDS, xmlLocation, xmlConfigName, "") Then
                    If ltSettingsDS.LookupTables.Count = 0 Then Exit Sub
                    ' The file counts as found only when its first table carries this object's
                    ' location as its name.
                    If ltSettingsDS.LookupTables(0).LT_NAME = location Then
                        retrieved = True
                    Else
                        'DB contains LT with wrong name. Probably it has other encoding.
                        DatasetSaver.ChangeEncoding(xmlLocation)
                        ltSettingsDS.Clear()
                        If DatasetSaver.Read(ltSettingsDS, xmlLocation, xmlConfigName, "") Then
                            If ltSettingsDS.LookupTables(0).LT_NAME = location Then
                                retrieved = True
                            End If
                        End If
                    End If
                End If
                ' The guid is set only after a successful read; if it stays empty, the next
                ' SetItem calls CreateSettingsLT.
                If retrieved Then
                    ltSettingsGuid = ltSettingsDS.LookupTables(0).LT_UID
                    ltSettingsLCID = 1049
                End If
            Else
                If Not ltSettingsGuid = Guid.Empty Then
                    ' With an empty guid nothing is read from the server, and ltSettingsDS keeps
                    ' whatever it held before.
                    ltSettingsDS = PSI.LookupTableSvc.ReadLookupTablesByUids(New Guid() {ltSettingsGuid}, False, ltSettingsLCID)
                End If
            End If
        End If
    End Sub

    'Load Turbo settings LT
    Friend Overridable Sub Load()
        ' A missing file leads to a new table being created and then loaded.
        If ConfigManager.IsFileExist(xmlLocation, xmlConfigName) Then
            LoadLT()
        Else
            CreateSettingsLT()
        End If
    End Sub

    ''' <summary>
    ''' Builds a one-table dataset with a new guid and one mask row (level 1, length 0, "."
    ''' separator), stores it in the file or on the server, and returns the guid.
    ''' </summary>
    Friend Function CreateLookupTable(ByVal ltName As String) As Guid
        Dim uid As Guid = Guid.Empty
        Dim ltDS As New psiinterop.LookupTableWS.LookupTableDataSet
        Dim ltRow As psiinterop.LookupTableWS.LookupTableDataSet.LookupTablesRow = ltDS.LookupTables.NewLookupTablesRow()
        uid = Guid.NewGuid()
        ltRow.LT_UID = uid
        ltRow.LT_NAME = ltName
        ltDS.LookupTables.AddLookupTablesRow(ltRow)
        Dim maskRow As psiinterop.LookupTableWS.LookupTableDataSet.LookupTableMasksRow = ltDS.LookupTableMasks.NewLookupTableMasksRow()
        maskRow.LT_UID = ltRow.LT_UID
        maskRow.LT_MASK_STRUCT_LEVEL = 1
        maskRow.LT_MASK_STRUCT_LENGTH = 0
        maskRow.LT_MASK_VALUE_SEPARATOR = "."
        ltDS.LookupTableMasks.AddLookupTableMasksRow(maskRow)
        If PSI.PROJECT_SERVER_URI = "" Then
            DatasetSaver.Save(ltDS, xmlLocation, xmlConfigName, "")
        Else
            PSI.LookupTableSvc.CreateLookupTables(ltDS, False, True)
        End If
        Return uid
    End Function

    Private Sub CreateSettingsLT()
        ' A local table is made anew with its file; a server table once a session.
        If ltSettingsGuid = Guid.Empty OrElse PSI.PROJECT_SERVER_URI = String.Empty Then ltSettingsGuid = CreateLookupTable(location)
        LoadLT()
    End Sub

    Friend Sub ClearLT()
        If Not ltSettingsDS Is Nothing Then
            ' Runs backwards because deleting a newly added row removes it from the collection and
            ' shifts later indexes; rows that were already saved are only marked deleted, so the
            ' next save removes them.
            For iRow = ltSettingsDS.LookupTableTrees.Count - 1 To 0 Step -1
                ltSettingsDS.LookupTableTrees(iRow).Delete()
            Next
        End If

    End Sub

    ''' <summary>
    ''' Saves dataset to local file
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SaveLocally()
        ' Every exception is shown to the user and swallowed, so callers cannot tell whether the
        ' write failed.
        Try
            DatasetSaver.Save(ltSettingsDS, xmlLocation, xmlConfigName, "")
        Catch ex As Exception
            ShowException(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Registry stores need nothing here because SetLocalSetting writes at once.
    ''' </summary>
    Friend Sub Save()
        If Not localStore Then
            If PSI.PROJECT_SERVER_URI = String.Empty Then
                SaveLocally()
            Else
                GetSettingsLTGuid()
                If ltSettingsGuid <> Guid.Empty Then
                    Try
                        ' The table is checked out before the update. A SOAP fault ends the save
                        ' and is shown to the user.
                        PSI.LookupTableSvc.CheckOutLookupTables(New Guid() {ltSettingsGuid})
                        PSI.LookupTableSvc.UpdateLookupTables(ltSettingsDS, False, True, ltSettingsLCID)
                    Catch ex As System.Web.Services.Protocols.SoapException
                        ShowException(ex)
                    End Try
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' A missing registry value is returned as an empty string.
    ''' </summary>
    Protected Function GetLocalSetting(ByVal settingName As String) As String
        Dim ret As String = String.Empty
        Dim regValue As Object = My.Computer.Registry.GetValue(location, settingName, Nothing)
        If Not regValue Is Nothing Then
            ret = regValue.ToString()
        End If
        Return ret
    End Function


    Private Sub SetLocalSetting(ByVal settingName As String, ByVal value As String)
        My.Computer.Registry.SetValue(location, settingName, value, Microsoft.Win32.RegistryValueKind.String)
    End Sub

    ''' <summary>
    ''' On success FieldId gets the field constant; on failure FieldId is left unchanged and cfName
    ''' is replaced by the formatted error text, so callers see the problem through the name.
    ''' </summary>
    Protected Sub validateCF(ByRef cfName As String, ByRef FieldId As Integer, Optional ByVal FieldType As MSProject.PjFieldType = MSProject.PjFieldType.pjTask)
        If Not cfName = String.Empty Then
            Try
                FieldId = application.FieldNameToFieldConstant(cfName, FieldType)
            Catch ex As Exception
                cfName = String.Format(My.Resources.messages.invalid_custom_field_used, cfName)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' For a registry store the value is written at once; otherwise only the dataset changes, and
    ''' Save must be called afterwards.
    ''' </summary>
    Friend Overridable Sub SetItem(ByVal settingName As String, ByVal value As String)
        If Not localStore Then
            ' CreateSettingsLT ends in LoadLT, which fills ltSettingsDS before it is queried.
            If ltSettingsGuid = Guid.Empty Then CreateSettingsLT()
            Dim ltValueRows() As psiinterop.LookupTableWS.LookupTableDataSet.LookupTableTreesRow
            ' Single quotes are doubled for the DataTable.Select filter, so the name "it's"
            ' becomes LT_VALUE_TEXT='it''s'.
            ltValueRows = ltSettingsDS.LookupTableTrees.Select("LT_VALUE_TEXT='" & Replace(settingName, "'", "''") & "'")
            If ltValueRows.Length = 0 Then
                Dim newRow As psiinterop.LookupTableWS.LookupTableDataSet.LookupTableTreesRow = ltSettingsDS.LookupTableTrees.NewLookupTableTreesRow
                newRow.LT_UID = ltSettingsGuid
                newRow.LT_VALUE_TEXT = settingName
                newRow.LT_VALUE_DESC = value
                newRow.LT_STRUCT_UID = Guid.NewGuid
                ' New rows go last: with 3 rows present, the new sort index is 4.
                newRow.LT_VALUE_SORT_INDEX = ltSettingsDS.LookupTableTrees.Count + 1
                ltSettingsDS.LookupTableTrees.AddLookupTableTreesRow(newRow)
            Else
                ' Only the first matching row is updated if a name occurs more than once.
                ltValueRows(0).LT_VALUE_DESC = value
            End If
        Else
            SetLocalSetting(settingName, value)
        End If
    End Sub


End Class

''' <summary>
''' Its Name and Id fields match the ByRef name and id that validateCF fills.
''' </summary>
Friend Class CFSetting

    Public Sub New(Optional ByVal cfName As String = "")
        Name = cfName
    End Sub

    Public Name As String
    Public Id As Integer = 0

End Class

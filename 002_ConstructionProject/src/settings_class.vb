' Maps enterprise custom fields of MSProject tasks and resources to local fields, and holds
' general settings. Both kinds of data come from lookup-table rows that the SettingsSaver base
' class supplies in ltSettingsDS. The generic store reads each row's text as an order prefix and
' an enterprise field name joined by '#', and takes the local field name from the row's
' description. It uses that mapping to read values with a fallback, to move values from enterprise
' fields into local ones, and to copy them between entities. SettingsStore keeps plain
' name-to-value pairs and converts them to strings, numbers, booleans or field ids. Load must run
' first or the dictionaries stay empty.
Imports Microsoft.Office.Interop
Imports psiinterop
Imports ixlemex


''' <summary>
''' The type argument is meant to be MSProject.Task or MSProject.Resource. For any other type, field
''' reads return an empty string and writes do nothing.
''' </summary>
Friend Class LocalCopyesOfEnterpriseFieldsSettingsStore(Of entityType)
    Inherits SettingsSaver

    ''' <summary>
    ''' Field type passed to validateCF by the generic methods. SetTaskCF ignores it and always uses
    ''' pjTask.
    ''' </summary>
    Private FieldType As MSProject.PjFieldType = MSProject.PjFieldType.pjTask
    ''' <summary>
    ''' Maps an enterprise field name (the text after '#') to a local field name. Add throws on a
    ''' repeated name, so two rows that name the same enterprise field with different order prefixes
    ''' make Load fail.
    ''' </summary>
    Private settingsCollection As New Dictionary(Of String, String)
    ''' <summary>
    ''' Keyed by the full 'order#name' text, so the backup and copy loops visit entries in string
    ''' order of that text. For example, '10#A' comes before '2#B'.
    ''' </summary>
    Private sortedCollection As New System.Collections.Generic.SortedList(Of String, System.Collections.DictionaryEntry)
    ''' <summary>
    ''' Enterprise field names that CopyLocalFieldsValues wrote a non-empty value into. Nothing in
    ''' this class clears it, so it grows across calls.
    ''' </summary>
    Friend fieldsToDisplay As New List(Of String)

    Friend Sub New(ByVal settingsLocation As String, ByVal applicationObject As MSProject.Application, Optional ByVal objType As MSProject.PjFieldType = MSProject.PjFieldType.pjTask)
        ' Passes False as the base class's second argument, the one SettingsStore receives as
        ' sharedSettings.
        MyBase.New(settingsLocation, False, applicationObject)
        ' Local mode applies when no project server address is configured. In that mode Load, the
        ' backup, the copy and the name lookup all skip the mapping.
        localStore = (PSI.PROJECT_SERVER_URI = "")
        notifyUserAboutLTAbsence = False
        FieldType = objType
    End Sub

    Friend ReadOnly Property SortedLocalCopyesOfEnterpriseFieldsCollection() As System.Collections.Generic.SortedList(Of String, System.Collections.DictionaryEntry)
        Get
            ' Returns the live list itself, so a caller that changes it changes what the backup
            ' and copy loops iterate.
            Return sortedCollection
        End Get
    End Property

    Friend Overrides Sub Load()
        If Not localStore Then
            ' Both collections are emptied before reloading so that a second Load does not hit
            ' duplicate-key errors from Add.
            settingsCollection.Clear()
            sortedCollection.Clear()
            MyBase.Load()
            If ltSettingsDS IsNot Nothing Then
                For Each ltSetting As LookupTableWS.LookupTableDataSet.LookupTableTreesRow In ltSettingsDS.LookupTableTrees
                    Dim cfHack As String = ltSetting.LT_VALUE_TEXT
                    Dim cfDesc As String = ltSetting.LT_VALUE_DESC
                    ' Example: '3#Cost' splits into {'3', 'Cost'} and 'Cost' becomes the key. Text
                    ' without '#' is used whole. With several '#', only the part between the first
                    ' and the second is kept.
                    Dim values() As String = cfHack.Split("#"c)
                    Dim local_cf As String
                    If values.Length > 1 Then
                        local_cf = values(1)
                    Else
                        local_cf = values(0)
                    End If
                    ' The sorted list stores the full text together with the pair (enterprise
                    ' name, local name), so the loops can recover both names without the
                    ' dictionary.
                    sortedCollection.Add(cfHack, New DictionaryEntry(local_cf, cfDesc))
                    settingsCollection.Add(local_cf, cfDesc)
                Next
                ' If the base produced no data set, loaded is left as it was.
                loaded = True
            End If
        End If
    End Sub

    Private Function GetField(ByVal entity As entityType, ByVal fieldId As MSProject.PjField) As String
        Dim res As String
        If TypeOf entity Is MSProject.Task Then
            ' CObj is needed because a value of an unconstrained generic type cannot be cast
            ' straight to a concrete class.
            res = DirectCast(CObj(entity), MSProject.Task).GetField(fieldId)
        ElseIf TypeOf entity Is MSProject.Resource Then
            res = DirectCast(CObj(entity), MSProject.Resource).GetField(fieldId)
        Else
            res = String.Empty
        End If
        Return res
    End Function


    Private Sub SetField(ByVal entity As entityType, ByVal fieldId As MSProject.PjField, ByVal value As String)
        If TypeOf entity Is MSProject.Task Then
            DirectCast(CObj(entity), MSProject.Task).SetField(fieldId, value)
        ElseIf TypeOf entity Is MSProject.Resource Then
            DirectCast(CObj(entity), MSProject.Resource).SetField(fieldId, value)
        End If
    End Sub

    ''' <summary>
    ''' Reads the value for an enterprise field name. It first reads the mapped local field. If that
    ''' read is empty, the name is unmapped or the store is local, it reads the enterprise field
    ''' itself. fieldId and corrFieldId start at 0 and hold whatever validateCF leaves in them.
    ''' </summary>
    Friend Function GetItem(ByVal t As entityType, ByVal enterpriseCFName As String) As String

        Dim local_cf As String = String.Empty, fieldId, corrFieldId As Integer
        Dim res As String = String.Empty
        If Not localStore Then
            If settingsCollection.ContainsKey(enterpriseCFName) Then
                local_cf = settingsCollection.Item(enterpriseCFName)
            End If
            validateCF(local_cf, fieldId, FieldType)
            If local_cf <> String.Empty Then
                res = GetField(t, CType(fieldId, MSProject.PjField))
            End If
        End If
        validateCF(enterpriseCFName, corrFieldId, FieldType)
        ' An empty enterprise name never triggers a read, so the result is an empty string.
        If res = String.Empty And enterpriseCFName <> String.Empty Then
            res = GetField(t, CType(corrFieldId, MSProject.PjField))
        End If
        Return res
    End Function

    ''' <summary>
    ''' Stores the mapping as key 'order#enterpriseCFName' with value localCFName, the format Load
    ''' splits. Order '2' with name 'Cost' gives the key '2#Cost'. The private collections are not
    ''' updated here, so the new mapping is seen only after the next Load.
    ''' </summary>
    Friend Sub SetItemCF(ByVal enterpriseCFName As String, ByVal localCFName As String, ByVal order As String)
        MyBase.SetItem(String.Format("{0}#{1}", order, enterpriseCFName), localCFName)
    End Sub

    ''' <summary>
    ''' Moves each mapped value from the enterprise field into its local field. The enterprise field
    ''' is then blanked with Nothing, even when nothing was copied.
    ''' </summary>
    Friend Sub BackupEnterpriseFieldsValues(ByVal t As entityType)
        Dim item, enterpriseCFName As String, field_id, corrField_id As Integer, curValue As String = String.Empty, tName As String = String.Empty
        If Not localStore Then
            For Each entColl As KeyValuePair(Of String, DictionaryEntry) In sortedCollection
                enterpriseCFName = CStr(entColl.Value.Key)
                item = CStr(entColl.Value.Value)
                ' field_id is the local field's id and corrField_id is the enterprise field's id.
                validateCF(item, field_id, FieldType)
                validateCF(enterpriseCFName, corrField_id, FieldType)
                If item <> String.Empty And enterpriseCFName <> String.Empty Then
                    Try
                        curValue = GetField(t, CType(corrField_id, MSProject.PjField))
                        If curValue <> String.Empty And curValue IsNot Nothing Then
                            SetField(t, CType(field_id, MSProject.PjField), curValue)
                        End If
                        SetField(t, CType(corrField_id, MSProject.PjField), Nothing)
                    Catch ex1 As Exception
                        ' Reading the entity name can itself fail. That failure is swallowed so
                        ' the message is still shown.
                        Try
                            If TypeOf t Is MSProject.Task Then
                                tName = DirectCast(CObj(t), MSProject.Task).Name
                            ElseIf TypeOf t Is MSProject.Resource Then
                                tName = DirectCast(CObj(t), MSProject.Resource).Name
                            End If
                        Catch ex As Exception

                        End Try
                        MsgBox(ixlemex.Misc.Printf(My.Resources.messages.Error_in_enterprise_to_local_field_copy, tName, enterpriseCFName, corrField_id.ToString, item, field_id.ToString, curValue) & MSProject.PjField.pjResourceText1.ToString & " " & MSProject.PjField.pjTaskText1.ToString _
                               & vbCr & vbCr & ex1.ToString)
                    End Try
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Copies each mapped local field from tsrc to tdst. An empty value is written too, so the
    ''' destination mirrors the source. A non-empty value is also written into the destination's
    ''' enterprise field. An exception from the local copy reaches the caller and stops the loop. An
    ''' exception from the enterprise write is ignored.
    ''' </summary>
    Friend Sub CopyLocalFieldsValues(ByVal tdst As entityType, ByVal tsrc As entityType)
        Dim item, enterpriseCFName As String, field_id, corrField_id As Integer, newValue As String = String.Empty
        If Not localStore Then
            For Each entColl As KeyValuePair(Of String, DictionaryEntry) In sortedCollection
                enterpriseCFName = CStr(entColl.Value.Key)
                item = CStr(entColl.Value.Value)
                validateCF(item, field_id, FieldType)
                ' Reset for each mapping, so an entry with no local field cannot reuse the
                ' previous entry's value for the enterprise write.
                newValue = String.Empty
                If item <> String.Empty Then
                    newValue = GetField(tsrc, CType(field_id, MSProject.PjField))
                    SetField(tdst, CType(field_id, MSProject.PjField), newValue)
                End If
                If newValue <> String.Empty Then
                    validateCF(enterpriseCFName, corrField_id, FieldType)

                    If enterpriseCFName <> String.Empty Then
                        Try
                            SetField(tdst, CType(corrField_id, MSProject.PjField), newValue)
                            ' The name is recorded only after the enterprise write succeeded. The
                            ' Contains check keeps the names unique.
                            If Not fieldsToDisplay.Contains(enterpriseCFName) Then
                                fieldsToDisplay.Add(enterpriseCFName)
                            End If
                        Catch ex As Exception

                        End Try

                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns the mapped local field name as a string, or an empty string when the name is
    ''' unmapped or the store is local. The id from validateCF is discarded.
    ''' </summary>
    Friend Function GetLocalFieldName(ByVal enterpriseCFName As String) As Object
        Dim localCF As String = String.Empty, collection_field_id As Integer
        If Not localStore Then
            If settingsCollection.ContainsKey(enterpriseCFName) Then
                localCF = settingsCollection.Item(enterpriseCFName)
            End If
            validateCF(localCF, collection_field_id, FieldType)
        End If
        Return localCF
    End Function

    ''' <summary>
    ''' Removes the English word "Number" and its Russian form from the name, then reports numbers
    ''' above 10. 'Number12' gives 12 and so True, and 'Number7' gives False. A name that is not
    ''' numeric after stripping, such as 'Text3', gives False.
    ''' </summary>
    Private Function isIllegalNumber(n As String) As Boolean
        Dim numberPart As String, illegal As Boolean
        illegal = False
        numberPart = Trim(Replace(Replace(n, "Number", ""), "Число", ""))
        If IsNumeric(numberPart) Then
            illegal = (CInt(numberPart) > 10)
        End If
        Return illegal
    End Function

    ''' <summary>
    ''' Copies field FieldId from SrcTask to DstTask, then copies the local field mapped to cfName.
    ''' When checkIllegalNumber is set, a name such as 'Number11' skips both copies. A read or write
    ''' failure shows a message and the method goes on. A failed read leaves cfValue empty, so its
    ''' write is skipped, and an empty source value never overwrites the destination. In local mode
    ''' settingsCollection is empty, so only the first copy happens.
    ''' </summary>
    Friend Sub SetTaskCF(ByRef DstTask As MSProject.Task, ByVal SrcTask As MSProject.Task, ByVal cfName As String, ByVal FieldId As Integer, Optional ByVal checkIllegalNumber As Boolean = False)
        Dim illegalNumberCheckResult As Boolean = True
        If checkIllegalNumber Then
            illegalNumberCheckResult = Not isIllegalNumber(cfName)
        End If
        Dim local_cf As String, cfValue As String, localFieldId As Integer
        If cfName <> String.Empty And illegalNumberCheckResult Then
            cfValue = String.Empty
            Try
                cfValue = SrcTask.GetField(CType(FieldId, MSProject.PjField))
            Catch ex As Exception
                MsgBox(ixlemex.Misc.Printf(My.Resources.messages.Get_task_field_error, cfName))
            End Try
            If cfValue <> String.Empty Then
                Try
                    DstTask.SetField(CType(FieldId, MSProject.PjField), cfValue)
                Catch ex As Exception
                    MsgBox(ixlemex.Misc.Printf(My.Resources.messages.Set_task_field_error, cfValue, cfName))
                End Try
            End If
            local_cf = String.Empty
            If settingsCollection.ContainsKey(cfName) Then
                local_cf = settingsCollection.Item(cfName)
            End If
            ' Uses pjTask regardless of FieldType, since this method only handles tasks.
            validateCF(local_cf, localFieldId, MSProject.PjFieldType.pjTask)
            If local_cf <> String.Empty Then
                cfValue = String.Empty
                Try
                    cfValue = SrcTask.GetField(CType(localFieldId, MSProject.PjField))
                Catch ex As Exception
                    MsgBox(ixlemex.Misc.Printf(My.Resources.messages.Get_task_field_error, local_cf))
                End Try
                If cfValue <> String.Empty Then
                    Try
                        DstTask.SetField(CType(localFieldId, MSProject.PjField), cfValue)
                    Catch ex As Exception
                        MsgBox(ixlemex.Misc.Printf(My.Resources.messages.Set_task_field_error, cfValue, local_cf))
                    End Try
                End If
            End If
        End If
    End Sub

End Class

''' <summary>
''' Holds general settings as name-to-string pairs, taken from lookup-table rows on the server or
''' from GetLocalSetting in local mode, and converts them on read.
''' </summary>
Friend Class SettingsStore
    Inherits SettingsSaver
    Private settingsCollection As New Dictionary(Of String, String)
    Friend Sub New(ByVal settingsLocation As String, ByVal sharedSettings As Boolean, ByVal applicationObject As MSProject.Application)
        MyBase.New(settingsLocation, sharedSettings, applicationObject)
        ' Sets the base class's message for missing lookup-table data. The generic store instead
        ' sets notifyUserAboutLTAbsence to False.
        LTAbsenceNotification = My.Resources.messages.SyneVik_settings_not_provided
    End Sub

    Friend Overrides Sub Load()
        ' In local mode nothing is read here and the method goes straight to marking itself
        ' loaded.
        If Not localStore Then
            Me.settingsCollection.Clear()
            MyBase.Load()
            If ltSettingsDS IsNot Nothing Then
                For Each ltSetting As LookupTableWS.LookupTableDataSet.LookupTableTreesRow In ltSettingsDS.LookupTableTrees
                    ' Row text is the setting name and the description is its value. A repeated
                    ' name makes Add throw.
                    settingsCollection.Add(ltSetting.LT_VALUE_TEXT, ltSetting.LT_VALUE_DESC)
                Next
            Else
                ' With no data, neither loaded nor SM.LoadSettings is reached.
                Exit Sub
            End If
        End If
        loaded = True
        ' Runs after loaded is set, on both the server path and the local path.
        SM.LoadSettings()
    End Sub

    ''' <summary>
    ''' Looks up the raw value. For names starting with 'cf', 'rcf' or 'pcf', it passes the value to
    ''' validateCF with the task, resource or project field type to fill FieldId. 'rcf' and 'pcf' do
    ''' not start with 'cf', so the first test does not catch them. Other names leave FieldId as
    ''' passed in. A missing name gives an empty string.
    ''' </summary>
    Friend Sub FillSettingValue(ByVal settingName As String, ByRef cfName As String, ByRef FieldId As Integer)
        Dim item As String = String.Empty
        If localStore Then
            item = GetLocalSetting(settingName)
        Else
            If settingsCollection.ContainsKey(settingName) Then
                item = settingsCollection.Item(settingName)
            End If
        End If
        If settingName.StartsWith("cf") Then
            validateCF(item, FieldId, MSProject.PjFieldType.pjTask)
        ElseIf settingName.StartsWith("rcf") Then
            validateCF(item, FieldId, MSProject.PjFieldType.pjResource)
        ElseIf settingName.StartsWith("pcf") Then
            validateCF(item, FieldId, MSProject.PjFieldType.pjProject)
        End If
        ' Assigned after validateCF, so cfName receives item as it stands after that call.
        cfName = item
    End Sub

    ''' <summary>
    ''' The field id from FillSettingValue is computed but not used here.
    ''' </summary>
    Friend Function GetItem(ByVal settingName As String) As String
        Dim item As String = String.Empty, intFieldId As Integer
        FillSettingValue(settingName, item, intFieldId)
        Return item
    End Function

    Friend Function GetInt(ByVal settingName As String) As Integer
        Dim intValue As Integer = 0
        Dim strValue As String = GetItem(settingName)
        If strValue <> String.Empty Then
            ' CInt throws on non-numeric text and rounds halves to even, so '2.5' gives 2 and
            ' '3.5' gives 4. An empty or missing value gives 0.
            intValue = CInt(strValue)
        End If
        Return intValue
    End Function

    Friend Function GetDouble(ByVal settingName As String) As Double
        Dim doubleValue As Double = 0
        Dim strValue As String = GetItem(settingName)
        If strValue <> String.Empty Then
            ' CDbl parses with the current culture's decimal separator. An empty or missing value
            ' gives 0.
            doubleValue = CDbl(strValue)
        End If
        Return doubleValue
    End Function

    Friend Function GetBool(ByVal settingName As String, Optional ByVal defaultValue As Boolean = False) As Boolean
        Dim res As Boolean = defaultValue
        Dim strValue As String = GetItem(settingName)
        If strValue <> String.Empty Then
            ' CBool accepts 'True', 'False' and numeric text, where '0' is False and any other
            ' number is True. Any other text throws. defaultValue applies only when the setting is
            ' empty or missing.
            res = CBool(strValue)
        End If
        Return res
    End Function

    Friend Overrides Sub SetItem(ByVal settingName As String, ByVal value As String)
        ' The indexer adds or overwrites, so a repeated name does not throw. The in-memory value
        ' is updated before the base stores it, in local mode as well.
        Me.settingsCollection(settingName) = value
        MyBase.SetItem(settingName, value)
    End Sub

End Class

' Implements the settings form's dialog logic: the constructor labels the configuration list and
' adds a proxy panel in code. The OK button saves settings, then saves and reloads the settings
' stores, but only if the save succeeds and no validation has set checkFails. CFListCheck sets
' that flag. The private helpers add lookup tables, lookup values and custom fields to PSI
' datasets. They share the lookupTables dictionary, so a table must be created before fields or
' values refer to it by name.
Imports CP = ConstructionProject
Imports MSP = Microsoft.Office.Interop.MSProject

Partial Friend Class TPSettings
    Inherits System.Windows.Forms.Form

    Private defaultTab As String = "Panel_SyneVik"
    ''' <summary>
    ''' Reset before each save in OkButton_Click; CFListCheck sets it when it finds unknown field
    ''' names, which keeps the form open.
    ''' </summary>
    Private checkFails As Boolean = False
    ''' <summary>
    ''' Maps each lookup table name to the UID made in CreateLookupTable; looking up an unadded name
    ''' throws KeyNotFoundException, and adding a name twice throws ArgumentException.
    ''' </summary>
    Private lookupTables As New Dictionary(Of String, Guid)
    Private formLoading As Boolean = False

    Public Sub New(Optional ByVal showTab As String = "SyneVik")
        InitializeComponent()

        Settings_List.Columns(0).Text = "Название конфигурации"
        Settings_List.Columns(1).Text = "Дата"

        Settings_List.Columns(0).Width = 222
        Settings_List.Columns(1).Width = 120

        ' With the default argument this gives "Panel_SyneVik", the same as the field's
        ' initial value.
        defaultTab = "Panel_" & showTab

        Dim aloc As New Point(325, 55)
        Dim asz As New Size(483, 415)

        Panel_Proxy = New CP.ProxyControl
        Panel_Proxy.Name = "Panel_Proxy"
        Panel_Proxy.Location = aloc
        Panel_Proxy.Size = asz
        Me.Controls.Add(Panel_Proxy)

    End Sub

    Private Sub CFCheck(ByVal cfBox As TextBox, Optional ByVal fType As MSP.PjFieldType = MSP.PjFieldType.pjTask)
    End Sub

    Private Sub ShowParentTab(ByVal pan As Control)
        Dim ns As TreeNode()
        ' Searches the whole tree for a node whose key equals the panel's name; if none matches,
        ' the selection stays as it was.
        ns = TreeView1.Nodes.Find(pan.Name, True)
        If ns.Length > 0 Then
            TreeView1.SelectedNode = ns(0)
        End If
    End Sub

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click

        ' Runs before checkFails is reset, so only checks made during TPSettingsSave decide
        ' whether the form closes.
        SaveWSSetting()
        checkFails = False

        Dim ok, check As Boolean
        Try
            ok = TPSettingsSave()
            ' Read after TPSettingsSave because checks run during the save may set checkFails.
            check = Not checkFails
        Catch ex As Exception
            ' An exception returns early, skipping both the store saves and the visibility and
            ' ribbon refresh below.
            ShowException(ex, Nothing)
            Exit Sub
        End Try

        ' If either condition fails the form stays open, but the refresh after End If still runs.
        If ok And check Then
            SM.settingsStoreManager.Save()
            SM.usersSettingsStoreManager.Save()
            Connect.localCopyesOfEnterpriseFieldsManager.Save()
            Connect.localCopyesOfEnterpriseResFieldsManager.Save()

            SM.settingsStoreManager.Load()
            SM.usersSettingsStoreManager.Load()
            Connect.localCopyesOfEnterpriseFieldsManager.Load()
            Connect.localCopyesOfEnterpriseResFieldsManager.Load()

            Try
                If psiinterop.PSI.PROJECT_SERVER_URI <> "" Then
                End If
            Catch ex As Exception
            End Try

            DialogResult = DialogResult.OK
            Me.Close()
        End If

        Modules.ModuleSmeta.CheckVisibility()
        Ribbon.myRibbon.Invalidate()
    End Sub

    Private Sub CreateLookupTable(ByVal ltName As String, ByRef ltDS As psiinterop.LookupTableWS.LookupTableDataSet)
        Dim ltRow As psiinterop.LookupTableWS.LookupTableDataSet.LookupTablesRow = ltDS.LookupTables.NewLookupTablesRow
        ltRow.LT_UID = Guid.NewGuid()
        ltRow.LT_NAME = ltName
        ltDS.LookupTables.AddLookupTablesRow(ltRow)
        ' Recorded so CreateCustomField and AddLTValue can find this table's UID by name.
        lookupTables.Add(ltRow.LT_NAME, ltRow.LT_UID)
    End Sub

    Private Sub CreateCustomField(ByVal cfName As String, ByVal cfEntity As Guid, ByRef cfDS As psiinterop.CustomFieldsWS.CustomFieldDataSet, Optional ByVal ltName As String = "")
        Dim cfRow As psiinterop.CustomFieldsWS.CustomFieldDataSet.CustomFieldsRow = cfDS.CustomFields.NewCustomFieldsRow
        cfRow.MD_PROP_UID = Guid.NewGuid()
        cfRow.MD_PROP_NAME = cfName
        cfRow.MD_ENT_TYPE_UID = cfEntity
        ' An empty name leaves the field without a lookup table.
        If ltName <> "" Then cfRow.MD_LOOKUP_TABLE_UID = lookupTables(ltName)
        cfDS.CustomFields.AddCustomFieldsRow(cfRow)
    End Sub

    Private Sub AddLTValue(ByVal ltName As String, ByVal value As String, ByRef ltDS As psiinterop.LookupTableWS.LookupTableDataSet)
        Dim ltRow As psiinterop.LookupTableWS.LookupTableDataSet.LookupTableTreesRow = ltDS.LookupTableTrees.NewLookupTableTreesRow
        ltRow.LT_UID = lookupTables(ltName)
        ltRow.LT_STRUCT_UID = Guid.NewGuid()
        ltRow.LT_VALUE_TEXT = value
        ltDS.LookupTableTrees.AddLookupTableTreesRow(ltRow)
    End Sub

    Private Shared Sub CreateLookupTableMasksRows(ByRef ltDS As psiinterop.LookupTableWS.LookupTableDataSet)
        ' Every table row in the dataset, including ones not added by CreateLookupTable, gets the
        ' same mask.
        For Each ltr As psiinterop.LookupTableWS.LookupTableDataSet.LookupTablesRow In ltDS.LookupTables
            Dim ltMasksRow As psiinterop.LookupTableWS.LookupTableDataSet.LookupTableMasksRow = ltDS.LookupTableMasks.NewLookupTableMasksRow
            ltMasksRow.LT_UID = ltr.LT_UID
            ltMasksRow.LT_MASK_STRUCT_LEVEL = 1
            ltMasksRow.LT_MASK_STRUCT_LENGTH = 0
            ltMasksRow.LT_MASK_VALUE_SEPARATOR = "."
            ltDS.LookupTableMasks.AddLookupTableMasksRow(ltMasksRow)
        Next
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CnlButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Splits a semicolon list; for "A;B;" it checks "A", then "B", then stops because nothing is
    ''' left.
    ''' </summary>
    Private Sub CFListCheck(ByVal cfList As String)
        Dim fld As String
        Dim fspi As Integer
        Dim illegalFields As String = ""

        Dim abufFields As String = cfList
        While abufFields <> String.Empty
            fspi = InStr(abufFields, ";")

            If fspi = 0 Then
                fld = abufFields
                abufFields = String.Empty
            Else
                fld = Mid(abufFields, 1, fspi - 1)
                abufFields = Mid(abufFields, fspi + 1)
            End If

            'Проверка - есть ли поле
            Try
                ' The returned constant is discarded; only the exception thrown for an unknown
                ' task field name matters.
                PPInterop.application.FieldNameToFieldConstant(fld, MSP.PjFieldType.pjTask)
            Catch ex1 As Exception
                ' Builds a list such as " 'X', 'Y',"; the trailing comma is dropped when the
                ' message is shown.
                illegalFields = illegalFields & " '" & fld & "',"
            End Try
        End While

        If illegalFields <> "" Then
            Me.checkFails = True
            ' Switches the tree to the panel that holds the CustomFields box, so the user sees the
            ' bad entry.
            Me.ShowParentTab(Me.CustomFields.Parent)
            MsgBox(My.Resources.messages.invalidFieldNames & Mid(illegalFields, 1, illegalFields.Length - 1))
        End If
    End Sub

End Class

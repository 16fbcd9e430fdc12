' A Windows Forms dialog for adding an enterprise material resource to Project Server for the
' given project. On load it fetches RBS lookup-table rows over CSOM and turns them into a tree:
' rows with an empty parent column become roots, and CreateNode attaches their descendants. It
' also fills the unit combo box from the value list of task Text30. The create button checks the
' name and the tree selection, then sends the name, the selected node's Tag and the chosen unit to
' a CSOM call. On success it sets resHasBeenCreated and closes. A PSI path is also present:
' GetRBSValues queries lookup tables through a filter, and PopulateData fills a ResourceDataSet
' with a resource row and custom-field rows.
Imports System.ServiceModel
Imports System.Web.Services.Protocols
Imports Microsoft.Office.Interop.MSProject
Imports Microsoft.Office.Project.Server.Library
Public Class DALREBEX_CreatingEntResMT
    ''' <summary>
    ''' The project whose ServerURL and Application the load and create steps read; it must be set
    ''' before the form loads.
    ''' </summary>
    Public EntPj As Project
    'Получаем значения RBS
    Public all_RBS As DataRow() = Nothing
    Public CF_SubcontractorUID As Guid = New Guid()
    Public CF_RBSUID As Guid = New Guid()
    ''' <summary>
    ''' Set only after the CSOM call reports success; it stays True after the dialog closes.
    ''' </summary>
    Public resHasBeenCreated As Boolean = False

    ''' <summary>
    ''' The project is stored before InitializeComponent so it is already set when the Load handler
    ''' runs.
    ''' </summary>
    Sub New(pj As Project)
        EntPj = pj
        InitializeComponent()
    End Sub

    Private Sub CreatingEntRes_Opening(sender As Object, e As EventArgs) Handles Me.Load
        Me.AutoSize = False
        Me.AutoScaleMode = AutoScaleMode.Dpi
        ' Without a server URL there is no CSOM fetch, so all_RBS stays Nothing and the
        ' placeholder branch below runs.
        If Not String.IsNullOrEmpty(EntPj.ServerURL) Then
            PServer.CSOM.PSurl = EntPj.ServerURL
            PServer.CSOM.ResGroup = My.Resources.strings.EXCEL_RESNAME
            ' Saved cookies are loaded only when CSOM has none, so an existing session is reused.
            If String.IsNullOrEmpty(PServer.CSOM.Cookies) Then DALREBEX_PS_Settings.GetSavedCredCookies()
            all_RBS = PServer.CSOM.GetRBSValues_CSOM()
        End If
        If Not all_RBS Is Nothing Then
            Dim root As DataRow = Nothing
            For i = 0 To all_RBS.Length - 1
                ' Only rows whose parent column is empty become top-level nodes; CreateNode builds
                ' each subtree from that root.
                If all_RBS(i).ItemArray(2).ToString = "" Then
                    root = all_RBS(i)
                    Dim newNode As New TreeNode(root.ItemArray(3).ToString) With {
                        .Name = root.ItemArray(0).ToString,
                        .Tag = root.ItemArray(1).ToString,
                        .ToolTipText = root.ItemArray(4).ToString
                    }
                    CreateNode(newNode)
                    TreeView1_RBS.Nodes.Add(newNode)
                    ' The sort runs after each root is added, so the tree is ordered once the loop
                    ' ends.
                    TreeView1_RBS.Sort()
                End If
            Next
        Else
            ' The placeholder node has no Tag and is selected so the tree is not left without a
            ' selection.
            Dim node As New TreeNode(My.Resources.DALREBEXLoc_strings.PS_RBS_NoValue) With {.Name = "isEmpty", .ToolTipText = My.Resources.DALREBEXLoc_strings.PS_RBS_NoValue_ToolTip}
            TreeView1_RBS.Nodes.Add(node)
            TreeView1_RBS.SelectedNode = TreeView1_RBS.Nodes.Item(0)
        End If
        'Вносим значения в комбобокс из ед.изм.
        Dim noMore As Boolean = False
        Dim index As Integer = 1

        ' The number of value-list items is unknown, so the loop reads indexes 1, 2, 3… until the
        ' call throws. With three items, indexes 1 to 3 are added and index 4 ends the loop; a
        ' throw at index 1 leaves the combo box empty.
        Do
            Dim value As String
            Dim Description As String
            Try
                With EntPj.Application
                    value = .CustomFieldValueListGetItem(PjCustomField.pjCustomTaskText30, PjValueListItem.pjValueListValue, index)
                    Description = .CustomFieldValueListGetItem(PjCustomField.pjCustomTaskText30, PjValueListItem.pjValueListDescription, index)
                    Me.ComboBox1_Measure.Items.Add(value)
                End With
                index += 1
            Catch
                noMore = True
            End Try
        Loop Until noMore = True
        CenterToParent()
    End Sub

    Private Sub GetRBSValues(ProjectServerUri As String)
        Try
            Dim bind As ServiceModel.Channels.Binding = DALREBEX_PS_SetUp.GetBinding(EntPj)
            ' The PSI lookup-table service address is the server URI with the fixed path appended.
            Dim endPt As New ServiceModel.EndpointAddress(ProjectServerUri & "/_vti_bin/psi/lookuptable.asmx")
            Dim proxy As New SvcLookupTable.LookupTableClient(bind, endPt)
            proxy.ChannelFactory.Credentials.Windows.AllowedImpersonationLevel = System.Security.Principal.TokenImpersonationLevel.Impersonation

            Dim lookupTableDs As SvcLookupTable.LookupTableDataSet
            Dim filterXml As String = GetRBSLookupTableFilter().GetXml()
            lookupTableDs = proxy.ReadLookupTables(filterXml, False, 0)
            ' Select() with no criteria returns every row of LookupTableTrees. On any caught
            ' exception all_RBS keeps the value it had before.
            all_RBS = lookupTableDs.LookupTableTrees.Select()
        Catch soapEx As SoapException
        Catch wex As System.Net.WebException
        Catch ex As Exception
        End Try
    End Sub

    'Получаем RBS
    Private Shared Function GetRBSLookupTableFilter() As Filter
        Dim resPoolDs As New SvcLookupTable.LookupTableDataSet
        Dim tableName As String = resPoolDs.LookupTables.TableName
        Dim lookupTablefilter As New Filter With {
            .FilterTableName = resPoolDs.LookupTables.TableName
        }

        ' The fields ask for table UID and name plus the tree columns: full value, UID, parent
        ' UID, description and text.
        lookupTablefilter.Fields.Add(New Filter.Field(tableName, resPoolDs.LookupTables.LT_UIDColumn.ColumnName))
        lookupTablefilter.Fields.Add(New Filter.Field(tableName, resPoolDs.LookupTables.LT_NAMEColumn.ColumnName))
        lookupTablefilter.Fields.Add(New Filter.Field(resPoolDs.LookupTableTrees.TableName, resPoolDs.LookupTableTrees.LT_VALUE_FULLColumn.ColumnName))
        lookupTablefilter.Fields.Add(New Filter.Field(resPoolDs.LookupTableTrees.TableName, resPoolDs.LookupTableTrees.LT_UIDColumn.ColumnName))
        lookupTablefilter.Fields.Add(New Filter.Field(resPoolDs.LookupTableTrees.TableName, resPoolDs.LookupTableTrees.LT_PARENT_STRUCT_UIDColumn.ColumnName))
        lookupTablefilter.Fields.Add(New Filter.Field(resPoolDs.LookupTableTrees.TableName, resPoolDs.LookupTableTrees.LT_VALUE_DESCColumn.ColumnName))
        lookupTablefilter.Fields.Add(New Filter.Field(resPoolDs.LookupTableTrees.TableName, resPoolDs.LookupTableTrees.LT_VALUE_TEXTColumn.ColumnName))

        Dim critList(2) As Filter.IOperator
        critList(0) = New Filter.FieldOperator(Filter.FieldOperationType.Equal, resPoolDs.LookupTables.LT_NAMEColumn.ColumnName, {"СДРес"})
        critList(1) = New Filter.FieldOperator(Filter.FieldOperationType.Equal, resPoolDs.LookupTables.LT_NAMEColumn.ColumnName, {"RBS"})

        ' The criteria match lookup tables whose name equals either of the two literal names.
        Dim res As New Filter.LogicalOperator(Filter.LogicalOperationType.[Or], critList)
        lookupTablefilter.Criteria = res
        Return lookupTablefilter
    End Function


    ''' <summary>
    ''' The filter asks only for resource UID and name.
    ''' </summary>
    Private Shared Function GetResourceFilter() As Filter
        Dim resDs As New SvcResource.ResourceDataSet
        Dim resourceFilter As New Filter() With {
            .FilterTableName = resDs.Resources.TableName
        }

        resourceFilter.Fields.Add(New Filter.Field(resDs.Resources.TableName, resDs.Resources.RES_UIDColumn.ColumnName))
        resourceFilter.Fields.Add(New Filter.Field(resDs.Resources.TableName, resDs.Resources.RES_NAMEColumn.ColumnName))

        Return resourceFilter
    End Function

	Private Sub CreateNode(node As TreeNode)
		' Finds the rows whose parent column (column 2) equals this node's Name. For example, if
		' the root is keyed "A", rows with "A" in column 2 become its children. Each child then
		' recurses with its own key, so a tree of any depth is built.
		Dim q As DataRow() = all_RBS(0).Table().Select(String.Format("{0} = '{1}'", all_RBS(0).Table.Columns(2).ColumnName, node.Name()))
		If q.Length <> 0 Then
			For i = 0 To q.Length - 1
				Dim newNode As New TreeNode(q(i).ItemArray(3).ToString()) With {
					.Name = q(i).ItemArray(0).ToString,
					.Tag = q(i).ItemArray(1).ToString,
					.ToolTipText = q(i).ItemArray(4).ToString
				}
				newNode.Expand()
				node.Nodes.Add(newNode)
				CreateNode(newNode)
			Next
		End If
	End Sub

    Private Sub Button2_Close_Click(sender As Object, e As EventArgs) Handles Button2_Close.Click
        ' Closes whichever form is active, which is this dialog when its own button was clicked.
        Form.ActiveForm.Close()
    End Sub

    Private Sub Button1_CreateRes_Click(sender As Object, e As EventArgs) Handles Button1_CreateRes.Click
        ' 2 is the failure code, so without a server URL no call is made and the failure message
        ' is shown.
        Dim flag As Short = 2
        If Not String.IsNullOrEmpty(TextBox1_Subcontractor.Text) Then
            If TreeView1_RBS.SelectedNode() IsNot Nothing Then
                ' The cleaned name is written back to the textbox, which fires TextChanged again.
                ' The same cleaned text is then used in both the CSOM call and the messages.
                TextBox1_Subcontractor.Text = Misc.ReplaceResForbiddenSymbols(TextBox1_Subcontractor.Text, "_")
                If Not String.IsNullOrEmpty(EntPj.ServerURL) Then
                    PServer.CSOM.PSurl = EntPj.ServerURL
                    If String.IsNullOrEmpty(PServer.CSOM.Cookies) Then DALREBEX_PS_Settings.GetSavedCredCookies()
                    Me.Cursor = Cursors.WaitCursor
                    flag = PServer.CSOM.AddMTResToEnterpriseCSOM(TextBox1_Subcontractor.Text, CStr(TreeView1_RBS.SelectedNode.Tag), CStr(ComboBox1_Measure.SelectedItem))
                End If

                Me.Cursor = Cursors.Default
                ' Result codes returned by the call: 1 means the name already exists, 2 means
                ' failure, and any other value means the resource was created.
                Select Case flag
                    Case 1
                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PS_SubcontractorExists, TextBox1_Subcontractor.Text), vbExclamation, My.Resources.DALREBEXLoc_strings.PS_MTresource)
                    Case 2
                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PS_FailedToCreateScon), vbExclamation, "ERROR, " + My.Resources.DALREBEXLoc_strings.PS_MTresource)
                    Case Else
                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PS_MTSuccessfullyCreated, TextBox1_Subcontractor.Text), vbInformation, My.Resources.DALREBEXLoc_messages.PS_MT_created)
                        resHasBeenCreated = True
                End Select
            Else
                MsgBox(My.Resources.DALREBEXLoc_messages.PS_ChooseRBS, vbExclamation, My.Resources.DALREBEXLoc_messages.PS_RBS)
            End If
        Else
            MsgBox(My.Resources.DALREBEXLoc_messages.PS_EnterContractName, vbExclamation, My.Resources.DALREBEXLoc_strings.PS_MTresource)

        End If
        ' The dialog closes only after a successful creation; on every error path it stays open
        ' for correction.
        If resHasBeenCreated = True Then
            Form.ActiveForm.Close()
        End If
    End Sub


    Private Function PopulateData(ByVal resDs As SvcResource.ResourceDataSet, ByVal resName As String, ByVal RBSbranchUID As Guid, ByVal SubcontractorCFUID As Guid) As SvcResource.ResourceDataSet

        Dim resRow As SvcResource.ResourceDataSet.ResourcesRow = resDs.Resources.NewResourcesRow()
        Dim RBSCFrow1 As SvcResource.ResourceDataSet.ResourceCustomFieldsRow = resDs.ResourceCustomFields.NewResourceCustomFieldsRow()
        Dim RBSCFrow2 As SvcResource.ResourceDataSet.ResourceCustomFieldsRow = resDs.ResourceCustomFields.NewResourceCustomFieldsRow()


        ' Заполняем новую строку в таблице ресурса .

        resRow.RES_NAME = resName
        ' A new UID is generated here, and both custom-field rows below copy it into RES_UID so
        ' they attach to this resource.
        resRow.RES_UID = System.Guid.NewGuid()
        resRow.RES_TYPE = 21
        resRow.RES_MATERIAL_LABEL = ComboBox1_Measure.Text
        ' The initials are the first letter plus the letter after the first space, if that space
        ' is not at position 0. For example, "Steel Beam" gives "SB" and "Concrete" gives "C".
        resRow.RES_INITIALS = resName.Substring(0, 1) & If(resName.IndexOf(" ") > 0, resName.Substring(resName.IndexOf(" ") + 1, 1), String.Empty)

        'RBSCFrow2 - Subcontractor
        RBSCFrow2.CUSTOM_FIELD_UID = System.Guid.NewGuid()
        RBSCFrow2.FIELD_TYPE_ENUM = CByte(17)
        RBSCFrow2.MD_PROP_UID = SubcontractorCFUID
        RBSCFrow2.RES_UID = resRow.RES_UID
        RBSCFrow2.FLAG_VALUE = False

        ' The resource row is added before its custom-field rows, which refer to it by RES_UID.
        resDs.Resources.AddResourcesRow(resRow)
        resDs.ResourceCustomFields.AddResourceCustomFieldsRow(RBSCFrow2)

        'This happens if ResourcePool doesn't contain Enterprise CF 'RBS'. So, we skip writing 'RBS' value to 'RBS' CF
        If RBSbranchUID <> Guid.Empty Then
            'RBSCFrow1 - RBS
            RBSCFrow1.CUSTOM_FIELD_UID = System.Guid.NewGuid()
            RBSCFrow1.FIELD_TYPE_ENUM = CByte(21)
            RBSCFrow1.RES_UID = resRow.RES_UID
            RBSCFrow1.MD_PROP_UID = CF_RBSUID
            RBSCFrow1.CODE_VALUE = RBSbranchUID 'ВОТ ТУТ УЖЕ НУЖЕН ЮИД

            resDs.ResourceCustomFields.AddResourceCustomFieldsRow(RBSCFrow1)
        End If

        Return resDs
    End Function

    Private Sub TextBox1_Subcontractor_TextChanged(sender As Object, e As EventArgs) Handles TextBox1_Subcontractor.TextChanged
		Dim badChar As String = ""
		' Each edit re-runs the check. A failure disables the create button and shows badChar, as
		' it stands after the check, in Label3_Info.
		If DALREBEX_Main.SpellingIsCorrect(TextBox1_Subcontractor.Text, badChar) Then
			Label3_Info.Text = ""
			Button1_CreateRes.Enabled = True
		Else
			Label3_Info.Text = String.Format(My.Resources.DALREBEXLoc_messages.CreatLocRes_char, badChar)
			Button1_CreateRes.Enabled = False
		End If
	End Sub
End Class

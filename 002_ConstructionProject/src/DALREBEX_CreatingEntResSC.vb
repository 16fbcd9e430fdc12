' A Windows form that creates an enterprise resource for a subcontractor on the project server of
' the given MS Project project and files it under an RBS branch the user picks from a tree. On
' load it fetches lookup-table rows through PServer.CSOM into all_RBS. Each row with an empty
' parent becomes a root, and the rest of the tree grows by recursive parent lookups in those
' shared rows. The create button cleans the typed name, sends it with the selected node's Tag to
' AddResToEnterpriseCSOM, reports the returned code and closes after success. A text-change
' handler disables that button while the name fails a spelling check.
Imports System.Linq
Imports System.ServiceModel
Imports System.Security.Principal
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Project.Server.Library

Public Class DALREBEX_CreatingEntResSC

    ''Объявление переменных
    Public EntPj As Microsoft.Office.Interop.MSProject.Project
    ''' <summary>
    ''' Rows shared by the load handler and CreateNode. Column 0 is a node's own key, 1 goes into
    ''' Tag, 2 is the parent key, 3 is the display text and 4 is the tooltip. It stays Nothing when
    ''' the project has no server URL or the fetch yields Nothing, and that case makes the load
    ''' handler show a placeholder tree.
    ''' </summary>
    Public all_RBS As DataRow() = Nothing
    ''' <summary>
    ''' The project is stored before InitializeComponent so the Load handler, which runs later, can
    ''' read its ServerURL.
    ''' </summary>
    Public Sub New(ByVal pj As Microsoft.Office.Interop.MSProject.Project)
        'Инициализация
        EntPj = pj
        'Вызов байндера
        InitializeComponent()
    End Sub
    Private Sub CreatingEntRes_Opening(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Отключение автоуправления размерами формы и задание ручных размеров
        Me.AutoSize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi

        'Получение РБС
        If String.IsNullOrEmpty(EntPj.ServerURL) = False Then
            PServer.CSOM.PSurl = EntPj.ServerURL
            ' Saved credential cookies are loaded only when none are cached yet, so a later
            ' opening reuses the cookies already held.
            If String.IsNullOrEmpty(PServer.CSOM.Cookies) Then
                Call DALREBEX_PS_Settings.GetSavedCredCookies()
            End If
            all_RBS = PServer.CSOM.GetRBSValues_CSOM()

        End If

        ' An empty array passes this test but adds no nodes, which leaves the tree blank instead
        ' of showing the placeholder.
        If Not all_RBS Is Nothing Then 'на случай, если РБС есть, но выдернуть их не удается(например, пользователя запретили)
            ' Получение корневых узлов из DataRow
            Dim rootNodes As DataRow = Nothing

            ' Every row whose parent column is an empty string becomes a top-level node. For
            ' example, rows A (parent empty) and B (parent A) give one root A, and CreateNode then
            ' attaches B under it. The tree is re-sorted after each root is added.
            For i As Integer = 0 To all_RBS.Length - 1
                'Если родитель не назначен - значит это корневой элемент
                If all_RBS(i).ItemArray(2).ToString = "" Then
                    ' Корневой узел
                    rootNodes = all_RBS(i)

                    ' Создание узла дерева для каждого из корневых узлов
                    Dim rootNode As New TreeNode(rootNodes.ItemArray(3).ToString) With {.Name = rootNodes.ItemArray(0).ToString, .Tag = rootNodes.ItemArray(1).ToString, .ToolTipText = rootNodes.ItemArray(4).ToString}
                    ' Создание всех дочерних узлов для корневого узла
                    CreateNode(rootNode)
                    ' Добавление корневого узла в TreeView
                    TreeView1_RBS.Nodes.Add(rootNode)

                    ' Сортировка всех узлов в TreeView
                    TreeView1_RBS.Sort()
                End If

            Next

        Else 'Если РБС нет. НЕ ПОЛУЧИТСЯ СОЗДАТЬ РЕСУРС - РБС пустой. Таким образом приходится сделать фейковое дерево
            ' корневой узел отсутствует в lookup table - приходится создатьфейковый ресурс чтобы показать дерево
            Dim rootNode As New TreeNode(My.Resources.DALREBEXLoc_strings.PS_RBS_NoValue) With {.Name = "isEmpty", .ToolTipText = My.Resources.DALREBEXLoc_strings.PS_RBS_NoValue_ToolTip}
            ' Добавление корневого узла в TreeView
            TreeView1_RBS.Nodes.Add(rootNode)
            ' The placeholder is named isEmpty and has no Tag. It is preselected, so the create
            ' button's selected-node check passes even though no real branch exists.
            TreeView1_RBS.SelectedNode = TreeView1_RBS.Nodes.Item(0)
        End If

        Me.CenterToParent()

    End Sub

    ''' <summary>
    ''' Reads the lookup tables matched by GetRBSLookupTableFilter from the PSI lookuptable.asmx
    ''' endpoint under the given URI. It uses the binding built for EntPj with Windows impersonation
    ''' allowed, and stores the LookupTableTrees rows in all_RBS. If a web or other exception
    ''' occurs, it returns and all_RBS keeps its previous value.
    ''' </summary>
    Private Sub GetRBSValues(ByVal ProjectServerUri As String)
        Try
            Dim pBinding As System.ServiceModel.Channels.Binding = DALREBEX_PS_SetUp.GetBinding(EntPj)
            Dim endpointAddress As New EndpointAddress(ProjectServerUri & "/_vti_bin/psi/lookuptable.asmx")
            Dim lookupClient As SvcLookupTable.LookupTableClient = New SvcLookupTable.LookupTableClient(pBinding, endpointAddress)
            lookupClient.ChannelFactory.Credentials.Windows.AllowedImpersonationLevel = TokenImpersonationLevel.Impersonation
            Dim RBSTree As SvcLookupTable.LookupTableDataSet
            Dim RBSFilterXml As String = GetRBSLookupTableFilter.GetXml ''Get Lookup Table Filter Xml
            RBSTree = lookupClient.ReadLookupTables(RBSFilterXml, False, 0) 'проверка надо ли переводить РБС
            all_RBS = RBSTree.LookupTableTrees.Select()
        Catch ex As System.Web.Services.Protocols.SoapException
        Catch ex As System.Net.WebException
            Return
        Catch ex As Exception
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Builds a filter on the LookupTables table that returns each table's UID and name plus the
    ''' full value, UID, parent UID, description and text of its tree rows.
    ''' </summary>
    Private Shared Function GetRBSLookupTableFilter() As Filter
        Dim lookupTable As New SvcLookupTable.LookupTableDataSet

        Dim storageRBSFilter As New Filter
        storageRBSFilter.FilterTableName = lookupTable.LookupTables.TableName

        storageRBSFilter.Fields.Add(New Filter.Field(lookupTable.LookupTables.TableName, lookupTable.LookupTables.LT_UIDColumn.ColumnName))

        storageRBSFilter.Fields.Add(New Filter.Field(lookupTable.LookupTables.TableName, lookupTable.LookupTables.LT_NAMEColumn.ColumnName))
        storageRBSFilter.Fields.Add(New Filter.Field(lookupTable.LookupTableTrees.TableName, lookupTable.LookupTableTrees.LT_VALUE_FULLColumn.ColumnName))
        storageRBSFilter.Fields.Add(New Filter.Field(lookupTable.LookupTableTrees.TableName, lookupTable.LookupTableTrees.LT_UIDColumn.ColumnName))
        storageRBSFilter.Fields.Add(New Filter.Field(lookupTable.LookupTableTrees.TableName, lookupTable.LookupTableTrees.LT_PARENT_STRUCT_UIDColumn.ColumnName))
        storageRBSFilter.Fields.Add(New Filter.Field(lookupTable.LookupTableTrees.TableName, lookupTable.LookupTableTrees.LT_VALUE_DESCColumn.ColumnName))
        storageRBSFilter.Fields.Add(New Filter.Field(lookupTable.LookupTableTrees.TableName, lookupTable.LookupTableTrees.LT_VALUE_TEXTColumn.ColumnName))


        Dim NameCriteria(2) As Filter.IOperator
        ' Only tables named СДРес or RBS match, because the name tests are joined with Or.
        NameCriteria(0) = New Filter.FieldOperator(Filter.FieldOperationType.Equal, lookupTable.LookupTables.LT_NAMEColumn.ColumnName, "СДРес")
        NameCriteria(1) = New Filter.FieldOperator(Filter.FieldOperationType.Equal, lookupTable.LookupTables.LT_NAMEColumn.ColumnName, "RBS")

        Dim FilterLogic As New Filter.LogicalOperator(Filter.LogicalOperationType.Or, NameCriteria)

        storageRBSFilter.Criteria = FilterLogic

        Return storageRBSFilter
    End Function

    ''' <summary>
    ''' Builds a filter over the Resources table that returns just each resource's UID and name.
    ''' </summary>
    Private Shared Function GetResourceFilter() As Filter
        Dim resources As New SvcResource.ResourceDataSet
        Dim storageResourceFilter As New Microsoft.Office.Project.Server.Library.Filter
        ''Задание должны быть отфильтрованы по таблице Resources
        storageResourceFilter.FilterTableName = resources.Resources.TableName

        'подключаем все поля
        storageResourceFilter.Fields.Add(New Filter.Field(resources.Resources.TableName, resources.Resources.RES_UIDColumn.ColumnName))
        storageResourceFilter.Fields.Add(New Filter.Field(resources.Resources.TableName, resources.Resources.RES_NAMEColumn.ColumnName))

        Return storageResourceFilter
    End Function

    'Рекурсивная функция, которая переделывает DataTable в дерево
    Private Sub CreateNode(ByVal node As TreeNode)
        ' Поиск всех дочерних узлов
        Dim dr As DataRow() = all_RBS(0).Table.Select(String.Format("{0} = '{1}'", all_RBS(0).Table.Columns(2).ColumnName, node.Name))

        ' Children are found by querying the whole table behind all_RBS for rows whose parent
        ' column (column 2) equals this node's Name. For example, Name X gives the filter "<parent
        ' column> = 'X'". Each child is added and then recursed into, so the walk is depth-first
        ' and stops at rows with no children. Indexing all_RBS(0) is only reached after a root row
        ' was found, so the array is not empty here.
        If dr.Length <> 0 Then
            For i As Integer = 0 To dr.Length - 1

                Dim subNode As New TreeNode(dr(i).ItemArray(3).ToString) With {.Name = dr(i).ItemArray(0).ToString, .Tag = dr(i).ItemArray(1).ToString, .ToolTipText = dr(i).ItemArray(4).ToString}
                subNode.Expand()
                node.Nodes.Add(subNode)
                CreateNode(subNode)
            Next
        End If
    End Sub

    Public CF_SubcontractorUID As Guid = Nothing
    ''' <summary>
    ''' PopulateData uses this as the property UID of the RBS code-value row. Left unset, it is
    ''' Guid.Empty.
    ''' </summary>
    Public CF_RBSUID As Guid = Nothing
    ''' <summary>
    ''' Set to True only after a successful creation, and public so the opener can check the outcome
    ''' after the form closes.
    ''' </summary>
    Public resHasBeenCreated As Boolean = False

    Private Sub Button2_Close_Click(sender As Object, e As EventArgs) Handles Button2_Close.Click
        ' Closes whichever form is active at the moment of the click.
        Form.ActiveForm.Close()
    End Sub
    Private Sub Button1_CreateRes_Click(sender As Object, e As EventArgs) Handles Button1_CreateRes.Click
        ' Starts at 2, the failure code, so a project without a server URL goes straight to the
        ' failure message without contacting the server.
        Dim creationAttempt As Short = 2
        If String.IsNullOrEmpty(TextBox1_Subcontractor.Text) = False Then
            If Not TreeView1_RBS.SelectedNode Is Nothing Then
                ' The cleaned name is written back into the text box. This fires TextChanged and
                ' re-runs the spelling check, and the same text is both sent and shown in the
                ' messages.
                TextBox1_Subcontractor.Text = Misc.ReplaceResForbiddenSymbols(TextBox1_Subcontractor.Text, "_")

                If String.IsNullOrEmpty(EntPj.ServerURL) = False Then
                    PServer.CSOM.PSurl = EntPj.ServerURL
                    PServer.CSOM.ResGroup = My.Resources.DALREBEXLoc_strings.Contractor
                    If String.IsNullOrEmpty(PServer.CSOM.Cookies) Then
                        Call DALREBEX_PS_Settings.GetSavedCredCookies()
                    End If
                    Me.Cursor = Cursors.WaitCursor

                    ' The selected node's Tag, which is column 1 of its row, identifies the
                    ' branch, and the returned code chooses the message below.
                    creationAttempt = PServer.CSOM.AddResToEnterpriseCSOM(TextBox1_Subcontractor.Text, CStr(TreeView1_RBS.SelectedNode.Tag))
                    Me.Cursor = Cursors.Default
                End If

                ' Code 1 shows the already-exists message, 2 shows the failure message and any
                ' other value is treated as success.
                Select Case creationAttempt
                Case 1
                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PS_SubcontractorExists, TextBox1_Subcontractor.Text), vbExclamation, My.Resources.DALREBEXLoc_strings.Contractor)
                Case 2
                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PS_FailedToCreateScon), vbExclamation, "ERROR, " & My.Resources.DALREBEXLoc_strings.Contractor)
                Case Else
                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PS_SconSuccessfullyCreated, TextBox1_Subcontractor.Text), vbInformation, My.Resources.DALREBEXLoc_messages.PS_SubCon_created)
                    resHasBeenCreated = True
                End Select
            Else
                MsgBox(My.Resources.DALREBEXLoc_messages.PS_ChooseRBS, vbExclamation, My.Resources.DALREBEXLoc_messages.PS_RBS)
            End If
        Else
            MsgBox(My.Resources.DALREBEXLoc_messages.PS_EnterContractName, vbExclamation, My.Resources.DALREBEXLoc_strings.Contractor)
        End If

        ' The form closes only after success; on every other path it stays open for another try.
        If resHasBeenCreated = True Then
            Form.ActiveForm.Close()
        End If

    End Sub

    ''' <summary>
    ''' Adds one new resource row and a custom field row with FLAG_VALUE True for the subcontractor
    ''' field to resDs. When a branch UID is given, it also adds a code-value row pointing the RBS
    ''' field at that branch. It returns the same dataset it received.
    ''' </summary>
    Private Function PopulateData(ByVal resDs As SvcResource.ResourceDataSet, ByVal resName As String, ByVal RBSbranchUID As Guid, ByVal SubcontractorCFUID As Guid) As SvcResource.ResourceDataSet

        Dim myResourceRow As SvcResource.ResourceDataSet.ResourcesRow = resDs.Resources.NewResourcesRow
        Dim myResourceRBSRow As SvcResource.ResourceDataSet.ResourceCustomFieldsRow = resDs.ResourceCustomFields.NewResourceCustomFieldsRow
        Dim myResourceSCRow As SvcResource.ResourceDataSet.ResourceCustomFieldsRow = resDs.ResourceCustomFields.NewResourceCustomFieldsRow

        myResourceRow.RES_NAME = resName
        myResourceRow.RES_UID = Guid.NewGuid
        myResourceRow.RES_TYPE = 21 'материальный ресурс
        ' Initials are the first character plus the character after the first space, so "Alpha
        ' Build" gives "AB" and "Alpha" gives "A". An empty name, or one whose first space is its
        ' last character, makes Substring throw.
        myResourceRow.RES_INITIALS = resName.Substring(0, 1) & If(resName.IndexOf(" ") > 0, resName.Substring(resName.IndexOf(" ") + 1, 1), String.Empty)


        myResourceSCRow.CUSTOM_FIELD_UID = Guid.NewGuid
        myResourceSCRow.FIELD_TYPE_ENUM = 17
        myResourceSCRow.MD_PROP_UID = SubcontractorCFUID
        myResourceSCRow.RES_UID = myResourceRow.RES_UID
        myResourceSCRow.FLAG_VALUE = True

        ' The resource row goes in first so that the custom field rows refer to a RES_UID already
        ' present in the set.
        resDs.Resources.AddResourcesRow(myResourceRow)
        resDs.ResourceCustomFields.AddResourceCustomFieldsRow(myResourceSCRow)

        ' есть ли учет в каталоге ресурсов?
        If Not RBSbranchUID = Guid.Empty Then
            ' A Guid.Empty branch skips this block, so the RBS row built above is never added. Its
            ' field UID comes from the CF_RBSUID member, not from a parameter.
            myResourceRBSRow.CUSTOM_FIELD_UID = Guid.NewGuid
            myResourceRBSRow.FIELD_TYPE_ENUM = 21 'Тип значения - CODE VALUE. Это значение в дереве
            myResourceRBSRow.RES_UID = myResourceRow.RES_UID
            myResourceRBSRow.MD_PROP_UID = CF_RBSUID
            myResourceRBSRow.CODE_VALUE = RBSbranchUID
            resDs.ResourceCustomFields.AddResourceCustomFieldsRow(myResourceRBSRow)
        End If


        Return resDs
    End Function


    Private Sub TextBox1_Subcontractor_TextChanged(sender As Object, e As EventArgs) Handles TextBox1_Subcontractor.TextChanged
        Dim charText As String = ""
        ' Valid text clears the hint and enables creation. Otherwise the hint shows the text the
        ' check returned in charText and the button is disabled until the name passes.
        If DALREBEX_Main.SpellingIsCorrect(TextBox1_Subcontractor.Text, charText) = True Then
            Label3_Info.Text = ""
            Button1_CreateRes.Enabled = True
        Else
            Label3_Info.Text = String.Format(My.Resources.DALREBEXLoc_messages.CreatLocRes_char, charText)
            Button1_CreateRes.Enabled = False
        End If

    End Sub
End Class

' Dialog that lists Project Server enterprise resources not yet in the open project, grouped under
' a tree of RBS branch rows, so the user can pull the selected ones into the project. On load,
' GetResData fills ResData through the PServer.CSOM helper. SGridEntRes_Refresh then rebuilds the
' grid: it filters by the search box and skips resources the project already holds.
' CreateSGridRBSstructure and CheckGridRowBranch find or build the chain of branch rows each
' resource hangs under, from the cached all_RBS rows. The search box rebuilds the grid on every
' change, the Add button imports selected rows by ResID, and the Shared filter builders and
' GetRBSValues assemble PSI queries for custom fields, resources and lookup tables.
Imports System.Net
Imports System.ServiceModel

Public Class DALREBEX_GetResFromEntResCenterMT
    ''' <summary>
    ''' Project that resources are imported into; its ServerURL decides whether server data is
    ''' loaded at all, and its Resources collection is used to hide resources already added.
    ''' </summary>
    Public EntPj As Microsoft.Office.Interop.MSProject.Project
    ''' <summary>
    ''' Enterprise resources from the server, read by the columns RscName, RscID, RscIsGeneric,
    ''' RBSvalueUID and Measure; stays Nothing when the project has no ServerURL, and the grid is
    ''' then left empty.
    ''' </summary>
    Dim ResData As DataTable = Nothing
    ''' <summary>
    ''' Handed on unchanged, together with CF_RBSUID, to the creation dialog opened by
    ''' Button3_AddResToEnterprise.
    ''' </summary>
    Dim CF_SubcontractorUID As Guid = New Guid
    Dim CF_RBSUID As Guid = New Guid
    ''' <summary>
    ''' Cached RBS rows. Index 0 is the key that a child refers to through its index 2, index 1 is
    ''' the UID stored in a grid row's RBSbranchUID cell, and index 3 is the label shown for the
    ''' branch.
    ''' </summary>
    Public all_RBS As DataRow() = Nothing
    ''' <summary>
    ''' Bold font for resource names, created on the first refresh and released in the Disposed
    ''' handler.
    ''' </summary>
    Dim boldFont As System.Drawing.Font = Nothing

    Public Sub New(ByVal pj As Microsoft.Office.Interop.MSProject.Project)
        EntPj = pj
        InitializeComponent()
    End Sub

    Private Sub GetResFromEntResCenter_Opening(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The owner's cursor is changed because the server calls below run before this form is
        ' shown; it is reset at the end of the handler.
        Me.Owner.Cursor = Cursors.WaitCursor

        Me.AutoSize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.SplitContainer1.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.SplitContainer2.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        ' Order matters: the refresh does nothing until GetResData has filled ResData.
        GetResData()
        SGridEntRes_Refresh()

        ' Scale factor relative to 96 DPI, e.g. 1.25 at 120 DPI, so the right panel minimum and
        ' the 450 pixel minimum height grow with the display scale.
        Dim mul As Decimal = Me.CurrentAutoScaleDimensions.Width / 96
        ' Saved before resizing because changing the width can move the splitter; it is restored
        ' below so the left panel keeps its width.
        Dim splitContSplitDistance As Integer = SplitContainer1.SplitterDistance
        ' Minimum width is the left panel, the splitter bar, the scaled right panel minimum and 16
        ' more pixels; e.g. distance 300, splitter 4 and Panel2MinSize 200 at 1.25 give 300 + 4 +
        ' 250 + 16 = 570.
        Me.MinimumSize = New System.Drawing.Size(CType(SplitContainer1.SplitterDistance + SplitContainer1.SplitterWidth + SplitContainer1.Panel2MinSize * mul + 16, Integer), CType(450 * mul, Integer))
        Me.Width = Me.MinimumSize.Width
        SplitContainer1.SplitterDistance = splitContSplitDistance
        Me.CenterToParent()

        Me.Owner.Cursor = Cursors.Default

    End Sub


    Private Sub GetResFromEntResCenter_Disposed(sender As Object, e As EventArgs) Handles MyBase.Disposed
        If Not boldFont Is Nothing Then
            boldFont.Dispose()
            boldFont = Nothing
        End If
    End Sub

    Private Sub GetResData()
        ' Without a server URL nothing is loaded and ResData stays Nothing.
        If Not String.IsNullOrEmpty(EntPj.ServerURL) Then
            PServer.CSOM.PSurl = EntPj.ServerURL
            ' Saved cookies are loaded only when the CSOM helper holds none, so an existing
            ' session is reused.
            If String.IsNullOrEmpty(PServer.CSOM.Cookies) Then
                DALREBEX_PS_Settings.GetSavedCredCookies()
            End If
            ' The returned RBS rows are not kept here; SGridEntRes_Refresh fetches them again into
            ' all_RBS while that cache is empty.
            PServer.CSOM.GetRBSValues_CSOM()
            ResData = PServer.CSOM.GetEnterpriseResourcesMT()
        End If
    End Sub

    ''' <summary>
    ''' Builds a PSI filter over the custom fields table returning UID, name, lookup table UID, ID
    ''' and entity type of fields whose name equals any one of three given names.
    ''' </summary>
    Private Shared Function GetCF_Filter() As Microsoft.Office.Project.Server.Library.Filter
        Dim CF_Data = New SvcCustomFields.CustomFieldDataSet()
        Dim filter = New Microsoft.Office.Project.Server.Library.Filter()
        filter.FilterTableName = CF_Data.CustomFields.TableName
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(CF_Data.CustomFields.TableName, CF_Data.CustomFields.MD_PROP_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(CF_Data.CustomFields.TableName, CF_Data.CustomFields.MD_PROP_NAMEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(CF_Data.CustomFields.TableName, CF_Data.CustomFields.MD_LOOKUP_TABLE_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(CF_Data.CustomFields.TableName, CF_Data.CustomFields.MD_PROP_IDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(CF_Data.CustomFields.TableName, CF_Data.CustomFields.MD_ENT_TYPE_UIDColumn.ColumnName))
        Dim filterableItemNameOp = New Microsoft.Office.Project.Server.Library.Filter.FieldOperator(Microsoft.Office.Project.Server.Library.Filter.FieldOperationType.Equal, CF_Data.CustomFields.MD_PROP_NAMEColumn.ColumnName, "СДРес")
        Dim filterableItemNameOp1 = New Microsoft.Office.Project.Server.Library.Filter.FieldOperator(Microsoft.Office.Project.Server.Library.Filter.FieldOperationType.Equal, CF_Data.CustomFields.MD_PROP_NAMEColumn.ColumnName, "RBS")
        Dim filterableItemNameOp2 = New Microsoft.Office.Project.Server.Library.Filter.FieldOperator(Microsoft.Office.Project.Server.Library.Filter.FieldOperationType.Equal, CF_Data.CustomFields.MD_PROP_NAMEColumn.ColumnName, "c_IsContractor")
        ' The three equality tests are joined by Or, so a field matches when its name equals any
        ' one of them.
        Dim orOp = New Microsoft.Office.Project.Server.Library.Filter.LogicalOperator(Microsoft.Office.Project.Server.Library.Filter.LogicalOperationType.Or, filterableItemNameOp, filterableItemNameOp1, filterableItemNameOp2)
        filter.Criteria = orOp
        Return filter
    End Function

    ''' <summary>
    ''' Builds a PSI filter over resources and their custom field values, limited by the Or
    ''' criterion to resources whose RES_TYPE equals the integer value of Material or of Cost.
    ''' </summary>
    Private Shared Function GetResourceFilter() As Microsoft.Office.Project.Server.Library.Filter
        Dim ResourceData = New SvcResource.ResourceDataSet
        Dim filter = New Microsoft.Office.Project.Server.Library.Filter()
        filter.FilterTableName = ResourceData.Resources.TableName
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.Resources.TableName, ResourceData.Resources.RES_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.Resources.TableName, ResourceData.Resources.RES_NAMEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.Resources.TableName, ResourceData.Resources.RES_INITIALSColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.Resources.TableName, ResourceData.Resources.RES_TYPEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.Resources.TableName, ResourceData.Resources.RES_CODEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.Resources.TableName, ResourceData.Resources.RES_IDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.Resources.TableName, ResourceData.Resources.RES_IS_TEAMColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.Resources.TableName, ResourceData.Resources.RES_IS_WINDOWS_USERColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.Resources.TableName, ResourceData.Resources.RES_MATERIAL_LABELColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.ResourceCustomFields.TableName, ResourceData.ResourceCustomFields.MD_PROP_NAMEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.ResourceCustomFields.TableName, ResourceData.ResourceCustomFields.MD_PROP_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.ResourceCustomFields.TableName, ResourceData.ResourceCustomFields.FLAG_VALUEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.ResourceCustomFields.TableName, ResourceData.ResourceCustomFields.RES_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.ResourceCustomFields.TableName, ResourceData.ResourceCustomFields.CODE_VALUEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.ResourceCustomFields.TableName, ResourceData.ResourceCustomFields.CUSTOM_FIELD_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(ResourceData.ResourceCustomFields.TableName, ResourceData.ResourceCustomFields.FIELD_TYPE_ENUMColumn.ColumnName))
        Dim filterableItemNameOp = New Microsoft.Office.Project.Server.Library.Filter.FieldOperator(Microsoft.Office.Project.Server.Library.Filter.FieldOperationType.Equal, ResourceData.Resources.RES_TYPEColumn.ColumnName, CType(Microsoft.Office.Project.Server.Library.Resource.Type.Material, Integer))
        Dim filterableItemNameOp1 = New Microsoft.Office.Project.Server.Library.Filter.FieldOperator(Microsoft.Office.Project.Server.Library.Filter.FieldOperationType.Equal, ResourceData.Resources.RES_TYPEColumn.ColumnName, CType(Microsoft.Office.Project.Server.Library.Resource.Type.Cost, Integer))
        Dim orOp = New Microsoft.Office.Project.Server.Library.Filter.LogicalOperator(Microsoft.Office.Project.Server.Library.Filter.LogicalOperationType.Or, filterableItemNameOp, filterableItemNameOp1)
        filter.Criteria = orOp
        Return filter
    End Function

    ''' <summary>
    ''' Rebuilds the whole grid from ResData; each call clears the rows first, so the tree is
    ''' recreated from scratch on every search change. A resource goes under its RBS branch when its
    ''' RBSvalueUID matches an RBS row, otherwise at top level; an exception is shown in a message
    ''' box and leaves the grid as far as it got.
    ''' </summary>
    Private Sub SGridEntRes_Refresh()
        Try
            ' Created once and reused across refreshes.
            If boldFont Is Nothing Then
                boldFont = New System.Drawing.Font(WinGrid1_EntResList.Font.FontFamily, WinGrid1_EntResList.Font.Size, Drawing.FontStyle.Bold)
            End If
            If Not ResData Is Nothing Then
                WinGrid1_EntResList.Rows.Clear()
                Dim row As WinFrame.WinGrid.GridRow
                ' The RBS cache is filled only while it is Nothing; later refreshes reuse it, and
                ' if the server call yields Nothing the next refresh tries again.
                If all_RBS Is Nothing Then
                    If Not String.IsNullOrEmpty(EntPj.ServerURL) Then
                        PServer.CSOM.PSurl = EntPj.ServerURL
                        If String.IsNullOrEmpty(PServer.CSOM.Cookies) Then
                            DALREBEX_PS_Settings.GetSavedCredCookies()
                        End If
                        all_RBS = PServer.CSOM.GetRBSValues_CSOM()
                    End If
                End If

                For Each EnterpriseResourceRow In ResData.Rows
                    ' Case-insensitive substring match on the name; an empty search box matches
                    ' every resource because Contains of an empty string is True.
                    If EnterpriseResourceRow("RscName").ToString.ToLowerInvariant.Contains(TextBox1_Search.Text.ToLowerInvariant) Then
                        Dim flagExist As Boolean
                        flagExist = False
                        ' Scans only enterprise resources of the project; a match on
                        ' EnterpriseUniqueID means the resource is already there, so it is left
                        ' out of the list.
                        For Each Rsc As Microsoft.Office.Interop.MSProject.Resource In EntPj.Resources
                            If Rsc.Enterprise = True Then
                                If Rsc.EnterpriseUniqueID = EnterpriseResourceRow("RscID") Then
                                    flagExist = True
                                    Exit For
                                End If
                            End If
                        Next
                        If flagExist = False Then
                            Dim RBSrow As DataRow = Nothing
                            If Not all_RBS Is Nothing Then
                                ' Takes the first RBS row whose UID at index 1 equals the
                                ' resource's RBSvalueUID, both compared as strings.
                                For i As Integer = 0 To all_RBS.Count - 1
                                    If all_RBS(i).ItemArray(1).ToString = EnterpriseResourceRow("RBSvalueUID").ToString Then
                                        RBSrow = all_RBS(i)
                                        Exit For
                                    End If
                                Next
                            End If
                            If Not RBSrow Is Nothing Then
                                Dim RBSbranchGridRow As WinFrame.WinGrid.GridRow = Nothing
                                ' Only rows with children count as branch rows, so resource rows
                                ' are never taken as a branch; each top-level row is checked
                                ' itself first, then its subtree.
                                For Each firstLevelRow As WinFrame.WinGrid.GridRow In WinGrid1_EntResList.Rows
                                    If firstLevelRow.HasRows Then
                                        If firstLevelRow.GetCellValue(WinGrid1_EntResList.Columns("RBSbranchUID")) = EnterpriseResourceRow("RBSvalueUID") Then
                                            RBSbranchGridRow = firstLevelRow
                                        Else
                                            RBSbranchGridRow = CheckGridRowBranch(firstLevelRow, EnterpriseResourceRow("RBSvalueUID"))
                                        End If

                                        If Not RBSbranchGridRow Is Nothing Then Exit For
                                    End If
                                Next

                                row = WinGrid1_EntResList.NewRow
                                row.SetCellValue(WinGrid1_EntResList.Columns("ResName"), EnterpriseResourceRow("RscName"))
                                row.SetCellValue(WinGrid1_EntResList.Columns("IsGeneric"), EnterpriseResourceRow("RscIsGeneric"))
                                row.SetCellValue(WinGrid1_EntResList.Columns("ResID"), EnterpriseResourceRow("RscID"))
                                row.SetCellValue(WinGrid1_EntResList.Columns("RBSbranchUID"), EnterpriseResourceRow("RBSvalueUID"))
                                row.SetCellValue(WinGrid1_EntResList.Columns("Measure"), EnterpriseResourceRow("Measure"))
                                row.Cells(WinGrid1_EntResList.Columns("ResName").Index).Font = boldFont

                                ' No branch row exists yet for this RBS value, so the missing
                                ' chain is built up to an existing ancestor or a new top-level
                                ' root, and the resource goes under the deepest row.
                                If RBSbranchGridRow Is Nothing Then
                                    RBSbranchGridRow = CreateSGridRBSstructure(EnterpriseResourceRow("RBSvalueUID"))
                                    RBSbranchGridRow.NestedRows.Add(row)
                                Else
                                    RBSbranchGridRow.NestedRows.Add(row)
                                End If
                            Else
                                ' Resources with no matching RBS value get no RBSbranchUID and sit
                                ' at the top level.
                                row = WinGrid1_EntResList.NewRow
                                row.SetCellValue(WinGrid1_EntResList.Columns("ResName"), EnterpriseResourceRow("RscName"))
                                row.SetCellValue(WinGrid1_EntResList.Columns("IsGeneric"), EnterpriseResourceRow("RscIsGeneric"))
                                row.SetCellValue(WinGrid1_EntResList.Columns("ResID"), EnterpriseResourceRow("RscID"))
                                row.SetCellValue(WinGrid1_EntResList.Columns("Measure"), EnterpriseResourceRow("Measure"))
                                row.Cells(WinGrid1_EntResList.Columns("ResName").Index).Font = boldFont
                                WinGrid1_EntResList.Rows.Add(row)
                            End If
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox(My.Resources.DALREBEXLoc_strings.Err & ": " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Depth-first search below row for a branch row (one with children) whose RBSbranchUID equals
    ''' RBSvalueUID. Returns the first match in row order, or Nothing; rows without children are
    ''' neither matched nor descended into.
    ''' </summary>
    Private Function CheckGridRowBranch(ByVal row As WinFrame.WinGrid.GridRow, ByVal RBSvalueUID As String) As WinFrame.WinGrid.GridRow
        For Each nestedRow As WinFrame.WinGrid.GridRow In row.NestedRows
            If nestedRow.HasRows Then
                If nestedRow.GetCellValue(WinGrid1_EntResList.Columns("RBSbranchUID")) = RBSvalueUID Then
                    Return nestedRow
                End If
                Dim result_branch As WinFrame.WinGrid.GridRow
                result_branch = CheckGridRowBranch(nestedRow, RBSvalueUID)
                If Not result_branch Is Nothing Then
                    Return result_branch
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Creates grid rows for an RBS value and for each ancestor that has no branch row yet. It
    ''' returns the row for the value itself so the caller can nest the resource under it, and
    ''' returns Nothing if anything throws.
    ''' </summary>
    Private Function CreateSGridRBSstructure(ByVal RBSbranchUID As String) As WinFrame.WinGrid.GridRow
        Try
            Dim ResRBS() As DataRow = Nothing
            For i As Integer = 0 To all_RBS.Count - 1
                If (all_RBS(i).ItemArray(1).ToString = RBSbranchUID) Then
                    ' ResRBS collects the chain from the requested value upwards: slot 0 is that
                    ' value, later slots are its ancestors in order.
                    ReDim ResRBS(0)
                    ResRBS(0) = all_RBS(i)
                    Exit For
                End If
            Next
            If Not ResRBS(0) Is Nothing Then
                Dim RBSchild As DataRow = ResRBS(0)
                Dim RBSbranchGridRow As WinFrame.WinGrid.GridRow = Nothing
                Dim counter As Integer = 1
                ' Walks up the parent links until an ancestor already in the grid is found or a
                ' root is passed. Example: C under B under A, with A already shown: the first pass
                ' adds B to ResRBS, the second finds A's row and stops, leaving ResRBS = [C, B].
                Do While Not RBSchild Is Nothing And RBSbranchGridRow Is Nothing
                    Dim RBSparent As DataRow = Nothing
                    ' An empty parent key at index 2 marks a root; RBSparent then stays Nothing
                    ' and the loop ends.
                    If RBSchild.ItemArray(2).ToString <> "" Then
                        For i As Integer = 0 To all_RBS.Count - 1
                            ' The parent is the row whose index 0 equals the child's index 2.
                            If all_RBS(i).ItemArray(0).ToString = RBSchild.ItemArray(2).ToString Then
                                RBSparent = all_RBS(i)
                                Exit For
                            End If
                        Next
                    End If
                    If Not RBSparent Is Nothing Then
                        For Each firstLevelRow As WinFrame.WinGrid.GridRow In WinGrid1_EntResList.Rows
                            If firstLevelRow.HasRows Then
                                If firstLevelRow.GetCellValue(WinGrid1_EntResList.Columns("RBSbranchUID")) = RBSparent.ItemArray(1).ToString Then
                                    RBSbranchGridRow = firstLevelRow
                                Else
                                    RBSbranchGridRow = CheckGridRowBranch(firstLevelRow, RBSparent.ItemArray(1).ToString)
                                End If
                                If Not RBSbranchGridRow Is Nothing Then Exit For
                            End If
                        Next
                        If RBSbranchGridRow Is Nothing Then
                            ' Grows the array by one slot, keeping the entries already collected.
                            ReDim Preserve ResRBS(counter)
                            ResRBS(counter) = RBSparent
                            RBSchild = RBSparent
                            counter = counter + 1
                        End If
                    Else
                        RBSchild = Nothing
                    End If
                Loop
                Dim LastCreatedGridRow As WinFrame.WinGrid.GridRow = RBSbranchGridRow
                ' Builds from the topmost missing ancestor down to the requested value, nesting
                ' each new row under the previous one. With ResRBS = [C, B] and A found, B goes
                ' under A and C under B; with an empty grid ResRBS = [C, B, A], A goes to the top
                ' level.
                For k = ResRBS.Count - 1 To 0 Step -1
                    Dim NewRBSbranchGridRow As WinFrame.WinGrid.GridRow = WinGrid1_EntResList.NewRow
                    NewRBSbranchGridRow.SetCellValue(WinGrid1_EntResList.Columns("ResName"), ResRBS(k).ItemArray(3))
                    NewRBSbranchGridRow.SetCellValue(WinGrid1_EntResList.Columns("RBSbranchUID"), ResRBS(k).ItemArray(1))
                    NewRBSbranchGridRow.Expanded = True
                    ' Only the first row created can go to the top level, and only when no
                    ' existing ancestor was found; LastCreatedGridRow is still Nothing in that
                    ' case, so it cannot be nested.
                    If RBSbranchGridRow Is Nothing And k = ResRBS.Count - 1 Then
                        WinGrid1_EntResList.Rows.Add(NewRBSbranchGridRow)
                        LastCreatedGridRow = NewRBSbranchGridRow
                    Else
                        LastCreatedGridRow.NestedRows.Add(NewRBSbranchGridRow)
                    End If
                    LastCreatedGridRow = NewRBSbranchGridRow
                Next
                ' After the loop this is the row for ResRBS(0), the requested value.
                Return LastCreatedGridRow
            Else
                Return Nothing
            End If
        Catch
            Return Nothing
        End Try
    End Function

    Private Sub Button2_Cancel_Click(sender As Object, e As EventArgs) Handles Button2_Cancel.Click
        ' ActiveForm is the form that has focus, which is this dialog when its own button is
        ' clicked.
        ActiveForm.Close()
    End Sub

    Private Sub Button1_Add_Click(sender As Object, e As EventArgs) Handles Button1_Add.Click
        ' Nothing happens without a selection.
        If WinGrid1_EntResList.SelectedElements.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            Try
                For Each row As WinFrame.WinGrid.GridRow In WinGrid1_EntResList.SelectedElements
                    ' Each selected row is fetched into the project by its ResID; if one call
                    ' throws, the remaining rows are not processed and the form stays open with an
                    ' error message.
                    EntPj.Application.EnterpriseResourceGet(row.GetCellValue(WinGrid1_EntResList.Columns("ResID")))
                Next
                MsgBox(My.Resources.DALREBEXLoc_messages.GetResMT, MsgBoxStyle.Information, My.Resources.DALREBEXLoc_messages.GetResMT_title)
                ActiveForm.Close()
            Catch ex As Exception
                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.GetResMT_ex, vbNewLine, ex.Message))
            End Try
            ' Reached after both success and failure, since the Catch takes every exception.
            Me.Cursor = Cursors.Default
        End If

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1_Search.TextChanged
        ' Every keystroke rebuilds the grid, repeating the project resource scan for each matching
        ' resource.
        SGridEntRes_Refresh()
    End Sub

    Private Sub Button3_AddResToEnterprise_Click(sender As Object, e As EventArgs) Handles Button3_AddResToEnterprise.Click
        ' Shown modally; this form closes itself only when the creation dialog reports that a
        ' resource was created.
        Dim DALREBEX_CreatingEntResMT_Form As DALREBEX_CreatingEntResMT = New DALREBEX_CreatingEntResMT(EntPj)
        DALREBEX_CreatingEntResMT_Form.CF_RBSUID = Me.CF_RBSUID
        DALREBEX_CreatingEntResMT_Form.CF_SubcontractorUID = Me.CF_SubcontractorUID
        DALREBEX_CreatingEntResMT_Form.ShowDialog(Me)
        If DALREBEX_CreatingEntResMT_Form.resHasBeenCreated Then
            ActiveForm.Close()
        End If
    End Sub

    ''' <summary>
    ''' Reads lookup tables through the PSI web service and stores every LookupTableTrees row in
    ''' all_RBS. All exceptions are swallowed, so on failure all_RBS keeps its previous value.
    ''' </summary>
    Private Sub GetRBSValues(ByVal ProjectServerUri As String)
        Try
            Dim binding = DALREBEX_PS_SetUp.GetBinding(EntPj)
            ' Endpoint is the server URI with the lookup table service path appended as is.
            Dim psUri As New EndpointAddress(String.Concat(ProjectServerUri, "/_vti_bin/psi/lookuptable.asmx"))
            Dim svcLookupTable = New SvcLookupTable.LookupTableClient(binding, psUri)
            ' Lets the service impersonate the caller's Windows identity.
            svcLookupTable.ChannelFactory.Credentials.Windows.AllowedImpersonationLevel = System.Security.Principal.TokenImpersonationLevel.Impersonation
            Dim Ltfilter = GetRBSLookupTableFilter().GetXml
            Dim LTDS = svcLookupTable.ReadLookupTables(Ltfilter, False, Nothing)
            ' Select with no arguments returns every row of the table.
            all_RBS = LTDS.LookupTableTrees.Select
        Catch ex As Web.Services.Protocols.SoapException
        Catch ex As WebException

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Filter for lookup tables named either of two names, returning table UID and name plus the
    ''' tree values: full value, UIDs, parent structure UID, description and text.
    ''' </summary>
    Private Shared Function GetRBSLookupTableFilter() As Microsoft.Office.Project.Server.Library.Filter
        Dim dataSet = New SvcLookupTable.LookupTableDataSet()
        Dim filter = New Microsoft.Office.Project.Server.Library.Filter()
        filter.FilterTableName = dataSet.LookupTables.TableName
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(dataSet.LookupTables.TableName, dataSet.LookupTables.LT_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(dataSet.LookupTables.TableName, dataSet.LookupTables.LT_NAMEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(dataSet.LookupTableTrees.TableName, dataSet.LookupTableTrees.LT_VALUE_FULLColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(dataSet.LookupTableTrees.TableName, dataSet.LookupTableTrees.LT_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(dataSet.LookupTableTrees.TableName, dataSet.LookupTableTrees.LT_PARENT_STRUCT_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(dataSet.LookupTableTrees.TableName, dataSet.LookupTableTrees.LT_VALUE_DESCColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(dataSet.LookupTableTrees.TableName, dataSet.LookupTableTrees.LT_VALUE_TEXTColumn.ColumnName))
        Dim filterableItemNameOp = New Microsoft.Office.Project.Server.Library.Filter.FieldOperator(Microsoft.Office.Project.Server.Library.Filter.FieldOperationType.Equal, dataSet.LookupTables.LT_NAMEColumn.ColumnName, "СДРес")
        Dim filterableItemNameOp1 = New Microsoft.Office.Project.Server.Library.Filter.FieldOperator(Microsoft.Office.Project.Server.Library.Filter.FieldOperationType.Equal, dataSet.LookupTables.LT_NAMEColumn.ColumnName, "RBS")
        Dim orOp = New Microsoft.Office.Project.Server.Library.Filter.LogicalOperator(Microsoft.Office.Project.Server.Library.Filter.LogicalOperationType.Or, filterableItemNameOp, filterableItemNameOp1)
        filter.Criteria = orOp
        Return filter
    End Function

End Class

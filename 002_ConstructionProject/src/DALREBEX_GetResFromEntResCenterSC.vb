''' <summary>
''' A Windows Forms dialog lists enterprise resources fetched from Project Server, lets the user
''' filter them by name, and adds the selected ones to the open project. On load the resource table
''' is fetched once into ResData. SGridEntRes_Refresh then rebuilds the grid from that cached table
''' on every search keystroke, grouping rows under two bold header rows and leaving out resources
''' the project already holds as enterprise resources. The Add button pulls each selected resource
''' into the project by its enterprise ID. Another button opens a dialog for creating a new
''' enterprise resource, passing it two custom-field GUIDs. Two shared helpers build Project Server
''' filter objects, one for custom fields and one for cost or material resources.
''' </summary>
Public Class DALREBEX_GetResFromEntResCenterSC

    ''' <summary>
    ''' The project this dialog works against: its ServerURL drives the fetch, its Resources
    ''' collection hides rows already present, and its Application performs the add.
    ''' </summary>
    Dim EntPj As Microsoft.Office.Interop.MSProject.Project
    ''' <summary>
    ''' Cached result of the server fetch. It stays Nothing when the project has no server URL, and
    ''' then SGridEntRes_Refresh does nothing, so the grid stays empty.
    ''' </summary>
    Dim ResData As DataTable = Nothing
    Dim ResBoldFont As Font = Nothing ' bold font for the header rows, reused on every refresh
    Dim CF_SubcontractorUID, CF_RBSUID As Guid ' custom fields guids for creating new enterprise resources
    Public ChoosedEntResource As Microsoft.Office.Interop.MSProject.Resource
    ''' <summary>
    ''' The project is stored before InitializeComponent so that it is already set when the Load
    ''' handler runs.
    ''' </summary>
    Public Sub New(pj As Microsoft.Office.Interop.MSProject.Project)
        EntPj = pj
        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sets the cursor on Me.Owner, so the form must be shown with an owner or this line throws
    ''' before anything loads.
    ''' </summary>
    Private Sub GetResFromEntResCenter_Opening(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Owner.Cursor = Cursors.WaitCursor
        Me.AutoSize = False
        Me.AutoScaleMode = AutoScaleMode.Dpi
        Me.SplitContainer1.AutoScaleMode = AutoScaleMode.Inherit
        Me.SplitContainer2.AutoScaleMode = AutoScaleMode.Inherit
        ' The data must be fetched before the first refresh, because the refresh only reads the
        ' cached ResData.
        GetResData()
        SGridEntRes_Refresh()
        ' This is the DPI ratio against the 96 baseline; at 144 DPI, for example, 144 / 96 gives
        ' 1.5.
        Dim scale As Decimal = Convert.ToDecimal(Me.CurrentAutoScaleDimensions.Width / 96)
        Dim f = Me.SplitContainer1.SplitterDistance
        ' The minimum width fits the left panel, the splitter and the scaled minimum right panel,
        ' plus 16. For example, distance 300, splitter 4 and Panel2MinSize 200 at scale 1.5 give
        ' 300+4+300+16 = 620 wide and 450*1.5 = 675 high.
        Me.MinimumSize = New System.Drawing.Size(Convert.ToInt32(Me.SplitContainer1.SplitterDistance + Me.SplitContainer1.SplitterWidth + CDec(Me.SplitContainer1.Panel2MinSize * scale) + 16D), Convert.ToInt32(450D * scale))
        Me.Width = Me.MinimumSize.Width
        Me.SplitContainer1.SplitterDistance = f
        Me.CenterToParent()
        Me.Owner.Cursor = Cursors.Default
    End Sub

    Private Sub GetResData()
        ' Projects with no server URL are not server projects, so no fetch is attempted and
        ' ResData stays Nothing.
        If Not String.IsNullOrEmpty(EntPj.ServerURL) Then
            PServer.CSOM.PSurl = EntPj.ServerURL
            ' Saved credential cookies are loaded only when none are held yet, so an existing
            ' session is reused.
            If String.IsNullOrEmpty(PServer.CSOM.Cookies) Then DALREBEX_PS_Settings.GetSavedCredCookies()
            ResData = PServer.CSOM.GetEnterpriseResourcesSC
        End If
    End Sub

    ''' <summary>
    ''' Builds a filter on the CustomFields table that returns five columns per field. Only fields
    ''' whose MD_PROP_NAME equals one of the literal names given in the criteria are selected.
    ''' </summary>
    Private Shared Function GetCF_Filter() As Microsoft.Office.Project.Server.Library.Filter
        Dim customFields As New SvcCustomFields.CustomFieldDataSet
        Dim filter As New Microsoft.Office.Project.Server.Library.Filter
        filter.FilterTableName = customFields.CustomFields.TableName
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(customFields.CustomFields.TableName,
                                                                                   customFields.CustomFields.MD_PROP_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(customFields.CustomFields.TableName,
                                                                                   customFields.CustomFields.MD_PROP_NAMEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(customFields.CustomFields.TableName,
                                                                                   customFields.CustomFields.MD_LOOKUP_TABLE_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(customFields.CustomFields.TableName,
                                                                                   customFields.CustomFields.MD_PROP_IDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(customFields.CustomFields.TableName,
                                                                                   customFields.CustomFields.MD_ENT_TYPE_UIDColumn.ColumnName))
        Dim criteria(3) As Microsoft.Office.Project.Server.Library.Filter.IOperator
        criteria(0) = New Microsoft.Office.Project.Server.Library.Filter.FieldOperator(Microsoft.Office.Project.Server.Library.Filter.FieldOperationType.Equal,
                                                                                       customFields.CustomFields.MD_PROP_NAMEColumn.ColumnName, "СДРес")
        criteria(1) = New Microsoft.Office.Project.Server.Library.Filter.FieldOperator(Microsoft.Office.Project.Server.Library.Filter.FieldOperationType.Equal,
                                                                                       customFields.CustomFields.MD_PROP_NAMEColumn.ColumnName, "RBS")
        criteria(2) = New Microsoft.Office.Project.Server.Library.Filter.FieldOperator(Microsoft.Office.Project.Server.Library.Filter.FieldOperationType.Equal,
                                                                                       customFields.CustomFields.MD_PROP_NAMEColumn.ColumnName, "c_IsContractor")
        ' Or-combining means a custom field matching any single listed name is returned.
        Dim filterCriteria As New Microsoft.Office.Project.Server.Library.Filter.LogicalOperator(Microsoft.Office.Project.Server.Library.Filter.LogicalOperationType.Or, criteria)
        filter.Criteria = filterCriteria
        Return filter
    End Function


    ''' <summary>
    ''' Builds a filter that returns the listed resource columns together with their resource
    ''' custom-field columns. The criteria select resources whose RES_TYPE is cost or material.
    ''' </summary>
    Private Shared Function GetResourceFilter() As Microsoft.Office.Project.Server.Library.Filter
        Dim rpds As New SvcResource.ResourceDataSet
        Dim filter As New Microsoft.Office.Project.Server.Library.Filter
        filter.FilterTableName = rpds.Resources.TableName
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.Resources.TableName,
                                                                                   rpds.Resources.RES_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.Resources.TableName,
                                                                                   rpds.Resources.RES_NAMEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.Resources.TableName,
                                                                                   rpds.Resources.RES_INITIALSColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.Resources.TableName,
                                                                                   rpds.Resources.RES_TYPEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.Resources.TableName,
                                                                                   rpds.Resources.RES_CODEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.Resources.TableName,
                                                                                   rpds.Resources.RES_IDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.Resources.TableName,
                                                                                   rpds.Resources.RES_IS_TEAMColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.Resources.TableName,
                                                                                   rpds.Resources.RES_IS_WINDOWS_USERColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.Resources.TableName,
                                                                                   rpds.Resources.RES_MATERIAL_LABELColumn.ColumnName))

        ' resource custom fields
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.ResourceCustomFields.TableName,
                                                                                   rpds.ResourceCustomFields.MD_PROP_NAMEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.ResourceCustomFields.TableName,
                                                                                   rpds.ResourceCustomFields.MD_PROP_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.ResourceCustomFields.TableName,
                                                                                   rpds.ResourceCustomFields.FLAG_VALUEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.ResourceCustomFields.TableName,
                                                                                   rpds.ResourceCustomFields.RES_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.ResourceCustomFields.TableName,
                                                                                   rpds.ResourceCustomFields.CODE_VALUEColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.ResourceCustomFields.TableName,
                                                                                   rpds.ResourceCustomFields.CUSTOM_FIELD_UIDColumn.ColumnName))
        filter.Fields.Add(New Microsoft.Office.Project.Server.Library.Filter.Field(rpds.ResourceCustomFields.TableName,
                                                                                   rpds.ResourceCustomFields.FIELD_TYPE_ENUMColumn.ColumnName))

        Dim criteria(2) As Microsoft.Office.Project.Server.Library.Filter.IOperator
        criteria(0) = New Microsoft.Office.Project.Server.Library.Filter.FieldOperator(Microsoft.Office.Project.Server.Library.Filter.FieldOperationType.Equal,
                                                                                       rpds.Resources.RES_TYPEColumn.ColumnName, Microsoft.Office.Project.Server.Library.Resource.Type.COST)
        criteria(1) = New Microsoft.Office.Project.Server.Library.Filter.FieldOperator(Microsoft.Office.Project.Server.Library.Filter.FieldOperationType.Equal,
                                                                                       rpds.Resources.RES_TYPEColumn.ColumnName, Microsoft.Office.Project.Server.Library.Resource.Type.MATERIAL)
        ' Or-combining selects a resource if its type equals either value.
        Dim filterCriteria As New Microsoft.Office.Project.Server.Library.Filter.LogicalOperator(Microsoft.Office.Project.Server.Library.Filter.LogicalOperationType.Or, criteria)
        filter.Criteria = filterCriteria
        Return filter

    End Function

    ''' <summary>
    ''' Rebuilds the whole grid from ResData using the current search text. Any error is reported in
    ''' a message box rather than thrown.
    ''' </summary>
    Private Sub SGridEntRes_Refresh()
        Try
            If ResData IsNot Nothing Then
                ' Existing rows are cleared first so that each search replaces the list instead of
                ' appending duplicates.
                Me.WinGrid1_EntResList.Rows.Clear()
                ' The bold font is created lazily on first use and then shared across refreshes;
                ' the Disposed handler releases it.
                If ResBoldFont Is Nothing Then ResBoldFont = New Font(Me.WinGrid1_EntResList.Font.FontFamily, Me.WinGrid1_EntResList.Font.Size, FontStyle.Bold)
                Dim boldFont = ResBoldFont
                Dim gr = Me.WinGrid1_EntResList.NewRow
                gr.SetCellValue(Me.WinGrid1_EntResList.Columns("ResName"), My.Resources.DALREBEXLoc_strings.PS_Role)
                gr.Cells(Me.WinGrid1_EntResList.Columns("ResName").Index).Font = boldFont
                gr.Expanded = True
                Me.WinGrid1_EntResList.Rows.Add(gr)
                gr = Me.WinGrid1_EntResList.NewRow
                gr.SetCellValue(Me.WinGrid1_EntResList.Columns("ResName"), My.Resources.DALREBEXLoc_strings.PS_Conractor)
                gr.Cells(Me.WinGrid1_EntResList.Columns("ResName").Index).Font = boldFont
                gr.Expanded = True
                Me.WinGrid1_EntResList.Rows.Add(gr)

                For Each row In ResData.Rows
                    ' The name match is a case-insensitive substring test. An empty search box
                    ' matches every row, because any string contains the empty string.
                    If row("RscName").ToString.ToLowerInvariant.Contains(TextBox1_Search.Text.ToLowerInvariant) Then

                        Dim isexist As Boolean = False
                        ' Each candidate row is checked against every project resource, so the
                        ' work grows with rows times project resources.
                        For Each rscp As Microsoft.Office.Interop.MSProject.Resource In EntPj.Resources
                            ' Only enterprise resources are compared, by EnterpriseUniqueID
                            ' against RscID. A local resource with the same name does not hide a
                            ' row.
                            If rscp.Enterprise AndAlso rscp.EnterpriseUniqueID = row("RscID") Then
                                isexist = True
                                Exit For
                            End If
                        Next
                        If isexist = False Then
                            gr = Me.WinGrid1_EntResList.NewRow
                            gr.SetCellValue(Me.WinGrid1_EntResList.Columns("ResName"), row("RscName"))
                            gr.SetCellValue(Me.WinGrid1_EntResList.Columns("ResID"), row("RscID"))
                            ' Rows with RscIsGeneric true go under the second header and all other
                            ' rows go under the first.
                            If row("RscIsGeneric") Then

                                Me.WinGrid1_EntResList.Rows(1).NestedRows.Add(gr)
                            Else
                                Me.WinGrid1_EntResList.Rows(0).NestedRows.Add(gr)

                            End If
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            ' A failure partway through leaves whatever rows were already added visible in the
            ' grid.
            MsgBox(My.Resources.DALREBEXLoc_strings.Err & ": " & ex.Message)
        End Try

    End Sub

    Private Sub Button2_Cancel_Click(sender As Object, e As EventArgs) Handles Button2_Cancel.Click
        ' This closes whichever form is active at the moment, which is this dialog while its
        ' button is being clicked.
        Windows.Forms.Form.ActiveForm.Close()
    End Sub

    Private Sub Button1_Add_Click(sender As Object, e As EventArgs) Handles Button1_Add.Click
        ' With nothing selected, the click does nothing at all.
        If Me.WinGrid1_EntResList.SelectedElements.Count > 0 Then
            Me.Cursor = Cursors.WaitCursor
            Try

                For Each el As WinFrame.WinGrid.GridRow In Me.WinGrid1_EntResList.SelectedElements
                    ' Each selected row's ResID is passed to EnterpriseResourceGet, which brings
                    ' that enterprise resource into the project.
                    EntPj.Application.EnterpriseResourceGet(el.GetCellValue(Me.WinGrid1_EntResList.Columns("ResID")))
                Next
                ' The success message and the close happen only after every selected row has been
                ' added. If any add fails, the dialog stays open, and resources added before the
                ' failure are not rolled back here.
                MsgBox(My.Resources.DALREBEXLoc_messages.GetResSC, MsgBoxStyle.Information, My.Resources.DALREBEXLoc_messages.GetResSC_title)
                Windows.Forms.Form.ActiveForm.Close()
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.GetResSC_ex, vbNewLine, ex.Message))
            End Try
            ' This runs on both paths; after a successful add the form is already closed by the
            ' time it executes.
            Me.Cursor = Cursors.Default

        End If

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1_Search.TextChanged
        ' Every keystroke rebuilds the grid from the cached ResData, with no new server call.
        SGridEntRes_Refresh()
    End Sub

    Private Sub DALREBEX_GetResFromEntResCenterSC_Disposed(sender As Object, e As EventArgs) Handles MyBase.Disposed
        ' Releases the shared bold font and clears the field so a later refresh would create a new
        ' one.
        If ResBoldFont IsNot Nothing Then
            ResBoldFont.Dispose()
            ResBoldFont = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Opens the creation dialog modally with this form as owner, passing it the two stored
    ''' custom-field GUIDs. If a resource was created, this dialog closes too.
    ''' </summary>
    Private Sub Button3_AddResToEnterprise_Click(sender As Object, e As EventArgs) Handles Button3_AddResToEnterprise.Click
        Using newres As New DALREBEX_CreatingEntResSC(EntPj)
            newres.CF_RBSUID = Me.CF_RBSUID
            newres.CF_SubcontractorUID = Me.CF_SubcontractorUID
            newres.ShowDialog(Me)
            If newres.resHasBeenCreated Then Windows.Forms.Form.ActiveForm.Close()
        End Using
    End Sub
End Class

''' <summary>
''' Mirrors the active MS Project plan's resources in a typed data table, lets the grid edit that
''' copy, and writes the staged changes back on Save. Each row carries a ResourceRowStatus value.
''' AddResource and both DelResource overloads change only rows and statuses in memory. RefreshGrid
''' hides rows staged for deletion and applies the search text. Save goes through the table by
''' status: it deletes, then renames, then adds resources in the project. LoadProjectResources,
''' which the constructor runs, clears and refills the table, so calling it again discards any
''' staged edits.
''' </summary>
Public Class MSProjectResourcesControl
    Inherits UniversalGridControl

    ''' <summary>
    ''' Display names indexed by the MS Project resource type value (work 0, material 1, cost 2). A
    ''' type outside 0 to 2 throws where it is used as an index.
    ''' </summary>
    Private MspResTypeNames() As String = New String() {"Трудовой", "Материальный", "Затраты"}

    Private ResourcesTable As New dsMSP_UG.ResourceDataTable

    Public Enum ResourceRowStatus
        Unchange
        Add
        Replace
        Delete
    End Enum

    Public Sub New()
        MyBase.New("UID")
        LoadProjectResources()
    End Sub

    Public Sub LoadProjectResources()
        ResourcesTable.Clear()
        For Each R As Microsoft.Office.Interop.MSProject.Resource In PPInterop.application.ActiveProject.Resources
            If R Is Nothing Then Continue For
            Dim r2 As dsMSP_UG.ResourceRow = ResourcesTable.NewResourceRow
            r2.UID = CULng(R.UniqueID)
            r2.Code = R.Code
            r2.Name = R.Name
            r2.TypeId = CByte(R.Type)
            r2.TypeName = MspResTypeNames(R.Type)
            r2.Measure = R.MaterialLabel
            ResourcesTable.Rows.Add(r2)
        Next
    End Sub

    Public Overrides Sub RefreshGrid(ByVal SearchStr As String, ByRef DataSource As Object)
        Dim dv = ResourcesTable.DefaultView
        Dim filter As String = String.Format("Status<>{0}", CInt(ResourceRowStatus.Delete))
        If Not String.IsNullOrEmpty(SearchStr) Then
            ' The search text is escaped so that, for example, 50% becomes 50[%] and O'Neil
            ' becomes O''Neil, and both match literally inside the LIKE pattern.
            filter &= String.Format(" and (Code LIKE '%{0}%' or Name LIKE '%{0}%')", EscapeLikeValue(SearchStr))
        End If
        dv.RowFilter = filter
        DataSource = dv
    End Sub

    ''' <summary>
    ''' Puts brackets around each wildcard or bracket character so the DataView filter treats it as
    ''' a literal, and doubles single quotes so the value cannot end the quoted string.
    ''' </summary>
    Private Function EscapeLikeValue(ByVal valueWithoutWildcards As String) As String
        Dim sb As New System.Text.StringBuilder()
        For i As Integer = 0 To valueWithoutWildcards.Length - 1
            Select Case valueWithoutWildcards.Chars(i)
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("[").Append(valueWithoutWildcards.Chars(i)).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(valueWithoutWildcards.Chars(i))
            End Select
        Next
        Return sb.ToString()
    End Function

    Public Function ResourceExists(Code As String, Name As String) As Boolean
        Dim dv As New DataView
        dv.Table = ResourcesTable
        ' True when the code or the name is already used by any row not staged for deletion, so a
        ' new resource that clashes on only one of the two is still reported.
        dv.RowFilter = "(Code='" & Replace(Code, "'", "''") & "' or Name='" & Replace(Name, "'", "''") & "') and Status<>" & CInt(ResourceRowStatus.Delete).ToString
        Return (dv.Count > 0)
    End Function

    Public Sub AddResource(Code As String, Name As String, Type As Integer, Measure As String)
        Dim dv As New DataView
        dv.Table = ResourcesTable
        ' Unlike ResourceExists, this needs both code and name to match. A match staged for
        ' deletion is restored, any other match is left as it is, and no duplicate row is added.
        dv.RowFilter = "Code='" & Replace(Code, "'", "''") & "' and Name='" & Replace(Name, "'", "''") & "'"
        If (dv.Count > 0) Then
            With CType(CType(dv(0), DataRowView).Row, dsMSP_UG.ResourceRow)
                If .Status = ResourceRowStatus.Delete Then
                    .Status = ResourceRowStatus.Unchange
                End If
            End With
        Else
            Dim r2 As dsMSP_UG.ResourceRow = ResourcesTable.NewResourceRow
            r2.Status = ResourceRowStatus.Add
            r2.Code = Code
            r2.Name = Name
            r2.TypeId = CByte(Type)
            r2.TypeName = MspResTypeNames(Type)
            r2.Measure = Measure
            ResourcesTable.Rows.Add(r2)
        End If
    End Sub

    Public Sub DelResource(Code As String, Name As String)
        Dim dv As New DataView
        dv.Table = ResourcesTable
        dv.RowFilter = "Code='" & Replace(Code, "'", "''") & "' and Name='" & Replace(Name, "'", "''") & "'"
        If (dv.Count > 0) Then
            With CType(CType(dv(0), DataRowView).Row, dsMSP_UG.ResourceRow)
                ' A row added since loading has no counterpart in the project, so it is removed
                ' from the table at once. A loaded row is only marked, so that Save deletes it in
                ' the project.
                If .Status = ResourceRowStatus.Add Then
                    .Delete()
                Else
                    .Status = ResourceRowStatus.Delete
                End If
            End With
        End If
    End Sub

    Public Sub DelResource()
        If (dgv.CurrentRow IsNot Nothing) Then
            With CType(CType(dgv.CurrentRow.DataBoundItem, DataRowView).Row, dsMSP_UG.ResourceRow)
                If .Status = ResourceRowStatus.Add Then
                    .Delete()
                Else
                    .Status = ResourceRowStatus.Delete
                End If
            End With
        End If
    End Sub

    Public Sub Save()
        Try
            ' The token returned here goes back to Revert on success. If an exception is thrown,
            ' EnableAll is called instead.
            Dim li = AppState.Disable(True, True, True)
            Dim p = PPInterop.application.ActiveProject
            Dim dv As New DataView
            dv.Table = ResourcesTable
            dv.RowFilter = String.Format("Status={0}", CInt(ResourceRowStatus.Delete))
            For Each rv As DataRowView In dv
                With CType(rv.Row, dsMSP_UG.ResourceRow)
                    ' Rows without a UID have no project resource to look up, and an id that is no
                    ' longer found is skipped.
                    If .UID <> 0 Then
                        Dim r = p.Resources.UniqueID(CInt(.UID))
                        If r IsNot Nothing Then
                            r.Delete()
                        End If
                    End If
                End With
            Next

            dv.RowFilter = String.Format("Status={0}", CInt(ResourceRowStatus.Replace))
            For Each rv As DataRowView In dv
                With CType(rv.Row, dsMSP_UG.ResourceRow)
                    If .UID <> 0 Then
                        Dim r = p.Resources.UniqueID(CInt(.UID))
                        If r IsNot Nothing Then
                            r.Code = .Code
                            r.Name = .Name
                        End If
                    End If
                End With
            Next

            dv.RowFilter = String.Format("Status={0}", CInt(ResourceRowStatus.Add))
            For Each rv As DataRowView In dv
                With CType(rv.Row, dsMSP_UG.ResourceRow)
                    ' New resources are created by name only. Code, type and, for material
                    ' resources only, the material label are set on the returned resource
                    ' afterwards.
                    Dim r = p.Resources.Add(.Name, Reflection.Missing.Value)
                    If r IsNot Nothing Then
                        r.Code = .Code
                        r.Type = CType(.TypeId, Microsoft.Office.Interop.MSProject.PjResourceTypes)
                        If (r.Type = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial) Then
                            r.MaterialLabel = .Measure
                        End If
                    End If
                End With
            Next
            AppState.Revert(li)
        Catch ex As Exception
            AppState.EnableAll()
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

End Class

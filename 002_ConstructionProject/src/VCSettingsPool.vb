''' <summary>
''' Holds the configured visual columns keyed by the Project task field each one shows, so a field
''' maps to at most one column. LoadFromSettingsTable rebuilds the dictionary from settings rows,
''' dropping rows set to OFF or rejected by VisualColumn; RO rows are added last and only for fields
''' still free. GetColumns picks the columns tied to an assignment's resource or its group, and
''' GetVirtualWriters picks the write-mode Work columns that are neither grouped nor per-period.
''' </summary>
Public Class VCSettingsPool : Inherits Dictionary(Of Microsoft.Office.Interop.MSProject.PjField, VisualColumn)
    Public Sub New()
    End Sub

#Region "TblVisualColumn"
    Public Sub LoadFromSettingsTable(ByVal cfTable As SettingsTable)
        Dim writeableColumns As New List(Of VisualColumn)
        ' Clearing first makes a reload replace the pool instead of merging into it.
        Clear()
        For Each tmpRow As DataRow In cfTable.Rows
            'Check links
            If tmpRow("LinkWithAssn") = "OFF" Then Continue For
            'Field.Name
            Dim tmpFieldName As String = tmpRow("FieldName")

            'onPeriod
            Dim tmpOnPeriod As Boolean
            ' A cell such as "True" parses directly; otherwise only the localized OnPeriod_true
            ' text counts as True and anything else gives False.
            If Not Boolean.TryParse(tmpRow("OnPeriod"), tmpOnPeriod) Then
                If tmpRow("OnPeriod") = TP_VisualColumns.OnPeriod_true Then
                    tmpOnPeriod = True
                Else
                    tmpOnPeriod = False
                End If
            End If
            Dim tmpOnPeriodFlg As Boolean = tmpOnPeriod

            'DataType Link-Read-Write
            Dim tmpDataTypeLink As String = tmpRow("DataType")

            'isGroup
            Dim tmpIsGroup As Boolean = False
            ' An empty LinkMethod means match by resource name; "True" or "False" parse directly,
            ' and any other text except "Name", such as "Group", means match by group.
            If Not IsDBNull(tmpRow("LinkMethod")) Then
                If Not Boolean.TryParse(tmpRow("LinkMethod"), tmpIsGroup) Then
                    If tmpRow("LinkMethod") <> "Name" Then
                        tmpIsGroup = True
                    End If
                End If
            End If

            'Link Param
            Dim tmpLinkParam As String = tmpRow("LinkParam")

            Dim tmpLinkWithAssn As String = tmpRow("LinkWithAssn")

            ' A bad field name, unknown data type, empty LinkParam or unknown LinkWithAssn makes
            ' the constructor throw, and a second non-RO row for a field already present makes Add
            ' throw; either way the row is skipped silently and the earlier entry is kept.
            Try
                Dim tmpVisCol As New VisualColumn(tmpFieldName, tmpOnPeriodFlg, tmpDataTypeLink, tmpIsGroup, tmpLinkParam, tmpLinkWithAssn)
                ' RO columns wait in the list so that, when an RO row and another row name the
                ' same field, the other row wins whatever their order in the table.
                If tmpLinkWithAssn = ("RO") Then
                    writeableColumns.Add(tmpVisCol)
                Else
                    Me.Add(tmpVisCol.VisColumnField, tmpVisCol)
                End If
            Catch ex2 As Exception
            End Try
        Next
        For Each vc As VisualColumn In writeableColumns
            ' A field that is already in the pool is skipped.
            If Not Me.ContainsKey(vc.VisColumnField) Then Me.Add(vc.VisColumnField, vc)
        Next
    End Sub

    Public Function ToArray() As VisualColumn()
        ' The upper bound Count - 1 gives a zero-length array for an empty pool; element order
        ' follows the dictionary's Values enumeration.
        Dim vCols(Me.Count - 1) As VisualColumn
        Dim i As Integer = 0
        For Each value As VisualColumn In Me.Values
            vCols(i) = value
            i += 1
        Next
        Return vCols
    End Function
#End Region

    Public Function GetVirtualWriters() As List(Of VisualColumn)
        Dim writers As New List(Of VisualColumn)

        For Each val As VisualColumn In Me.Values
            ' A column qualifies when cond1 is False and cond2 is True: for example, a
            ' resource-name column in WO mode linked to Work with OnPeriod False; the same column
            ' with OnPeriod True, or a group column, is left out.
            Dim cond1 As Boolean = val.IsGroup Or val.UpdateAction <> VisualColumn.ELinkWithAssn.WO
            Dim cond2 As Boolean = val.OnPeriod = False And val.LinkedData = "Work"
            If Not cond1 And cond2 Then
                writers.Add(val)
            End If

        Next
        GetVirtualWriters = writers
    End Function

#Region "Function Of GetColumns(ByVal assn As Microsoft.Office.Interop.MSProject.Assignment) As List(Of VisualColumn)"
    Public Function GetColumns(ByVal assn As Microsoft.Office.Interop.MSProject.Assignment) As List(Of VisualColumn)
        Dim cond1 As Boolean
        Dim cond2 As Boolean
        Dim searchList As New List(Of VisualColumn)
        For Each tmpVCol As VisualColumn In Me.Values
            ' A Nothing assignment matches no column, so the result is an empty list.
            If Not assn Is Nothing Then
                ' IsGroup decides which resource property is compared with LinkParam: the group
                ' for group columns, the name otherwise.
                cond1 = assn.Resource.Group = tmpVCol.LinkParam And tmpVCol.IsGroup
                cond2 = assn.Resource.Name = tmpVCol.LinkParam And Not tmpVCol.IsGroup
                If cond1 Or cond2 Then
                    searchList.Add(tmpVCol)
                End If
            End If
        Next
        GetColumns = searchList
    End Function
#End Region

    Public Function GetByField(field As Microsoft.Office.Interop.MSProject.PjField) As VisualColumn
        Try
            ' An absent field returns Nothing instead of throwing KeyNotFoundException.
            If Me.ContainsKey(field) Then
                Return MyBase.Item(field)
            End If
        Catch ex As Exception
        End Try
        Return Nothing
    End Function

End Class

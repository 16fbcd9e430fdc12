' Caches a project's outline codes by field id once, at construction, and adds a new outline code
' only when the field has none yet; codes created through Create join the cache, but other later
' changes to the project are not seen.
Imports Microsoft.Office.Interop

Friend Class OutlineCodes

    Dim CodesByFieldId As New Dictionary(Of MSProject.PjCustomField, MSProject.OutlineCode)
    Dim _project As MSProject.Project

    Sub New(ByVal project As MSProject.Project)
        Me._project = project
        For Each ol As MSProject.OutlineCode In project.OutlineCodes
            CodesByFieldId.Add(ol.FieldID, ol)
        Next
    End Sub

    Default Public ReadOnly Property Item(ByVal FieldID As MSProject.PjCustomField) As MSProject.OutlineCode
        Get
            If CodesByFieldId.ContainsKey(FieldID) Then
                Return CodesByFieldId(FieldID)
            End If
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' An existing code for the field is returned as is, and the given name and mask are ignored;
    ''' otherwise each level of the given mask is copied in order onto the new code's mask.
    ''' </summary>
    Function Create(ByVal FieldId As MSProject.PjCustomField, ByVal Name As String, ByVal CodeMask As MSProject.CodeMask) As MSProject.OutlineCode
        If CodesByFieldId.ContainsKey(FieldId) Then
            Return CodesByFieldId(FieldId)
        End If

        Dim Res As MSProject.OutlineCode = _project.OutlineCodes.Add(FieldId, Name)

        For Each cml As MSProject.CodeMaskLevel In CodeMask
            Res.CodeMask.Add(cml.Sequence, cml.Length, cml.Separator)
        Next

        CodesByFieldId.Add(Res.FieldID, Res)
        Return Res

    End Function
End Class

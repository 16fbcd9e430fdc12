Imports Microsoft.Office.Interop

''' <summary>
''' Copies contact data (customer, contractor…) of an estimate document or chapter into the task
''' fields the contact-field settings (SM.ContactFieldList) map them to: each mapping with a plan
''' field takes the value of the source's member named by its Field.
''' </summary>
Friend NotInheritable Class ContactField
    Private Sub New()
    End Sub

    Public Shared Sub SetTaskFields(ByVal task As MSProject.Task, ByVal source As Object)
        If task Is Nothing OrElse source Is Nothing Then Exit Sub
        For Each cf As SsContactField In SM.ContactFieldList
            If String.IsNullOrEmpty(cf.MspField) OrElse String.IsNullOrEmpty(cf.Field) Then Continue For
            Dim value As Object
            Try
                value = CallByName(source, cf.Field, CallType.Get)
            Catch ex As MissingMemberException
                Continue For
            End Try
            Dim fieldId As Integer = PPInterop.application.FieldNameToFieldConstant(cf.MspField, MSProject.PjFieldType.pjTask)
            task.SetField(CType(fieldId, MSProject.PjField), If(value Is Nothing, String.Empty, value.ToString()))
        Next
    End Sub
End Class

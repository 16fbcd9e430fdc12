' Mirrors a custom field's value list in a name-to-description dictionary. The list is read from
' the application on construction, and new values are added to both the field and the dictionary.
Imports Microsoft.Office.Interop

Friend Class SimpleLookupTable
    Inherits LookupTable

    Dim _Values As New Dictionary(Of String, String)

    Public Sub New(ByVal FieldID As MSProject.PjCustomField)
        MyBase.FieldId = FieldID
        MyBase.Name = PPInterop.application.FieldConstantToFieldName(FieldID)

        Dim i As Integer = 1

        ' Items are read by a 1-based index until a read throws, which ends the loop; a field with
        ' no values therefore leaves Exists false and makes every Add a no-op.
        Do
            Try
                Dim Name As String = PPInterop.application.CustomFieldValueListGetItem(FieldID, MSProject.PjValueListItem.pjValueListValue, i)
                Dim Descr As String = PPInterop.application.CustomFieldValueListGetItem(FieldID, MSProject.PjValueListItem.pjValueListDescription, i)
                _Values.Add(Name, Descr)

                i += 1
            Catch ex As Exception
                Exit Do
            End Try
        Loop

    End Sub

    Public Overrides Sub Add(ByVal Name As String, Optional ByVal Descr As String = "")
        If Not Exists Then Exit Sub

        ' Blank names and names already listed are skipped; a name the application rejects is
        ' appended to Errors on a new line for the bulk Add to report.
        Try
            If Not String.IsNullOrWhiteSpace(Name) AndAlso Not _Values.ContainsKey(Name) Then
                If Descr Is Nothing OrElse String.IsNullOrEmpty(Descr) Then
                    PPInterop.application.CustomFieldValueListAdd(FieldId, Name)
                Else
                    PPInterop.application.CustomFieldValueListAdd(FieldId, Name, Descr)
                End If


                _Values.Add(Name, Descr)
            End If
        Catch ex As Exception
            Errors &= vbCr & vbLf & Name
        End Try

    End Sub

    Public Overrides ReadOnly Property Exists() As Boolean
        Get
            Return _Values.Count > 0
        End Get
    End Property

    Public Overrides ReadOnly Property Values() As Dictionary(Of String, String)
        Get
            Return _Values
        End Get
    End Property

    ''' <summary>
    ''' The project and name are not used; the table is read from the field id alone.
    ''' </summary>
    Public Shared Function Create(ByVal Project As MSProject.Project, ByVal FieldId As MSProject.PjCustomField, ByVal Name As String) As SimpleLookupTable
        Return New SimpleLookupTable(FieldId)
    End Function
End Class

' Reads and writes Microsoft Project task fields by name through PPInterop.application and the
' task's type-descriptor properties. GetFieldValue and SetFieldValue look up a property whose name
' equals the field name, and FieldValue wraps both. A null field name raises NoSuchFieldException.
' SetFieldValue skips resource names the task already has, and when a Work write fails it can fall
' back to writing the assignment's work directly.
Imports System.ComponentModel

Public Class NoSuchFieldException
    Inherits Exception
    Public Sub New(ByVal fieldname As String)
        MyBase.New(
            String.Concat(
                "Bad field name: '", fieldname,
                "'. please, check custom field configuration"))
    End Sub
End Class

Public Class WinGridNotValidException
    Inherits Exception
End Class

Friend Class TaskHelper

    ''' <summary>
    ''' Any failure in the lookup is swallowed, so an unknown field name yields Nothing instead of
    ''' an exception.
    ''' </summary>
    Friend Shared Function GetFieldAlias(ByVal cfName As String) As String

        Dim alias_ As String = Nothing

        Try
            Dim task = DirectCast(PPInterop.application, Microsoft.Office.Interop.MSProject._MSProject)
            Dim customfield = task.FieldNameToFieldConstant(cfName, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask)
            alias_ = PPInterop.application.CustomFieldGetName(customfield)
        Catch ex As Exception

        End Try

        Return alias_

    End Function

    ''' <summary>
    ''' There is no error handling here, so an unknown field name fails with whatever exception the
    ''' interop call raises.
    ''' </summary>
    Friend Shared Function GetFieldByName(ByVal fieldName As String, ByVal task As Microsoft.Office.Interop.MSProject.Task) As String
        Dim field = DirectCast(PPInterop.application, Microsoft.Office.Interop.MSProject._MSProject).FieldNameToFieldConstant(fieldName, Microsoft.Office.Interop.MSProject.PjFieldType.pjTask)
        Return task.GetField(field)
    End Function

    Friend Shared Sub ToAutomatic(task As Microsoft.Office.Interop.MSProject.Task)
        ' The Manual flag is only written at version 14.0 or later; on older versions the task is
        ' left unchanged.
        If PPInterop.Version >= 14.0 Then
            task.Manual = False
        End If
    End Sub

    Friend Shared Function GetFieldValue(ByVal task As Microsoft.Office.Interop.MSProject.Task, ByVal fieldname As String) As Object
        If fieldname Is Nothing Then
            Throw New NoSuchFieldException(fieldname)
        End If
        Dim result As Object = Nothing

        Dim columns = TypeDescriptor.GetProperties(task).Cast(Of Object).[Select](Function(field As Object) DirectCast(field, PropertyDescriptor))
        ' A name with no matching property gives Nothing, not an exception.
        Dim found = columns.Where(Function(field As PropertyDescriptor) field.Name = fieldname)
        If found.Any() Then
            result = found.First().GetValue(task)
        End If
        Return result
    End Function

    Friend Shared Sub SetFieldValue(ByVal task As Microsoft.Office.Interop.MSProject.Task, ByVal fieldname As String, ByVal value As Object)
        If fieldname Is Nothing Then
            Throw New NoSuchFieldException(fieldname)
        End If
        ' For the resource-name field the plural property is written instead, and a string value
        ' that already matches one of the task's assignment resource names makes the method return
        ' without writing, so the same resource is not added twice.
        If fieldname = My.Resources.strings.PPInterop_SetFieldValue_ResourceName Then
            fieldname += "s"
            If TypeOf value Is String Then
                For Each assignment As Microsoft.Office.Interop.MSProject.Assignment In task.Assignments
                    If assignment.ResourceName = value Then
                        Exit Sub
                    End If
                Next
            End If
        End If
        Try
            Dim columns = TypeDescriptor.GetProperties(task).Cast(Of Object).[Select](Function(field As Object) DirectCast(field, PropertyDescriptor))
            Dim found = columns.Where(Function(field As PropertyDescriptor) field.Name = fieldname)
            ' Names with no matching property are silently ignored.
            If found.Count() > 0 Then
                found.First().SetValue(task, value)
            End If
        Catch ex As Exception
            ' The fallback applies only to a string Work value on a task with exactly one material
            ' assignment; "5" parses to 5 and is written as 5 * WorkScaler, while zero, unparsable
            ' text and every other failure are dropped.
            If fieldname = "Work" AndAlso TypeOf value Is String AndAlso task.Assignments.Count = 1 Then
                Dim assignment As Microsoft.Office.Interop.MSProject.Assignment = task.Assignments(1)
                Dim d As Double
                If assignment?.ResourceType = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial _
                    AndAlso Double.TryParse(value, d) AndAlso Not d.Equals(0) Then
                    assignment.Work = d * DALREBEX_Constants.WorkScaler
                End If
            End If
        End Try
    End Sub

    Friend Shared Property FieldValue(ByVal task As Microsoft.Office.Interop.MSProject.Task, ByVal fieldname As String) As Object
        Get
            Return GetFieldValue(task, fieldname)
        End Get
        Set(ByVal value As Object)
            SetFieldValue(task, fieldname, value)
        End Set
    End Property
End Class

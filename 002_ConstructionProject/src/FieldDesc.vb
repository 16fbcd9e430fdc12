' Describes one MS Project task or resource field and reads its display value from a task. FieldId
' turns Name into a field constant through the shared PPInterop.Application and caches it. The
' default indexer finds the value by reflecting over the task's properties, preferring a "Text"
' variant, then formats it for display. IsValid reports whether the application accepts Name for
' the task or resource field type.
Imports System.ComponentModel
Imports Microsoft.Office.Interop

Public Class FieldDesc

    Friend Name As String
    Friend Header As String
    Friend DataType As String
    Friend Style As String
    Friend ToLoad As Boolean
    Friend SummaryRows As String
    Friend Enterprise As String
    Friend Formula As String
    Friend Accumulative As Boolean
    Friend Replicate As Boolean
    Friend Distribution As Int32
    Friend ForResource As Boolean

    ''' <summary>
    ''' Cached field constant, where 0 or less means not yet resolved, so the first read of FieldId
    ''' does the lookup.
    ''' </summary>
    Private _fieldId As Int32 = 0

    Friend Sub New()
    End Sub

    Friend Sub New(h As String, t As String, s As String)
        Header = h
        DataType = t
        Style = s
    End Sub

    Friend Sub New(cfName As String, header As String, type As String, style As String, summary As String)
        Name = cfName
        Me.Header = header
        DataType = type
        Me.Style = style
        SummaryRows = summary
    End Sub

    Friend ReadOnly Property FieldId As MSProject.PjField
        Get
            Try
                ' ForResource chooses the resource or task field type. If the lookup throws, -1 is
                ' returned and the cache stays unset, so the next read tries again.
                If _fieldId <= 0 Then _fieldId = PPInterop.Application.FieldNameToFieldConstant(Name, IIf(ForResource, MSProject.PjFieldType.pjResource, MSProject.PjFieldType.pjTask))
                Return _fieldId
            Catch ex As Exception
                Return -1
            End Try
        End Get
    End Property

    Friend Default ReadOnly Property FieldValue(task As MSProject.Task) As Object
        Get
            ' Spaces are stripped so that a name like "Actual Work" matches the property
            ' ActualWork.
            Dim fieldName = Name.Replace(" ", "")
            Dim value As Object = Nothing
            Try
                Dim fields =
                    From field As PropertyDescriptor In TypeDescriptor.GetProperties(task) _
                        Where field.Name = fieldName & "Text" OrElse _
                            field.Name = fieldName
                If Not fields.Any Then
                    MessageBox.Show(My.Resources.strings.GetFieldValue, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return ""
                End If
                ' When both the bare property and its Text variant exist, the Text one is read,
                ' e.g. StartText rather than Start for "Start".
                If fields.Count > 1 Then
                    Dim propertiesText = From f In fields Where f.Name.EndsWith("Text", StringComparison.InvariantCulture)
                    If propertiesText.Any Then
                        value = propertiesText.First.GetValue(task)
                    Else
                        value = fields.First.GetValue(task)
                    End If
                Else
                    value = fields.First.GetValue(task)
                End If
            Catch ex As Exception
                ' After a failure the value stays Nothing, so the caller gets "" once the message
                ' is shown.
                MessageBox.Show(My.Resources.strings.GetFieldValue, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            If value Is Nothing Then Return ""
            ' Any name containing "Work" but PercentWorkComplete, and ActualDuration, is divided by 60
            ' to show minutes as hours, e.g. 480 becomes 8.
            If fieldName.IndexOf("Work", StringComparison.Ordinal) >= 0 AndAlso Not fieldName.Equals("PercentWorkComplete") Or fieldName.IndexOf("ActualDuration", StringComparison.Ordinal) >= 0 Then
                Return value / 60
            ElseIf value.GetType.Name = "Boolean" Then
                ' Booleans become the localized Yes or No strings.
                Return IIf(value, My.Resources.strings.Common_Yes, My.Resources.strings.Common_No)
            Else
                Return value
            End If
        End Get
    End Property

    Friend ReadOnly Property IsValid As Boolean
        Get
            Try
                ' PeakUnits counts as valid without asking the application.
                If Name.Equals("PeakUnits") Then Return True
                ' Only whether this call throws matters, and its result is discarded.
                PPInterop.Application.FieldNameToFieldConstant(Name, IIf(ForResource, MSProject.PjFieldType.pjResource, MSProject.PjFieldType.pjTask))
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property


End Class

''' <summary>
''' Converts distribution types between ids 0 to 2 and their localized names, and picks a default
''' type for a field from its name.
''' </summary>
Public Class TypeDistribution
    Public Shared Function GetList() As Object()
        Return New Object() {My.Resources.strings.TypeDistribution_id0, My.Resources.strings.TypeDistribution_id1, My.Resources.strings.TypeDistribution_id2}
    End Function

    Public Shared Function GetName(ByVal id As Integer) As String
        Select Case id
            Case 0
                Return My.Resources.strings.TypeDistribution_id0
            Case 1
                Return My.Resources.strings.TypeDistribution_id1
            Case 2
                Return My.Resources.strings.TypeDistribution_id2
            ' Any id outside 0 to 2 gives an empty string.
            Case Else

                Return String.Empty
        End Select
    End Function

    Public Shared Function GetName(ByVal fieldName As String) As String
        ' Fields naming cost, number or work get the id 0 name unless they are percentages. For
        ' example, "Cost" gives id 0, "% Work Complete" gives id 2 because of the %, and
        ' "Duration" gives id 2.
        If (CheckDistribution(fieldName) Or fieldName.IndexOf("Work", StringComparison.Ordinal) >= 0) And Not (fieldName.IndexOf("%", StringComparison.Ordinal) >= 0 Or fieldName.IndexOf("Percent", StringComparison.Ordinal) >= 0) Then
            Return My.Resources.strings.TypeDistribution_id0
        Else
            Return My.Resources.strings.TypeDistribution_id2
        End If
    End Function

    Public Shared Function GetId(ByVal name As String) As Integer
        Select Case name
            Case My.Resources.strings.TypeDistribution_id0
                Return 0
            Case My.Resources.strings.TypeDistribution_id1
                Return 1
            ' Any unmatched name, including the id 2 name, maps to 2.
            Case Else
                Return 2
        End Select
    End Function

    Public Shared Function CheckDistribution(ByVal fieldName As String) As Boolean
        'Поля которые нужно распределять
        Return fieldName.IndexOf("Cost", StringComparison.Ordinal) >= 0 OrElse Not fieldName.IndexOf("Number",
            StringComparison.Ordinal) < 0
    End Function
End Class

' Builds a four-part composite key (resource name, period label, schema, project) with value
' equality, so keys can be compared and used in hashed collections. A key can come from four
' strings, a copied object array, or a DataRow read by the shared column names. Equals,
' GetHashCode and the = and <> operators all work over the same keyParts array.
Imports System.Data

Namespace SkyDriveIntegration

    ''' <summary>
    ''' Represents main information to store about exchange files that are sent to Server Storage 
    ''' </summary>
    Public Class DocumentTrackingKey
        Public keyParts() As Object
        ''' <summary>
        ''' Column names the DataRow constructor reads, in the same order in which the string
        ''' constructor fills keyParts.
        ''' </summary>
        Public Shared keyPartsNames() As String = {"ResName", "PeriodLabel", "Schema", "Project"}

        Public Sub New(ResName As String, PeriodLabel As String, Schema As String, Project As String)
            keyParts = {ResName, PeriodLabel, Schema, Project}
        End Sub

        Public Sub New(args() As Object)
            ' Clone makes a shallow copy of the array, so later changes to the caller's array do
            ' not alter this key.
            keyParts = CType(args.Clone, Object())
        End Sub

        Public Sub New(dr As DataRow)
            Dim prts As New ArrayList
            ' Each name must be a column of the row. DBNull values are kept as they are and are
            ' handled by Equals.
            For i As Integer = 0 To keyPartsNames.Length - 1
                prts.Add(dr(keyPartsNames(i)))
            Next
            keyParts = prts.ToArray
        End Sub

        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Or keyParts Is Nothing Then
                Return False
            End If

            ' obj.keyParts is resolved by late binding, so obj is expected to carry a keyParts
            ' member like this class.
            If obj.keyParts Is Nothing Then Return False

            If keyParts.Length <> obj.keyParts.Length Then
                Return False
            End If

            For i As Integer = 0 To keyParts.Length - 1
                ' Two DBNull parts count as equal, while DBNull against any other value is a
                ' mismatch. For example, {"A", DBNull} equals {"A", DBNull} but not {"A", ""}.
                If IsDBNull(keyParts(i)) OrElse IsDBNull(obj.keyParts(i)) Then
                    If Not IsDBNull(keyParts(i)) OrElse Not IsDBNull(obj.keyParts(i)) Then Return False
                ElseIf keyParts(i) <> obj.keyParts(i) Then
                    Return False
                End If
            Next
            Return True
        End Function

        Public Overrides Function GetHashCode() As Integer
            If keyParts Is Nothing Then Return 0
            Dim hash As Integer = keyParts.Length
            For i As Integer = 0 To keyParts.Length - 1
                ' Each step multiplies by 31 and XORs in a case-insensitive hash of the part's
                ' string form, and DBNull becomes an empty string here. For two parts the result
                ' is (((2*31) Xor h0)*31) Xor h1.
                hash = (hash * 31) Xor StringComparer.OrdinalIgnoreCase.GetHashCode(Convert.ToString(keyParts(i)))
            Next
            Return hash
        End Function

        Public Shared Operator =(k1 As DocumentTrackingKey, k2 As DocumentTrackingKey) As Boolean
            ' Two Nothing keys are equal. A non-Nothing key against Nothing goes to Equals, which
            ' returns False.
            If k1 Is Nothing Then Return k2 Is Nothing
            Return k1.Equals(k2)
        End Operator

        Public Shared Operator <>(k1 As DocumentTrackingKey, k2 As DocumentTrackingKey) As Boolean
            Return Not (k1 = k2)
        End Operator

    End Class

End Namespace

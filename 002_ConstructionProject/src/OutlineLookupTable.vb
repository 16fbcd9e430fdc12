' Wraps the lookup table of a project outline code and indexes its entries by full name. Reading
' an entry by full name creates it when it is missing. Add builds any missing ancestors first by
' splitting on the last dot and recursing through the indexer, so a whole path can be added in one
' call.
Imports Microsoft.Office.Interop

Friend Class OutlineLookupTable
    Inherits LookupTable

    Dim lt As MSProject.LookupTable = Nothing
    Public byFullName As New Dictionary(Of String, MSProject.LookupTableEntry)

    Public Sub New(ByVal Project As MSProject.Project, ByVal FieldID As MSProject.PjCustomField)
        MyBase.FieldId = FieldID

        Dim OutlineCode As MSProject.OutlineCode = (New OutlineCodes(Project))(FieldID)

        ' When the field has no outline code, lt stays Nothing, Exists is false and Add does
        ' nothing.
        If Not OutlineCode Is Nothing Then
            MyBase.Name = OutlineCode.Name
            lt = OutlineCode.LookupTable
            Init()
        End If

    End Sub

    Public Sub New(ByVal lt As MSProject.LookupTable)
        MyBase.FieldId = lt.Parent.FieldID
        MyBase.Name = lt.Parent.Name
        Me.lt = lt
        Init()
    End Sub

    Private Sub Init()
        If lt Is Nothing Then Exit Sub

        For Each slte As MSProject.LookupTableEntry In lt
            ' Only the first entry seen for a given full name is kept.
            If Not byFullName.ContainsKey(slte.FullName) Then
                byFullName.Add(slte.FullName, slte)
            End If
        Next
    End Sub

    Default Public ReadOnly Property Item(ByVal FullName As String) As MSProject.LookupTableEntry
        Get
            If Not byFullName.ContainsKey(FullName) Then
                Add(FullName)
            End If
            Return byFullName.Item(FullName)
        End Get
    End Property

    Private Function AddChild(ByVal Name As String, Optional ByVal Parent As MSProject.LookupTableEntry = Nothing) As MSProject.LookupTableEntry
        Dim Res As MSProject.LookupTableEntry

        If Parent Is Nothing Then
            Res = lt.AddChild(Name)
        Else
            Res = lt.AddChild(Name, Parent.UniqueID)
        End If

        byFullName.Add(Res.FullName, Res)
        Return Res

    End Function

    ''' <summary>
    ''' Example: adding "A.B.C" to an empty table asks the indexer for "A.B", which adds "A" at the
    ''' root, then "B" under it, and finally "C" under "A.B". The description argument is not used
    ''' by this override.
    ''' </summary>
    Public Overrides Sub Add(ByVal FullName As String, Optional ByVal Descr As String = "")
        If lt Is Nothing OrElse FullName = "" OrElse byFullName.ContainsKey(FullName) Then Exit Sub
        Dim LastObPos As Integer = FullName.LastIndexOf(".")
        If LastObPos = -1 Then
            AddChild(FullName, Nothing)
        Else
            Dim ParentFullName As String = FullName.Substring(0, LastObPos)
            Dim Name As String = FullName.Substring(LastObPos + 1)
            AddChild(Name, Item(ParentFullName))
        End If
    End Sub

    Public Overrides ReadOnly Property Exists() As Boolean
        Get
            Return lt IsNot Nothing
        End Get
    End Property

    Public Overrides ReadOnly Property Values() As Dictionary(Of String, String)
        Get
            Dim Res As New Dictionary(Of String, String)
            ' Built fresh on each read from the cached entries, so the descriptions are the
            ' entries' current values.
            For Each lte As MSProject.LookupTableEntry In byFullName.Values
                Res.Add(lte.FullName, lte.Description)
            Next

            Return Res

        End Get
    End Property

    ''' <summary>
    ''' Each call takes a new OutlineCodes snapshot, so the constructor can find the code created
    ''' here.
    ''' </summary>
    Public Shared Function Create(ByVal Project As MSProject.Project, ByVal FieldId As MSProject.PjCustomField, ByVal Name As String, ByVal CodeMask As MSProject.CodeMask) As OutlineLookupTable
        Dim ols As New OutlineCodes(Project)
        ols.Create(FieldId, Name, CodeMask)
        Return New OutlineLookupTable(Project, FieldId)
    End Function

    Public ReadOnly Property OutlineCode() As MSProject.OutlineCode
        Get
            Return If(lt Is Nothing, Nothing, lt.Parent)
        End Get
    End Property
End Class

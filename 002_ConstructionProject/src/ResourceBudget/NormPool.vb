' NormPool keeps complex resources and resource teams, each in a list for ordered enumeration and
' in a name-keyed dictionary for lookup, and the add and remove methods update both together. A
' resource and a team may not share a name, so either add method throws NormException when the
' name is taken by the other kind, while a same-kind name replaces the earlier entry. Shared
' helpers build unused codes and names from existing lists. AddPool merges whole pools through
' those add methods, and ReplaceNorm rewrites norms inside the stored resources.
Namespace ResourceBudget
Public Class NormPool
    Public Const CodeSeparator As Char = "_"c     'is used to group the resouce code with a production norm relationship (norm code) 
    Public Const SeparatorReplacement As Char = "~"c     'the replacement character in case the code separator is found in a resource code

    Public Source As String = ""                            'original xml file from where the pool was loaded
    Public Resources As New List(Of ComplexResource)
    Private crByName As New Dictionary(Of String, ComplexResource)

    Public Teams As New List(Of ResourceTeam)
    Private teamByName As New Dictionary(Of String, ResourceTeam)

    ''' <summary>
    ''' Dictionary.Item throws KeyNotFoundException for an unknown name, so callers check
    ''' ContainsResName first.
    ''' </summary>
    Public Function GetCRByName(ByVal name As String) As ComplexResource
        Return crByName.Item(name)
    End Function
    Public Function ContainsResName(ByVal name As String) As Boolean
        Return crByName.ContainsKey(name)
    End Function
    ''' <summary>
    ''' A resource with a name already in the pool replaces the stored one, which then moves to the
    ''' end of Resources rather than keeping its position.
    ''' </summary>
    Public Sub AddCR(ByVal cr As ComplexResource)
        If Me.ContainsTeamName(cr.Name) Then Throw New NormException(NormException.ErrorCode.DuplicateCRName)

        If Me.ContainsResName(cr.Name) Then
            Dim ecr As ComplexResource = Me.GetCRByName(cr.Name)
            Resources.Remove(ecr)
            crByName.Remove(cr.Name)
        End If
        Resources.Add(cr)
        crByName.Add(cr.Name, cr)
    End Sub
    ''' <summary>
    ''' The dictionary entry is removed by the resource's current Name.
    ''' </summary>
    Public Sub RemoveCR(ByVal cr As ComplexResource)
        Resources.Remove(cr)
        crByName.Remove(cr.Name)
    End Sub
    Public Function GetTeamByName(ByVal name As String) As ResourceTeam
        Return teamByName.Item(name)
    End Function
    Public Function ContainsTeamName(ByVal name As String) As Boolean
        Return teamByName.ContainsKey(name)
    End Function
    ''' <summary>
    ''' Mirrors AddCR: a clash with a resource name throws, while a clash with a team name replaces
    ''' that team.
    ''' </summary>
    Public Sub AddTeam(ByVal team As ResourceTeam)
        If Me.ContainsResName(team.Name) Then Throw New NormException(NormException.ErrorCode.DuplicateTeamName)

        If Me.ContainsTeamName(team.Name) Then
            Dim eTeam As ResourceTeam = Me.GetTeamByName(team.Name)
            Teams.Remove(eTeam)
            teamByName.Remove(team.Name)
        End If
        Teams.Add(team)
        teamByName.Add(team.Name, team)
    End Sub
    Public Sub RemoveTeam(ByVal team As ResourceTeam)
        Teams.Remove(team)
        teamByName.Remove(team.Name)
    End Sub

    ''' <summary>
    ''' Distinct ResProperties in first-seen order, since several complex resources can wrap the
    ''' same resource.
    ''' </summary>
    Public Function GetResources() As List(Of ResProperties)
        Dim list As New List(Of ResProperties)
        For Each cr As ComplexResource In Resources
            If Not list.Contains(cr.Resource) Then list.Add(cr.Resource)
        Next
        Return list
    End Function
    ''' <summary>
    ''' Codes of resources and teams are merged into one distinct list, which is the shape
    ''' GenerateCode expects.
    ''' </summary>
    Public Function GetCodes() As List(Of String)
        Dim list As New List(Of String)
        For Each cr As ComplexResource In Resources
            If Not list.Contains(cr.Code) Then list.Add(cr.Code)
        Next
        For Each t As ResourceTeam In Teams
            If Not list.Contains(t.Code) Then list.Add(t.Code)
        Next
        Return list
    End Function
    ''' <summary>
    ''' For "Steel Beam" with codes STE and STE1 taken: spaces go to give "SteelBeam", it is cut to
    ''' "Ste", upper-cased to "STE", then suffixes are tried until "STE2" is free. Names of three
    ''' characters or fewer keep their full length.
    ''' </summary>
    Public Shared Function GenerateCode(ByVal codes As List(Of String), ByVal resName As String) As String
        If resName = "" Then Return String.Empty
        Dim resCode As String = resName
        resCode = resCode.Replace(" ", "")     'space is used as separator for group codes
        If resCode.Length > 3 Then
            resCode = resCode.Substring(0, 3)
        End If
        resCode = resCode.ToUpper.Replace(NormPool.CodeSeparator, NormPool.SeparatorReplacement)
        Dim nCode As String = resCode
        ' Tries numeric suffixes until a free code is found.
        Dim i As Integer = 0
        Do While codes.Contains(nCode)
            i += 1
            nCode = resCode & i
        Loop
        GenerateCode = nCode
    End Function
    ''' <summary>
    ''' For "Crane" when "Crane" and "Crane 1" exist, the result is "Crane 2"; an unused name comes
    ''' back unchanged.
    ''' </summary>
    Public Shared Function MakeNameUnique(ByVal existingNames As List(Of String), ByVal name As String) As String
        Dim unName As String
        Dim suffix As Integer = 0
        unName = name
        Do While existingNames.Contains(unName)
            suffix = suffix + 1
            unName = name & " " & suffix
        Loop
        Return unName
    End Function

    'replace a norm found in a CR
    Public Function ReplaceNorm(ByVal searchCode As String, ByVal replaceCode As String) As String
        Dim rezStr As String = ""
        For Each cr As ComplexResource In Resources
            For Each norm As SourceNorm In cr.Norms
                ' Norms are matched on Role, while the replacement is looked up by resource Code.
                If norm.Role = searchCode Then
                    Dim codeFound As Boolean = False
                    Dim replaceRes As ResProperties = Nothing
                    For Each rp As ResProperties In GetResources()
                        replaceRes = rp
                        If rp.Code = replaceCode Then
                            codeFound = True
                            Exit For
                        End If
                    Next
                    If codeFound Then
                        Dim newNorm As New SourceNorm(replaceRes)
                        newNorm.FixedExpense = norm.FixedExpense
                        newNorm.Productivity = norm.Productivity
                        newNorm.Rate = norm.Rate
                        newNorm.Quantity = norm.Quantity        'be aware that the replaced resource will probably not have the same units
                        newNorm.Utilization = norm.Utilization
                        newNorm.Correction = norm.Correction

                        'replace the norm
                        cr.Norms.Remove(norm)
                        ' Exit For below leaves the norm loop right after Remove, so the modified
                        ' collection is not enumerated again, and only the first matching norm in
                        ' each resource is replaced.
                        cr.AddNorm(replaceRes, newNorm)

                        rezStr &= vbNewLine & cr.Code
                        Exit For
                    End If
                End If
            Next
        Next
        Return rezStr
    End Function

    Public Sub AddPool(ByVal newPool As NormPool)
        If newPool IsNot Nothing Then
            ' Sources are joined with ";" so a merged pool records every file it came from.
            If Source = "" Then
                Source = newPool.Source
            Else
                Source &= ";" & newPool.Source
            End If
            For Each cr As ComplexResource In newPool.Resources
                ' Because AddCR and AddTeam replace by name, entries from newPool override
                ' same-named ones here, and a cross-kind name clash throws partway through the
                ' merge.
                Me.AddCR(cr)
            Next

            For Each team As ResourceTeam In newPool.Teams
                Me.AddTeam(team)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Only Resources are written, two spaces deeper than the "Resources:" heading.
    ''' </summary>
    Friend Overloads Function ToString() As String
        Dim str As String = ""
        Dim indent As String = ""
        str &= "NormPool:" & vbNewLine
        indent &= "  "
        str &= indent & "Resources:" & vbNewLine
        str &= Misc.toStr(Resources, indent & "  ")
        Return str
    End Function
End Class
''' <summary>
''' Carries a fixed message plus an ErrorCode telling which duplicate rule was broken.
''' </summary>
Class NormException
    Inherits Exception
    Public Enum [ErrorCode] As Byte
        DuplicateNormCodeInCR = 1
        DuplicateMemberInTeam = 2
        DuplicateCRName = 3
        DuplicateTeamName = 4
    End Enum
    Private _code As ErrorCode
    Private Const msg As String = "Error editing a norm pool"
    Public Sub New(ByVal pCode As ErrorCode)
        MyBase.New(msg)
        _code = pCode
    End Sub
    Public Sub New(ByVal pCode As ErrorCode, ByVal ex As Exception)
        MyBase.New(msg, ex)
        _code = pCode
    End Sub
    Public ReadOnly Property Code() As ErrorCode
        Get
            Return _code
        End Get
    End Property
End Class
End Namespace

''' <summary>
''' Builds bracketed object names in the app schema from a table name and a view name, for views,
''' outline-code list functions and master-element procedures.
''' </summary>
Public Class SchemeNames
    Public Shared ReadOnly Property GetViewName(tName As String, vName As String) As String
        Get
            Return $"[app].[{tName}_{vName}]"
        End Get
    End Property

    Public Shared ReadOnly Property GetFunctionName(tName As String, vName As String) As String
        Get
            vName = GetViewName(tName, vName)

            ' Drops the closing bracket and appends the suffix inside it. For example, t and v
            ' give [app].[t_v], which becomes [app].[t_v_GetOutlineCodeList].
            Return $"{vName.Substring(0, vName.Length - 1)}_GetOutlineCodeList]"
        End Get
    End Property

    Public Shared ReadOnly Property GetFunctionName(vName As String) As String
        Get
            ' Expects vName to already end with a closing bracket.
            Return $"{vName.Substring(0, vName.Length - 1)}_GetOutlineCodeList]"
        End Get
    End Property

    Public Shared ReadOnly Property GetMasterProcName(tName As String) As String
        Get
            Return $"[app].[{tName}_SelectMasterElem]"
        End Get
    End Property
End Class

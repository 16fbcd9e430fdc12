''' <summary>
''' Exposes one read-only build string: Configs.TPBuild followed by the CompilationConstants field
''' values.
''' </summary>
Public Class BuildInfo
    Public Shared ReadOnly Property Build() As String
        Get
            Return Configs.TPBuild & CompilationConstants.ListValues()
        End Get
    End Property
End Class

' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject):
' the application object, kept in memory.
Namespace Microsoft.Office.Interop.MSProject
    Public Class Application
    End Class
End Namespace

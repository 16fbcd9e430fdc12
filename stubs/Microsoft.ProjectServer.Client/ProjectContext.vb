' Stand-in for Microsoft.ProjectServer.Client.ProjectContext (the server edition's client object
' model). 002 imports the namespace (SqlSynch, TPSettings, SGridDataBinding, DALREBEX_Main) and
' calls none of its members; no server edition is reached here, so opening a context refuses.
Namespace Microsoft.ProjectServer.Client

    Public Class ProjectContext

        Public Sub New(webFullUrl As String)
            Throw New NotSupportedException("The server edition (" & webFullUrl & ") is not available: the program runs in local mode.")
        End Sub
    End Class
End Namespace

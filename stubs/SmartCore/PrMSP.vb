' Stand-in for the SmartCore helper library: the host helper that tells whether a task is a
' summary that is in force.
Namespace SmartCore.Auxiliary
    Public Class PrMSP
        ''' <summary>True for a summary task that is active (not made inactive); False for a blank row.</summary>
        Public Shared Function SummaryIsActual(t As Microsoft.Office.Interop.MSProject.Task) As Boolean
            If t Is Nothing Then Return False
            Return t.Summary AndAlso CBool(t.Active)
        End Function
    End Class
End Namespace

''' <summary>
''' Logs the entries of one calculation through GlobalLogger. The constructor and ClearLog both
''' fetch a new calculation ID into a shared field, so every instance uses the ID fetched last.
''' ClearLog removes no entries; the older entries simply fall outside the new ID. Log tags each
''' entry with that ID and this instance's hash code, Show opens a view filtered on both, and
''' HasErrors counts Err items for the ID. SingleInst returns the instance held by Singleton.
''' </summary>
Public Class SimpleLogger
    Private Shared calcID As Integer

    Public Shared ReadOnly Property SingleInst As SimpleLogger
        Get
            Return Singleton(Of SimpleLogger).Instance
        End Get
    End Property

    Private Sub init()
        calcID = GlobalLogger.Inst.GetNextCalcID
    End Sub

    Public Sub New()
        init()
    End Sub

    Public Sub Log(ByVal entry As AbstractEntry, ByVal modName As String)
        With GlobalLogger.Log(entry.ToString, GetHashCode.ToString, entry.Level, modName)
            .StoreSource(1)
            .CalcID = calcID
        End With
    End Sub

    Public Sub Show()
        With New GlobalLogView("{0}  {5}", False)
            .CalcIDFilter = calcID
            .showModuleSelector = False
            .objFilter = GetHashCode.ToString
            .ShowDialog()
        End With
    End Sub

    Public Function HasErrors() As Boolean
        Return GlobalLogger.Inst.FilteredItems(Nothing, GlobalLogger.Messages.LogLevel.Err, Nothing, calcID).Count <> 0
    End Function

    Public Sub ClearLog()
        init()
    End Sub
End Class

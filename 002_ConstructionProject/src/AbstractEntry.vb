''' <summary>
''' Holds description and text for log entries; Level reports Info unless a subclass overrides it.
''' </summary>
Public MustInherit Class AbstractEntry
    Protected _desc, _text As String
    Public Overridable Function Level() As ConstructionProject.GlobalLogger.Messages.LogLevel
        Return GlobalLogger.Messages.LogLevel.Info
    End Function
End Class

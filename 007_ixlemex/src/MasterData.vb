''' <summary>
''' Wizard state shared by Master's steps; loaded is True after Retry.
''' </summary>
Public Class MasterData

    Public loaded As Boolean = False

End Class

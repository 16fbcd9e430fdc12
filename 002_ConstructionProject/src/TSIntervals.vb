''' <summary>
''' A series of time intervals of an assignment's timephased data. The mode says how the intervals
''' are taken; AsIs keeps them as the source gives them.
''' </summary>
Public Class TSIntervals
    Public Enum eMode
        AsIs
    End Enum

    Public ReadOnly Mode As eMode

    Public Sub New(ByVal mode As eMode)
        Me.Mode = mode
    End Sub
End Class

Namespace ExcelDocument
    ''' <summary>
    ''' A rectangle of cells in R1C1 terms: columns xMin..xMax, rows yMin..yMax, both ends included.
    ''' A class, so that a range taken from a list can be widened in place.
    ''' </summary>
    Public Class Range
        Public xMin As Integer
        Public yMin As Integer
        Public xMax As Integer
        Public yMax As Integer

        Public Sub New(ByVal xMin As Integer, ByVal yMin As Integer, ByVal xMax As Integer, ByVal yMax As Integer)
            Me.xMin = xMin
            Me.yMin = yMin
            Me.xMax = xMax
            Me.yMax = yMax
        End Sub
    End Class
End Namespace

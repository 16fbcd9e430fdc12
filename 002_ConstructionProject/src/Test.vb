''' <summary>
''' Holds three public Double fields initialised to 1, 0.1 and 0.
''' </summary>
Friend Class Test
    Public a As Double = 1
    Public b As Double = 0.1
    Public result As Double = 0
End Class

''' <summary>
''' The fields of one view, in the order the adapter returns them.
''' </summary>
Public Class FieldsList
    Inherits List(Of IField)
End Class

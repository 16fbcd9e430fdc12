''' <summary>
''' Declares no constructors, so only the parameterless one with the default message exists.
''' </summary>
Public Class FieldSettingsNotDefinedException
    Inherits System.Exception
    ''' <summary>
    ''' Display Error Message.
    ''' </summary>
    ''' <returns>Error Message as text.</returns>
    Public Overrides Function ToString() As String
        ' Output is the unchanged base exception text.
        Return MyBase.ToString()
    End Function
End Class

''' <summary>
''' Перечислитель стандартных типов данных SQL
''' </summary>
Public Class FieldTypeEnum
    ''' <summary>
    ''' The values are SQL type names held as text; the NVARCHAR pair differs only in length limit.
    ''' </summary>
    Public Const DateTime As String = "DATETIME"
    Public Const Bit As String = "BIT"
    Public Const Real As String = "REAL"
    Public Const Int As String = "INT"
    Public Const Nvarchar50 As String = "NVARCHAR(50)"
    Public Const NvarcharMax As String = "NVARCHAR(max)"
End Class

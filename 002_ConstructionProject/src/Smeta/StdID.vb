Namespace Smeta
    Partial Class ARPSScheme
        ''' <summary>
        ''' Запись идентификации нормативной базы
        ''' </summary>
        Public Class StdID : Inherits Record
            ''' <summary>Расшифровка обозначения нормативной базы</summary>
            Public Name As String
            ''' <summary>
            ''' ProgName and ProgVers start empty rather than Nothing, so they hold a string even if
            ''' the loader sets neither.
            ''' </summary>
            Public ProgName As String = String.Empty
            Public ProgVers As String = String.Empty
            Friend Shared FieldNames() As String = New String() {"Код записи", "Наименование и версия стандарта", _
             "Наименование программы", "Версия программы"}

            ''' <summary>
            ''' Only the record-code column has a lookup; the standard's name and the program data
            ''' are free text.
            ''' </summary>
            Friend Shared FieldAllowedValues() As FieldAllowedValues = New FieldAllowedValues() {New LineCodeValues}

            ''' <summary>
            ''' Calls the Loader's Init(StdID, Object) overload when a loader is given. Otherwise
            ''' Name stays unset.
            ''' </summary>
            Public Sub New(ByVal initializer As Loader, ByVal data As Object)
                MyBase.New(RecordType.StdID)
                If Not initializer Is Nothing Then initializer.Init(Me, data)
            End Sub
            Public Sub New()
                MyBase.New(RecordType.StdID)
            End Sub
        End Class
    End Class
End Namespace

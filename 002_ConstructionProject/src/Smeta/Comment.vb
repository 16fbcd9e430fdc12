Namespace Smeta
    Partial Class ARPSScheme
        ''' <summary> Аннотация для документа
        ''' </summary>
        Public Class Comment : Inherits Record
            ''' <summary>Текст аннтации</summary>
            Public pe As String
            ''' <summary>
            ''' There are two captions, record code and comment text, but FieldAllowedValues holds
            ''' only the record-code lookup because the text is free.
            ''' </summary>
            Friend Shared FieldNames() As String = {"Код записи", "Комментарий"}
            Friend Shared FieldAllowedValues() As FieldAllowedValues = New FieldAllowedValues() {New LineCodeValues}
            ''' <summary>
            ''' Calls the Loader's Init(Comment, Object) overload to fill pe from data. Without a
            ''' loader, pe stays unset.
            ''' </summary>
            Public Sub New(ByVal initializer As Loader, ByVal data As Object)
                MyBase.New(RecordType.Comment)
                If Not initializer Is Nothing Then initializer.Init(Me, data)
            End Sub
        End Class
    End Class
End Namespace

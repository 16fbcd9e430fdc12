Namespace Smeta
    Partial Class ARPSScheme
        ''' <summary>
        ''' <para>
        ''' Заголовок раздела 
        ''' </para>
        ''' </summary>
        Class Chapter
            Inherits Record
            ''' <summary>Уровень заголовка раздела</summary>
            Public Level As Short
            ''' <summary>Номер раздела</summary>
            Public Number As String
            ''' <summary>Наименование раздела</summary>
            Public Name As String
            ''' <summary>
            ''' <para> Уникальный код задания в ПО "АС УАВР"; используется в УП для обозначения
            ''' заголовка раздела или подраздела </para> 
            ''' </summary>
            Public UASTS_ID As String
            ''' <summary>
            ''' <para>
            ''' Уникальный код задания в ПО "АС УАВР"; используется в УП для обозначения заголовка
            ''' раздела, в который вложен этот раздел или подраздел.
            ''' </para>
            ''' </summary>
            Public UASTS_ParentID As String
            ''' <summary>  
            ''' <para>
            ''' Значение равно 1, если заголовок является заголовком раздела; равно 0, если
            ''' заголовок является подразделом. Для раздела заголовк в документе МУАУ-«ГРАНД» это
            ''' поле должно принимать значение равное 1.
            ''' </para>
            ''' </summary>
            Public UASTS_Glava As Short
            Friend Shared FieldNames() As String = {"Код записи", "Уровень заголовка", "Номер раздела", "Наименование раздела"}
            Friend Shared FieldAllowedValues() As FieldAllowedValues = {New LineCodeValues}
            Public Sub New(ByVal initializer As Loader, ByVal data As Object)
                MyBase.New(RecordType.Chapter)
                If Not initializer Is Nothing Then initializer.Init(Me, data)
            End Sub
            Public Sub New()
                MyBase.New(RecordType.Chapter)
            End Sub
        End Class
    End Class
End Namespace

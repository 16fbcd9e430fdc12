Public Interface IField
    Property FieldName As String
End Interface

''' <summary>
''' Day is 0, which is also the value of an unset TimeIntervals. Week is 1 and Month is 2.
''' </summary>
Public Enum TimeIntervals As Integer
    Day = 0
    Week
    Month
End Enum

''' <summary>
''' Numbering starts at 1, so 0 matches no form.
''' </summary>
Public Enum TypeUnloadingEnum As Integer
    'полная форма накладной
    FullForm = 1

    'ответственная форма накладной
    ResponsibleForm

    'форма накладной для поставщиков
    ResourceForm
End Enum

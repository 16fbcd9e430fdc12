' Wraps one object record by id. Each getter first reruns TObjects_Get with the current id and
' name fields. Setters therefore change only what the next reload is given, and nothing here
' writes back to the database.
Imports UltraXLS
Public Class TObjectProps
    Private spAdapter As New dsSmetaSSTableAdapters.SPAdapter
    Sub New(ByVal TObjectId As Integer)
        _Id = TObjectId
        spAdapter.Connection = db
    End Sub

    Private _Id As Integer = -1
    Property Id() As Integer
        Get
            GetProps()
            Return _Id
        End Get
        Set(ByVal value As Integer)
            _Id = value
        End Set
    End Property

    Private _Name As String = String.Empty
    Property Name() As String
        Get
            GetProps()
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Private Sub GetProps()
        spAdapter.TObjects_Get(_Id, _Name)
    End Sub

End Class

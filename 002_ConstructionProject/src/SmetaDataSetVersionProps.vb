' Reads a data-set version's properties on demand. The constructor only stores the id and sets the
' connection. Every property getter first calls GetProps, which passes all the backing fields to
' the procedure so they can be filled. This makes each read a database round trip that returns
' current values.
Imports UltraXLS
Public Class SmetaDataSetVersionProps
    Private spAdapter As New dsSmetaSSTableAdapters.SPAdapter
    Enum eQuantum
        None = 0
        Day = 1
        Week = 2
        Month = 3
        Quarter = 4
        Year = 5
    End Enum

    Private _Id As Integer = -1

    Private _Name As String = String.Empty

    ''' <summary>
    ''' Date.Now is only a default from construction time and matters only until GetProps fills the
    ''' field.
    ''' </summary>
    Private _KrossDate As Date = Date.Now

    Private _Quantum As Integer = 0

    Private _TObjectId As Integer = -1

    Private _Version As Integer = 0

    Private Sub GetProps()
        spAdapter.SmetaDataSetVersion_GetProps(_Id,
                                   _Name,
                                   _KrossDate,
                                   _Quantum,
                                   _TObjectId,
                                   _Version
                                   )
    End Sub

    ReadOnly Property Id() As Integer
        Get
            GetProps()
            Return _Id
        End Get
    End Property


    ReadOnly Property Name() As String
        Get
            GetProps()
            Return _Name
        End Get
    End Property

    ReadOnly Property KrossDate() As Date
        Get
            GetProps()
            Return _KrossDate
        End Get
    End Property

    ReadOnly Property Quantum() As eQuantum
        Get
            GetProps()
            ' The stored integer is converted to eQuantum on return, so a value outside 0 to 5
            ' comes back as an undefined enum value rather than an error.
            Return _Quantum
        End Get
    End Property

    ReadOnly Property TObjectId() As Integer
        Get
            GetProps()
            Return _TObjectId
        End Get
    End Property

    ReadOnly Property Version() As Integer
        Get
            GetProps()
            Return _Version
        End Get
    End Property

    Sub New(ByVal SmetaDataSetVersionId As Integer)
        _Id = SmetaDataSetVersionId
        spAdapter.Connection = db
    End Sub
End Class

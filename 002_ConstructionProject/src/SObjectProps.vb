Imports UltraXLS
Public Class SObjectProps
    Private _Id As Integer = -1
    Private _Code As String = String.Empty
    Private _Name As String = String.Empty
    Private _SCode As String = String.Empty
    Private _ParentId As Integer = -1
    Private TObjectID As Integer = 0
    Private PjCode As String = String.Empty
    Private PjPath As String = String.Empty
    Private _ProjectCode As String = String.Empty
    Private spAdapter As New dsSmetaSSTableAdapters.SPAdapter
    ''' <summary>
    ''' Builds the object and, for a positive Id, fills its fields from the stored record in one
    ''' adapter call.
    ''' </summary>
    Sub New(ByVal Id As Integer)
        _Id = Id
        ' The load below and Update both run over this shared connection, so it must be assigned
        ' before the call.
        spAdapter.Connection = db
        ' An Id of zero or less skips loading, so every field keeps its default.
        If _Id > 0 Then
            ' The fields are passed as targets for the loaded values; TObjectID, PjCode and PjPath
            ' are filled here but are not exposed by any property.
            spAdapter.SObjects_GetSObjectNameAndCode(_Id,
                                               _Name,
                                               _Code,
                                               _SCode,
                                               _ParentId,
                                               TObjectID,
                                               PjCode,
                                               PjPath
                                               )
            ' Update sends _ProjectCode rather than PjCode, so this copy carries the loaded
            ' project code into each save.
            _ProjectCode = PjCode
        End If

    End Sub

    ''' <summary>
    ''' Writes the current field values under _Id; no property changes _ProjectCode, so it always
    ''' holds what the constructor loaded.
    ''' </summary>
    Sub Update()
        ' SCode is not sent, so changes to it are not saved.
        spAdapter.SObjects_Update(_Id, _Name, _Code, _ParentId, _ProjectCode)
    End Sub

    ''' <summary>
    ''' Setting Id changes which record Update writes to, but loads nothing and keeps the other
    ''' fields.
    ''' </summary>
    Property Id As Integer
        Get
            Return _Id
        End Get
        Set(ByVal value As Integer)
            _Id = value
        End Set
    End Property

    ''' <summary>
    ''' Setters change only this instance until Update is called.
    ''' </summary>
    Property Code As String
        Get
            Return _Code
        End Get
        Set(ByVal value As String)
            _Code = value
        End Set
    End Property

    Property Name As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Property SCode As String
        Get
            Return _SCode
        End Get
        Set(ByVal value As String)
            _SCode = value
        End Set
    End Property

    Property ParentId As Integer
        Get
            Return _ParentId
        End Get
        Set(ByVal value As Integer)
            _ParentId = value
        End Set
    End Property

End Class

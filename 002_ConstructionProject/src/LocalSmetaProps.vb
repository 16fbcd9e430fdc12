' Holds one local estimate record loaded by id. The constructor makes one adapter call that is
' passed every backing field, from the number and name to the update status, so the fields are
' filled from the database up front. Most properties just return those fields. AlgId, ProjectCode,
' SSSmetaId and UpdateStatus can be changed in memory and are written back only when Save is
' called. AlgName and SSSmeta instead query again on each read, using whatever algorithm or
' summary-estimate id the object holds at that moment.
Imports UltraXLS
Public Class LocalSmetaProps
    Private spAdapter As New dsSmetaSSTableAdapters.SPAdapter
    Sub New(ByVal Id As Integer)
        _Id = Id
        ' The adapter needs its connection before the load call on the next line runs.
        spAdapter.Connection = db
        ' Field initializers run at the start of the constructor, before this call, so the -1 and
        ' empty defaults are replaced by the loaded values rather than overwriting them.
        spAdapter.LocalSmeta_GetById(Id,
                               _No,
                               _Name,
                               _ArchNum,
                               _ProjCode,
                               _AlgId,
                               _AlgName,
                               _IsSmetaCorrect,
                               _ErrorText,
                               _SSSmetaId,
                               _UpdateStatus
                               )
    End Sub

    Private _Id As Integer = -1
    ReadOnly Property Id() As Integer
        Get
            Return _Id
        End Get
    End Property

    Private _No As String = String.Empty
    ReadOnly Property No() As String
        Get
            Return _No
        End Get
    End Property

    Private _Name As String = String.Empty
    ReadOnly Property Name() As String
        Get
            Return _Name
        End Get
    End Property

    Private _ArchNum As String = String.Empty
    ReadOnly Property ArchNum() As String
        Get
            Return _ArchNum
        End Get
    End Property


    Private _AlgId As Integer = -1
    Property AlgId() As Integer
        Get
            Return _AlgId
        End Get
        Set(ByVal value As Integer)
            _AlgId = value
        End Set
    End Property

    Private _AlgName As String = String.Empty
    ReadOnly Property AlgName() As String
        Get
            ' The name is looked up again on every read from the current _AlgId, so after AlgId is
            ' set it already reflects the new algorithm, even before Save.
            spAdapter.ConsolidationAlgorithms_GetById(_AlgId, _AlgName)
            Return _AlgName
        End Get
    End Property

    Private _ProjCode As String = String.Empty
    Property ProjectCode() As String
        Get
            Return _ProjCode
        End Get
        Set(ByVal value As String)
            _ProjCode = value
        End Set
    End Property

    Private _IsSmetaCorrect As Boolean = False
    ReadOnly Property IsSmetaCorrect() As Boolean
        Get
            Return _IsSmetaCorrect
        End Get
    End Property

    Private _ErrorText As String = String.Empty
    ReadOnly Property ErrorText() As String
        Get
            Return _ErrorText
        End Get
    End Property

    Private _SSSmetaId As Integer = -1
    Property SSSmetaId() As Integer
        Get
            Return _SSSmetaId
        End Get
        Set(ByVal value As Integer)
            _SSSmetaId = value
        End Set
    End Property

    Private _UpdateStatus As UpdateStatuses = UpdateStatuses.None
    Property UpdateStatus() As UpdateStatuses
        Get
            Return _UpdateStatus
        End Get
        Set(ByVal value As UpdateStatuses)
            _UpdateStatus = value
        End Set
    End Property

    ReadOnly Property SSSmeta() As Smeta.SmetaProps
        Get
            ' A new SmetaProps is built on every access, so a caller that keeps one will not see
            ' later changes to SSSmetaId.
            Return New Smeta.SmetaProps(_SSSmetaId)
        End Get
    End Property

    Sub Save()
        ' Only the id and the four writable values are sent; number, name, archive number,
        ' correctness and error text are never written from here.
        spAdapter.LocalSmeta_Update(_Id, _ProjCode, _AlgId, _SSSmetaId, _UpdateStatus)
    End Sub
End Class

' Exposes read-only details of one estimate chosen by id and loads them on demand through
' SPAdapter calls, which receive the backing fields as output arguments. The constructor stores
' the id and points the adapter at the shared database connection before any getter can run. Some
' properties keep their value after the first load, while others query again on every read.
Option Explicit On

Imports ConstructionProject.dsSmetaSSTableAdapters

Namespace Smeta
    Public Class SmetaProps
        Private spAdapter As New SPAdapter

        Private _Id As Integer = -1
        Private _ArchNum As String = String.Empty
        Private _Name As String = String.Empty
        ''' <summary>
        ''' A value of -1 means the local id is not loaded yet. The LocalSmetaId getter queries
        ''' again for as long as the field stays -1.
        ''' </summary>
        Private _LocalSmetaId As Integer = -1
        Private _IsSmetaCorrect As Boolean = False
        Private _ErrorText As String = String.Empty
        Private _ProjectCode As String = String.Empty
        Private _ProjectPath As String = String.Empty
        Private _Version As String = String.Empty
        Private _Justification As String = String.Empty

        Public Sub New(SmetaId As Integer)
            _Id = SmetaId
            spAdapter.Connection = UltraXLS.CommonMisc.db
        End Sub


        Public ReadOnly Property Id() As Integer
            Get
                Return _Id
            End Get
        End Property

        Public ReadOnly Property ArchNum() As String
            Get
                ' ArchNum, Name and Justification come from one call, and an empty _Name means
                ' that call has not run. If the stored name is itself empty, the call repeats on
                ' every read.
                If String.IsNullOrEmpty(_Name) Then spAdapter.Smeta_GetProps(_Id, _ArchNum, _Name, _Justification)
                Return _ArchNum
            End Get
        End Property

        Public ReadOnly Property Name() As String
            Get
                If String.IsNullOrEmpty(_Name) Then spAdapter.Smeta_GetProps(_Id, _ArchNum, _Name, _Justification)
                Return _Name
            End Get
        End Property

        Public ReadOnly Property LocalSmetaId() As Integer
            Get
                If _LocalSmetaId = -1 Then spAdapter.Smeta_GetLocalSmetaId(_Id, _LocalSmetaId)
                Return _LocalSmetaId
            End Get
        End Property

        Public ReadOnly Property IsSmetaCorrect() As Boolean
            Get
                ' Only a false result is checked again, so a true result is kept from then on. The
                ' check passes LocalSmetaId, which may run its own load first.
                If Not _IsSmetaCorrect Then spAdapter.IsSmetaCorrect(LocalSmetaId, _IsSmetaCorrect, _ErrorText)
                Return _IsSmetaCorrect
            End Get
        End Property

        Public ReadOnly Property ErrorText() As String
            Get
                ' Shares the check with IsSmetaCorrect, so after a true result this text is no
                ' longer refreshed.
                If Not _IsSmetaCorrect Then spAdapter.IsSmetaCorrect(LocalSmetaId, _IsSmetaCorrect, _ErrorText)
                Return _ErrorText
            End Get
        End Property

        Public ReadOnly Property ProjectPath() As String
            Get
                ' Nothing is kept between reads, so reading both ProjectPath and ProjectCode makes
                ' two identical calls.
                spAdapter.Smeta_ProjectBySmetaId(_Id, _ProjectCode, _ProjectPath)
                Return _ProjectPath
            End Get
        End Property

        Public ReadOnly Property ProjectCode() As String
            Get
                spAdapter.Smeta_ProjectBySmetaId(_Id, _ProjectCode, _ProjectPath)
                Return _ProjectCode
            End Get
        End Property

        Public ReadOnly Property Version() As String
            Get
                ' Fetched again on every read.
                spAdapter.Smeta_GetVersion(_Id, _Version)
                Return _Version
            End Get
        End Property

        Public ReadOnly Property Justification() As String
            Get
                If String.IsNullOrEmpty(_Name) Then spAdapter.Smeta_GetProps(_Id, _ArchNum, _Name, _Justification)
                Return _Justification
            End Get
        End Property

    End Class
End Namespace

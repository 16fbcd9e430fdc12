' Holds one error log entry and moves entries to and from the database through stored procedures
' on the shared connection CommonMisc.db. GetList reads entries into a BindingList and writes the
' read-only DateCreate and UserLogin straight into their backing fields, since neither property
' has a setter. An entry built from an exception takes its message and its full text. Save sends
' only those two messages to the insert procedure.
Imports Common
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class XlsErrorLog
    Private _id As Integer
    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to the moment the object is built. GetList replaces it only when the row's date is
    ''' not DB null.
    ''' </summary>
    Private _dateCreate As Date = Date.Now
    Public ReadOnly Property DateCreate() As Date
        Get
            Return _dateCreate
        End Get
    End Property
    Private _shortMessage As String
    Public Property ShortMessage() As String
        Get
            Return _shortMessage
        End Get
        Set(ByVal value As String)
            _shortMessage = value
        End Set
    End Property
    Private _fullMessage As String
    Public Property FullMessage() As String
        Get
            Return _fullMessage
        End Get
        Set(ByVal value As String)
            _fullMessage = value
        End Set
    End Property
    ''' <summary>
    ''' Starts empty and is filled only by GetList. Save never sends it.
    ''' </summary>
    Private _userLogin As String = ""
    Public ReadOnly Property UserLogin() As String
        Get
            Return _userLogin
        End Get
    End Property

    Public Sub New()

    End Sub
    Public Sub New(ByVal ex As Exception)
        ShortMessage = ex.Message
        FullMessage = ex.ToString
    End Sub

    ''' <summary>
    ''' isAll goes straight to the procedure's IsAll parameter. Any failure is shown through
    ''' ErrorMessage.Show instead of being thrown, and the rows added before the failure are still
    ''' returned, so the caller can get a partial or empty list.
    ''' </summary>
    Public Shared Function GetList(Optional ByVal isAll As Boolean = False) As BindingList(Of XlsErrorLog)
        Dim result As New BindingList(Of XlsErrorLog)
        Try
            Dim comm As New SqlCommand("xls.ErrorLog_Select", CommonMisc.db)
            comm.CommandType = CommandType.StoredProcedure
            comm.Parameters.AddWithValue("IsAll", isAll)
            Dim dr As SqlDataReader = comm.ExecuteReader

            Do While dr.Read
                Dim item As New XlsErrorLog
                ' The implicit conversion fails on a DB null Id, which ends loading at that row
                ' through the catch below.
                item.Id = dr("Id")
                item.ShortMessage = dr("ShortMessage").ToString
                item.FullMessage = dr("FullMessage").ToString
                item._userLogin = dr("UserLogin").ToString
                If Not IsDBNull(dr("DateCreate")) Then item._dateCreate = dr("DateCreate")
                result.Add(item)
            Loop
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Id, DateCreate and UserLogin are not sent. The empty catch drops any failure without a
    ''' message, unlike GetList.
    ''' </summary>
    Public Sub Save()
        Try
            Dim comm As New SqlCommand("xls.ErrorLog_Insert", CommonMisc.db)
            comm.CommandType = CommandType.StoredProcedure
            comm.Parameters.AddWithValue("ShortMessage", ShortMessage)
            comm.Parameters.AddWithValue("FullMessage", FullMessage)

            comm.ExecuteNonQuery()
        Catch ex As Exception

        End Try
    End Sub

End Class

' Holds one row returned for a form and scheme pair: a code, a name, a path and a selection flag.
' GetList runs the select procedure with both ids on CommonMisc.db and collects the rows into a
' BindingList for binding. Login has a property, but GetList never fills it, so it stays Nothing
' for loaded rows.
Imports Common
Imports System.ComponentModel

Public Class XlsFormUser
    Private _code As String
    Public Property Code() As String
        Get
            Return _code
        End Get
        Set(ByVal value As String)
            _code = value
        End Set
    End Property
    Private _name As String
    Public Property Name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property
    Private _login As String
    Public Property Login() As String
        Get
            Return _login
        End Get
        Set(ByVal value As String)
            _login = value
        End Set
    End Property
    Private _path As String
    Public Property Path() As String
        Get
            Return _path
        End Get
        Set(ByVal value As String)
            _path = value
        End Set
    End Property
    Private _isSelected As Boolean
    Public Property IsSelected() As Boolean
        Get
            Return _isSelected
        End Get
        Set(ByVal value As Boolean)
            _isSelected = value
        End Set
    End Property

    ''' <summary>
    ''' Failures are shown through ErrorMessage.Show, not thrown. Rows read before a failure stay in
    ''' the returned list, and a failure before the first read gives an empty list.
    ''' </summary>
    Public Shared Function GetList(ByVal formId As Integer, ByVal schemeId As Integer) As BindingList(Of XlsFormUser)
        Dim result As New BindingList(Of XlsFormUser)
        Try
            Dim comm As New SqlClient.SqlCommand("xls.FormUser_SelectById", CommonMisc.db)
            comm.CommandType = CommandType.StoredProcedure
            comm.Parameters.AddWithValue("FormId", formId)
            comm.Parameters.AddWithValue("SchemeId", schemeId)
            Dim dr As SqlClient.SqlDataReader = comm.ExecuteReader

            Do While dr.Read
                Dim item As New XlsFormUser
                item.Code = dr("Code").ToString
                item.Name = dr("Name").ToString
                item.Path = dr("Path").ToString
                ' IsSelected is converted implicitly, so a DB null here fails and ends loading at
                ' this row.
                item.IsSelected = dr("IsSelected")
                result.Add(item)
            Loop
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return result
    End Function

End Class

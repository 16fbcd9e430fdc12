' Loads every row returned by the xls.Role_SelectAll stored procedure into a bindable list of
' roles, each holding an id, name and description. GetList runs the command on the shared
' connection CommonMisc.db.
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class XlsRole
    Private _id As Integer
    Private _name As String
    Private _description As String

    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(value As Integer)
            _id = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return _name
        End Get
        Set(value As String)
            _name = value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return _description
        End Get
        Set(value As String)
            _description = value
        End Set
    End Property

    Public Shared Function GetList() As BindingList(Of XlsRole)
        Dim list As New BindingList(Of XlsRole)
        Dim dr As SqlDataReader
        Dim cmd As New SqlCommand("xls.Role_SelectAll", CommonMisc.db)

        Try
            cmd.CommandType = CommandType.StoredProcedure
            dr = cmd.ExecuteReader()
            While dr.Read
                ' Id is cast directly, so a database null there throws and ends the read. Name and
                ' Description go through ToString, which turns a null into an empty string.
                Dim role As New XlsRole With {
                    .Id = CType(dr("Id"), Integer),
                    .Name = dr("Name").ToString(),
                    .Description = dr("Description").ToString()
                }
                list.Add(role)
            End While
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        ' After any failure the error is shown and the roles read so far are returned, so callers
        ' get a partial or empty list instead of an exception.
        Return list
    End Function

End Class

' Holds one parent-to-child field pair of a link: the ids of both fields and their display names.
' GetList reads the pairs of one link through a stored procedure on CommonMisc.db. XlsLinks uses
' it to fill its lazy FieldList and serializes that list to XML on save. The public read/write
' properties here are what XmlSerializer writes, so renaming or removing one changes the XML sent
' to the database.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Common

Public Class XlsLinksFields

    Private _id As Integer
    Private _linkId As Integer
    Private _parentFieldId As Integer
    Private _parentFieldName As String
    Private _childFieldId As Integer
    Private _childFieldName As String

    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
    Public Property LinkId() As Integer
        Get
            Return _linkId
        End Get
        Set(ByVal value As Integer)
            _linkId = value
        End Set
    End Property

    Public Property ParentFieldId() As Integer
        Get
            Return _parentFieldId
        End Get
        Set(ByVal value As Integer)
            _parentFieldId = value
        End Set
    End Property

    Public Property ChildFieldId() As Integer
        Get
            Return _childFieldId
        End Get
        Set(ByVal value As Integer)
            _childFieldId = value
        End Set
    End Property

    Public Property ParentFieldName() As String
        Get
            Return _parentFieldName
        End Get
        Set(ByVal value As String)
            _parentFieldName = value
        End Set
    End Property

    Public Property ChildFieldName() As String
        Get
            Return _childFieldName
        End Get
        Set(ByVal value As String)
            _childFieldName = value
        End Set
    End Property

    ''' <summary>
    ''' Failures are shown through ErrorMessage.Show, and whatever was read before them is returned,
    ''' which can be an empty list.
    ''' </summary>
    Public Shared Function GetList(ByVal linkId As Integer) As BindingList(Of XlsLinksFields)
        Dim result As New BindingList(Of XlsLinksFields)
        Try
            Dim comm As New SqlCommand("xls.LinkFields_GetByLinkId", CommonMisc.db)
            comm.CommandType = CommandType.StoredProcedure
            comm.Parameters.AddWithValue("LinkId", linkId)
            Dim dr As SqlDataReader = comm.ExecuteReader

            Do While dr.Read
                Dim item As New XlsLinksFields
                item.Id = dr("Id")
                ' LinkId comes from the argument, not from the row, so every returned item carries
                ' the id that was asked for.
                item.LinkId = linkId
                item.ParentFieldId = dr("ParentFieldId")
                ' The names come from the alias columns, not from the field names. ToString turns
                ' a DB null into an empty string, while the id columns above fail on a DB null.
                item.ParentFieldName = dr("ParentFieldAlias").ToString
                item.ChildFieldId = dr("ChildFieldId")
                item.ChildFieldName = dr("ChildFieldAlias").ToString
                result.Add(item)
            Loop
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return result
    End Function


End Class

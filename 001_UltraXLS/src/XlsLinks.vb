' Models a link between a parent table and a child table together with its list of field pairs,
' stored through stored procedures on CommonMisc.db. GetList loads only the link headers.
' FieldList is loaded from XlsLinksFields.GetList the first time it is read when the link has a
' positive Id, and starts empty otherwise. Save serializes FieldList to XML and sends it with the
' header in one call, choosing update or insert by Id. It also turns a non-empty ErrorMessage
' output into an error. Every method here reports failures through ErrorMessage.Show instead of
' throwing.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml.Serialization
Imports Common

Public Class XlsLinks


    Private _id As Integer
    Private _parentTableId As Integer
    Private _parentTableName As String
    Private _childTableId As Integer
    Private _childTableName As String

    ''' <summary>
    ''' Nothing until FieldList is first read or set.
    ''' </summary>
    Private _fieldList As BindingList(Of XlsLinksFields)

    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
    Public Property ParentTableId() As Integer
        Get
            Return _parentTableId
        End Get
        Set(ByVal value As Integer)
            _parentTableId = value
        End Set
    End Property

    Public Property ParentTableName() As String
        Get
            Return _parentTableName
        End Get
        Set(ByVal value As String)
            _parentTableName = value
        End Set
    End Property

    Public Property ChildTableId() As Integer
        Get
            Return _childTableId
        End Get
        Set(ByVal value As Integer)
            _childTableId = value
        End Set
    End Property

    Public Property ChildTableName() As String
        Get
            Return _childTableName
        End Get
        Set(ByVal value As String)
            _childTableName = value
        End Set
    End Property

    ''' <summary>
    ''' Once loaded, the list is cached, so later database changes are not seen until the setter
    ''' replaces it. Setting Nothing makes the next read load again. An Id of 0 or less gives a
    ''' fresh empty list that is kept for later edits.
    ''' </summary>
    Public Property FieldList() As BindingList(Of XlsLinksFields)
        Get
            If _fieldList Is Nothing Then
                If _id > 0 Then
                    _fieldList = XlsLinksFields.GetList(_id)
                Else
                    _fieldList = New BindingList(Of XlsLinksFields)
                End If
            End If
            Return _fieldList
        End Get
        Set(ByVal value As BindingList(Of XlsLinksFields))
            _fieldList = value
        End Set
    End Property

    ''' <summary>
    ''' Only header columns are read, and the table names go through ToString, so a DB null name
    ''' becomes an empty string. FieldList stays unloaded until it is read.
    ''' </summary>
    Public Shared Function GetList() As BindingList(Of XlsLinks)
        Dim result As New BindingList(Of XlsLinks)
        Try
            Dim comm As New SqlCommand("xls.Links_Select", CommonMisc.db)
            comm.CommandType = CommandType.StoredProcedure
            Dim dr As SqlDataReader = comm.ExecuteReader

            Do While dr.Read
                Dim item As New XlsLinks
                item.Id = dr("Id")
                item.ParentTableId = dr("ParentTableId")
                item.ChildTableId = dr("ChildTableId")
                item.ParentTableName = dr("ParentTableName").ToString
                item.ChildTableName = dr("ChildTableName").ToString
                result.Add(item)
            Loop
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Identifies the tables by name, not by id, and reads nothing back.
    ''' </summary>
    Public Shared Sub InsertTs(ByVal parentTableName As String, ByVal childTableName As String)
        Try
            Dim comm As New SqlCommand("xls.Links_InsertTS", CommonMisc.db)
            comm.CommandType = CommandType.StoredProcedure
            comm.Parameters.AddWithValue("ParentTableName", parentTableName)
            comm.Parameters.AddWithValue("ChildTableName", childTableName)
            comm.ExecuteNonQuery()
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Сохранить текущую связь
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Save()
        Try
            Dim xmlSerializer As XmlSerializer
            ' Reading FieldList during serialization triggers the lazy load for a saved link whose
            ' list was never opened, so its stored pairs are sent back instead of an empty list.
            Dim strWriter As StringWriter = New StringWriter()

            xmlSerializer = New XmlSerializer(GetType(BindingList(Of XlsLinksFields)))
            xmlSerializer.Serialize(strWriter, FieldList)

            Dim sql As String
            ' For example, Id 5 selects Links_Update and Id 0 selects Links_Insert. Id is sent in
            ' both cases. No new Id is read back after an insert, so the object keeps Id 0, and
            ' another Save inserts again.
            sql = IIf(Id > 0, "xls.Links_Update", "xls.Links_Insert")

            Dim comm As New SqlCommand(sql, CommonMisc.db)
            comm.CommandType = CommandType.StoredProcedure
            comm.Parameters.AddWithValue("Id", Id)
            comm.Parameters.AddWithValue("ParentTableId", ParentTableId)
            comm.Parameters.AddWithValue("ChildTableId", ChildTableId)
            ' The serialized text travels as a typed Xml parameter holding the whole pair list.
            comm.Parameters.Add("FieldList", SqlDbType.Xml).Value = strWriter.ToString

            ' The procedure reports problems through this output text of up to 1000 characters
            ' instead of raising them.
            Dim errors As New SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000)
            errors.Direction = ParameterDirection.Output
            comm.Parameters.Add(errors)

            ' Output parameter values are only available after the reader is closed, so Close must
            ' come before errors.Value is read.
            Dim dr As SqlDataReader = comm.ExecuteReader
            dr.Close()
            strWriter.Close()
            ' A non-empty message is raised as an Exception so that it reaches the same catch and
            ' display as other failures.
            If Not String.IsNullOrEmpty(errors.Value) Then
                Throw New Exception(errors.Value)
            End If
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Id is sent as LinkId, so an unsaved link sends 0.
    ''' </summary>
    Public Sub Delete()
        Try
            Dim comm As New SqlCommand("xls.Links_Delete", CommonMisc.db)
            comm.CommandType = CommandType.StoredProcedure
            comm.Parameters.AddWithValue("LinkId", Id)

            Dim dr As SqlDataReader = comm.ExecuteReader
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

End Class

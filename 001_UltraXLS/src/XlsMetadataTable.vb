' Describes a metadata table definition and moves it between the database and callers. Each loader
' runs a stored procedure and maps every row through ConvertReaderToClass, so the
' column-to-property rules live in one place. Save sends the table's own properties together with
' its field list and field references as XML, choosing insert or update by Id. A procedure error
' message counts as a failure in both Save and Delete, but Delete shows it in a message box.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.IO
Imports System.Xml.Serialization
Imports System.Collections.Generic


Public Class XlsMetadataTable

#Region " Public Properties "

    Public Property Id() As Int32
        Property AliasTable() As String
        Property ViewName() As String
        Property RefreshTable() As String
        Property KeyFieldId() As Int32
        Property ResFieldId() As Int32
        Property ResponsFieldId() As Int32
        Property IsParentChild() As Boolean
        Property OutlineCode() As String
        Property IsTimeScale() As Boolean
        Property TypeId() As Int32
        Property IsSysTable() As Boolean

#End Region

#Region " Select "


    ''' <summary>
    ''' md is sent as its enum member name; for example, TableTypeEnum.None becomes the string
    ''' "None". masterTableId is passed as given, with 0 by default. Rows read before an error are
    ''' still returned.
    ''' </summary>
    Public Shared Function GetList(Optional ByVal md As TableTypeEnum = TableTypeEnum.None, _
                                   Optional ByVal masterTableId As Integer = 0) As BindingList(Of XlsMetadataTable)
        Dim mc As BindingList(Of XlsMetadataTable) = New BindingList(Of XlsMetadataTable)

        Try
            Dim cmd As New SqlCommand("xls.Metadata_Table_SelectAll", db)
            cmd.Parameters.AddWithValue("TypeTable", md.ToString())
            cmd.Parameters.AddWithValue("MasterTableId", masterTableId)
            cmd.CommandType = CommandType.StoredProcedure

            Dim reader As SqlDataReader = cmd.ExecuteReader()
            While (reader.Read())
                mc.Add(ConvertReaderToClass(reader))
            End While

        Catch ex As Exception

            ErrorMessage.Show(ex)

        End Try

        Return mc
    End Function

    ''' <summary>
    ''' Same shape as GetList but without parameters. An error leaves a partial list.
    ''' </summary>
    Public Shared Function GetResTableList() As BindingList(Of XlsMetadataTable)
        Dim list As BindingList(Of XlsMetadataTable) = New BindingList(Of XlsMetadataTable)

        Try
            Dim cmd As New SqlCommand("xls.Metadata_Table_SelectResTable", db)
            cmd.CommandType = CommandType.StoredProcedure

            Dim reader As SqlDataReader = cmd.ExecuteReader()

            While reader.Read()

                list.Add(ConvertReaderToClass(reader))
            End While

        Catch ex As Exception

            ErrorMessage.Show(ex)

        End Try

        Return list
    End Function

    ''' <summary>
    ''' Always returns an instance. When no row matches, it is a blank one with Id 0. If several
    ''' rows come back, the last one wins, because each pass overwrites md.
    ''' </summary>
    Public Shared Function GetById(ByVal id As Integer) As XlsMetadataTable
        Dim md As New XlsMetadataTable

        Try
            Dim cmd As New SqlCommand("xls.Metadata_Table_SelectById", db)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("Id", id)

            Dim reader As SqlDataReader = cmd.ExecuteReader()
            While (reader.Read())
                md = ConvertReaderToClass(reader)
            End While

        Catch ex As Exception

            ErrorMessage.Show(ex)

        End Try

        Return md
    End Function

    ''' <summary>
    ''' Follows the same rules as GetById, with the id sent as TableId. No matching row yields a
    ''' blank instance with Id 0.
    ''' </summary>
    Public Shared Function GetChildtable(ByVal id As Integer) As XlsMetadataTable
        Dim md As New XlsMetadataTable

        Try
            Dim cmd As New SqlCommand("xls.Metadata_Table_SelectChild", db)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("TableId", id)

            Dim reader As SqlDataReader = cmd.ExecuteReader()
            While reader.Read()
                md = ConvertReaderToClass(reader)
            End While

        Catch ex As Exception

            ErrorMessage.Show(ex)

        End Try

        Return md
    End Function

#End Region

#Region " Save "

    ''' <summary>
    ''' Both lists are serialized whole to XML. The three name arguments go as separate parameters
    ''' alongside the numeric field ids held on the object.
    ''' </summary>
    Public Function Save(ByVal fieldList As BindingList(Of XlsMetadataFields), _
                         ByVal fieldRefList As List(Of FieldReference), _
                         ByVal fieldKeyName As String, _
                         ByVal fieldResName As String, _
                         ByVal fieldResponsName As String) As Boolean
        Try

            Dim xmlListField As New StringWriter()
            Dim xmlListFiledRef As New StringWriter()
            Dim xmlSerializerField As New XmlSerializer(GetType(BindingList(Of XlsMetadataFields)))
            Dim xmlSerializerFieldRef As New XmlSerializer(GetType(List(Of FieldReference)))

            xmlSerializerField.Serialize(xmlListField, fieldList)
            xmlSerializerFieldRef.Serialize(xmlListFiledRef, fieldRefList)

            ' Id above 0 updates, and anything else inserts. No output id is read here, so Id
            ' keeps its value after an insert.
            Dim cmdText As String = IIf(Me.Id > 0, "xls.Metadata_Table_Update", "xls.Metadata_Table_Insert")
            Dim cmd As New SqlCommand(cmdText, db)
            cmd.CommandType = CommandType.StoredProcedure

            cmd.Parameters.AddWithValue("Id", Me.Id)
            cmd.Parameters.AddWithValue("Alias", Me.AliasTable)
            cmd.Parameters.AddWithValue("ViewName", Me.ViewName)
            cmd.Parameters.AddWithValue("RefreshTable", Me.RefreshTable)
            cmd.Parameters.AddWithValue("KeyFieldId", Me.KeyFieldId)
            cmd.Parameters.AddWithValue("ResFieldId", Me.ResFieldId)
            cmd.Parameters.AddWithValue("ResponsFieldId", Me.ResponsFieldId)
            cmd.Parameters.AddWithValue("FieldKeyName", fieldKeyName)
            cmd.Parameters.AddWithValue("FieldResName", fieldResName)
            cmd.Parameters.AddWithValue("FieldResponsName", fieldResponsName)
            cmd.Parameters.AddWithValue("IsParentChild", Me.IsParentChild)
            cmd.Parameters.AddWithValue("OutlineCode", Me.OutlineCode)
            cmd.Parameters.AddWithValue("IsTimeScale", Me.IsTimeScale)
            cmd.Parameters.AddWithValue("TypeId", Me.TypeId)

            ' IsSysTable is added only when Id is exactly 0. An update never sends it, and neither
            ' does an insert with a negative Id.
            If Me.Id = 0 Then
                cmd.Parameters.AddWithValue("IsSysTable", Me.IsSysTable)
            End If

            cmd.Parameters.Add("FieldList", SqlDbType.Xml).Value = xmlListField.ToString()
            cmd.Parameters.Add("FieldRefList", SqlDbType.Xml).Value = xmlListFiledRef.ToString()

            ' Procedure-level errors come back in this output. A non-empty value is thrown and
            ' caught below, so Save shows the message once and returns False.
            Dim errMsg As New SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000)
            errMsg.Direction = ParameterDirection.Output
            cmd.Parameters.Add(errMsg)

            cmd.ExecuteNonQuery()
            xmlListField.Close()

            If Not String.IsNullOrEmpty(errMsg.Value) Then
                Throw New Exception(errMsg.Value)
            End If

        Catch ex As Exception

            ErrorMessage.Show(ex)
            Return False

        End Try
        Return True
    End Function

#End Region

#Region " Delete "

    ''' <summary>
    ''' Returns False when ErrorMessage is set, showing it in a plain message box captioned with the
    ''' project name; driver exceptions instead go through ErrorMessage.Show. The result is True
    ''' only when neither occurs.
    ''' </summary>
    Public Function Delete() As Boolean
        Try

            Dim cmd As New SqlCommand("xls.Metadata_Table_Delete", db)
            cmd.CommandType = CommandType.StoredProcedure

            cmd.Parameters.AddWithValue("Id", Me.Id)

            Dim errMsg As New SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000)
            errMsg.Direction = ParameterDirection.Output
            cmd.Parameters.Add(errMsg)

            cmd.ExecuteNonQuery()

            If Not String.IsNullOrEmpty(errMsg.Value) Then

                MessageBox.Show(errMsg.Value, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

        Catch ex As Exception

            ErrorMessage.Show(ex)
            Return False

        End Try
        Return True
    End Function

#End Region

#Region " Private methods "


    ''' <summary>
    ''' Expects the reader to be positioned on a row with every listed column. String columns turn
    ''' NULL into an empty string through ToString. Only ResFieldId and ResponsFieldId may be NULL,
    ''' leaving them at 0. A NULL in any other integer or boolean column makes CInt or CBool throw,
    ''' and the calling loader's handler catches it, so its list stops at the previous row.
    ''' </summary>
    Public Shared Function ConvertReaderToClass(ByVal reader As SqlDataReader) As XlsMetadataTable
        Dim md As New XlsMetadataTable

        md.Id = CInt(reader("Id"))
        md.AliasTable = reader("Alias").ToString()
        md.ViewName = reader("ViewName").ToString()
        md.RefreshTable = reader("RefreshTable").ToString()
        md.KeyFieldId = CInt(reader("KeyFieldId"))
        md.IsParentChild = CBool(reader("IsParentChild"))
        md.OutlineCode = reader("OutlineCode").ToString()
        md.IsTimeScale = CBool(reader("IsTimeScale"))
        md.TypeId = CInt(reader("TypeId"))
        md.IsSysTable = CBool(reader("IsSysTable"))

        If Not IsDBNull(reader("ResFieldId")) Then md.ResFieldId = CInt(reader("ResFieldId"))
        If Not IsDBNull(reader("ResponsFieldId")) Then md.ResponsFieldId = CInt(reader("ResponsFieldId"))

        Return md
    End Function

#End Region

End Class

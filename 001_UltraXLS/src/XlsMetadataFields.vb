' Describes one column in table metadata: an alias, the physical field name, SQL type text and
' size, a read-only flag, and optional reference ids. GetListByTableId reads a table's columns
' through a stored procedure and maps each row with ConvertReaderToClass. Four factory methods
' build fixed descriptions for code, name, path and date columns without touching the database.
' GetResourceField asks a procedure for a single field and checks an output error message. Every
' database call uses the shared CommonMisc.db.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Common

Public Class XlsMetadataFields

    Private _id As Integer
    Private _tableId As Integer
    Private _aliasField As String
    Private _field As String
    Private _type As String
    Private _typeSize As Integer
    Private _ro As Boolean
    Private _refTableId As Integer
    Private _refFieldId As Integer
    Private _lookupValueFieldId As Integer
    Private _refLookupFieldId As Integer
    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
    Public Property TableId() As Integer
        Get
            Return _tableId
        End Get
        Set(ByVal value As Integer)
            _tableId = value
        End Set
    End Property
    Public Property AliasField() As String
        Get
            Return _aliasField
        End Get
        Set(ByVal value As String)
            _aliasField = value
        End Set
    End Property
    Public Property Field() As String
        Get
            Return _field
        End Get
        Set(ByVal value As String)
            _field = value
        End Set
    End Property
    Public Property Type() As String
        Get
            Return _type
        End Get
        Set(ByVal value As String)
            _type = value
        End Set
    End Property
    Public Property TypeSize() As Integer
        Get
            Return _typeSize
        End Get
        Set(ByVal value As Integer)
            _typeSize = value
        End Set
    End Property
    Public Property Ro() As Boolean
        Get
            Return _ro
        End Get
        Set(ByVal value As Boolean)
            _ro = value
        End Set
    End Property
    Public Property RefTableId() As Integer
        Get
            Return _refTableId
        End Get
        Set(ByVal value As Integer)
            _refTableId = value
        End Set
    End Property
    Public Property RefFieldId() As Integer
        Get
            Return _refFieldId
        End Get
        Set(ByVal value As Integer)
            _refFieldId = value
        End Set
    End Property
    Public Property LookupValueFieldId() As Integer
        Get
            Return _lookupValueFieldId
        End Get
        Set(ByVal value As Integer)
            _lookupValueFieldId = value
        End Set
    End Property
    Public Property RefLookupFieldId() As Integer
        Get
            Return _refLookupFieldId
        End Get
        Set(ByVal value As Integer)
            _refLookupFieldId = value
        End Set
    End Property

    ''' <summary>
    ''' Errors are shown, not thrown, and the rows mapped before an error are still returned.
    ''' </summary>
    Public Shared Function GetListByTableId(ByVal tableId As Integer) As BindingList(Of XlsMetadataFields)
        Dim result As New BindingList(Of XlsMetadataFields)
        Try
            Dim comm As New SqlCommand("xls.Metadata_Fields_SelectByTable", CommonMisc.db)
            comm.CommandType = CommandType.StoredProcedure
            comm.Parameters.AddWithValue("TableId", tableId)
            Dim dr As SqlDataReader = comm.ExecuteReader
            Do While dr.Read
                result.Add(ConvertReaderToClass(dr))
            Loop
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Expects the reader to be positioned on a row that has every column named below. It has no
    ''' Try, so a missing column or a DB null in Id, TableId, TypeSize or RO is thrown to the
    ''' caller. From GetListByTableId, that lands in its catch.
    ''' </summary>
    Public Shared Function ConvertReaderToClass(ByVal reader As SqlDataReader) As XlsMetadataFields
        Dim result As XlsMetadataFields
        result = New XlsMetadataFields
        result.Id = reader("Id")
        result.TableId = reader("TableId")
        result.AliasField = reader("Alias").ToString
        result.Field = reader("Field").ToString
        result.Type = reader("Type").ToString
        result.TypeSize = reader("TypeSize")
        result.Ro = reader("RO")
        ' A DB null leaves the id at 0, so 0 stands for no reference, and a stored 0 cannot be
        ' told apart from a null.
        If Not IsDBNull(reader("refTableId")) Then result.RefTableId = reader("refTableId")
        If Not IsDBNull(reader("refFieldId")) Then result.RefFieldId = reader("refFieldId")
        If Not IsDBNull(reader("lookupValueFieldId")) Then result.LookupValueFieldId = reader("lookupValueFieldId")
        If Not IsDBNull(reader("refLookupFieldId")) Then result.RefLookupFieldId = reader("refLookupFieldId")
        Return result
    End Function

    ''' <summary>
    ''' Получение описания поля для кода схемы
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetFieldCode() As XlsMetadataFields
        ' Id, TableId, TypeSize and Ro keep their defaults (0, 0, 0, False). The length sits
        ' inside the Type text, as in "NVARCHAR(50)", not in TypeSize.
        Return New XlsMetadataFields With {.AliasField = "Код", .Field = "Code", .Type = "NVARCHAR(50)"}
    End Function

    ''' <summary>
    ''' Получение описания поля для имени схемы
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetFieldName() As XlsMetadataFields
        Return New XlsMetadataFields With {.AliasField = "Название ресурса", .Field = "Name", .Type = "NVARCHAR(max)"}
    End Function

    ''' <summary>
    ''' Получение описания поля для пути схемы
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetFieldPath() As XlsMetadataFields
        Return New XlsMetadataFields With {.AliasField = "Путь", .Field = "Path", .Type = "NVARCHAR(max)"}
    End Function

    ''' <summary>
    ''' Получение описания поля для даты формирования строки
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetFieldDate() As XlsMetadataFields
        ' The type text here carries no length at all.
        Return New XlsMetadataFields With {.AliasField = "Дата", .Field = "DateTS", .Type = "DATETIME"}
    End Function
    ''' <summary>
    ''' Возвращает поле ресурса
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetResourceField() As XlsMetadataFields
        ' Stays Nothing when the procedure returns no rows.
        Dim result As XlsMetadataFields = Nothing
        Try
            Dim comm As New SqlCommand("xls.Metadata_Fields_ResourceField", CommonMisc.db)
            comm.CommandType = CommandType.StoredProcedure
            Dim errors As New SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000)
            errors.Direction = ParameterDirection.Output
            comm.Parameters.Add(errors)
            Using dr As SqlDataReader = comm.ExecuteReader
                While dr.Read

                    ' Each row replaces the previous result, so with two rows the second is
                    ' returned. Only Id and TableId are filled, and the other properties keep
                    ' their defaults.
                    result = New XlsMetadataFields
                    result.Id = dr("Id")
                    result.TableId = dr("TableId")

                End While
            End Using
            ' The error text is checked after the reader is closed. A non-empty message stops the
            ' method.
            If String.IsNullOrEmpty(Convert.ToString(errors.Value)) = False Then
                Throw New Exception(errors.Value)
            End If
            Return result
        Catch ex As Exception
            ErrorMessage.Show(ex)
            ' A field read before the failure is still returned, so a result that is not Nothing
            ' does not prove the call succeeded.
            Return result
        End Try
    End Function
End Class

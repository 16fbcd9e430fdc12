' Loads the rows that map a CRM contact table field to an MSP field, and saves the whole edited
' list in one stored procedure call. GetList fills one object per reader row through
' DbOperation.SetProperty on the shared connection. Save serializes the list to XML and sends it
' as a single parameter. It shows either the procedure's error message or the exception text, and
' in both cases returns False.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Xml.Serialization
Imports System.IO

Public Class SsContactField
    Public Property Id As Integer
    Public Property Scheme As String
    Public Property [Table] As String
    Public Property Field As String
    Public Property MspField As String

    ''' <summary>
    ''' Получить список полей контактов
    ''' </summary>
    ''' <returns></returns>
    Public Shared Function GetList() As BindingList(Of SsContactField)
        Dim list As BindingList(Of SsContactField) = New BindingList(Of SsContactField)
        Dim cmd As New SqlClient.SqlCommand("ss.ContactField_Select", UltraXLS.CommonMisc.db) With {.CommandType = CommandType.StoredProcedure}
        Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader()
        While rd.Read()
            list.Add(CType(DbOperation.SetProperty(New SsContactField(), rd), SsContactField))
        End While
        Return list
    End Function

    ''' <summary>
    ''' Выполнить сохранение полей контактов
    ''' </summary>
    ''' <param name="contactFieldList">Список полей контактов CRM на запись в MSP</param>
    ''' <returns></returns>
    Public Shared Function Save(ByVal contactFieldList As BindingList(Of SsContactField)) As Boolean
        Try
            Dim cmd As New SqlCommand("ss.ContactField_Save", UltraXLS.CommonMisc.db) With {.CommandType = CommandType.StoredProcedure}
            'сериализуем список в XML
            Dim sw As New StringWriter()
            ' The serializer is built for the BindingList type itself, so the XML holds each
            ' item's public properties, including Id. An empty list still produces a document,
            ' just one with no items.
            Dim xmlSerial As New XmlSerializer(GetType(BindingList(Of SsContactField)))
            xmlSerial.Serialize(sw, contactFieldList)
            cmd.Parameters.Add("ContactFieldList", SqlDbType.Xml).Value = sw.ToString

            Dim cp As New System.Data.SqlClient.SqlParameter("ErrorMessage", System.Data.SqlDbType.NVarChar, 1000)
            cp.Direction = ParameterDirection.Output
            cmd.Parameters.Add(cp)

            cmd.ExecuteNonQuery()
            ' A non-null ErrorMessage output means the procedure rejected the save, so the message
            ' is shown and False is returned.
            If cp IsNot Nothing AndAlso Not IsDBNull(cp.Value) Then
                Misc.ErrorMsg(cp.Value)
                Return False
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString())
            Return False
        End Try
        Return True
    End Function

End Class

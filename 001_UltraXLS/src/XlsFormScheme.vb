' Represents one scheme row bound to a form and loads those rows from the xls.vFormScheme view.
' XlsForm caches the list and serializes it back in its own Save.
Imports System.Data.SqlClient
Imports System.ComponentModel

Public Class XlsFormScheme

#Region " Public properties "

    Property Id() As Int32
        Property FormId() As Int32
        Property UserSchemeId() As Int32
        Property UserSchemeName() As String
        Property Number() As Integer
        Property SheetName() As String
        Property CountNewRow() As Integer
        Property IsReadOnly() As Boolean

#End Region

#Region " Select "

    ''' <summary>
    ''' formId defaults to 0, which selects the rows stored under FormId 0. IsReadOnly is read as an
    ''' integer, and any nonzero value becomes True. On error, the rows read so far are returned.
    ''' </summary>
    Public Shared Function GetList(Optional ByVal formId As Integer = 0) As BindingList(Of XlsFormScheme)
        Dim sl As BindingList(Of XlsFormScheme) = New BindingList(Of XlsFormScheme)

        Try
            Dim cmd As New SqlCommand("SELECT * FROM xls.vFormScheme xfs WHERE xfs.FormId = @FormId", db)
            cmd.CommandType = CommandType.Text
            cmd.Parameters.AddWithValue("FormId", formId)
            Dim reader As SqlDataReader = cmd.ExecuteReader()

            While (reader.Read())
                Dim scheme As New XlsFormScheme
                scheme.Id = CInt(reader("Id"))
                scheme.FormId = CInt(reader("FormId"))
                scheme.UserSchemeId = CInt(reader("UserSchemeId"))
                scheme.UserSchemeName = reader("UserSchemeName").ToString()
                scheme.Number = CInt(reader("Number"))
                scheme.SheetName = reader("SheetName").ToString()
                scheme.CountNewRow = CInt(reader("CountNewRow"))
                scheme.IsReadOnly = CInt(reader("IsReadOnly")) <> 0
                sl.Add(scheme)
            End While

        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try

        Return sl
    End Function

#End Region

End Class

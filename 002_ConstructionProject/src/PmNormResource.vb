' Lists, saves and deletes the resource rows that belong to one norm, using the shared connection
' db. GetList maps each reader row onto a new instance and collects them in a BindingList. Save
' sends the whole list as one XML document with the norm code, so the procedure gets the full set
' in a single call. Problems come back through an ErrorMessage output parameter. Delete removes
' rows matching this instance's Code from pm.vNormResource with a parameterized text command.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports UltraXLS.CommonMisc

<Serializable()>
Public Class PmNormResource
    Public Property Code As String
    Public Property ResourceKind As String
    Public Property Norm As Double
    <CmdParamIgnore()>
    Public Property Name As String
    <CmdParamIgnore()>
    Public Property Measure As String
    <CmdParamIgnore()>
    Public Property Type As Integer
    <CmdParamIgnore()>
    Public Property TypeName As String

    Public Shared Function GetList(normCode As String) As BindingList(Of PmNormResource)
        Dim normResList As New BindingList(Of PmNormResource)
        ' A null or empty code returns an empty list without touching the database.
        If String.IsNullOrEmpty(normCode) Then Return normResList
        Dim cmd As SqlCommand = New SqlCommand("pm.NormResource_Select", db) With {.CommandType = CommandType.StoredProcedure}
        cmd.Parameters.AddWithValue("NormCode", normCode)
        Dim dr As SqlDataReader = cmd.ExecuteReader()

        While dr.Read()
            normResList.Add(DirectCast(DbOperation.SetProperty(New PmNormResource, dr), PmNormResource))
        End While

        Return normResList
    End Function

    Public Shared Function Save(normCode As String, normResList As BindingList(Of PmNormResource)) As Boolean
        Try
            Dim cmd As SqlCommand = New SqlCommand("pm.NormResource_Save", db) With {.CommandType = CommandType.StoredProcedure}
            cmd.Parameters.AddWithValue("NormCode", normCode)

            Dim stringWriter As StringWriter = New StringWriter()
            Dim xmlSerializer As XmlSerializer = New XmlSerializer(GetType(BindingList(Of PmNormResource)))
            ' XmlSerializer writes every public read/write property, including those marked
            ' CmdParamIgnore, because that attribute has no meaning to it.
            xmlSerializer.Serialize(stringWriter, normResList)
            cmd.Parameters.Add("NormResList", SqlDbType.Xml).Value = stringWriter.ToString()


            Dim paramError As SqlParameter = New SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000)
            paramError.Direction = ParameterDirection.Output
            cmd.Parameters.Add(paramError)
            cmd.ExecuteNonQuery()
            If Not paramError Is Nothing AndAlso Not IsDBNull(paramError.Value) Then
                Misc.ErrorMsg(CStr(paramError.Value))
                Return False
            End If

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString())
            Return False
        End Try

        Return True
    End Function

    Public Sub Delete()
        Try
            ' The filter uses Code only, so every row in the view with that code is removed,
            ' whatever its ResourceKind.
            Dim cmd As SqlCommand = New SqlCommand("Delete from pm.vNormResource where Code = @Code", db) With {.CommandType = CommandType.Text}
            cmd.Parameters.AddWithValue("Code", Me.Code)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString())
        End Try
    End Sub

End Class

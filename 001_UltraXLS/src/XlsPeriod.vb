' Loads all periods and saves the whole edited list back in one call. The list is passed to
' Xls.Period_Save as a single XML document.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.IO
Imports System.Xml.Serialization

Public Class XlsPeriod

#Region " Public properties "

    Public Property Id() As Int32
        Property LabelPeriod() As String
        Property DateStart() As DateTime
        Property DateEnd() As DateTime
        Property IsClosed() As Boolean

#End Region

#Region " Select "

    Public Shared Function GetList() As BindingList(Of XlsPeriod)
        Dim pl As BindingList(Of XlsPeriod) = New BindingList(Of XlsPeriod)

        Try
            Dim cmd As New SqlCommand("Xls.Period_SelectAll", db)
            cmd.CommandType = CommandType.StoredProcedure
            Dim reader As SqlDataReader = cmd.ExecuteReader()

            While (reader.Read())
                Dim period As New XlsPeriod
                period.Id = CInt(reader("Id"))
                period.LabelPeriod = reader("LabelPeriod").ToString()
                ' Dates are kept as stored, with no ToLocalTime conversion, unlike the form's
                ' UnloadStartDate.
                period.DateStart = CDate(reader("DateStart"))
                period.DateEnd = CDate(reader("DateEnd"))
                period.IsClosed = CBool(reader("IsClosed"))
                pl.Add(period)
            End While

        Catch ex As Exception

            ErrorMessage.Show(ex)

        End Try

        Return pl
    End Function

#End Region

#Region " Save "

    ''' <summary>
    ''' Every row is serialized, including unchanged ones; XmlSerializer writes the public
    ''' properties Id, LabelPeriod, DateStart, DateEnd and IsClosed. Errors are shown, and since
    ''' this is a Sub nothing tells the caller.
    ''' </summary>
    Public Shared Sub Save(ByVal periodList As BindingList(Of XlsPeriod))
        Try

            Dim sw As New StringWriter()
            Dim xmlSerializer As New XmlSerializer(GetType(BindingList(Of XlsPeriod)))

            xmlSerializer.Serialize(sw, periodList)

            Dim cmdPeriod As New SqlCommand("Xls.Period_Save", db)
            cmdPeriod.CommandType = CommandType.StoredProcedure

            cmdPeriod.Parameters.Add("PeriodList", SqlDbType.Xml).Value = sw.ToString()
            cmdPeriod.ExecuteNonQuery()

            sw.Close()

        Catch ex As Exception

            ErrorMessage.Show(ex)

        End Try
    End Sub

#End Region
End Class

' Loads project and resource records from the database through stored procedures filtered by the
' active project's name, and returns them as binding lists for the UI. Each row is copied into an
' object column by column. On an error the message goes to ErrorMessage.Show and the list is
' returned with whatever was loaded before the failure. An MspResource can also be filled in place
' from its Name through GetByName.
Imports System.ComponentModel
Imports UltraXLS
Imports UltraXLS.XlsErrorLog

Public Class MspProjects
    Public Overloads Property Id As Integer
    Public Overloads Property Name As String

    ''' <summary>
    ''' A sentinel item with Id -1 is added before the query runs, so the returned list holds it
    ''' even when the query fails.
    ''' </summary>
    Public Shared Function GetList() As BindingList(Of MspProjects)
        Dim list As New BindingList(Of MspProjects)
        Dim all As New MspProjects
        all.Id = -1
        all.Name = "Все"
        list.Add(all)
        Try
            Dim cmd As New SqlClient.SqlCommand("msp.Projects_Select", CommonMisc.db)
            cmd.CommandType = CommandType.StoredProcedure
            ' Filtering by the active project's name is done inside the stored procedure. An
            ' exception thrown while reading that name is caught below.
            cmd.Parameters.AddWithValue("ProjectName", PPInterop.application.ActiveProject.Name)
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader
            While reader.Read
                Dim item As New MspProjects
                ' The column value is converted implicitly to Integer. A DBNull here throws, which
                ' stops the loop, and the items read so far stay in the list.
                item.Id = reader("PROJ_ID")
                item.Name = reader("PROJ_NAME").ToString
                list.Add(item)
            End While
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try

        Return list
    End Function
End Class
Public Class MspResource
    Public Overloads Property Id As Integer
    Public Overloads Property Uid As Integer
    Public Overloads Property ProjectId As Integer
    Public Overloads Property TypeId As Integer
    Public Overloads Property Name As String
    Public Overloads Property ProjectName As String
    ''' <summary>
    ''' Computed on every read from the current TypeId through ResourceType.GetById and never
    ''' stored, so it follows any later change to TypeId.
    ''' </summary>
    Public ReadOnly Property TypeName As String
        Get
            Return ResourceType.GetById(_TypeId)
        End Get
    End Property

    Public Shared Function GetList() As BindingList(Of MspResource)
        Dim list As New BindingList(Of MspResource)
        Try
            Dim cmd As New SqlClient.SqlCommand("msp.Resource_Select", CommonMisc.db)
            cmd.CommandType = CommandType.StoredProcedure
            ' The result is scoped to the active project's name, the same as in
            ' MspProjects.GetList.
            cmd.Parameters.AddWithValue("ProjectName", PPInterop.application.ActiveProject.Name)
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader

            While reader.Read
                Dim item As New MspResource
                item.Id = reader("RES_ID")
                item.Uid = reader("RES_UID")
                item.ProjectId = reader("PROJ_ID")
                item.TypeId = reader("RES_RTYPE")
                item.Name = reader("RES_NAME").ToString
                item.ProjectName = reader("PROJ_NAME").ToString
                list.Add(item)
            End While
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try

        Return list
    End Function

    ''' <summary>
    ''' Name must be set before the call. Every returned row overwrites all properties, including
    ''' Name, so with several matches the last row wins. With no match the object is left unchanged.
    ''' </summary>
    Sub GetByName()
        Try
            Dim cmd As New SqlClient.SqlCommand("msp.Resource_GetByName", CommonMisc.db)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("ResName", Name)
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader

            While reader.Read
                Id = reader("RES_ID")
                Uid = reader("RES_UID")
                ProjectId = reader("PROJ_ID")
                TypeId = reader("RES_RTYPE")
                Name = reader("RES_NAME").ToString
                ProjectName = reader("PROJ_NAME").ToString
            End While
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try

        Return
    End Sub

End Class

Imports System.Reflection

Public Class DbOperation

    ''' <summary>
    ''' Copies the current row into public properties whose names match a column exactly, case
    ''' included, and returns the same object.
    ''' </summary>
    Shared Function SetProperty(dbClass As Object, reader As SqlClient.SqlDataReader)
        Try

            Dim cn As New List(Of String)
            For i = 0 To reader.FieldCount - 1
                cn.Add(reader.GetName(i))
            Next
            ' Container that will hold all the properties for specific type (BindingFlags.Public | BindingFlags.Instance).
            ' An array of objects of type PropertyInfo containing all the public properties of the given object.
            Dim arrayPropertyInfos As PropertyInfo() = dbClass.GetType().GetProperties()
            For Each propInfo In arrayPropertyInfos
                Try
                    If cn.Contains(propInfo.Name) Then
                        ' A DBNull column leaves the property unchanged.
                        If IsDBNull(reader(propInfo.Name)) Then Continue For
                        ' Nullable(Of T) properties are never filled; their type maps to Nothing
                        ' and they are skipped.
                        Dim propType As Type = IIf(Nullable.GetUnderlyingType(propInfo.PropertyType) Is Nothing, propInfo.PropertyType, Nothing)
                        If propType Is Nothing Then Continue For

                        Dim val = Convert.ChangeType(reader(propInfo.Name), propType)
                        If val Is Nothing Then Continue For

                        propInfo.SetValue(dbClass, val)
                    End If
                Catch ex As Exception
                    ' A failed conversion or set is logged, and the remaining properties are still
                    ' filled.
                    Dim xlsEx As New UltraXLS.XlsErrorLog(ex)
                    xlsEx.Save()
                End Try
            Next
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try

        Return dbClass
    End Function

    Shared Sub SetCmdParam(dbClass As Object, cmd As SqlClient.SqlCommand)
        Try
            Dim props() As PropertyInfo = dbClass.GetType().GetProperties()
            For Each prop In props

                Dim attributes = prop.GetCustomAttributes(True)
                ' Properties marked CmdParamIgnore are not sent; every other public property
                ' becomes a parameter of the same name, with a Nothing value passed as DBNull.
                If attributes.Any(Function(q) TypeOf q Is CmdParamIgnore) Then Continue For

                Dim v = prop.GetValue(dbClass, Nothing)
                cmd.Parameters.AddWithValue(prop.Name, If(v, DBNull.Value))
            Next
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub
End Class

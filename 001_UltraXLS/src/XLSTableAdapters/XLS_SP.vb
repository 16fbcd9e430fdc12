Namespace XLSTableAdapters

    ''' <summary>
    ''' The dataset's queries adapter: stored procedures called for their output parameters.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.ComponentModel.ToolboxItem(True)>
    Partial Public Class XLS_SP
        Inherits Global.System.ComponentModel.Component

        Friend Property Connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Reads one view's metadata through xls.ViewMetadata_GetByViewId; every argument but
        ''' ViewId is an output parameter.
        ''' </summary>
        Public Overridable Function ViewMetadata_GetByViewId(ByVal ViewId As Global.System.Nullable(Of Integer), ByRef Name As String, ByRef ViewName As String, ByRef TableName As String, ByRef ViewClass As String, ByRef CompositeClass As String, ByRef sp_RefreshTable As String, ByRef TimeScaledData As Boolean, ByRef ParentChild As Boolean, ByRef CodeDelimiter As String, ByRef KeyField As String, ByRef ResFieldName As String, ByRef ResponsibleFieldName As String) As Integer
            Dim command As New Global.System.Data.SqlClient.SqlCommand("xls.ViewMetadata_GetByViewId", Me.Connection)
            command.CommandType = Global.System.Data.CommandType.StoredProcedure
            command.Parameters.Add("@RETURN_VALUE", Global.System.Data.SqlDbType.Int).Direction = Global.System.Data.ParameterDirection.ReturnValue
            command.Parameters.AddWithValue("@ViewId", If(ViewId.HasValue, CObj(ViewId.Value), Global.System.DBNull.Value))
            Dim outputs = {"@Name", "@ViewName", "@TableName", "@ViewClass", "@CompositeClass", "@sp_RefreshTable", "@TimeScaledData", "@ParentChild", "@CodeDelimiter", "@KeyField", "@ResFieldName", "@ResponsibleFieldName"}
            For Each outName In outputs
                Dim isBit = outName = "@TimeScaledData" OrElse outName = "@ParentChild"
                command.Parameters.Add(outName, If(isBit, Global.System.Data.SqlDbType.Bit, Global.System.Data.SqlDbType.NVarChar), If(isBit, 1, 4000)).Direction = Global.System.Data.ParameterDirection.InputOutput
                command.Parameters(outName).Value = Global.System.DBNull.Value
            Next

            Dim previousConnectionState = command.Connection.State
            If (command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open Then
                command.Connection.Open()
            End If
            Try
                command.ExecuteNonQuery()
            Finally
                If previousConnectionState = Global.System.Data.ConnectionState.Closed Then
                    command.Connection.Close()
                End If
            End Try

            Dim read = Function(n As String) command.Parameters(n).Value
            Name = OutText(read("@Name"), Name)
            ViewName = OutText(read("@ViewName"), ViewName)
            TableName = OutText(read("@TableName"), TableName)
            ViewClass = OutText(read("@ViewClass"), ViewClass)
            CompositeClass = OutText(read("@CompositeClass"), CompositeClass)
            sp_RefreshTable = OutText(read("@sp_RefreshTable"), sp_RefreshTable)
            If Not Global.System.Convert.IsDBNull(read("@TimeScaledData")) Then TimeScaledData = CBool(read("@TimeScaledData"))
            If Not Global.System.Convert.IsDBNull(read("@ParentChild")) Then ParentChild = CBool(read("@ParentChild"))
            CodeDelimiter = OutText(read("@CodeDelimiter"), CodeDelimiter)
            KeyField = OutText(read("@KeyField"), KeyField)
            ResFieldName = OutText(read("@ResFieldName"), ResFieldName)
            ResponsibleFieldName = OutText(read("@ResponsibleFieldName"), ResponsibleFieldName)
            Return CInt(If(Global.System.Convert.IsDBNull(read("@RETURN_VALUE")), 0, read("@RETURN_VALUE")))
        End Function

        ''' <summary>
        ''' A NULL output leaves the caller's value as it was.
        ''' </summary>
        Private Shared Function OutText(value As Object, current As String) As String
            Return If(Global.System.Convert.IsDBNull(value) OrElse value Is Nothing, current, CStr(value))
        End Function
    End Class

End Namespace

' Describes one column of a view as loaded from view metadata, and implements IField by mapping
' FieldName onto Name. GetListByViewId fills a FieldsList from a typed table adapter and turns the
' stored SQL type name into both a .NET type and a numeric SqlDbType through SqlType.
' SqlCommandParametr then builds a command parameter for the field, bound to the source column of
' the same name.
Imports Common
Imports System.Data.SqlClient

Public Class XlsField
    Implements IField
    Public Id As Integer
    Public Name As String
    Public Type As System.Type
    Public DBType As Integer
    Public Header As String
    Public RO As Boolean
    'Если вьюха обновляема, то можно определить поле формулой, но это значение нужно только для AllFieldsOnView
    Public Formula As String
    ''' <summary>
    ''' Краткий номер ColNo, Nothing - поле не отображается
    ''' </summary>
    ''' <remarks></remarks>
    Public ColNo As Integer
    Public Width As Integer

    ''' <summary>
    ''' Имя связной вьюхи
    ''' </summary>
    ''' <remarks></remarks>
    Public RefView As String
    Public Shared Function GetListByViewId(ByVal viewId As Integer) As FieldsList
        Dim result As New FieldsList
        ' The adapter is pointed at the shared CommonMisc.db before GetData runs. With no Try
        ' here, errors reach the caller.
        Dim ViewFieldsAdapter As New XLSTableAdapters.ViewFieldsMetadata_GetByViewIdTableAdapter
        ViewFieldsAdapter.Connection = CommonMisc.db
        Dim ViewFields As XLS.ViewFieldsMetadata_GetByViewIdDataTable = ViewFieldsAdapter.GetData(viewId)
        For Each Row As XLS.ViewFieldsMetadata_GetByViewIdRow In ViewFields.Rows
            Dim item As New XlsField
            item.Id = Row.Id
            item.Name = Row.Name
            item.Type = SqlType.GetNetType(Row.Type)
            item.DBType = SqlType.GetSqlDbType(Row.Type)
            item.Header = Row.Header
            ' RO is stored as a number, and any non-zero value counts as read-only, for example 1
            ' or -1 give True and 0 gives False.
            item.RO = Row.RO <> 0
            item.Formula = Row.Formula
            item.ColNo = Row.ColNo
            item.Width = Row.Width
            item.RefView = Row.RefView
            item.RefField = Row.RefField

            result.Add(item)
        Next
        Return result
    End Function

    ''' <summary>
    ''' Filled by GetListByViewId together with RefView.
    ''' </summary>
    Public RefField As String

    Public Property FieldName As String Implements IField.FieldName
        Get
            Return Name
        End Get
        Set(ByVal value As String)
            Name = value
        End Set
    End Property

    Public ReadOnly Property SqlCommandParametr() As SqlParameter
        Get
            ' DBType is an Integer passed where the constructor expects a SqlDbType, with size 0.
            ' For example, Name "Price" gives parameter "@Price" whose source column is "Price".
            Return New SqlParameter("@" & Name, DBType, 0, Name)
        End Get
    End Property

End Class

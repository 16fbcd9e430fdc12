' Holds the metadata of one view and loads it by id. GetByViewId builds an XLS_SP adapter on the
' shared CommonMisc.db connection and passes a new instance's fields to ViewMetadata_GetByViewId.
' The returned object holds whatever that call leaves in those fields.
Option Explicit On

Public Class XlsView

    Public Shared Function GetByViewId(ByVal ViewId As Integer) As XlsView
        Dim XlsViewAdapter As XLSTableAdapters.XLS_SP
        XlsViewAdapter = New XLSTableAdapters.XLS_SP
        XlsViewAdapter.Connection = CommonMisc.db
        ' Id is set before the call so the adapter receives the requested value.
        Dim vDR As New XlsView
        vDR.Id = ViewId
        XlsViewAdapter.ViewMetadata_GetByViewId(vDR.Id, vDR.Name, vDR.ViewName, vDR.TableName, vDR.ViewClass, vDR.CompositeClass, vDR.sp_RefreshTable, vDR.TimeScaledData, vDR.ParentChild, vDR.CodeDelimiter, vDR.KeyField, vDR.ResFieldName, vDR.ResponsibleFieldName)
        Return vDR
    End Function

    Public Id As Integer
    Public Name As String
    Public TableName As String
    Public ViewName As String
    Public ViewClass As String
    Public CompositeClass As String
    ''' <summary>
    ''' These defaults remain if the adapter call leaves the fields untouched.
    ''' </summary>
    Public KeyField As String = ""
    Public CodeDelimiter As String = "."
    Public sp_RefreshTable As String = ""
    Public TimeScaledData As Boolean = False
    Public ParentChild As Boolean = False
    Public ResFieldName As String
    Public ResponsibleFieldName As String

End Class

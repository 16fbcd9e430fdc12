' Stand-in for Microsoft.Office.Project.Server.Library.PSClientError (the server edition's shared
' library): reads the errors a PSI SOAP fault carries in its detail.
Imports System.Web.Services.Protocols
Imports System.Xml

Namespace Microsoft.Office.Project.Server.Library

    Public Class PSClientError

        Private ReadOnly errors As New List(Of PSErrorInfo)

        ''' <summary>
        ''' Collects every element named "error" in the fault detail; its "ID" attribute is the
        ''' error number and its "Name" attribute the error name.
        ''' </summary>
        Public Sub New(ex As SoapException)
            If ex Is Nothing OrElse ex.Detail Is Nothing Then Return
            For Each node As XmlNode In ex.Detail.SelectNodes("descendant::*[local-name()='error']")
                Dim id = node.Attributes?("ID")
                Dim name = node.Attributes?("Name")
                Dim errId As Integer
                If id IsNot Nothing AndAlso Integer.TryParse(id.Value, errId) Then
                    errors.Add(New PSErrorInfo(errId, If(name Is Nothing, "", name.Value)))
                End If
            Next
        End Sub

        Public Function GetAllErrors() As PSErrorInfo()
            Return errors.ToArray()
        End Function
    End Class

    Public Class PSErrorInfo
        Public ReadOnly Property ErrId As Integer
        Public ReadOnly Property ErrName As String

        Public Sub New(errId As Integer, errName As String)
            Me.ErrId = errId
            Me.ErrName = errName
        End Sub
    End Class
End Namespace

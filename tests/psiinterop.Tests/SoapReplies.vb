Imports System.Net
Imports System.Text
Imports System.Xml

''' <summary>
''' A transport for the tests: requests to psitest:// addresses never leave the process. Each
''' call takes the next reply queued for its SOAP operation and records the operation name and
''' the request's envelope.
''' </summary>
Friend Class SoapReplies
    Implements IWebRequestCreate

    Friend Const BaseUri As String = "psitest://pwa/pwa"
    Private Shared ReadOnly replies As New Dictionary(Of String, Queue(Of String))
    Friend Shared ReadOnly Calls As New List(Of String)
    Friend Shared ReadOnly Requests As New List(Of String)

    Shared Sub New()
        WebRequest.RegisterPrefix("psitest", New SoapReplies())
    End Sub

    Friend Shared Sub Reset()
        replies.Clear()
        Calls.Clear()
        Requests.Clear()
    End Sub

    ''' <summary>Queues the inner XML of soap:Body for the next call of an operation.</summary>
    Friend Shared Sub Add(operation As String, body As String)
        If Not replies.ContainsKey(operation) Then replies(operation) = New Queue(Of String)
        replies(operation).Enqueue(body)
    End Sub

    ''' <summary>A wrapped response: the result element of the operation, then any out values.</summary>
    Friend Shared Sub AddResult(ns As String, operation As String, result As String, ParamArray outs() As String)
        Dim sb As New StringBuilder($"<{operation}Response xmlns=""{ns}""><{operation}Result>{result}</{operation}Result>")
        For i = 0 To outs.Length - 1 Step 2
            sb.Append($"<{outs(i)}>{outs(i + 1)}</{outs(i)}>")
        Next
        Add(operation, sb.Append($"</{operation}Response>").ToString())
    End Sub

    ''' <summary>A result that is a DataSet, written the way it goes over the wire.</summary>
    Friend Shared Sub AddDataSet(ns As String, operation As String, ds As DataSet)
        Dim sb As New StringBuilder()
        Using w = XmlWriter.Create(sb, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            w.WriteStartElement("result")
            CType(ds, Serialization.IXmlSerializable).WriteXml(w)
            w.WriteEndElement()
        End Using
        Dim xml = sb.ToString()
        AddResult(ns, operation, xml.Substring(8, xml.Length - 17))
    End Sub

    Friend Shared Sub AddFault(operation As String, ParamArray errorIds() As Integer)
        Add(operation, "<soap:Fault><faultcode>soap:Server</faultcode><faultstring>server fault</faultstring>" &
            "<detail><errinfo><general><class name=""Project"">" &
            String.Concat(errorIds.Select(Function(id) $"<error ID=""{id}"" Name=""E{id}""/>")) & "</class></general></errinfo></detail></soap:Fault>")
    End Sub

    Private Function Create(uri As Uri) As WebRequest Implements IWebRequestCreate.Create
        Return New Request(uri)
    End Function

    Private Class Request
        Inherits WebRequest

        Private ReadOnly uri As Uri
        Private ReadOnly body As New MemoryStream()
        Private ReadOnly hdrs As New WebHeaderCollection()

        Sub New(uri As Uri)
            Me.uri = uri
        End Sub

        Public Overrides ReadOnly Property RequestUri As Uri
            Get
                Return uri
            End Get
        End Property
        Public Overrides Property Method As String
        Public Overrides Property ContentType As String
        Public Overrides Property ContentLength As Long
        Public Overrides Property Credentials As ICredentials
        Public Overrides Property PreAuthenticate As Boolean
        Public Overrides Property Timeout As Integer
        Public Overrides Property ConnectionGroupName As String
        Public Overrides Property Proxy As IWebProxy
        Public Overrides Property UseDefaultCredentials As Boolean
        Public Overrides Property Headers As WebHeaderCollection
            Get
                Return hdrs
            End Get
            Set(value As WebHeaderCollection)
            End Set
        End Property

        Public Overrides Function GetRequestStream() As Stream
            Return body
        End Function

        Public Overrides Function GetResponse() As WebResponse
            Dim operation = hdrs("SOAPAction").Trim(""""c)
            operation = operation.Substring(operation.LastIndexOf("/"c) + 1)
            Calls.Add(operation)
            Requests.Add(Encoding.UTF8.GetString(body.ToArray()))
            If Not replies.ContainsKey(operation) OrElse replies(operation).Count = 0 Then
                Throw New InvalidOperationException("no reply queued for " & operation)
            End If
            Dim envelope = "<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"">" &
                           $"<soap:Body>{replies(operation).Dequeue()}</soap:Body></soap:Envelope>"
            Return New Response(uri, Encoding.UTF8.GetBytes(envelope))
        End Function
    End Class

    Private Class Response
        Inherits WebResponse

        Private ReadOnly uri As Uri
        Private ReadOnly data As Byte()
        Private ReadOnly hdrs As New WebHeaderCollection()

        Sub New(uri As Uri, data As Byte())
            Me.uri = uri
            Me.data = data
        End Sub

        Public Overrides Property ContentType As String = "text/xml; charset=utf-8"
        Public Overrides Property ContentLength As Long
            Get
                Return data.Length
            End Get
            Set(value As Long)
            End Set
        End Property
        Public Overrides ReadOnly Property ResponseUri As Uri
            Get
                Return uri
            End Get
        End Property
        Public Overrides ReadOnly Property Headers As WebHeaderCollection
            Get
                Return hdrs
            End Get
        End Property

        Public Overrides Function GetResponseStream() As Stream
            Return New MemoryStream(data)
        End Function

        Public Overrides Sub Close()
        End Sub
    End Class
End Class

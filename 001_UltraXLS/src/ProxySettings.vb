' Holds the proxy settings as write-through values kept under CommonMisc.AppRegKey. The
' constructor loads each value once, and each property setter writes to the registry only when the
' value changes. CheckProxy and GetProxy read only the cached fields, so changes made to the
' registry by others after construction are not seen. Both return Nothing when the proxy is off or
' the IP is empty.
Imports System.Net
Imports TP.Exchange

Public Class ProxySettings

    Private _isUseProxy As Boolean
    Private _iP As String
    Private _port As Integer
    Private _login As String
    Private _password As String

    ''' <summary>
    ''' These are the value names under AppRegKey. Renaming one orphans values that are already
    ''' stored.
    ''' </summary>
    Private Const RegNameIsUseProxy As String = "Proxy_IsUseProxy"
    Private Const RegNameIp As String = "Proxy_IP"
    Private Const RegNamePort As String = "Proxy_Port"
    Private Const RegNameLogin As String = "Proxy_Login"
    Private Const RegNamePassword As String = "Proxy_Password"

    Property IsUseProxy As Boolean
        Get
            Return _isUseProxy
        End Get
        Set(value As Boolean)
            ' A write happens only on a real change, so assigning the current value does not touch
            ' the registry.
            If value <> _isUseProxy Then
                _isUseProxy = value
                My.Computer.Registry.SetValue(CommonMisc.AppRegKey, RegNameIsUseProxy, value)
            End If
        End Set
    End Property

    Property IP As String
        Get
            Return _iP
        End Get
        Set(value As String)
            ' VB string equality treats Nothing and "" as equal, so switching between them is not
            ' written.
            If Not value = _iP Then
                _iP = value
                My.Computer.Registry.SetValue(CommonMisc.AppRegKey, RegNameIp, value)
            End If
        End Set
    End Property

    Property Port As Integer
        Get
            Return _port
        End Get
        Set(value As Integer)
            If value <> _port Then
                _port = value
                My.Computer.Registry.SetValue(CommonMisc.AppRegKey, RegNamePort, value)
            End If
        End Set
    End Property

    Property Login As String
        Get
            Return _login
        End Get
        Set(value As String)
            If value <> _login Then
                _login = value
                My.Computer.Registry.SetValue(CommonMisc.AppRegKey, RegNameLogin, value)
            End If
        End Set
    End Property

    Property Password As String
        Get
            Return _password
        End Get
        Set(value As String)
            If value <> _password Then
                _password = value
                My.Computer.Registry.SetValue(CommonMisc.AppRegKey, RegNamePassword, value)
            End If
        End Set
    End Property

    Sub New()
        ' If the value is missing, the given default is used. If the key itself is missing,
        ' GetValue returns Nothing, which CBool and CInt turn into False and 0, while CStr leaves
        ' Nothing. The later IsNullOrEmpty checks cover that case.
        _isUseProxy = CBool(My.Computer.Registry.GetValue(CommonMisc.AppRegKey, RegNameIsUseProxy, False))
        _iP = CStr(My.Computer.Registry.GetValue(CommonMisc.AppRegKey, RegNameIp, String.Empty))
        _port = CInt(My.Computer.Registry.GetValue(CommonMisc.AppRegKey, RegNamePort, 0))
        _login = CStr(My.Computer.Registry.GetValue(CommonMisc.AppRegKey, RegNameLogin, String.Empty))
        _password = CStr(My.Computer.Registry.GetValue(CommonMisc.AppRegKey, RegNamePassword, String.Empty))
    End Sub

    ''' <summary>
    ''' Returns Nothing when the proxy is off or no IP is stored; otherwise returns the default proxy,
    ''' or a new one when there is no usable default, with its address and credentials replaced.
    ''' </summary>
    Function CheckProxy() As WebProxy
        If _isUseProxy AndAlso Not String.IsNullOrEmpty(_iP) Then
            ' When the default proxy is a WebProxy, that shared instance is changed in place, so
            ' every request using the default picks up the new address.
            CheckProxy = TryCast(WebRequest.DefaultWebProxy, WebProxy)
            If CheckProxy Is Nothing Then CheckProxy = New WebProxy()
            CheckProxy.Address = New Uri(String.Format("http://{0}:{1}", _iP, _port))
            CheckProxy.Credentials = New NetworkCredential(_login, _password)
        Else
            CheckProxy = Nothing
        End If
    End Function

    Function GetProxy() As WebProxy
        If _isUseProxy Then
            If String.IsNullOrEmpty(_iP) Then
                GetProxy = Nothing
            Else
                ' This always builds a new proxy and leaves the default alone. Unlike CheckProxy,
                ' the credentials carry the current user's domain name.
                GetProxy = New WebProxy($"{_iP}:{_port}") With {
                        .Credentials = New NetworkCredential(_login, _password, Environment.UserDomainName)
                    }
            End If
        Else
            GetProxy = Nothing
        End If
    End Function

End Class

' Keeps the add-in's proxy settings in the current user's registry and edits them on a settings
' page. ProxySettings reads all five values in its constructor, and each setter writes a changed
' value back at once. ProxyControl moves values between SM.ProxySet and its controls. When no IP
' is saved, it shows the system proxy address instead. CheckProxy and GetProxy build a WebProxy
' from the stored values, and CheckConnection probes the service.
Imports ixlemex
Imports System.Net

Public Class ProxyControl

    Public Overrides Sub LoadSettings()
        ' Failures here are swallowed without a dialog. Because the flag is set last, they also
        ' leave IsSettingsLoaded unset.
        Try

            cbIsUseProxy.Checked = SM.ProxySet.IsUseProxy
            tbLogin.Text = SM.ProxySet.Login
            tbPassword.Text = SM.ProxySet.Password

            ' This request is never sent; its RequestUri only serves as the address the system
            ' proxy is asked about.
            Dim request As HttpWebRequest = CType(WebRequest.Create("https://www.vendor.example"), HttpWebRequest)

            request.Proxy = New WebProxy("http:\\MyProxyServer", True)
            request.Proxy.Credentials = CredentialCache.DefaultCredentials

            request.Credentials = CredentialCache.DefaultCredentials

            'определение настроек прокси сервера из системных настроек
            Dim systemProxy As IWebProxy = WebRequest.GetSystemWebProxy
            ' Nothing when the system proxy bypasses that address; otherwise a WebProxy around the
            ' proxy URI chosen for it.
            Dim proxy As WebProxy = If(systemProxy.IsBypassed(request.RequestUri), Nothing, New WebProxy(systemProxy.GetProxy(request.RequestUri)))
            ' A saved IP always wins. The system proxy's host and port are shown only while no IP
            ' is saved, and only when the system proxy is not bypassed for the service address.
            If proxy IsNot Nothing AndAlso proxy.Address IsNot Nothing And String.IsNullOrEmpty(SM.ProxySet.IP) Then
                tbIP.Text = proxy.Address.Host
                tbPort.Text = proxy.Address.Port
            Else
                tbIP.Text = SM.ProxySet.IP
                tbPort.Text = SM.ProxySet.Port
            End If

            IsSettingsLoaded = True
        Catch exp As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each SM.ProxySet setter writes a changed value to the registry immediately, so these
    ''' assignments are the whole save.
    ''' </summary>
    Public Overrides Sub SaveSettings()
        Try

            SM.ProxySet.IsUseProxy = cbIsUseProxy.Checked
            SM.ProxySet.IP = tbIP.Text
            ' Non-numeric port text makes CInt throw after IsUseProxy and IP are already stored;
            ' for example a port of "abc" saves the new IP but keeps the old login and password.
            SM.ProxySet.Port = CInt(tbPort.Text)
            SM.ProxySet.Login = tbLogin.Text
            SM.ProxySet.Password = tbPassword.Text


        Catch exp As Exception
            ixlemex.Misc.ShowErrorDialog(exp.ToString)
        End Try
    End Sub

    Public Sub New()

        ' Этот вызов является обязательным для конструктора форм.
        InitializeComponent()

    End Sub

    Private Sub cbIsUseProxy_CheckedChanged(sender As Object, e As EventArgs) Handles cbIsUseProxy.CheckedChanged
        gbProxySettings.Enabled = cbIsUseProxy.Checked
    End Sub

End Class


''' <summary>
''' Each property caches its value in a field and mirrors changes to a value under the add-in's
''' HKEY_CURRENT_USER key.
''' </summary>
Public Class ProxySettings

    Private Const RegName_IsUseProxy As String = "Proxy_IsUseProxy"
    Private Const RegName_IP As String = "Proxy_IP"
    Private Const RegName_Port As String = "Proxy_Port"
    Private Const RegName_Login As String = "Proxy_Login"
    Private Const RegName_Password As String = "Proxy_Password"

#Region "Свойства"

    Private _IsUseProxy As Boolean
    Public Property IsUseProxy() As Boolean
        Get
            Return _IsUseProxy
        End Get
        Set(ByVal Value As Boolean)
            If Value <> _IsUseProxy Then
                _IsUseProxy = Value
                ' SetValue stores a Boolean as its text, "True" or "False", which the
                ' constructor's CType parses back.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", RegName_IsUseProxy, Value)
            End If
        End Set
    End Property

    Private _IP As String
    Public Property IP() As String
        Get
            Return _IP
        End Get
        Set(ByVal Value As String)
            ' VB treats Nothing and "" as equal here, so assigning "" while _IP is Nothing, as
            ' after a missing key, writes nothing.
            If Value <> _IP Then
                _IP = Value
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", RegName_IP, Value)
            End If
        End Set
    End Property

    Private _Port As Integer
    Public Property Port() As Integer
        Get
            Return _Port
        End Get
        Set(ByVal Value As Integer)
            If Value <> _Port Then
                _Port = Value
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", RegName_Port, Value)
            End If
        End Set
    End Property

    Private _Login As String
    Public Property Login() As String
        Get
            Return _Login
        End Get
        Set(ByVal Value As String)
            If Value <> _Login Then
                _Login = Value
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", RegName_Login, Value)
            End If
        End Set
    End Property

    Private _Password As String
    Public Property Password() As String
        Get
            Return _Password
        End Get
        Set(ByVal Value As String)
            If Value <> _Password Then
                _Password = Value
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", RegName_Password, Value)
            End If
        End Set
    End Property

#End Region

    Public Sub New()
        ' GetValue gives the default when the value is absent but Nothing when the key is missing;
        ' CType then yields False and 0, while the strings stay Nothing.
        _IsUseProxy = CType(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", RegName_IsUseProxy, False), Boolean)
        _IP = CType(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", RegName_IP, String.Empty), String)
        _Port = CType(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", RegName_Port, 0), Integer)
        _Login = CType(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", RegName_Login, String.Empty), String)
        _Password = CType(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", RegName_Password, String.Empty), String)
    End Sub

    ''' <summary>
    ''' Only a WebException or a communication exception opens the dialog. Any other failure ends
    ''' silently.
    ''' </summary>
    Friend Shared Sub CheckConnection()

        Try
            ' The parameterless client reads its endpoint from application configuration. Only
            ' whether AreYouAlive throws matters, and Using disposes the client either way.
            Using proxy As New microsoftproject.ProjectControllerPortTypeClient
                proxy.AreYouAlive()
            End Using

        Catch ex As Exception
            If TypeOf ex Is WebException OrElse TypeOf ex Is System.ServiceModel.CommunicationException Then
                Dim hide = New ConnectErrorDialog
                hide.ShowDialog()
            End If
        End Try

    End Sub


    ''' <summary>
    ''' Getters
    ''' </summary>
    Public Function CheckProxy() As WebProxy
        Dim proxy As WebProxy
        If _IsUseProxy Then
            ' Проверка прокси-сервера
            proxy = New WebProxy()
            proxy.Address = New Uri(String.Format("http://{0}:{1}", _IP, _Port))
            proxy.Credentials = New NetworkCredential(_Login, _Password)
        Else
            proxy = Nothing
        End If
        Return proxy
    End Function

    Public Function GetProxy() As WebProxy

        ' Nothing means no proxy: returned when use is off or when no IP is stored.
        If Not _IsUseProxy Then Return Nothing

        If String.IsNullOrEmpty(_IP) Then Return Nothing

        Return New WebProxy(String.Format("{0}:{1}", _IP, _Port)) With _
            {.Credentials = New NetworkCredential(_Login, _Password, Environment.UserDomainName)}

    End Function
End Class

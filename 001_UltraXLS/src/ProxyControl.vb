Public Class ProxyControl
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        cbIsUseProxy.Checked = AdminMisc.ProxySet.IsUseProxy
        tbLogin.Text = AdminMisc.ProxySet.Login
        tbPassword.Text = AdminMisc.ProxySet.Password

        ' Nothing unless the default proxy is a WebProxy; the saved IP and port are shown then.
        Dim wp As System.Net.WebProxy = TryCast(System.Net.WebRequest.DefaultWebProxy, System.Net.WebProxy)

        If wp IsNot Nothing AndAlso wp.Address IsNot Nothing And String.IsNullOrEmpty(AdminMisc.ProxySet.IP) Then
            tbIP.Text = wp.Address.Host
            tbPort.Text = CStr(wp.Address.Port)
        Else
            tbIP.Text = AdminMisc.ProxySet.IP
            tbPort.Text = CStr(AdminMisc.ProxySet.Port)
        End If
    End Sub

    Public Sub Save()
        ' The port is parsed before any field is stored, since CInt throws on empty or non-numeric port text.
        Dim port As Integer = CInt(tbPort.Text)
        AdminMisc.ProxySet.IsUseProxy = cbIsUseProxy.Checked
        AdminMisc.ProxySet.IP = tbIP.Text
        AdminMisc.ProxySet.Port = port
        AdminMisc.ProxySet.Login = tbLogin.Text
        AdminMisc.ProxySet.Password = tbPassword.Text
    End Sub

    Private Sub cbIsUseProxy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbIsUseProxy.CheckedChanged
        ' The group starts disabled, so only a checked box enables it.
        gbProxySettings.Enabled = cbIsUseProxy.Checked
    End Sub

End Class

Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Mail
Imports System.Text.RegularExpressions

Public Class AdminMisc
    Inherits CommonMisc

    Public Shared UIThreadId As Integer
    ''' <summary>
    ''' Scripts are split on this text as a regex pattern, so the trailing dot matches any one
    ''' character.
    ''' </summary>
    Public Const Separator As String = "--Разделитель скриптов."
    Public Const EmptyHeaderRangeName As String = "EmptyHeaderRange"
    Public Const PrefixProjectTable As String = "PJ_"
    Public Shared LicenseType As String

    ''' <summary>
    ''' Computed once, under the user's roaming application data folder.
    ''' </summary>
    Friend Shared DefaultSettingsPath As String = String.Format("{0}\{1}\{2}", _
                                                    Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), _
                                                    My.Resources.Strings.ProjectName, "Settings")

    ''' <summary>
    ''' Путь к настройкам по умолчанию
    ''' </summary>
    Friend Shared ReadOnly Property SettingsPath() As String
        Get
            Dim _settingsPath As String = DefaultSettingsPath
            ' The folder is created on each read. If that fails, the error is shown and the path
            ' is still returned, so it may not exist.
            Try
                If Not IO.Directory.Exists(_settingsPath) Then
                    IO.Directory.CreateDirectory(_settingsPath)
                End If
            Catch ex As Exception
                ErrorMessage.Show(ex)
                MessageBox.Show(String.Format("Выбранный путь: {0}{1}", _settingsPath, vbCrLf))
            End Try
            Return _settingsPath
        End Get
    End Property

    ''' <summary>
    ''' Флаг определяющий является ли пользователь администратором XLS
    ''' </summary>
    Public Shared IsAdmin As Boolean = False

    ''' <summary>
    ''' Строка представляющая уникальный ID ПК пользователя
    ''' </summary>
    Public Shared ComputerID As String = AdminMisc.GetHashMd5(My.Computer.Name.ToUpper())

    Public Shared ProxySet As New ProxySettings

    Public Shared Function ToBindingList(Of T)(ByVal data As IEnumerable(Of T)) As System.ComponentModel.BindingList(Of T)
        Dim result As New System.ComponentModel.BindingList(Of T)
        ' Nothing gives an empty list rather than an error.
        If data IsNot Nothing Then
            For Each item As T In data
                result.Add(item)
            Next
        End If
        Return result
    End Function

    Public Shared Function CheckEnName(ByVal str As String) As Boolean
        Dim result As Boolean
        ' Only ASCII letters, digits, underscore and hyphen pass. An empty string fails because at
        ' least one character is required.
        If Regex.IsMatch(str, "^([a-zA-Z]|\d|_|-)+$") Then
            result = True
        Else
            result = False
        End If
        Return result
    End Function

    Friend Shared Sub ExecSqlScript(ByVal sql As String)
        Try
            Dim separatorRegex As New Regex(Separator)
            Dim scripts() As String = separatorRegex.Split(sql)
            ' Each piece runs as a separate batch, in order. The first failure stops the rest and
            ' shows the error, and pieces already run are not undone here.
            For Each script As String In scripts
                Dim command As New SqlCommand(script, CommonMisc.db)
                command.CommandType = CommandType.Text
                command.ExecuteNonQuery()
            Next
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

    Friend Shared Sub CheckSqlScript(ByVal sql As String)
        Try
            Dim separatorRegex As New Regex(Separator)
            Dim scripts() As String = separatorRegex.Split(sql)
            For Each script As String In scripts
                ' PARSEONLY makes the server parse each piece without running it. The success
                ' message appears only if every piece parses.
                Dim checkText As String = String.Format("SET PARSEONLY ON;{0}{1}", vbCrLf, script)
                Dim command As New SqlCommand(checkText, CommonMisc.db)
                command.CommandType = CommandType.Text
                command.ExecuteNonQuery()
            Next
            MessageBox.Show(My.Resources.Warning.SchemeCheckScript, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

    Public Shared Sub MetadataCheck()
        Try
            Dim command As New SqlCommand("xls.MetadataCheck", CommonMisc.db)
            command.CommandType = CommandType.StoredProcedure
            command.ExecuteNonQuery()
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

    Public Shared Sub MetadataCheckProject()
        Try
            ' A FormSync failure is shown but does not stop the project metadata check.
            Try
                Dim formSync As New SqlCommand("EXEC xls.FormSync @ProcessorId", CommonMisc.db)
                formSync.CommandType = CommandType.Text
                formSync.Parameters.AddWithValue("@ProcessorId", CommonMisc.ProcessorId.ToString())
                formSync.ExecuteNonQuery()
            Catch ex As Exception
                ErrorMessage.Show(ex)
            End Try
            Dim command As New SqlCommand("msp.MetadataCheckProject", CommonMisc.db)
            command.CommandType = CommandType.StoredProcedure
            command.ExecuteNonQuery()
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Отправка e-mail в случае наличия соединения с интернет
    ''' </summary>
    ''' <param name="showError">Показать ошибку, возникшую в процессе соединения с почтовым сервером</param>
    Friend Shared Function SendMail(ByVal title As String, ByVal message As String, Optional ByVal showError As Boolean = True) As Boolean
        ' Returns False instead of throwing when sending fails. Passing showError as False keeps
        ' that failure silent.
        Dim mailMessage As New MailMessage
        mailMessage.From = New MailAddress("support@vendor.example")
        mailMessage.To.Add("support@vendor.example")
        mailMessage.Subject = "Обратная связь: " + title
        mailMessage.Body = message
        mailMessage.Priority = MailPriority.Normal
        Dim smtpClient As New SmtpClient("smtp.spaceweb.ru")
        Dim basicAuthenticationInfo As New NetworkCredential("support@vendor.example", "<password>")
        smtpClient.Credentials = basicAuthenticationInfo
        Try
            smtpClient.Send(mailMessage)
            Return True
        Catch ex As Exception
            If showError Then
                MsgBox("Невозможно отправить сообщение: " + ex.ToString)
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Проверка наличия соединения с интернет
    ''' </summary>
    Public Shared Function CheckInternetConnection() As Boolean
        Try
            ' True only for an HTTP 200 reply. Any exception, including non-success statuses
            ' raised by GetResponse, gives False.
            Dim request As HttpWebRequest = HttpWebRequest.Create("http://vendor.example")
            Dim proxy = ProxySet.GetProxy
            ' Without a configured proxy the request keeps its default proxy.
            If Not proxy Is Nothing Then
                request.Proxy = proxy
            End If
            Dim response As HttpWebResponse = request.GetResponse()
            request.Abort()
            If response.StatusCode = HttpStatusCode.OK Then
                Return True
            End If
        Catch ex As System.Net.WebException
            Return False
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Проверка использоваия системных полей пользовательских таблиц
    ''' </summary>
    ''' <param name="field">Название поля</param>
    Public Shared Function CheckTableSysField(ByVal field As String, ByVal isParentChild As Boolean, ByVal isTimeScale As Boolean) As String
        Dim msg As String = ""

        ' The comparison ignores case. Code is allowed for parent-child tables and DateTS for
        ' time-scale tables. An empty string means the name is free.
        Select Case field.ToLower
            Case "Code".ToLower
                If Not isParentChild Then
                    msg = String.Format(My.Resources.Warning.SysFieldName, "Code")
                End If
            Case "OutlineCode".ToLower
                msg = String.Format(My.Resources.Warning.SysFieldName, "OutlineCode")
            Case "OrderOutline".ToLower
                msg = String.Format(My.Resources.Warning.SysFieldName, "OrderOutline")
            Case "OutlineLevel".ToLower
                msg = String.Format(My.Resources.Warning.SysFieldName, "OutlineLevel")
            Case "Parent".ToLower
                msg = String.Format(My.Resources.Warning.SysFieldName, "Parent")
            Case "Summary".ToLower
                msg = String.Format(My.Resources.Warning.SysFieldName, "Summary")
            Case "Key".ToLower
                msg = String.Format(My.Resources.Warning.SysFieldName, "Key")
            Case "DateTS".ToLower
                If Not isTimeScale Then
                    msg = String.Format(My.Resources.Warning.SysFieldName, "DateTS")
                End If
            Case Else
                msg = ""
        End Select

        Return msg
    End Function

    Public Shared Function GetHashMd5(ByVal input As String) As String
        ' The UTF-16 bytes are hashed to 32 uppercase hex characters. ComputerID upper-cases the
        ' name first, so its case does not change the ID.
        Dim bytes As Byte() = System.Text.Encoding.Unicode.GetBytes(input)
        Return BitConverter.ToString(System.Security.Cryptography.MD5.Create().ComputeHash(bytes)).Replace("-", String.Empty)
    End Function
End Class

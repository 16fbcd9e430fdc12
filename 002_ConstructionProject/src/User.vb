' Keeps the add-in's known users and its current user in the per-user registry as BinaryFormatter
' bytes, and logs the current user out through the web service. LoadList and SaveList handle the
' list under the Users value, and LoadCurrentUser and SaveCurrentUser handle the single user under
' CurrentUser. IsUseDefaultUser reads the flag that one SaveList overload writes. Reads go through
' AllowAllAssemblyVersionsDeserializationBinder, which accepts only the User, List(Of User) and
' User() types. Autoriz and Logout work on the shared SM.CurrentUser and SM.UserList and persist
' their changes through the save methods.
Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary
Imports ConstructionProject.WebServiceManager
''' <summary>
''' Serializable puts every private field, including _password and _SID, into the stored bytes, so
''' adding, removing or renaming a field changes what previously saved registry data can be read
''' into.
''' </summary>
<Serializable()> _
Public Class User

    ''' <summary>
    ''' These are value names under the add-in's HKEY_CURRENT_USER key, kept apart so the list, the
    ''' current user and the flag can each be written on its own.
    ''' </summary>
    Private Const registryUsersKey As String = "Users"
    Private Const registryCurrentUserKey As String = "CurrentUser"
    Private Const registryUseDefaultKey As String = "UseDefaultUser"

    Private _login As String = String.Empty
    Private _password As String = String.Empty
    ''' <summary>
    ''' Logout treats an empty SID as never logged in, and a successful logout resets it to empty
    ''' and the lifetime to Date.MinValue.
    ''' </summary>
    Private _SID As String = String.Empty
    Private _SIDLifeTime As Date = Date.MinValue
    Private _companyId As Integer = 0
    Private _isBatman As Boolean = False

    Private _isDefault As Boolean = False
    Private _isSelected As Boolean = False

    ''' <summary>
    ''' The inequality checks in these setters only skip assigning an equal value, and no change
    ''' notification is raised.
    ''' </summary>
    Public Property Login As String
        Get
            Return _login
        End Get
        Set(value As String)
            If _login <> value Then
                _login = value
            End If
        End Set
    End Property

    Public Property Password As String
        Get
            Return _password
        End Get
        Set(value As String)
            If _password <> value Then
                _password = value
            End If
        End Set
    End Property

    Public Property SID As String
        Get
            Return _SID
        End Get
        Set(value As String)
            If _SID <> value Then
                _SID = value
            End If
        End Set
    End Property

    Public Property SIDLifeTime As Date
        Get
            Return _SIDLifeTime
        End Get
        Set(value As Date)
            If _SIDLifeTime <> value Then
                _SIDLifeTime = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property is exposed as String but stored as Integer, so each get and set goes through
    ''' Visual Basic's implicit conversion.
    ''' </summary>
    Public Property CompanyId() As String
        Get
            Return _companyId
        End Get
        Set(ByVal value As String)
            If _companyId <> value Then
                _companyId = value
            End If
        End Set
    End Property

    Public Property IsDefault As Boolean
        Get
            Return _isDefault
        End Get
        Set(value As Boolean)
            If _isDefault <> value Then
                _isDefault = value
            End If
        End Set
    End Property

    Public Property IsSelected As Boolean
        Get
            Return _isSelected
        End Get
        Set(value As Boolean)
            If _isSelected <> value Then
                _isSelected = value
            End If
        End Set
    End Property

    Public Property IsBatman As Boolean
        Get
            Return _isBatman
        End Get
        Set(value As Boolean)
            If _isBatman <> value Then
                _isBatman = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Returns an empty list when nothing is stored yet, and Nothing when the stored bytes cannot
    ''' be read or any other error occurs, so callers must handle all three outcomes.
    ''' </summary>
    Public Shared Function LoadList() As BindingList(Of User)
        Try
            ' Читаем из реестра в бинарном виде
            Dim returnList As New BindingList(Of User)
            Dim regKey As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", registryUsersKey, Nothing)
            If Not regKey Is Nothing Then
                Dim formatter As New BinaryFormatter
                formatter.Binder = New AllowAllAssemblyVersionsDeserializationBinder()
                ' The cast assumes the value was written as Binary, as SaveList does; a value of
                ' another kind makes it throw into the outer Catch, which shows the error.
                Dim stream As New MemoryStream(CType(regKey, Byte()))
                Dim usersList As New List(Of User)
                ' A deserialization failure, including a type the binder rejects, returns Nothing
                ' without showing any error, unlike the outer handler.
                Try
                    usersList = formatter.Deserialize(stream)
                Catch ex As Exception
                    stream.Close()
                    Return Nothing
                End Try
                returnList = New BindingList(Of User)(usersList)
                stream.Close()
            End If


            Return returnList

        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Besides the list, this overload writes the default-user flag. The Boolean is stored without
    ''' a value kind, so the registry keeps it as text that IsUseDefaultUser converts back.
    ''' </summary>
    Public Shared Sub SaveList(userList As BindingList(Of User), useDefaltUser As Boolean)
        Dim formatter As New BinaryFormatter
        formatter.Binder = New AllowAllAssemblyVersionsDeserializationBinder()
        Dim stream As New MemoryStream
        formatter.Serialize(stream, New List(Of User)(userList))
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", registryUsersKey, stream.ToArray, Microsoft.Win32.RegistryValueKind.Binary)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", registryUseDefaultKey, useDefaltUser)
        stream.Close()
    End Sub
    ''' <summary>
    ''' Writes only the list and leaves any stored default-user flag as it is.
    ''' </summary>
    Public Shared Sub SaveList(userList As BindingList(Of User))
        Dim formatter As New BinaryFormatter
        formatter.Binder = New AllowAllAssemblyVersionsDeserializationBinder()
        Dim stream As New MemoryStream
        formatter.Serialize(stream, New List(Of User)(userList))
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", registryUsersKey, stream.ToArray, Microsoft.Win32.RegistryValueKind.Binary)
        stream.Close()
    End Sub

    Public Shared Sub SaveCurrentUser(currentUser As User)
        Dim formatter As New BinaryFormatter
        formatter.Binder = New AllowAllAssemblyVersionsDeserializationBinder()
        Dim stream As New MemoryStream
        formatter.Serialize(stream, currentUser)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", registryCurrentUserKey, stream.ToArray, Microsoft.Win32.RegistryValueKind.Binary)
        stream.Close()
    End Sub

    ''' <summary>
    ''' Returns Nothing when no current user is stored; read or cast errors are shown through
    ''' Misc.ShowExtError and also yield Nothing.
    ''' </summary>
    Public Shared Function LoadCurrentUser() As User
        Dim returnUser As User = Nothing
        Try

            Dim regKey As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", registryCurrentUserKey, Nothing)

            If Not regKey Is Nothing Then
                Dim formatter As New BinaryFormatter
                formatter.Binder = New AllowAllAssemblyVersionsDeserializationBinder()
                Dim stream As New MemoryStream(CType(regKey, Byte()))
                returnUser = formatter.Deserialize(stream)

                stream.Close()
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try


        Return returnUser
    End Function

    ''' <summary>
    ''' With no current user, this appends a user with login "User" and IsDefault set to
    ''' SM.UserList, saves the list with the default-user flag on, and makes that user current. It
    ''' appends whether or not the list already holds such an entry, and it does not write under
    ''' CurrentUser.
    ''' </summary>
    Public Shared Sub Autoriz()
        If (SM.CurrentUser Is Nothing) Then
            Dim user As User = New User()
            user.Login = "User"
            user.IsDefault = True
            If (SM.UserList Is Nothing) Then
                SM.UserList = New BindingList(Of User)
            End If
            SM.UserList.Add(user)
            User.SaveList(SM.UserList, True)
            SM.CurrentUser = user
        End If
    End Sub

    ''' <summary>
    ''' Contacts the service only when the current user holds a SID.
    ''' </summary>
    Public Shared Sub Logout()

        Try
            If (SM.CurrentUser Is Nothing) Then
                Return
            End If
            'проверка на то вошел ли пользователь
            If Not SM.CurrentUser.SID = String.Empty Then
                ' Any exception from the service call is swallowed here, leaving the SID and
                ' lifetime as they were.
                Try
                    Using wsDataContext = New microsoftproject.ProjectControllerPortTypeClient
                        Dim result() As String = wsDataContext.logout(SM.CurrentUser.SID, SM.ComputerID, "")
                        ' The first element is a status: "1" clears the session and persists the
                        ' current user, "0" shows the message for the code in the second element,
                        ' and any other value changes nothing.
                        Dim error_index As String = result(0)
                        If error_index = CStr(1) Then
                            SM.CurrentUser.SID = String.Empty
                            SM.CurrentUser.SIDLifeTime = Date.MinValue
                            SaveCurrentUser(SM.CurrentUser)
                        ElseIf error_index = CStr(0) Then
                            MessageBox.Show(WebServiceManager.ShowError(CInt(result(1)), False), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If


                    End Using
                Catch ex As Exception
                End Try
            End If

        Catch ex As System.Net.WebException
            WebServiceManager.ServiceIsDead(ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Defaults to True when the flag has never been written, for example before Autoriz or the
    ''' two-argument SaveList has run.
    ''' </summary>
    Public Shared Function IsUseDefaultUser() As Boolean
        Dim returnVal As Boolean = True

        Dim regKey As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", registryUseDefaultKey, Nothing)
        If Not regKey Is Nothing Then
            returnVal = CType(regKey, Boolean)
        End If
        Return returnVal
    End Function

End Class
''' <summary>
''' Resolves the type names met while deserializing stored user data.
''' </summary>
Friend NotInheritable Class AllowAllAssemblyVersionsDeserializationBinder
    Inherits SerializationBinder

    ''' <summary>
    ''' User() is listed because a serialized List(Of User) holds its items as an array of User.
    ''' </summary>
    Private Shared ReadOnly allowedTypes As Type() = {GetType(User), GetType(List(Of User)), GetType(User())}

    Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
        Dim retType As Type = Nothing

        ' The assembly name recorded in the stream is discarded and replaced by the executing
        ' assembly's, so data saved by another build of this assembly can still map to the current
        ' types.
        assemblyName = Reflection.Assembly.GetExecutingAssembly.FullName
        retType = Type.GetType(typeName)
        If retType Is Nothing Then
            retType = Type.GetType(typeName & ", " & assemblyName)
        End If

        ' A type outside the allowed set, or one that cannot be found, ends deserialization with
        ' an exception, which the load methods turn into Nothing.
        If retType Is Nothing OrElse Array.IndexOf(allowedTypes, retType) < 0 Then
            Throw New SerializationException("Unexpected type in stored user data: " & typeName)
        End If

        Return retType
    End Function

End Class

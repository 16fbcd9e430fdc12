' Keeps one instance of each module class in a shared registry keyed by the class's simple type
' name. Modules are registered either as instances or by type, in which case a public
' parameterless constructor creates them. Init then calls each registered module's Init in turn.
' Failures there are logged or reported per module without stopping the rest, and
' GetRegisteredModule returns an instance by type.
Imports System.Reflection

Friend Class TPModulesRegistrator

    ''' <summary>
    ''' Keyed by Type.Name without namespace, so two classes with the same simple name collide.
    ''' </summary>
    Private Shared modules As Dictionary(Of String, I_TPModule) = New Dictionary(Of String, I_TPModule)

    Public Shared Sub RegisterModule(m As I_TPModule)
        Dim moduleClassName As String = m.GetType().Name
        If modules.ContainsKey(moduleClassName) Then
            ' The first registration is kept. A duplicate only shows a message.
            MsgBox(String.Format("Module '{0}' is already registered", GetModuleName(m)))
        Else
            modules.Add(moduleClassName, m)
        End If
    End Sub

    Public Shared Sub RegisterModule(t As Type)
        ' An empty Type array selects the public parameterless constructor, so t must declare one.
        Dim ctor As ConstructorInfo = t.GetConstructor(New Type(-1) {})
        RegisterModule(ctor.Invoke(Nothing))
    End Sub

    Public Shared Sub Init()
        Try
            For Each m As I_TPModule In modules.Values
                Dim moduleName As String = GetModuleName(m)
                Dim initOK As Boolean = False
                Try
                    ' An exception is logged and leaves initOK False, so the user also sees the
                    ' failure message.
                    initOK = m.Init
                Catch ex As Exception
                    ' {2} is vbNewLine, which puts the exception text on its own line.
                    GlobalLogger.Log(String.Format("Error initializing module '{0}': {2} {1}", moduleName, ex.ToString, vbNewLine), Nothing, GlobalLogger.Messages.LogLevel.Err, Nothing)
                End Try
                If Not initOK Then
                    MsgBox(String.Format("Failed to initialize module '{0}'", moduleName))
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Falls back to the type name when Name throws, and returns an empty string if that fails too.
    ''' </summary>
    Private Shared Function GetModuleName(m As I_TPModule) As String
        Dim moduleName As String = String.Empty
        Try
            moduleName = m.Name
        Catch ex As Exception
            Try
                moduleName = m.GetType().Name
            Catch ex2 As Exception
            End Try
            GlobalLogger.Log(String.Format("Error getting module name '{0}': {2} {1}", moduleName, ex.ToString, vbNewLine), Nothing, GlobalLogger.Messages.LogLevel.Err, Nothing)
        End Try
        Return moduleName
    End Function

    Public Shared Function GetRegisteredModule(t As Type) As I_TPModule
        Dim mname As String = t.Name
        ' Returns Nothing for a type that was never registered.
        If modules.ContainsKey(mname) Then Return modules.Item(mname)
        Return Nothing
    End Function

End Class

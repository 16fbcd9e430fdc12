' The host: the add-in's side of the start, as the host runs it. The start class (the one
' marked StartupObject, ConstructionProject.Connect) is created with a Factory and a service
' provider that hands out the application, then driven through Initialize,
' InitializeDataBindings and FinishInitialization; its ribbon is asked for by interface. On
' close, OnShutdown raises Shutdown. It is listed in the application's COMAddIns; one that sets
' its Connect to False is shut down there and shows no ribbon.
Imports System.Reflection
Imports Microsoft.Office.Core
Imports Microsoft.Office.Tools
Imports Microsoft.VisualStudio.Tools.Applications.Runtime
Imports MSProject = Microsoft.Office.Interop.MSProject

Friend Class AddInHost
    Implements IServiceProvider

    Private ReadOnly app As MSProject.Application
    Private entry As IEntryPoint

    Friend Sub New(app As MSProject.Application)
        Me.app = app
    End Sub

    Friend Property AddIn As AddInBase
    Friend Property Ribbon As IRibbonExtensibility

    ''' <summary>The host's objects by type: the application.</summary>
    Public Function GetService(serviceType As Type) As Object Implements IServiceProvider.GetService
        If serviceType IsNot Nothing AndAlso serviceType.IsInstanceOfType(app) Then Return app
        Return Nothing
    End Function

    Friend Sub Load(path As String)
        Dim asm = Assembly.LoadFrom(path)
        Dim types As Type()
        Try
            types = asm.GetTypes()
        Catch ex As ReflectionTypeLoadException
            types = ex.Types.Where(Function(t) t IsNot Nothing).ToArray()
        End Try
        Dim startType = types.FirstOrDefault(Function(t) t.GetCustomAttributes(GetType(StartupObjectAttribute), False).Length > 0)
        If startType Is Nothing Then Throw New InvalidOperationException(path & " has no start class.")
        AddIn = CType(Activator.CreateInstance(startType, New Factory(), CType(Me, IServiceProvider)), AddInBase)
        entry = CType(AddIn, IEntryPoint)
        ' The host lists the add-in under its name and unloads it when told to disconnect.
        Dim listed = app.COMAddIns.Register(New COMAddIn(startType.FullName, asm.GetName().Name) With {.Object = AddIn})
        AddHandler listed.ConnectChanged, Sub()
                                              If Not listed.Connect Then
                                                  Shutdown()
                                                  Ribbon = Nothing
                                              End If
                                          End Sub
        entry.Initialize()
        entry.InitializeDataBindings()
        entry.FinishInitialization()
        If listed.Connect Then Ribbon = TryCast(AddIn.RequestService(GetType(IRibbonExtensibility).GUID), IRibbonExtensibility)
    End Sub

    Friend Sub Shutdown()
        If entry IsNot Nothing Then entry.OnShutdown()
        entry = Nothing
    End Sub
End Class

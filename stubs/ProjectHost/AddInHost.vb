' The host: the add-in's side of the start, as the host runs it. Each start class (marked
' StartupObject, in its order: ConstructionProject.Connect first) is created with a Factory and a
' service provider that hands out the application, then driven through Initialize and
' InitializeDataBindings; each is asked for its ribbon by interface, whose markup is read and
' onLoad called, and then FinishInitialization raises its Startup. On close, OnShutdown raises
' Shutdown. The add-in is listed once in the application's COMAddIns; one that sets its Connect
' to False is shut down there and shows no ribbon.
Imports System.Reflection
Imports Microsoft.Office.Core
Imports Microsoft.Office.Tools
Imports Microsoft.VisualStudio.Tools.Applications.Runtime
Imports MSProject = Microsoft.Office.Interop.MSProject

Friend Class AddInHost
    Implements IServiceProvider

    Private ReadOnly app As MSProject.Application
    Private ReadOnly entries As New List(Of IEntryPoint)

    Friend Sub New(app As MSProject.Application)
        Me.app = app
    End Sub

    ''' <summary>The first start object (the add-in's Connect).</summary>
    Friend Property AddIn As AddInBase
    ''' <summary>The add-in's assembly.</summary>
    Friend Property Assembly As Assembly
    ''' <summary>The ribbons of the start objects, in their order.</summary>
    Friend ReadOnly Property Ribbons As New List(Of RibbonView)

    ''' <summary>The host's objects by type: the application.</summary>
    Public Function GetService(serviceType As Type) As Object Implements IServiceProvider.GetService
        If serviceType IsNot Nothing AndAlso serviceType.IsInstanceOfType(app) Then Return app
        Return Nothing
    End Function

    Friend Sub Load(path As String)
        Dim asm = System.Reflection.Assembly.LoadFrom(path)
        Assembly = asm
        Dim types As Type()
        Try
            types = asm.GetTypes()
        Catch ex As ReflectionTypeLoadException
            types = ex.Types.Where(Function(t) t IsNot Nothing).ToArray()
        End Try
        Dim startTypes = types.Where(Function(t) t.GetCustomAttributes(GetType(StartupObjectAttribute), False).Length > 0).
            OrderBy(Function(t) CType(t.GetCustomAttributes(GetType(StartupObjectAttribute), False)(0), StartupObjectAttribute).Order).ToList()
        If startTypes.Count = 0 Then Throw New InvalidOperationException(path & " has no start class.")
        Dim objects = startTypes.Select(Function(t) CType(Activator.CreateInstance(t, New Factory(), CType(Me, IServiceProvider)), AddInBase)).ToList()
        AddIn = objects(0)
        entries.AddRange(objects.Cast(Of IEntryPoint)())
        ' The host lists the add-in under its name and unloads it when told to disconnect.
        Dim listed = app.COMAddIns.Register(New COMAddIn(startTypes(0).FullName, asm.GetName().Name) With {.Object = AddIn})
        AddHandler listed.ConnectChanged, Sub()
                                              If Not listed.Connect Then
                                                  Shutdown()
                                                  Ribbons.Clear()
                                              End If
                                          End Sub
        For Each entry In entries.ToList()
            If Not listed.Connect Then Exit For
            entry.Initialize()
            entry.InitializeDataBindings()
        Next
        For Each o In objects
            Dim r = TryCast(o.RequestService(GetType(IRibbonExtensibility).GUID), IRibbonExtensibility)
            If r IsNot Nothing Then Ribbons.Add(New RibbonView(r))
        Next
        For Each entry In entries.ToList()
            If Not listed.Connect Then Exit For
            entry.FinishInitialization()
        Next
    End Sub

    Friend Sub Shutdown()
        For Each entry In entries
            entry.OnShutdown()
        Next
        entries.Clear()
    End Sub
End Class

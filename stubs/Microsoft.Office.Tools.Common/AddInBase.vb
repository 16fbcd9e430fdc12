' Stand-in for VSTO's add-in runtime (Microsoft.Office.Tools): the base of an add-in's start
' class. The host creates the add-in with a Factory and a service provider, then drives it
' through IEntryPoint: Initialize, InitializeDataBindings, FinishInitialization (which raises
' Startup) and, when it closes, OnShutdown (which raises Shutdown). It asks RequestService for
' the ribbon.
Imports Microsoft.VisualStudio.Tools.Applications.Runtime

Namespace Microsoft.Office.Tools

    ''' <summary>What the host hands an add-in to create VSTO objects; the code only keeps it.</summary>
    Public Class Factory
    End Class

    ''' <summary>A document's data cache; application add-ins have none (the host gives none).</summary>
    Public Interface ICachedDataHost
        ReadOnly Property IsCacheInitialized As Boolean
        Sub FillCachedData(hostItem As Object)
        Sub StartCaching(hostItem As Object, memberName As String)
        Sub StopCaching(hostItem As Object, memberName As String)
        Function IsCached(hostItem As Object, memberName As String) As Boolean
        Function NeedsFill(hostItem As Object, memberName As String) As Boolean
    End Interface

    Public MustInherit Class AddInBase
        Inherits System.ComponentModel.Component
        Implements IEntryPoint

        Private ReadOnly _factory As Factory
        Private ReadOnly _serviceProvider As IServiceProvider
        Private ReadOnly _primaryCookie As String
        Private ReadOnly _identifier As String

        Public Event Startup As EventHandler
        Public Event Shutdown As EventHandler

        Protected Sub New(factory As Factory, serviceProvider As IServiceProvider, primaryCookie As String, identifier As String)
            _factory = factory
            _serviceProvider = serviceProvider
            _primaryCookie = primaryCookie
            _identifier = identifier
        End Sub

        Public ReadOnly Property Identifier As String
            Get
                Return _identifier
            End Get
        End Property

        ''' <summary>The data cache the host gives for this add-in, or Nothing.</summary>
        Protected ReadOnly Property DataHost As ICachedDataHost
            Get
                If _serviceProvider Is Nothing Then Return Nothing
                Return TryCast(_serviceProvider.GetService(GetType(ICachedDataHost)), ICachedDataHost)
            End Get
        End Property

        ''' <summary>The host's object of the type asked for, from the host's service provider.</summary>
        Protected Function GetHostItem(Of T)(type As Type, cookie As String) As T
            If _serviceProvider Is Nothing Then Throw New InvalidOperationException("The add-in has no host.")
            Dim item As Object = _serviceProvider.GetService(type)
            If item Is Nothing Then Throw New InvalidOperationException("The host has no " & type.FullName & " (" & cookie & ").")
            Return CType(item, T)
        End Function

        ''' <summary>The ribbon of the add-in; Nothing when it has none.</summary>
        Protected Overridable Function CreateRibbonExtensibilityObject() As Microsoft.Office.Core.IRibbonExtensibility
            Return Nothing
        End Function

        ''' <summary>What the host asks for by interface: the ribbon for IRibbonExtensibility.</summary>
        Public Function RequestService(serviceGuid As Guid) As Object
            If serviceGuid = GetType(Microsoft.Office.Core.IRibbonExtensibility).GUID Then
                Return CreateRibbonExtensibilityObject()
            End If
            Return Nothing
        End Function

        Protected Overridable Sub Initialize()
        End Sub

        Protected Overridable Sub InitializeDataBindings()
        End Sub

        Protected Overridable Sub FinishInitialization()
        End Sub

        Protected Overridable Sub BeginInit()
        End Sub

        Protected Overridable Sub EndInit()
        End Sub

        Protected Overridable Sub OnStartup()
            RaiseEvent Startup(Me, EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnShutdown()
            RaiseEvent Shutdown(Me, EventArgs.Empty)
        End Sub

        Private Sub EntryInitialize() Implements IEntryPoint.Initialize
            Initialize()
        End Sub

        Private Sub EntryInitializeDataBindings() Implements IEntryPoint.InitializeDataBindings
            InitializeDataBindings()
        End Sub

        Private Sub EntryFinishInitialization() Implements IEntryPoint.FinishInitialization
            FinishInitialization()
        End Sub

        Private Sub EntryOnShutdown() Implements IEntryPoint.OnShutdown
            OnShutdown()
        End Sub
    End Class

End Namespace

Imports System.Reflection
Imports System.Xml.Linq
Imports Microsoft.Office.Core
Imports ConstructionProject
Imports ProjectStrings = ConstructionProject.My.Resources.strings
Imports MSProject = Microsoft.Office.Interop.MSProject

''' <summary>
''' The ribbon markup against the commands the modules register and the callbacks the ribbon
''' classes hold, and the labels the host reads through getLabel.
''' </summary>
Public Class RibbonTests

    <Fact>
    Public Sub EveryRegisteredCommandIdAppearsOnceInTheMarkupAndClicksThroughTheRegistrator()
        Dim elements = XDocument.Parse(New Ribbon().GetCustomUI("Microsoft.Project")).Descendants().Where(Function(e) e.Attribute("id") IsNot Nothing).ToList()
        Dim registered = RegisteredIds()

        Assert.NotEmpty(registered)
        Assert.Empty(registered.Where(Function(id) elements.Where(Function(e) CStr(e.Attribute("id")) = id).Count() <> 1))
        Assert.Empty(registered.Where(Function(id) CStr(elements.First(Function(e) CStr(e.Attribute("id")) = id).Attribute("onAction")) <> "Ribbon_OnAction"))
    End Sub

    ''' <summary>
    ''' The host calls each callback by its name with the loaded ribbon (onLoad) or the control
    ''' first.
    ''' </summary>
    <Theory>
    <InlineData(GetType(Ribbon))>
    <InlineData(GetType(DALREBEX_Ribbon))>
    Public Sub EveryCallbackTheMarkupNamesExistsOnItsRibbon(ribbonType As Type)
        Dim ribbon = CType(Activator.CreateInstance(ribbonType), IRibbonExtensibility)
        Dim callbacks = XDocument.Parse(ribbon.GetCustomUI("Microsoft.Project")).Descendants().SelectMany(Function(e) e.Attributes()).
            Where(Function(a) a.Name.LocalName.StartsWith("get") OrElse a.Name.LocalName.StartsWith("on")).ToList()

        Assert.NotEmpty(callbacks)
        Dim missing = callbacks.Where(Function(a) Not ribbonType.GetMethods(BindingFlags.Instance Or BindingFlags.Public).Any(
                                          Function(m) m.Name = a.Value AndAlso m.GetParameters().Length > 0 AndAlso
                                              m.GetParameters()(0).ParameterType Is If(a.Name.LocalName = "onLoad", GetType(IRibbonUI), GetType(IRibbonControl))))
        Assert.Empty(missing.Select(Function(a) a.Name.LocalName & "=" & a.Value).Distinct())
    End Sub

    <Fact>
    Public Sub GetLabelGivesEachControlItsStringFromTheResources()
        Dim ribbon As New Ribbon()
        Dim ids = XDocument.Parse(ribbon.GetCustomUI("Microsoft.Project")).Descendants().
            Where(Function(e) CStr(e.Attribute("getLabel")) = "Ribbon_GetLabel").Select(Function(e) CStr(e.Attribute("id"))).ToList()

        Assert.NotEmpty(ids)
        Assert.Empty(ids.Where(Function(id) ProjectStrings.ResourceManager.GetString(id, ProjectStrings.Culture) Is Nothing OrElse
                                   ribbon.Ribbon_GetLabel(New Control(id)) <> ProjectStrings.ResourceManager.GetString(id, ProjectStrings.Culture)))
    End Sub

    <Fact>
    Public Sub MissingStringsFallBackToTheLabelAndThenTheId()
        Dim ribbon As New Ribbon()

        Assert.Equal("NoSuchControl", ribbon.Ribbon_GetLabel(New Control("NoSuchControl")))
        Assert.Equal("NoSuchControl", ribbon.Ribbon_GetScreentip(New Control("NoSuchControl")))
        Assert.Equal(ribbon.Ribbon_GetLabel(New Control("TP_BTN_CRETASKSGROUP")), ribbon.Ribbon_GetScreentip(New Control("TP_BTN_CRETASKSGROUP")))
        Assert.Equal(ProjectStrings.ResourceManager.GetString("EXP_MSPDI_screentip", ProjectStrings.Culture), ribbon.Ribbon_GetScreentip(New Control("EXP_MSPDI")))
    End Sub

    Private Class Control
        Implements IRibbonControl
        Private ReadOnly _id As String
        Public Sub New(id As String)
            _id = id
        End Sub
        Public ReadOnly Property Id As String Implements IRibbonControl.Id
            Get
                Return _id
            End Get
        End Property
        Public ReadOnly Property Tag As String Implements IRibbonControl.Tag
        Public ReadOnly Property Context As Object Implements IRibbonControl.Context
    End Class

    Private Shared ReadOnly registration As New Lazy(Of List(Of String))(AddressOf RunRegistration)

    Private Shared Function RegisteredIds() As List(Of String)
        Return registration.Value
    End Function

    ''' <summary>
    ''' The add-in's start as the host runs it, up to the modules' registration: Initialize takes the
    ''' host's Application, then ThisAddIn_Startup's steps in its order through
    ''' FunctionalModulesInit (the steps after it ask for a shared folder in a dialog). Then the ids
    ''' in CallbackRegistrator's table.
    ''' </summary>
    Private Shared Function RunRegistration() As List(Of String)
        If TPModulesRegistrator.GetRegisteredModule(GetType(TurboMaster)) Is Nothing Then
            Dim addIn As New Connect(New Microsoft.Office.Tools.Factory(), New Host(New MSProject.Application()))
            CType(addIn, Microsoft.VisualStudio.Tools.Applications.Runtime.IEntryPoint).Initialize()
            Dim [step] = Sub(name As String) GetType(Connect).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(addIn, Nothing)
            [step]("ProjectServerInit")
            PPInterop.Init(addIn.Application)
            [step]("CultureInit")
            [step]("SettingsInit")
            [step]("CreateMainToolbar")
            [step]("FunctionalModulesInit")
        End If
        Dim table = CType(GetType(CallbackRegistrator).GetField("callbacks", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing),
                          Dictionary(Of String, CallbackRegistrator.CallbackDescr))
        Return table.Keys.ToList()
    End Function

    Private Class Host
        Implements IServiceProvider
        Private ReadOnly app As MSProject.Application
        Public Sub New(app As MSProject.Application)
            Me.app = app
        End Sub
        Public Function GetService(serviceType As Type) As Object Implements IServiceProvider.GetService
            Return If(serviceType.IsInstanceOfType(app), app, Nothing)
        End Function
    End Class

End Class

Imports System.Reflection
Imports System.Xml.Linq
Imports Microsoft.Office.Core
Imports ConstructionProject
Imports ProjectStrings = ConstructionProject.My.Resources.strings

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

    ''' <summary>The ids in CallbackRegistrator's table once the add-in has started as the host starts it.</summary>
    Private Shared Function RunRegistration() As List(Of String)
        StartAddIn()
        Dim table = CType(GetType(CallbackRegistrator).GetField("callbacks", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing),
                          Dictionary(Of String, CallbackRegistrator.CallbackDescr))
        Return table.Keys.ToList()
    End Function

End Class

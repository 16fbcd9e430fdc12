''' <summary>
''' The start object of the DALREBEX ribbon. The host asks each start object for one ribbon, so
''' DALREBEX_Ribbon gets its own, after Connect (whose Application its callbacks use).
''' </summary>
<Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(1)>
Public NotInheritable Class DALREBEX_AddIn
    Inherits Microsoft.Office.Tools.AddInBase

    Public Sub New(ByVal factory As Microsoft.Office.Tools.Factory, ByVal serviceProvider As System.IServiceProvider)
        MyBase.New(factory, serviceProvider, "AddIn", "DALREBEX")
    End Sub

    Protected Overrides Function CreateRibbonExtensibilityObject() As Microsoft.Office.Core.IRibbonExtensibility
        Return New DALREBEX_Ribbon()
    End Function

End Class

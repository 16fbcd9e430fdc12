' Stand-in for the Office core library (Microsoft.Office.Core): the ribbon interfaces that an
' add-in implements (IRibbonExtensibility) and that the host hands to its callbacks (IRibbonUI,
' IRibbonControl).
Namespace Microsoft.Office.Core

    ''' <summary>What an add-in gives the host: the markup of its ribbon.</summary>
    Public Interface IRibbonExtensibility
        Function GetCustomUI(RibbonID As String) As String
    End Interface

    ''' <summary>The loaded ribbon, handed to the markup's onLoad callback.</summary>
    Public Interface IRibbonUI
        Sub Invalidate()
        Sub InvalidateControl(ControlID As String)
    End Interface

    ''' <summary>The control a callback is called for.</summary>
    Public Interface IRibbonControl
        ReadOnly Property Id As String
        ReadOnly Property Tag As String
        ReadOnly Property Context As Object
    End Interface

End Namespace

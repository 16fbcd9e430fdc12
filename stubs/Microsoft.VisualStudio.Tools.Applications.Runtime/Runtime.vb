' Stand-in for VSTO's application runtime (Microsoft.VisualStudio.Tools.Applications.Runtime):
' the attribute that marks an add-in's start class and the interface through which the host
' drives its start and end.
Namespace Microsoft.VisualStudio.Tools.Applications.Runtime

    ''' <summary>Marks the class the host creates to start the add-in, by its order.</summary>
    <AttributeUsage(AttributeTargets.Class, AllowMultiple:=False, Inherited:=False)>
    Public NotInheritable Class StartupObjectAttribute
        Inherits Attribute

        Public Sub New(order As Integer)
            Me.Order = order
        End Sub

        Public ReadOnly Property Order As Integer
    End Class

    ''' <summary>The steps the host runs on an add-in's start object, in this order: Initialize,
    ''' InitializeDataBindings, FinishInitialization; OnShutdown when the host closes.</summary>
    Public Interface IEntryPoint
        Sub Initialize()
        Sub InitializeDataBindings()
        Sub FinishInitialization()
        Sub OnShutdown()
    End Interface

End Namespace

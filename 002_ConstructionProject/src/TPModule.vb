''' <summary>
''' Base class for modules that supply a name and an Init step. Subclasses register callbacks
''' through a shared registrator. On disposal it detaches the click handlers of the command bar
''' buttons held in its list, and the flag set afterwards makes later Dispose calls do nothing.
''' </summary>
Friend MustInherit Class TPModule
    Implements I_TPModule, IDisposable
    Private buttons As New List(Of Button)
    Private disposedValue As Boolean

    Public MustOverride ReadOnly Property Name As String Implements I_TPModule.Name
    Public MustOverride Function Init() As Boolean Implements I_TPModule.Init

    ''' <summary>
    ''' Passes the id, callback and both requirement flags unchanged to CallbackRegistrator, and
    ''' both flags default to False.
    ''' </summary>
    Protected Shared Sub RegisterCallback(id As String, Callback As CallbackRegistrator.Callback, Optional NeedDBConnection As Boolean = False, Optional NeedOpenProject As Boolean = False)
        CallbackRegistrator.RegisterCallback(id, Callback, NeedDBConnection, NeedOpenProject)
    End Sub

    ''' <summary>
    ''' Remove CPButtons callback handlers
    ''' </summary>
    ''' <param name="disposing"></param>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            For Each btn In buttons
                ' Callback is stored as Object, so it is cast to the click delegate type, and
                ' RemoveHandler only detaches a delegate equal to the one that was attached.
                RemoveHandler btn.button.Click, CType(btn.Callback, Microsoft.Office.Core._CommandBarButtonEvents_ClickEventHandler)
            Next
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    Public Class Button
        Public id As String
        Public Callback As Object
        Public NeedDBConnection As Boolean = False
        Public NeedOpenProject As Boolean = False
        Public button As Microsoft.Office.Core.CommandBarButton = Nothing
    End Class
End Class

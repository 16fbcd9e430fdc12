' Stand-in for the Office core library (Microsoft.Office.Core): the host's list of the add-ins
' it has loaded. The host lists each add-in it loads; setting Connect to False tells the host
' to unload it (ConnectChanged), as the host does.
Namespace Microsoft.Office.Core

    Public Class COMAddIn
        Private _connect As Boolean = True

        Public Sub New(progId As String, description As String)
            Me.ProgId = progId
            Me.Description = description
        End Sub

        Public ReadOnly Property ProgId As String
        Public Property Description As String
        Public Property [Object] As Object

        ''' <summary>True while the add-in is loaded; set to False, the host unloads it.</summary>
        Public Property Connect As Boolean
            Get
                Return _connect
            End Get
            Set(value As Boolean)
                If value = _connect Then Return
                _connect = value
                RaiseEvent ConnectChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The host's side: raised when Connect changes.</summary>
        Public Event ConnectChanged As EventHandler
    End Class

    Public Class COMAddIns
        Implements IEnumerable

        Private ReadOnly items As New List(Of COMAddIn)

        ''' <summary>An add-in by its ProgId or 1-based index; a ProgId none has throws.</summary>
        Default Public ReadOnly Property Item(Index As Object) As COMAddIn
            Get
                If TypeOf Index Is String Then
                    For Each a In items
                        If String.Equals(a.ProgId, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return a
                    Next
                    Throw New ArgumentException("No add-in " & CStr(Index))
                End If
                Return items(CInt(Index) - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        ''' <summary>The host's side: lists an add-in it has loaded.</summary>
        Public Function Register(addIn As COMAddIn) As COMAddIn
            items.Add(addIn)
            Return addIn
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.ToArray().GetEnumerator()
        End Function
    End Class

End Namespace

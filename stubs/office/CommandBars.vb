' Stand-in for the Office core library (Microsoft.Office.Core): command bars, the toolbars of the
' hosts before the ribbon. Kept in memory: a bar holds its controls, a control what is set on it.
Namespace Microsoft.Office.Core

    Public Enum MsoControlType
        msoControlButton = 1
        msoControlEdit = 2
        msoControlDropdown = 3
        msoControlComboBox = 4
    End Enum

    Public Enum MsoButtonStyle
        msoButtonAutomatic = 0
        msoButtonIcon = 1
        msoButtonCaption = 2
        msoButtonIconAndCaption = 3
    End Enum

    Public Enum MsoBarPosition
        msoBarLeft = 0
        msoBarTop = 1
        msoBarRight = 2
        msoBarBottom = 3
        msoBarFloating = 4
    End Enum

    Public Delegate Sub _CommandBarButtonEvents_ClickEventHandler(Ctrl As CommandBarButton, ByRef CancelDefault As Boolean)
    Public Delegate Sub _CommandBarComboBoxEvents_ChangeEventHandler(Ctrl As CommandBarComboBox)

    ''' <summary>The host's toolbars, found by name.</summary>
    Public Class CommandBars
        Implements IEnumerable

        Private ReadOnly bars As New List(Of CommandBar)

        ''' <summary>A bar by its name; a name no bar has throws ArgumentException.</summary>
        Default Public ReadOnly Property Item(Index As Object) As CommandBar
            Get
                If TypeOf Index Is String Then
                    For Each b In bars
                        If String.Equals(b.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return b
                    Next
                    Throw New ArgumentException("No command bar named " & CStr(Index))
                End If
                Return bars(CInt(Index) - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return bars.Count
            End Get
        End Property

        Public Function Add(Optional Name As Object = Nothing, Optional Position As Object = Nothing,
                            Optional MenuBar As Object = Nothing, Optional Temporary As Object = Nothing) As CommandBar
            Dim bar As New CommandBar With {.Name = If(TypeOf Name Is String, CStr(Name), "Custom " & (bars.Count + 1))}
            If TypeOf Position Is Integer OrElse TypeOf Position Is MsoBarPosition Then bar.Position = CType(Position, MsoBarPosition)
            bars.Add(bar)
            Return bar
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return bars.GetEnumerator()
        End Function
    End Class

    Public Class CommandBar
        Public Property Name As String
        Public Property Visible As Boolean = True
        Public Property Position As MsoBarPosition = MsoBarPosition.msoBarTop
        Public ReadOnly Property Controls As New CommandBarControls(Me)
    End Class

    Public Class CommandBarControls
        Implements IEnumerable

        Private ReadOnly items As New List(Of CommandBarControl)
        Private ReadOnly owner As CommandBar

        Friend Sub New(owner As CommandBar)
            Me.owner = owner
        End Sub

        ''' <summary>A control by its 1-based index or its caption; a caption no control has throws.</summary>
        Default Public ReadOnly Property Item(Index As Object) As CommandBarControl
            Get
                If TypeOf Index Is String Then
                    For Each c In items
                        If String.Equals(c.Caption, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return c
                    Next
                    Throw New ArgumentException("No control with caption " & CStr(Index))
                End If
                Return items(CInt(Index) - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        ''' <summary>Adds a control of the type; Before (1-based) places it ahead of that control.</summary>
        Public Function Add(Optional Type As Object = Nothing, Optional Id As Object = Nothing, Optional Parameter As Object = Nothing,
                            Optional Before As Object = Nothing, Optional Temporary As Object = Nothing) As CommandBarControl
            Dim t As MsoControlType = If(Type Is Nothing OrElse TypeOf Type Is System.Reflection.Missing, MsoControlType.msoControlButton, CType(Type, MsoControlType))
            Dim c As CommandBarControl
            Select Case t
                Case MsoControlType.msoControlButton
                    c = New CommandBarButton()
                Case MsoControlType.msoControlEdit, MsoControlType.msoControlDropdown, MsoControlType.msoControlComboBox
                    c = New CommandBarComboBox()
                Case Else
                    c = New CommandBarControl()
            End Select
            c.Type = t
            c.Parent = owner
            c.owner = Me
            If Before IsNot Nothing AndAlso Not TypeOf Before Is System.Reflection.Missing AndAlso IsNumeric(Before) Then
                items.Insert(Math.Max(0, Math.Min(items.Count, CInt(Before) - 1)), c)
            Else
                items.Add(c)
            End If
            Return c
        End Function

        Friend Sub Remove(c As CommandBarControl)
            items.Remove(c)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.ToArray().GetEnumerator()
        End Function
    End Class

    Public Class CommandBarControl
        Friend owner As CommandBarControls
        Public Property Type As MsoControlType
        Public Property Parent As CommandBar
        Public Property Caption As String = ""
        Public Property Text As String = ""
        Public Property Tag As String = ""
        Public Property TooltipText As String = ""
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Width As Integer
        Public Property BeginGroup As Boolean

        Public Sub Delete(Optional Temporary As Object = Nothing)
            If owner IsNot Nothing Then owner.Remove(Me)
            owner = Nothing
        End Sub
    End Class

    Public Class CommandBarButton
        Inherits CommandBarControl

        Public Property Style As MsoButtonStyle
        Public Property FaceId As Integer
        Public Property Picture As stdole.IPictureDisp
        Public Property Mask As stdole.IPictureDisp

        Public Event Click As _CommandBarButtonEvents_ClickEventHandler

        ''' <summary>What the host does when the button is pressed: raises Click.</summary>
        Public Sub Execute()
            Dim cancel As Boolean = False
            RaiseEvent Click(Me, cancel)
        End Sub
    End Class

    Public Class CommandBarComboBox
        Inherits CommandBarControl

        Private ReadOnly entries As New List(Of String)
        Public Property ListIndex As Integer

        Public Event Change As _CommandBarComboBoxEvents_ChangeEventHandler

        Public Sub AddItem(Text As String, Optional Index As Object = Nothing)
            entries.Add(Text)
        End Sub

        Public Sub Clear()
            entries.Clear()
        End Sub

        Public ReadOnly Property ListCount As Integer
            Get
                Return entries.Count
            End Get
        End Property

        ''' <summary>The Index-th (1-based) entry of the list.</summary>
        Default Public Property List(Index As Integer) As String
            Get
                Return entries(Index - 1)
            End Get
            Set(value As String)
                entries(Index - 1) = value
            End Set
        End Property

        ''' <summary>What the host does when the user changes the text: raises Change.</summary>
        Public Sub Execute()
            RaiseEvent Change(Me)
        End Sub
    End Class

End Namespace

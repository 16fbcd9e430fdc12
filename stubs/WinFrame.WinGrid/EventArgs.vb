' Stand-in for the third-party grid control WinFrame.WinGrid: the data of the events the grid raises.
Namespace WinFrame.WinGrid

    Public Class GridEventArgs
        Inherits EventArgs
    End Class

    Public Class SelectionChangedEventArgs
        Inherits GridEventArgs
    End Class

    Public Class GridRowEventArgs
        Inherits GridEventArgs
        Private ReadOnly _row As GridRow
        Public Sub New(ByVal row As GridRow)
            _row = row
        End Sub
        Public ReadOnly Property Row As GridRow
            Get
                Return _row
            End Get
        End Property
    End Class

    ''' <summary>A row's check box is about to change (BeforeCheck) or has changed (AfterCheck).</summary>
    Public Class GridRowCheckEventArgs
        Inherits GridRowEventArgs
        Public Sub New(ByVal row As GridRow)
            MyBase.New(row)
        End Sub
        Public Property Cancel As Boolean
    End Class

    Public Class GridRowColumnEventArgs
        Inherits GridRowEventArgs
        Private ReadOnly _column As GridColumn
        Public Sub New(ByVal row As GridRow, ByVal column As GridColumn)
            MyBase.New(row)
            _column = column
        End Sub
        Public ReadOnly Property Column As GridColumn
            Get
                Return _column
            End Get
        End Property
    End Class

    ''' <summary>An editor is about to open on a cell; Cancel keeps it closed.</summary>
    Public Class GridBeforeEditEventArgs
        Inherits GridRowColumnEventArgs
        Private ReadOnly _editor As Object
        Public Sub New(ByVal row As GridRow, ByVal column As GridColumn, ByVal editor As Object)
            MyBase.New(row, column)
            _editor = editor
        End Sub
        Public ReadOnly Property Editor As Object
            Get
                Return _editor
            End Get
        End Property
        Public Property Cancel As Boolean
    End Class

    ''' <summary>An edit was committed; the grid stores Value in the cell unless Cancel is set.</summary>
    Public Class GridAfterEditEventArgs
        Inherits GridRowColumnEventArgs
        Public Sub New(ByVal row As GridRow, ByVal column As GridColumn, ByVal value As Object)
            MyBase.New(row, column)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Cancel As Boolean
    End Class

    ''' <summary>Text (typed or pasted) is turned into a cell value; a handler may change Value.</summary>
    Public Class GridValueTransformingEventArgs
        Inherits GridRowColumnEventArgs
        Public Sub New(ByVal row As GridRow, ByVal column As GridColumn, ByVal value As Object)
            MyBase.New(row, column)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Cancel As Boolean
    End Class

    ''' <summary>A value could not be parsed or stored; Cancel stops the grid's own message.</summary>
    Public Class GridDataErrorEventArgs
        Inherits GridEventArgs
        Private ReadOnly _operation As String
        Public Sub New(ByVal operation As String)
            _operation = operation
        End Sub
        Public ReadOnly Property Operation As String
            Get
                Return _operation
            End Get
        End Property
        Public Property Cancel As Boolean
    End Class

End Namespace

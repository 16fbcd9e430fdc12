''' <summary>
''' Wraps a WBSControl in a dialog with the add, edit and delete buttons hidden, so the grid is only
''' browsed and picked from; TaskUniqueId and ProjectCode pass straight through to the grid.
''' </summary>
Public Class WBSDialog
  Inherits UniversalGrid
  Private wbsGrid As WBSControl
  Public Sub New()
    MyBase.New(New WBSControl)
    Me.Text = "Иерархическая структура работ"
    tsbAdd.Visible = False
    tsbEdit.Visible = False
    tsbDelete.Visible = False
    wbsGrid = Ugc
  End Sub

  Public Property TaskUniqueId As Integer
    Get
      Return wbsGrid.TaskUniqueId
    End Get
    Set
      wbsGrid.TaskUniqueId = Value
    End Set
  End Property

  Public Property ProjectCode As String
    Get
      Return wbsGrid.ProjectCode
    End Get
    Set(value As String)
      wbsGrid.ProjectCode = value
    End Set
  End Property
End Class

Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design

''' <summary>
''' Design-time support named by FilterBuilder's Designer attribute: its smart tag offers the
''' FilterBuilderActionList, whose Translate switches the column headers between Russian and English.
''' </summary>
Public Class FilterBuilderDesigner
  Inherits ControlDesigner

  Private m_actionLists As DesignerActionListCollection = Nothing

  Public Overrides ReadOnly Property ActionLists() As DesignerActionListCollection
    Get
      If m_actionLists Is Nothing Then
        m_actionLists = New DesignerActionListCollection()
        m_actionLists.Add(New FilterBuilderActionList(Me.Component))
      End If
      Return m_actionLists
    End Get
  End Property

End Class

' Maps the three numeric resource type ids 0, 1 and 2 to their display names and builds a bindable
' list for choosing a type, with an extra first entry of id -1 ahead of the three real types.
Imports Microsoft.Office.Project.Server.Library
Imports System.Windows.Forms
Imports ConstructionProject.UltraXLS
Public Class ResourceType
  Property Id As Integer

  Property Name As String

  Public Sub New(ByVal id As Integer, ByVal name As String)
    Me.Id = id
    Me.Name = name
  End Sub

  Const Labor = "Трудовой"
  Const Material = "Материальный"
  Const Costs = "Затраты"

  ''' <summary>
  ''' Any id other than 0, 1 or 2, including -1 from GetList, returns an empty string.
  ''' </summary>
  Public Shared Function GetById(typeId As Integer) As String
    Select Case typeId
    Case 0
      Return Labor
    Case 1
      Return Material
    Case 2
      Return Costs
    End Select
    Return ""
  End Function

  Public Shared Function GetList() As System.ComponentModel.BindingList(Of ResourceType)
    Dim lst As New System.ComponentModel.BindingList(Of ResourceType)
    lst.Add(New ResourceType(-1, "Все"))
    lst.Add(New ResourceType(0, Labor))
    lst.Add(New ResourceType(1, Material))
    lst.Add(New ResourceType(2, Costs))
    Return lst
  End Function

End Class

''' <summary>
''' Display settings of one grid column, read from its caption "Caption$MinWidth%PercentWidth:Format".
''' </summary>
Public Class UniversalGridColumn
    Public Property Name As String
    Public Property Caption As String
    Public Property MinWidth As Integer
    Public Property PercentWidth As Integer
    Public Property Format As String
End Class

''' <summary>
''' Service columns that a grid's data may carry (row style and hierarchy state); they are never shown.
''' </summary>
Public NotInheritable Class UniversalGridSysColumn
    Public Shared ReadOnly List As String() = {"BackColor", "FontColor", "FontStyle", "Visible", "Collapsed", "Disabled", "OutlineLevel", "Summary"}
End Class

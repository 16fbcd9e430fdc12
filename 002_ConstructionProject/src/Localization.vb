''' <summary>
''' String constants that name field types, plus ReportTypeStruc, whose report type names come from
''' localized resources and are listed by reflection.
''' </summary>
Public Class FieldTypeStruc
  Public Const Percent As String = "Percent"
  Public Const Cost As String = "Cost"
  Public Const Duration As String = "Duration"
  Public Const [Date] As String = "Date"
  Public Const Start As String = "Start"
  Public Const Finish As String = "Finish"
  Public Const Text As String = "Text"
  Public Const Flag As String = "Flag"
  Public Const OutlineCode As String = "OutlineCode"
  Public Const Number As String = "Number"
  Public Const Work As String = "Work"
End Class
Public Class ReportTypeStruc
  Public Shared ReadOnly Property Task()
    Get
      Return My.Resources.strings.Excel_ExportReport_Type_Task
    End Get
  End Property
  Public Shared ReadOnly Property Assignment()
    Get
      Return My.Resources.strings.Excel_ExportReport_Type_Assg
    End Get
  End Property
  ''' <summary>
  ''' Reads every public property of ReportTypeStruc, here Task and Assignment, through a throwaway
  ''' instance. Any property added to the class is returned too, and it must yield a String or the
  ''' Cast fails.
  ''' </summary>
  Public Shared Function GetValues() As Object()
    Dim rt = New ReportTypeStruc
    Return rt.GetType().GetProperties().Select(Function(propInfo) propInfo.GetValue(rt, Nothing)).Cast(Of String)().ToArray
  End Function
End Class

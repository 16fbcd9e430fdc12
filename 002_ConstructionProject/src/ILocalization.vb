''' <summary>
''' Maps a field identifier and report type to a column display name.
''' </summary>
Public Interface ILocalization
  Function GetDisplayColumnName(ByVal FieldId As Integer, ByVal ReportType As String) As String
End Interface

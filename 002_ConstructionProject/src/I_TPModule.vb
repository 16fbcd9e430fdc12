''' <summary>
''' Contract for a module: Init reports success, Name identifies it.
''' </summary>
Public Interface I_TPModule
  Function Init() As Boolean
  ReadOnly Property Name() As String
End Interface

' Shows the work breakdown structure of one project as a grid, loaded by the stored procedure
' msp.TASKS_SelectWBS. The @ProjectCode parameter is kept so that setting ProjectCode changes what
' the next load returns. TaskUniqueId reads the focused row's code when that code is numeric.
Imports System.Data.SqlClient


Public Class WBSControl
  Inherits UniversalGridControl
    Public Sub New()
    MyBase.New(String.Empty, "Ун.Ид.")
    Dim cmd As New SqlCommand("msp.TASKS_SelectWBS", UltraXLS.CommonMisc.db)
    cmd.CommandType = CommandType.StoredProcedure
    ' The parameter reference is kept so the ProjectCode setter can change its value after
    ' construction.
    _PaPar = cmd.Parameters.AddWithValue("@ProjectCode", String.Empty)
    Command = cmd
  End Sub


  Private TaskUid As Integer = -1
  Private _PaPar As SqlParameter

  Public Property TaskUniqueId As Integer
    Get
      ' A non-numeric or empty focused code leaves the last stored value in place, which starts at
      ' -1.
      Dim tstr As String = GetFocusedCode()
      If IsNumeric(tstr) Then
          TaskUid = CInt(tstr)
      End If

      Return TaskUid
    End Get
    Set
      TaskUid = Value
    End Set
  End Property

  Dim ProjCode As String

  Public Property ProjectCode As String
    Get
      Return ProjCode
    End Get
    Set
      ProjCode = Value
      _PaPar.Value = ProjCode
    End Set
  End Property

End Class

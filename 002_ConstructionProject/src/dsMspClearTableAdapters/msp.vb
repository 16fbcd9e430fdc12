' Calls SQL Server stored procedures whose names point to clearing documents, projects and
' objects, and defines a grid control that lists entries through a list procedure. SPAdapter
' builds its six commands lazily on first access to CommandCollection. Each public method picks
' one command by fixed index and binds its arguments by parameter position, turning Nothing into
' DBNull. It opens the connection only if it finds it closed, runs ExecuteNonQuery, and closes the
' connection again only in that case. The Connection and Timeout setters push one value onto every
' command. MspClear builds a list command whose @ApplyTo parameter is read and written through the
' ApplyTo property.
Imports System.Data.SqlClient

Namespace dsMspClearTableAdapters
  <System.ComponentModel.DesignerCategoryAttribute("code"), _
  System.ComponentModel.ToolboxItem(True), _
  System.ComponentModel.DataObjectAttribute(True), _
  System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
  System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
  Public Class SPAdapter
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Holds six commands at indexes 0 to 5. Each public method reads a fixed index and fixed
    ''' parameter positions, so the order here and the order of parameters in InitCommandCollection
    ''' must stay in step with those methods.
    ''' </summary>
    Private _commandCollection() As System.Data.IDbCommand

    ''' <summary>
    ''' Stays Nothing until the Connection getter copies command 0's connection or the setter
    ''' assigns one. Until then each command keeps the connection it was created with.
    ''' </summary>
    Private _connection As System.Data.SqlClient.SqlConnection

    ''' <summary>
    ''' -1 marks the timeout as not read yet; the Timeout getter replaces it with command 0's
    ''' CommandTimeout on first access.
    ''' </summary>
    Private _timeout As Integer

    ''' <summary>
    ''' Builds no commands here; they are created on the first read of CommandCollection.
    ''' </summary>
    Public Sub New()
      _connection = Nothing
      _timeout = -1
    End Sub
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As System.Data.IDbCommand()
      Get
        ' Lazy creation, so every member that touches CommandCollection, including the Connection
        ' and Timeout properties, triggers the build.
        If (_commandCollection Is Nothing) Then
          Me.InitCommandCollection()
        End If
        Return _commandCollection
      End Get
    End Property
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitCommandCollection()
      ' In Visual Basic the bound is the upper index, so (5) gives six slots, 0 through 5, one for
      ' each stored procedure below.
      _commandCollection = New System.Data.IDbCommand(5) {}
      _commandCollection(0) = New System.Data.SqlClient.SqlCommand
      ' Each command gets its own new SqlConnection from the same setting string, so the commands
      ' share no connection object until the Connection setter assigns one to all of them.
      CType(_commandCollection(0), System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.FenbeNiaConnectionString)
      CType(_commandCollection(0), System.Data.SqlClient.SqlCommand).CommandText = "ss.MspClear_Document"
      CType(_commandCollection(0), System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
      ' The return-value parameter sits at position 0 on every command, which is why the methods
      ' bind their inputs from Parameters(1) onward.
      CType(_commandCollection(0), System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
      CType(_commandCollection(0), System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
      _commandCollection(1) = New System.Data.SqlClient.SqlCommand
      CType(_commandCollection(1), System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.FenbeNiaConnectionString)
      CType(_commandCollection(1), System.Data.SqlClient.SqlCommand).CommandText = "ss.MspClear_Project"
      CType(_commandCollection(1), System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
      CType(_commandCollection(1), System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
      CType(_commandCollection(1), System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@ProjectCode", System.Data.SqlDbType.NVarChar, 2147483647, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
      ' @rc is InputOutput at position 2. MspClear_Project sends the caller's value in and copies
      ' the procedure's value back out after execution.
      CType(_commandCollection(1), System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@rc", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.InputOutput, 10, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
      _commandCollection(2) = New System.Data.SqlClient.SqlCommand
      CType(_commandCollection(2), System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.FenbeNiaConnectionString)
      CType(_commandCollection(2), System.Data.SqlClient.SqlCommand).CommandText = "msp.Clear"
      CType(_commandCollection(2), System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
      CType(_commandCollection(2), System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
      CType(_commandCollection(2), System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@PROJ_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
      _commandCollection(3) = New System.Data.SqlClient.SqlCommand
      CType(_commandCollection(3), System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.FenbeNiaConnectionString)
      CType(_commandCollection(3), System.Data.SqlClient.SqlCommand).CommandText = "ss.MspClear_TObject"
      CType(_commandCollection(3), System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
      CType(_commandCollection(3), System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
      CType(_commandCollection(3), System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@TObjectId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
      _commandCollection(4) = New System.Data.SqlClient.SqlCommand
      CType(_commandCollection(4), System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.FenbeNiaConnectionString)
      CType(_commandCollection(4), System.Data.SqlClient.SqlCommand).CommandText = "msp.ClearAll"
      CType(_commandCollection(4), System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
      CType(_commandCollection(4), System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
      CType(_commandCollection(4), System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@PROJ_ID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
      _commandCollection(5) = New System.Data.SqlClient.SqlCommand
      CType(_commandCollection(5), System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.FenbeNiaConnectionString)
      CType(_commandCollection(5), System.Data.SqlClient.SqlCommand).CommandText = "msp.ClearProjectByCode"
      CType(_commandCollection(5), System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
      CType(_commandCollection(5), System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
      ' Unlike @ProjectCode on command 1, which is NVarChar, this @Code parameter is VarChar with
      ' size 255.
      CType(_commandCollection(5), System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@Code", System.Data.SqlDbType.VarChar, 255, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
    End Sub
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
    System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overridable Overloads Function MspClear_Document( _
                Byval Id As System.Nullable(Of System.Int32)) As Integer

      Dim _cmd As SqlCommand = CommandCollection(0)

      ' A Nullable without a value is sent as DBNull, so the procedure receives SQL NULL rather
      ' than 0.
      If (Id.HasValue = True) Then
        _cmd.Parameters(1).Value = CType(Id.Value, System.Int32)
      Else
        _cmd.Parameters(1).Value = System.DBNull.Value
      End If
      ' Records the state before the call, so the Finally block can restore it afterwards.
      Dim previousConnectionState As System.Data.ConnectionState = _cmd.Connection.State
      ' Tests the Open bit with And. The method opens the connection only when that bit is
      ' missing, so it never reopens one the caller already opened.
      If ((_cmd.Connection.State And ConnectionState.Open) _
                  <> ConnectionState.Open) Then
        _cmd.Connection.Open()
      End If
      Dim returnValue As Integer
      Try
        ' Returns the affected-row count reported by ExecuteNonQuery, which is -1 when the server
        ' reports no count. The @RETURN_VALUE parameter is never read back.
        returnValue = _cmd.ExecuteNonQuery
      Finally
        ' Closes the connection only if it was closed on entry. A caller that opened the
        ' connection first keeps it open across several calls, and the connection is closed even
        ' when execution throws.
        If (previousConnectionState = ConnectionState.Closed) Then
          _cmd.Connection.Close()
        End If
      End Try

      Return returnValue

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
    System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>
    Public Overridable Overloads Function MspClear_Project( _
                Byval ProjectCode As String, _
              ByRef rc As System.Nullable(Of System.Int32)) As Integer

      ' Uses command 1, whose parameters are @ProjectCode at position 1 and @rc at position 2.
      Dim _cmd As SqlCommand = CommandCollection(1)

      ' A Nothing string becomes DBNull. An empty string is still sent as an empty value, not as
      ' NULL.
      If (ProjectCode Is Nothing = False) Then
        _cmd.Parameters(1).Value = CType(ProjectCode, System.String)
      Else
        _cmd.Parameters(1).Value = System.DBNull.Value
      End If
      ' rc is ByRef, so its incoming value is sent to the procedure and is then overwritten below
      ' with the procedure's value.
      If (rc.HasValue = True) Then
        _cmd.Parameters(2).Value = CType(rc.Value, System.Int32)
      Else
        _cmd.Parameters(2).Value = System.DBNull.Value
      End If
      Dim previousConnectionState As System.Data.ConnectionState = _cmd.Connection.State
      If ((_cmd.Connection.State And ConnectionState.Open) _
                  <> ConnectionState.Open) Then
        _cmd.Connection.Open()
      End If
      Dim returnValue As Integer
      Try
        returnValue = _cmd.ExecuteNonQuery
      Finally
        If (previousConnectionState = ConnectionState.Closed) Then
          _cmd.Connection.Close()
        End If
      End Try
      ' Reads @rc after execution. If it came back as Nothing or DBNull, rc becomes an empty
      ' Nullable. If the procedure set it to, say, 3, the caller's rc becomes 3.
      If (_cmd.Parameters(2).Value Is Nothing OrElse _cmd.Parameters(2).Value.GetType Is GetType(DBNull)) Then
        rc = New System.Nullable(Of System.Int32)()
      Else
        rc = New System.Nullable(Of System.Int32)(CType(_cmd.Parameters(2).Value, System.Int32))
      End If

      Return returnValue

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
    System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overridable Overloads Function Clear(
                Byval PROJ_ID As System.Nullable(Of System.Int32)) As Integer

      ' Uses command 2 ("msp.Clear"). ClearAll binds a PROJ_ID argument the same way but calls a
      ' different procedure at index 4.
      Dim _cmd As SqlCommand = CommandCollection(2)

      If (PROJ_ID.HasValue = True) Then
        _cmd.Parameters(1).Value = CType(PROJ_ID.Value, System.Int32)
      Else
        _cmd.Parameters(1).Value = System.DBNull.Value
      End If
      Dim previousConnectionState As System.Data.ConnectionState = _cmd.Connection.State
      If ((_cmd.Connection.State And ConnectionState.Open) _
                  <> ConnectionState.Open) Then
        _cmd.Connection.Open()
      End If
      Dim returnValue As Integer
      Try
        returnValue = _cmd.ExecuteNonQuery
      Finally
        If (previousConnectionState = ConnectionState.Closed) Then
          _cmd.Connection.Close()
        End If
      End Try

      Return returnValue

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
    System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overridable Overloads Function MspClear_TObject(
                Byval TObjectId As System.Nullable(Of System.Int32)) As Integer

      ' Uses command 3, with @TObjectId at position 1.
      Dim _cmd As SqlCommand = CommandCollection(3)

      If (TObjectId.HasValue = True) Then
        _cmd.Parameters(1).Value = CType(TObjectId.Value, System.Int32)
      Else
        _cmd.Parameters(1).Value = System.DBNull.Value
      End If
      Dim previousConnectionState As System.Data.ConnectionState = _cmd.Connection.State
      If ((_cmd.Connection.State And ConnectionState.Open) _
                  <> ConnectionState.Open) Then
        _cmd.Connection.Open()
      End If
      Dim returnValue As Integer
      Try
        returnValue = _cmd.ExecuteNonQuery
      Finally
        If (previousConnectionState = ConnectionState.Closed) Then
          _cmd.Connection.Close()
        End If
      End Try

      Return returnValue

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
    System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overridable Overloads Function ClearAll(
                Byval PROJ_ID As System.Nullable(Of System.Int32)) As Integer

      ' Uses command 4 ("msp.ClearAll"), with @PROJ_ID at position 1.
      Dim _cmd As SqlCommand = CommandCollection(4)

      If (PROJ_ID.HasValue = True) Then
        _cmd.Parameters(1).Value = CType(PROJ_ID.Value, System.Int32)
      Else
        _cmd.Parameters(1).Value = System.DBNull.Value
      End If
      Dim previousConnectionState As System.Data.ConnectionState = _cmd.Connection.State
      If ((_cmd.Connection.State And ConnectionState.Open) _
                  <> ConnectionState.Open) Then
        _cmd.Connection.Open()
      End If
      Dim returnValue As Integer
      Try
        returnValue = _cmd.ExecuteNonQuery
      Finally
        If (previousConnectionState = ConnectionState.Closed) Then
          _cmd.Connection.Close()
        End If
      End Try

      Return returnValue

    End Function


    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
    System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Overridable Overloads Function ClearProjectByCode( _
                Byval Code As String) As Integer

      ' Uses command 5, with @Code at position 1. Nothing is sent as DBNull and any other string
      ' as given.
      Dim _cmd As SqlCommand = CommandCollection(5)

      If (Code Is Nothing = False) Then
        _cmd.Parameters(1).Value = CType(Code, System.String)
      Else
        _cmd.Parameters(1).Value = System.DBNull.Value
      End If
      Dim previousConnectionState As System.Data.ConnectionState = _cmd.Connection.State
      If ((_cmd.Connection.State And ConnectionState.Open) _
                  <> ConnectionState.Open) Then
        _cmd.Connection.Open()
      End If
      Dim returnValue As Integer
      Try
        returnValue = _cmd.ExecuteNonQuery
      Finally
        If (previousConnectionState = ConnectionState.Closed) Then
          _cmd.Connection.Close()
        End If
      End Try

      Return returnValue

    End Function

    ''' <summary>
    ''' Visible only inside the assembly.
    ''' </summary>
    Friend Property Connection() As System.Data.SqlClient.SqlConnection
      Get
        ' With no assigned connection, falls back to command 0's own connection, which builds the
        ' command set if it does not exist yet. The other five commands keep their separate
        ' connections.
        If (_connection Is Nothing) Then
          Me._connection = CType(Me.CommandCollection(0).Connection, SqlConnection)
        End If
        Return _connection
      End Get
      Set(ByVal value As SqlConnection)
        ' Stores the value and then assigns it to every command, so after a set all six commands
        ' share one connection and one open or closed state.
        _connection = value
        Dim i As Integer = 0
        Do While (i < Me.CommandCollection.Length)
          ' Skips empty slots, although InitCommandCollection fills all six.
          If (Not (Me.CommandCollection(i)) Is Nothing) Then
            CType(Me.CommandCollection(i), System.Data.SqlClient.SqlCommand).Connection = value
          End If
          i = (i + 1)
        Loop
      End Set
    End Property

    Friend Property Timeout() As Integer
      Get
        ' Reads only command 0's timeout, on the assumption that all commands carry the same
        ' value. That holds after a set, because the setter applies one value to every command.
        If (_timeout = -1) Then
          Me._timeout = CType(Me.CommandCollection(0), System.Data.SqlClient.SqlCommand).CommandTimeout
        End If
        Return _timeout
      End Get
      Set(ByVal value As Integer)
        ' Stores the value and applies it to every command, so each later method call uses this
        ' timeout.
        _timeout = value
        Dim i As Integer = 0
        Do While (i < Me.CommandCollection.Length)
          If (Not (Me.CommandCollection(i)) Is Nothing) Then
            CType(Me.CommandCollection(i), System.Data.SqlClient.SqlCommand).CommandTimeout = value
          End If
          i = (i + 1)
        Loop
      End Set
    End Property
  End Class

End Namespace
Partial Public Class MspClear
  Inherits UniversalGridControl

  ''' <summary>
  ''' Passes a fixed string to the base constructor and builds a command for ss.MspClear_GetList on
  ''' the shared UltraXLS.CommonMisc.db connection.
  ''' </summary>
  Sub New()
    MyBase.New("Ид.")
    ' Takes UserLogin from row 0 of DBSynch.GetCurrUserSrvData, so construction requires that
    ' result to have at least one row.
    _usr = New KeyValuePair(Of String, String)() {New KeyValuePair(Of String, String)("UserLogin", CStr(DBSynch.GetCurrUserSrvData.Rows(0)("UserLogin")))}
    Dim tCmd As New SqlCommand("ss.MspClear_GetList", UltraXLS.CommonMisc.db)
    tCmd.CommandType = System.Data.CommandType.StoredProcedure
    ' @ApplyTo starts at 0, which is eApplyTo.Project, the first enum member.
    tCmd.Parameters.AddWithValue("@ApplyTo", 0)
    ' Hands the command to the base class property, which ApplyTo then reads and writes.
    Command = tCmd
  End Sub

  Public Sub New(ByVal spName As String, ByVal codeField As String, ByVal spParams() As System.Collections.Generic.KeyValuePair(Of String, String))

    MyBase.New(spName, codeField, spParams)
    _usr = New KeyValuePair(Of String, String)() {New KeyValuePair(Of String, String)("UserLogin", CStr(DBSynch.GetCurrUserSrvData.Rows(0)("UserLogin")))}
    Dim tCmd As New SqlCommand(spName, UltraXLS.CommonMisc.db)
    tCmd.CommandType = System.Data.CommandType.StoredProcedure
    tCmd.Parameters.AddWithValue("@ApplyTo", 0)
    Command = tCmd
  End Sub

  Enum eApplyTo
    Project
    TObject
    Document
  End Enum

  Public Property ApplyTo As eApplyTo
    Get
      ' Converts the parameter value with CInt and returns it as the enum. Right after
      ' construction it holds 0, so the getter yields Project until set.
      Return CInt(Command.Parameters("@ApplyTo").Value)
    End Get
    Set(value As eApplyTo)
      ' Stores the enum as an integer, for example 2 for Document, directly on the command's
      ' @ApplyTo parameter, so the next run of the command uses it.
      Command.Parameters("@ApplyTo").Value = CInt(value)
    End Set
  End Property

  ''' <summary>
  ''' One pair, UserLogin and the current user's login, filled in by both constructors.
  ''' </summary>
  Private _usr() As KeyValuePair(Of String, String)
End Class

Imports System.Data.SqlClient

Namespace dsMSPTableAdapters
    ''' <summary>
    ''' The stored procedures of the msp schema that the publishing code calls: the project's id by its
    ''' code and summary-task GUID, clearing a project's rows and change flags, and recalculating the plan.
    ''' Each method binds its arguments, runs one procedure and returns the affected-row count.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class MSP_SP
        Inherits Global.System.ComponentModel.Component

        Private _commandCollection() As Global.System.Data.IDbCommand

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Protected ReadOnly Property CommandCollection() As Global.System.Data.IDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        Private Function NewCommand(ByVal procedure As String) As SqlCommand
            Dim cmd As New SqlCommand(procedure, New SqlConnection(My.MySettings.Default.FenbeNiaConnectionString))
            cmd.CommandType = Global.System.Data.CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Return cmd
        End Function

        Private Sub InitCommandCollection()
            ' One command per procedure; each method below picks its command by this index.
            Me._commandCollection = New Global.System.Data.IDbCommand(3) {}
            Dim cmd As SqlCommand = NewCommand("msp.ProjId")
            cmd.Parameters.Add(New SqlParameter("@PROJ_CODE", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            cmd.Parameters.Add(New SqlParameter("@PROJ_GUID", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            cmd.Parameters.Add(New SqlParameter("@PROJ_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.InputOutput, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0) = cmd
            Dim i As Integer = 1
            For Each procedure As String In New String() {"msp.Clear", "msp.Clear_Change", "msp.MSP_RecalcPlan"}
                cmd = NewCommand(procedure)
                cmd.Parameters.Add(New SqlParameter("@PROJ_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
                Me._commandCollection(i) = cmd
                i = (i + 1)
            Next
        End Sub

        ''' <summary>
        ''' Runs a command on its connection, opening it only if it is not open and closing it again
        ''' only if this call opened it.
        ''' </summary>
        Private Function Execute(ByVal _cmd As SqlCommand) As Integer
            Dim previousConnectionState As Global.System.Data.ConnectionState = _cmd.Connection.State
            If ((_cmd.Connection.State And ConnectionState.Open) <> ConnectionState.Open) Then
                _cmd.Connection.Open()
            End If
            Try
                Return _cmd.ExecuteNonQuery
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    _cmd.Connection.Close()
                End If
            End Try
        End Function

        Private Function RunById(ByVal index As Integer, ByVal PROJ_ID As Global.System.Nullable(Of Integer)) As Integer
            Dim _cmd As SqlCommand = CType(Me.CommandCollection(index), SqlCommand)
            If (PROJ_ID.HasValue = True) Then
                _cmd.Parameters(1).Value = CType(PROJ_ID.Value, Integer)
            Else
                _cmd.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Return Execute(_cmd)
        End Function

        ''' <summary>
        ''' Looks up (or registers) the project by its code and summary-task GUID; the procedure
        ''' returns the project's id in @PROJ_ID, which is copied back to PROJ_ID.
        ''' </summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function ProjId(ByVal PROJ_CODE As String, ByVal PROJ_GUID As String, ByRef PROJ_ID As Global.System.Nullable(Of Integer)) As Integer
            Dim _cmd As SqlCommand = CType(Me.CommandCollection(0), SqlCommand)
            If (PROJ_CODE Is Nothing) Then
                _cmd.Parameters(1).Value = Global.System.DBNull.Value
            Else
                _cmd.Parameters(1).Value = CType(PROJ_CODE, String)
            End If
            If (PROJ_GUID Is Nothing) Then
                _cmd.Parameters(2).Value = Global.System.DBNull.Value
            Else
                _cmd.Parameters(2).Value = CType(PROJ_GUID, String)
            End If
            If (PROJ_ID.HasValue = True) Then
                _cmd.Parameters(3).Value = CType(PROJ_ID.Value, Integer)
            Else
                _cmd.Parameters(3).Value = Global.System.DBNull.Value
            End If
            Dim returnValue As Integer = Execute(_cmd)
            If (_cmd.Parameters(3).Value Is Nothing OrElse _cmd.Parameters(3).Value.GetType Is GetType(DBNull)) Then
                PROJ_ID = New Global.System.Nullable(Of Integer)()
            Else
                PROJ_ID = New Global.System.Nullable(Of Integer)(CType(_cmd.Parameters(3).Value, Integer))
            End If
            Return returnValue
        End Function

        ''' <summary>Deletes the project's rows from the msp tables.</summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Clear(ByVal PROJ_ID As Global.System.Nullable(Of Integer)) As Integer
            Return RunById(1, PROJ_ID)
        End Function

        ''' <summary>Resets the change flags of the project's rows.</summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Clear_Change(ByVal PROJ_ID As Global.System.Nullable(Of Integer)) As Integer
            Return RunById(2, PROJ_ID)
        End Function

        ''' <summary>Recalculates the project's plan on the server.</summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function MSP_RecalcPlan(ByVal PROJ_ID As Global.System.Nullable(Of Integer)) As Integer
            Return RunById(3, PROJ_ID)
        End Function

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = CType(Me.CommandCollection(0).Connection, SqlConnection)
                End If
                Return Me._connection
            End Get
            Set(ByVal value As SqlConnection)
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        ''' <summary>Runs every command in the transaction.</summary>
        Public Sub SetTransaction(ByVal _transaction As Global.System.Data.SqlClient.SqlTransaction)
            For Each cmd As SqlCommand In Me.CommandCollection
                cmd.Transaction = _transaction
            Next
        End Sub

        ''' <summary>The CommandTimeout of every command; setting it applies it to all of them.</summary>
        Friend Property AllCommandsTimeout() As Integer
            Get
                Return CType(Me.CommandCollection(0), SqlCommand).CommandTimeout
            End Get
            Set(ByVal value As Integer)
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), SqlCommand).CommandTimeout = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
    End Class

End Namespace

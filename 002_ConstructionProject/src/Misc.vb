' Lets stored procedures run as execution steps. SQLExecutionStep wraps a stored-procedure
' SqlCommand, and DoStep runs it on the shared connection, reporting any error through Status and
' an error dialog. SQLExecutionSteps gives subclasses a transaction field.
Imports System
Imports System.Xml.Serialization
Imports System.Data
Imports System.Data.SqlClient
Imports Common
Imports System.Web.Services
Imports unvell.ReoGrid
Imports unvell.ReoGrid.CellTypes
Imports unvell.ReoGrid.Tools
Imports unvell.ReoGrid.Formula

Public Class Bugs

    Public Shared LastException As String = ""
End Class

Public MustInherit Class SQLExecutionSteps
    Inherits ExecutionSteps

    Protected Transaction As SqlTransaction

    Public Sub New()
        MyBase.New()
    End Sub


End Class

Public Class SQLExecutionStep

    Inherits ExecutionStep

    Private _Command As SqlCommand

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Builds the command as a stored-procedure call; the parameterless constructor leaves Command
    ''' as Nothing until it is set.
    ''' </summary>
    Public Sub New(No As Integer, Name As String, SpName As String)

        MyBase.New(No, Name)
        _Command = New SqlClient.SqlCommand(SpName)
        _Command.CommandType = System.Data.CommandType.StoredProcedure
    End Sub

    Public Property Command() As SqlClient.SqlCommand
        Get
            Return _Command
        End Get
        Set(value As SqlClient.SqlCommand)
            _Command = value
        End Set
    End Property

    Public Overrides Function DoStep() As Boolean

        Dim Result As Boolean = False

        Try


            ' Without a command the step fails and leaves Status unchanged.
            If Command Is Nothing Then Return False


            Command.Connection = UltraXLS.CommonMisc.db
            ' A timeout of 0 lets the procedure run with no time limit.
            Command.CommandTimeout = 0

            Command.ExecuteNonQuery()
            Result = True

        Catch ex As Exception
            Result = False
            Status = ex.Message
            Misc.ShowExtError(ex.Message, ex.ToString())
        End Try

        Return Result

    End Function


End Class

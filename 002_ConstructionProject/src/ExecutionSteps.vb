' Defines a runnable sequence of steps that records a status for each step, plus exception types
' the steps can raise. A concrete ExecutionStep implements DoStep to do its work and report
' success. ExecutionSteps owns an ordered BindingList of steps, and StartDoSteps runs them. It
' records Ok and Status on each step, raises StepCompleted after each one and raises Completed
' once at the end. A bound grid reads No, Name, Status and StatusColor straight from the step
' objects.
Imports System.Drawing.Color

Public Class InvalidLoginTwice
  Inherits Exception
  Public Sub New(ByVal msg As String)
    MyBase.New(msg)
  End Sub
End Class
Public Class InvalidOpenPeriodException
  Inherits Exception
  Public Sub New(ByVal msg As String)
    MyBase.New(msg)
  End Sub
End Class
Public Class InvalidSchemaSettingsException
  Inherits Exception
  Public Sub New(ByVal msg As String)
    MyBase.New(msg)
  End Sub
End Class
Public MustInherit Class ExecutionStep
  Private _ok As Boolean = False
  Private _No As Integer
  Private _Name As String
  Private _Status As String
  ''' <summary>
  ''' Colour shown for a step that succeeded; the grid handler paints failed steps red whatever this
  ''' holds.
  ''' </summary>
  Private _StatusColor As System.Drawing.Color = Blue
  Public MustOverride Function DoStep() As Boolean
  ''' <summary>
  ''' Does nothing by default; subclasses override it to show details when the status cell is
  ''' clicked.
  ''' </summary>
  Public Overridable Sub DetalizeStatus()

  End Sub
  Public Sub New()

  End Sub
  Public Sub New(ByVal No As Integer, ByVal Name As String)
    Me.No = No
    Me.Name = Name
  End Sub
  Public Property No() As Integer
    Get
      Return _No
    End Get
    Set(ByVal value As Integer)
      _No = value
    End Set
  End Property
  Public Property Name() As String
    Get
      Return _Name
    End Get
    Set(ByVal value As String)
      _Name = value
    End Set
  End Property
  Public Property Status() As String
    Get
      Return _Status
    End Get
    Set(ByVal value As String)
      _Status = value
    End Set
  End Property
  Public Property StatusColor() As System.Drawing.Color
    Get
      Return _StatusColor
    End Get
    Set(ByVal value As System.Drawing.Color)
      _StatusColor = value
    End Set
  End Property
  Public Property Ok() As Boolean
    Get
      Return _ok
    End Get
    Set(ByVal value As Boolean)
      _ok = value
    End Set
  End Property
End Class
''' <summary>
''' A named sequence of steps, run in order by StartDoSteps. The run stops at the first step that
''' fails; a step that throws CancelExecutionException ends it as cancelled.
''' </summary>
Public MustInherit Class ExecutionSteps
  Public Event StepCompleted(ByVal s As ExecutionStep)
  Public Event Completed(ByVal ok As Boolean, ByVal cancelled As Boolean)

  Private _Name As String
  Private ReadOnly _Steps As New System.ComponentModel.BindingList(Of ExecutionStep)

  Public Sub New()
  End Sub

  Public Property Name() As String
    Get
      Return _Name
    End Get
    Set(ByVal value As String)
      _Name = value
    End Set
  End Property

  ''' <summary>The steps in running order; the dialogs bind their grid to this list.</summary>
  Public ReadOnly Property Steps() As System.ComponentModel.BindingList(Of ExecutionStep)
    Get
      Return _Steps
    End Get
  End Property

  Public Sub StartDoSteps()
    Dim allOk As Boolean = True
    Dim cancelled As Boolean = False
    ' Steps run in list order and the loop stops at the first failure, so a later step runs only
    ' if every earlier DoStep returned True.
    For Each s As ExecutionStep In _Steps
      Try
        s.Ok = s.DoStep()
      Catch ex As CancelExecutionException
        s.Ok = False
        s.Status = ex.Message
        cancelled = True
      Catch ex As Exception
        s.Ok = False
        s.Status = ex.Message
      End Try
      RaiseEvent StepCompleted(s)
      If Not s.Ok Then
        allOk = False
        Exit For
      End If
    Next
    ' With an empty list, allOk stays True and cancelled stays False.
    RaiseEvent Completed(allOk, cancelled)
  End Sub
End Class

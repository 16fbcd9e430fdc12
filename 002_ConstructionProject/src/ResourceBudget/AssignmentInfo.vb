' Collects per-resource work figures for budget calculations. AssignmentValues merges
' contributions into one AssignmentInfo per resource name, summing work and units and building a
' readable formula from the contributing norm codes. CRAssignment wraps a project assignment with
' its planned and actual volume from AssignmentHelper, and TeamAssignment can tie the actual work
' to a given period.
Imports Microsoft.Office.Interop.MSProject
Imports System.Math
Imports ConstructionProject.MSProjectEx

Namespace ResourceBudget
Public Class AssignmentInfo
'---------------------------------------------------------------------------------------------------
    Public Resource As ResProperties
    Public [Virtual] As Boolean
    Public Work As Decimal
    Public Units As Decimal
    Public Formula As String

    ''' <summary>
    ''' Builds one formula term: the parent resource name cut to three characters, a dot, the norm
    ''' code, and the work in fixed-point format. For example, "Crane", "N1", 2.5 gives
    ''' "Cra.N1(2.50)" in a culture using a dot separator, and an empty parent name gives
    ''' "N1(2.50)".
    ''' </summary>
    Private Function formatSummand(resName As String, normCode As String, work As Decimal) As String
        If resName.Length > 3 Then
            resName = resName.Substring(0, 3)
        End If
        Return IIf(resName = "", "", resName + ".") & normCode & "(" & work.ToString("F") & ")"
    End Function

    Public Sub New(newRes As ResProperties, newVirt As Boolean, normCode As String,
                               newWork As Decimal, newUnits As Decimal, parentResName As String)
        Resource = newRes
        [Virtual] = newVirt
        Work = newWork
        Units = newUnits
        Formula = formatSummand(parentResName, normCode, newWork)
    End Sub

    Public Sub AddRes(normCode As String, addWork As Decimal, addUnits As Decimal, parentResName As String)
        Work = Decimal.Add(Work, addWork)
        Units = Decimal.Add(Units, addUnits)
        Formula = Formula + " + " + formatSummand(parentResName, normCode, addWork)
    End Sub

    Public Overrides Function ToString() As String
        ' The output takes the form name, formula, total work and units, separated by " | ", with
        ' virtual resources prefixed by "@".
        Dim s As String = Resource.Name + ": " + Formula + " | " + Work.ToString("F") + " | " & Units
        If [Virtual] Then s = "@" + s
        Return s
    End Function
End Class

Public Class AssignmentValues
    Inherits List(Of AssignmentInfo)

    Private usedResNames As New List(Of String)

    ''' <summary>
    ''' Merges by resource name. A second contribution for the same resource adds to the existing
    ''' entry's work, units and formula instead of creating a new item.
    ''' </summary>
    Public Overloads Sub Add(ln As LocalNormWriter, normCode As String, work As Decimal,
                             units As Decimal, parentResName As String)
        For Each ai As AssignmentInfo In Me
            If ai.Resource.Name = ln.Resource.Name Then
                ai.AddRes(normCode, work, units, parentResName)
                Return
            End If
        Next
        MyBase.Add(New AssignmentInfo(ln.Resource, ln.[Virtual], normCode, work, units, parentResName))
        usedResNames.Add(ln.Resource.Name)
    End Sub

    ''' <summary>
    ''' Reflects only names added through the Add overload above, since that is the only place
    ''' usedResNames is filled.
    ''' </summary>
    Public Function ContainsRes(resName As String) As Boolean
        Return usedResNames.Contains(resName)
    End Function

    Public Overrides Function ToString() As String
        Dim s = ""
        For Each ai As AssignmentInfo In Me
            s += ai.ToString + vbNewLine
        Next
        Return s
    End Function
End Class
'---------------------------------------------------------------------------------------------------
Public Class CRAssignment
    Public ReadOnly Property Name As String
        Get
            Return Resource.Name
        End Get
    End Property

    ''' <summary>
    ''' Work and ActualWork come from AssignmentHelper.GetResVolume, with the actual flag false and
    ''' true respectively.
    ''' </summary>
    Public Work, ActualWork As Decimal
    Public Resource As ResProperties
    Public Assignment As Assignment

    Public Sub New(ByRef a As Assignment, ByRef rInfo As ResProperties)
        Resource = rInfo
        Work = AssignmentHelper.GetResVolume(a, False)
        ActualWork = AssignmentHelper.GetResVolume(a, True)
        Assignment = a
    End Sub

    ''' <summary>
    ''' Builds an entry with no project assignment. Work defaults to 1, and ActualWork stays at its
    ''' default of 0.
    ''' </summary>
    Public Sub New(ByRef rInfo As ResProperties)
        Resource = rInfo
        Work = 1
        Assignment = Nothing
    End Sub

    Public Overrides Function ToString() As String
        Return Resource.Name
    End Function
End Class
'---------------------------------------------------------------------------------------------------
Public Class TeamAssignment
    Inherits CRAssignment

    Public Sub New(ByRef a As Assignment, ByRef rInfo As ResProperties, per As TotalPeriod)
        MyBase.New(a, rInfo)
        ' With a period given, ActualWork, first set by the base constructor, is passed to
        ' CollectActualWorkForPeriod along with that period. With no period, it keeps the
        ' whole-assignment value.
        If per IsNot Nothing Then _
        AssignmentHelper.CollectActualWorkForPeriod(per, a, Nothing, Nothing, ActualWork, False)
    End Sub

    Public Sub New(ByRef rInfo As ResProperties, pCode As String)
        MyBase.New(rInfo)
        ' Assigning Nothing to a Decimal gives 0, so this entry has Work 1 and no actual work.
        ActualWork = Nothing
    End Sub
End Class

'---------------------------------------------------------------------------------------------------
End Namespace

' Models conditional formatting for an Excel document. A rule holds a type, a format id that keys
' into a style dictionary, a priority, a stop-if-true flag and its formulas. An
' xConditionalFormatting groups rules with the cell areas they cover. Cells added one at a time
' are merged into rectangular ranges, which are later rendered as R1C1 reference strings.
' xConditionalFormattings keys these groups by index next to a shared style table.
' CFMarkFactIfCommentFilled registers its own fill style there, and its Init call supplies the
' formula.
Namespace ExcelDocument
Public Class xConditionalFormattingExpressionRule
    Inherits xConditionalFormattingRule
    ''' <summary>
    ''' The constructor always adds one formula, so formulas(0) exists for the formula property
    ''' unless the list is later emptied from outside.
    ''' </summary>
    Public Sub New(formatId As Integer, priority As Integer, stopIfTrue As Boolean, formula As String)
        MyBase.New(xConditionalFormattingRule.cfRuleType.Expression, formatId, priority, stopIfTrue)
        Me.formulas.Add(formula)
    End Sub

    Public Property formula As String
        Get
            Return formulas(0)
        End Get
        Set(value As String)
            formulas(0) = value
        End Set
    End Property

End Class

Public Class xConditionalFormattingRule


    Public ruleType As cfRuleType
    Public formatId As Integer
    Public priority As Integer
    Public stopIfTrue As Boolean
    Public formulas As New List(Of String)

    ''' <summary>
    ''' With no arguments, ruleType keeps its default of Expression, the first enum member, and
    ''' formulas starts empty.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ruleType As cfRuleType, formatId As Integer, priority As Integer, stopIfTrue As Boolean)
        Me.ruleType = ruleType
        Me.formatId = formatId
        Me.priority = priority
        Me.stopIfTrue = stopIfTrue
    End Sub

    Public Enum cfRuleType
        Expression
        CellIs
        ColorScale
        DataBar
        IconSet
        Top10
        UniqueValues
        DuplicateValues
        ContainsText
        NotContainsText
        BeginsWith
        EndsWith
        ContainsBlanks
        NotContainsBlanks
        ContainsErrors
        NotContainsErrors
        TimePeriod
        AboveAverage
    End Enum

    ''' <summary>
    ''' Builds a plain xConditionalFormattingRule rather than an
    ''' xConditionalFormattingExpressionRule, so the result has no formula property and is read
    ''' through formulas(0).
    ''' </summary>
    Public Shared Function CreateExpressionRule(formatId As Integer, priority As Integer, stopIfTrue As Boolean, formula As String) As xConditionalFormattingRule
        Dim result As New xConditionalFormattingRule(cfRuleType.Expression, formatId, priority, stopIfTrue)
        result.formulas.Add(formula)

        Return result
    End Function

End Class

Public MustInherit Class xConditionalFormatting
    Public Pivot As Boolean = False
    ''' <summary>
    ''' Either filled directly by AddReference or computed once from refRanges on first read of
    ''' SequenceOfReferences.
    ''' </summary>
    Private sqRef As New List(Of String)
    Public rules As New List(Of xConditionalFormattingRule)

    Public refRanges As New List(Of Range)

    Public ReadOnly Property SequenceOfReferences As List(Of String)
        Get
            ' Rendering happens only while the list is empty; after that the stored strings are
            ' returned as they are.
            If sqRef.Count = 0 Then
                Dim rangeStr As String
                For Each rngPair As Range In refRanges
                    ' Example: a range with xMin=3, xMax=5 and yMin=yMax=2 gives "R2C3:R2C5",
                    ' while a single cell at x=3, y=2 gives just "R2C3".
                    rangeStr = "R" & rngPair.yMin.ToString & "C" & rngPair.xMin.ToString
                    If rngPair.xMin < rngPair.xMax Or rngPair.yMin < rngPair.yMax Then
                        rangeStr &= ":R" & rngPair.yMax.ToString & "C" & rngPair.xMax.ToString
                    End If

                    sqRef.Add(rangeStr)
                Next
            End If

            Return sqRef
        End Get
    End Property

    Public Sub AddRefCell(c As XCell)
        AddRefCell(c.Coors)
    End Sub

    ''' <summary>
    ''' Grows the first range whose edge the cell touches directly, and only when the cell lies
    ''' within that edge's span; otherwise it adds a new 1x1 range. Example: range x 3..5, y 2..2
    ''' plus cell (6,2) becomes x 3..6; cell (6,3) touches no edge and gets its own range.
    ''' </summary>
    Public Sub AddRefCell(coors As Coordinates)
        Dim AddedToExistRange As Boolean = False
        For Each rng As Range In refRanges
            ' Assumed true, then reset in the Else branch, so the flag is true only when one of
            ' the four edge cases matched.
            AddedToExistRange = True
            ' A cell already inside a range, or only diagonally next to it, matches no branch and
            ' ends up in a separate 1x1 range.
            If coors.x = rng.xMin - 1 And rng.yMin <= coors.y And coors.y <= rng.yMax Then
                rng.xMin -= 1
            ElseIf coors.x = rng.xMax + 1 And rng.yMin <= coors.y And coors.y <= rng.yMax Then
                rng.xMax += 1
            ElseIf coors.y = rng.yMin - 1 And rng.xMin <= coors.x And coors.x <= rng.xMax Then
                rng.yMin -= 1
            ElseIf coors.y = rng.yMax + 1 And rng.xMin <= coors.x And coors.x <= rng.xMax Then
                rng.yMax += 1
            Else
                AddedToExistRange = False
            End If

            If AddedToExistRange Then Exit For
        Next

        If Not AddedToExistRange Then
            Dim r As New Range(coors.x, coors.y, coors.x, coors.y)
            refRanges.Add(r)

        End If
    End Sub

    Public MustOverride Sub Init(ParamArray args() As Object)
    ''' <summary>
    ''' Any entry added here makes SequenceOfReferences skip rendering refRanges.
    ''' </summary>
    Public Sub AddReference(ByVal ref As String)
        sqRef.Add(ref)
    End Sub

    Public Sub AddRule(ByVal rule As xConditionalFormattingRule)
        rules.Add(rule)
    End Sub
End Class

Public Class xConditionalFormattings
    ''' <summary>
    ''' Style keys are the formatId values that rules refer to; see CFMarkFactIfCommentFilled.
    ''' </summary>
    Friend Styles As New Dictionary(Of Integer, XCellStyle)
    Friend cfList As New Dictionary(Of Integer, xConditionalFormatting)

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Dictionary.Add throws on a duplicate index. The indexer setter adds or replaces, and its
    ''' getter throws for a missing index.
    ''' </summary>
    Public Sub Add(index As Integer, cf As xConditionalFormatting)
        cfList.Add(index, cf)
    End Sub

    Public Default Property ConditionalFormatting(index As Integer) As xConditionalFormatting
        Get
            Return cfList(index)
        End Get
        Set(value As xConditionalFormatting)
            cfList(index) = value
        End Set
    End Property

End Class

Public Class CFMarkFactIfCommentFilled
    Inherits xConditionalFormatting

    ''' <summary>
    ''' The new style's key is Styles.Count, which gives unique keys only while the existing keys
    ''' are 0..Count-1. The rule uses that key as formatId, priority 1 and stop-if-true, with an
    ''' empty formula left for Init to fill.
    ''' </summary>
    Public Sub New(Styles As Dictionary(Of Integer, XCellStyle))
        Dim interior As New XInterior("#FF00B050", "Solid")
        Dim xt As New XCellStyle("", "", Nothing, interior, False, "", Nothing)
        Dim idx As Integer = Styles.Count
        Styles.Add(idx, xt)
        Dim eRule As New xConditionalFormattingExpressionRule(idx, 1, True, "")
        AddRule(eRule)
    End Sub

    Public Overrides Sub Init(ParamArray args() As Object)
        ' Without arguments the formula stays empty. args(0) must convert with CInt; for example,
        ' 2 yields R[0]C[2]<>"", which is true when the cell two columns right in the same row is
        ' not empty.
        If args.Length > 0 Then
            Dim offset As Integer = CInt(args(0))
            rules.Item(0).formulas.Item(0) = "R[0]C[" & offset.ToString & "]<>"""""
        End If
    End Sub
End Class
End Namespace

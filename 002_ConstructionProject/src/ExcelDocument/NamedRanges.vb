' Models named ranges as a name plus a list of rectangular CellsRange parts, each tied to a sheet
' name. NamedRangesCollection stores them by name and can list every range that contains a given
' XCell through NamedRange.Belongs. CellsRange checks its corners on construction, and a zero
' coordinate stands for a whole row or column.
Namespace ExcelDocument
Public Class NamedRangesCollection
    Implements IEnumerable

    ''' <summary>
    ''' Keyed by NamedRange.Name, so each name holds at most one range.
    ''' </summary>
    Private ranges As New Dictionary(Of String, NamedRange)

    Public ReadOnly Property Count As Integer
        Get
            Return ranges.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal key As String)
        Get
            Dim ret As NamedRange = Nothing
            ranges.TryGetValue(key, ret)
            Return ret
        End Get
    End Property

    Public Sub Remove(ByVal key As String)
        ranges.Remove(key)
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return New DictionaryValueEnumerator(ranges.GetEnumerator)
    End Function

    ''' <summary>
    ''' Scans every range in turn and collects each one whose parts contain the cell.
    ''' </summary>
    Public Function GetRangesForCell(ByVal cell As XCell) As IEnumerable(Of NamedRange)
        Dim retRanges As New List(Of NamedRange)
        For Each range As NamedRange In ranges.Values
            If range.Belongs(cell) Then
                retRanges.Add(range)
            End If
        Next
        Return retRanges
    End Function

    Public Sub Add(ByVal range As NamedRange)
        ' A range with an existing name replaces the earlier entry.
        If ranges.ContainsKey(range.Name) Then
            ranges.Remove(range.Name)
        End If
        ranges.Add(range.Name, range)
    End Sub

End Class

Public Class NamedRange

    Public Name As String = String.Empty
    Private _parts As New List(Of CellsRange)

    Public Sub New(ByVal name As String)
        Me.Name = name
    End Sub

    Public ReadOnly Property Parts As List(Of CellsRange)
        Get
            Return _parts
        End Get
    End Property

    ''' <summary>
    ''' Returns the part whose top-left corner comes first, by row (y) and then by column (x). For
    ''' example, parts starting at (5,2) and (3,2) give the one at (3,2). With no parts, Item(0)
    ''' throws.
    ''' </summary>
    Public ReadOnly Property TopPart As CellsRange
        Get
            Dim minPart As CellsRange = _parts.Item(0)
            For Each part As CellsRange In _parts
                If part._topLeft.y < minPart.TopLeft.y Then
                    minPart = part
                Else
                    If part._topLeft.y = minPart.TopLeft.y Then
                        If part._topLeft.x < minPart.TopLeft.x Then
                            minPart = part
                        End If
                    End If
                End If
            Next
            Return minPart
        End Get
    End Property

    ''' <summary>
    ''' Collapses all parts into one CellsRange. Its corners take the smallest and largest
    ''' coordinates over all parts. With no parts nothing changes.
    ''' </summary>
    Public Sub SolidRange()
        ' Coordinates is a structure, so topLeft and bottomRight are copies, and widening them
        ' leaves the original parts untouched. For example, (2,3)-(4,5) and (6,1)-(7,2) become
        ' (2,1)-(7,5).
        If _parts.Count <> 0 Then
            Dim topLeft As Coordinates = _parts.Item(0)._topLeft
            Dim bottomRight As Coordinates = _parts.Item(0)._bottomRight
            For Each part As CellsRange In _parts
                topLeft.x = Math.Min(topLeft.x, part._topLeft.x)
                topLeft.y = Math.Min(topLeft.y, part._topLeft.y)
                bottomRight.x = Math.Max(bottomRight.x, part._bottomRight.x)
                bottomRight.y = Math.Max(bottomRight.y, part._bottomRight.y)
            Next
            ' The sheet comes from the first part. The constructor
            ' re-validates the corners and throws if the mix is not accepted.
            Dim solidPart As New CellsRange(_parts.Item(0)._sheetName, topLeft, bottomRight)
            _parts.Clear()
            _parts.Add(solidPart)
        End If
    End Sub

    ''' <summary>
    ''' Parts are appended as given. No overlap or duplicate check is made.
    ''' </summary>
    Public Sub AddPart(ByVal part As CellsRange)
        _parts.Add(part)
    End Sub

    Public Sub AddPart(ByVal parts As IEnumerable(Of CellsRange))
        For Each part As CellsRange In parts
            _parts.Add(part)
        Next
    End Sub

    Public Function Belongs(ByVal cell As XCell) As Boolean
        ' When the cell has no sheet, no Return runs and the Boolean default False is returned.
        If cell.Sheet IsNot Nothing Then Return Belongs(cell.Sheet.Name, cell.Coors)
    End Function

    Public Function Belongs(ByVal sheetName As String, ByVal cellCoors As Coordinates) As Boolean
        For Each part As CellsRange In _parts
            Dim topLeft As Coordinates = part.TopLeft
            Dim bottomRight As Coordinates = part.BottomRight
            ' The sheet name must match exactly and both coordinates must lie inside the part's
            ' corners, inclusive. The first matching part ends the search.
            If part._sheetName = sheetName And
                cellCoors.x >= topLeft.x And
                cellCoors.y >= topLeft.y And
                cellCoors.x <= bottomRight.x And
                cellCoors.y <= bottomRight.y Then
                Return True
            End If
        Next
        Return False
    End Function

End Class

''' <summary>
''' One rectangle on a named sheet. The x coordinate is the column and y is the row.
''' </summary>
Public Class CellsRange

    Public _sheetName As String
    Public _topLeft As Coordinates
    Public _bottomRight As Coordinates

    Public Sub New(ByVal sheetName As String, ByVal _topLeft As Coordinates, ByVal _bottomRight As Coordinates)
        init(sheetName, _topLeft, _bottomRight)
    End Sub

    Public Sub New(ByVal sheetName As String, ByVal cellCoors As Coordinates)
        init(sheetName, cellCoors, cellCoors)
    End Sub

    Public ReadOnly Property SheetName As String
        Get
            Return _sheetName
        End Get
    End Property

    Public ReadOnly Property TopLeft As Coordinates
        Get
            Return _topLeft
        End Get
    End Property

    Public ReadOnly Property BottomRight As Coordinates
        Get
            Return _bottomRight
        End Get
    End Property

    Public ReadOnly Property SingleCell As Boolean
        Get
            ' True only when both corners are the same positive cell. Otherwise the property falls
            ' through and returns False.
            If _topLeft = _bottomRight And
               _topLeft.x > 0 And
               _topLeft.y > 0 And
               _bottomRight.x > 0 And
               _bottomRight.y > 0 Then Return True
        End Get
    End Property

    ''' <summary>
    ''' The parameters shadow the fields, so the Me. prefix is what writes the fields.
    ''' </summary>
    Private Sub init(ByVal sheetName As String, ByVal _topLeft As Coordinates, ByVal _bottomRight As Coordinates)
        ' Accepted corners are all positive, or both x zero (whole rows), or both y zero (whole
        ' columns). For example, (0,3)-(0,5) is accepted but (0,3)-(2,5) throws.
        If (_topLeft.x > 0 And _topLeft.y > 0 And _bottomRight.x > 0 And _bottomRight.y > 0) Or
           (_topLeft.x = 0 And _bottomRight.x = 0) Or
           (_topLeft.y = 0 And _bottomRight.y = 0) Then
            Me._topLeft = _topLeft
            Me._bottomRight = _bottomRight
            _sheetName = sheetName
        Else
            Throw New Exception("Invalid coordinates provided for NamedRangePart")
        End If
    End Sub

End Class
End Namespace

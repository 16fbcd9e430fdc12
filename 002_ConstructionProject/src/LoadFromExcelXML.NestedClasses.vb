' Helper types nested in the form for marking grid cells, reading Excel XML styles and formatting
' comment text. CellsArea keeps the marked cells of a DataGridView as a list of rectangles in
' Areas: it grows the last rectangle when a new cell touches its edge, and it undoes each cell's
' style when cleared. XLSStyle is built from an Excel XML Style element. It keeps the alignment,
' font, interior and number format it finds, then builds a DataGridViewCellStyle from them once,
' on first use, and caches it. TsdComment and TsdCommentBunch turn dated comments into text lines.
' TaskTotalsException carries a task name together with a message taken from resources.
Imports System.Xml

Partial Friend Class LoadFromExcelXML
    Inherits Form

#Region "Nested Classes"

    Partial Public Class CellsArea

        ''' <summary>
        ''' Tries to fit cell c into rectangle ca, or else starts a new one-cell rectangle. ca is a
        ''' class instance, so growing its bounds changes the rectangle already stored in Areas. The
        ''' rectangle now in use is returned so that the next cell is tested against it.
        ''' </summary>
        Private Function AddCell(c As DataGridViewCell, ca As CellsSimpleArea) As CellsSimpleArea
            Dim added As Boolean = True

            ' A cell within the row span can only widen the rectangle by one column at either
            ' side. For example, with TopR=BottomR=2 and LeftC=RightC=3, a cell at row 2, column 4
            ' matches RightC + 1 and sets RightC to 4, and no new rectangle is made.
            If c.RowIndex >= ca.TopR And c.RowIndex <= ca.BottomR Then
                Select Case c.ColumnIndex
                    Case ca.LeftC - 1
                        ca.LeftC = c.ColumnIndex
                        added = False
                    Case ca.RightC + 1
                        ca.RightC = c.ColumnIndex
                        added = False
                    ' A cell on an edge column that is already covered is not added again, so a
                    ' repeated cell creates no duplicate rectangle.
                    Case ca.LeftC, ca.RightC
                        added = False
                End Select

            ElseIf c.ColumnIndex >= ca.LeftC And c.ColumnIndex <= ca.RightC Then
                Select Case c.RowIndex
                    Case ca.TopR - 1
                        ca.TopR = c.RowIndex
                        added = False
                    Case ca.BottomR + 1
                        ca.BottomR = c.RowIndex
                        added = False
                    Case ca.TopR, ca.BottomR
                        added = False
                End Select
            End If

            ' Any other cell, such as one at row 5, column 9 in the example above, becomes a new
            ' rectangle (9, 5, 9, 5), because the constructor takes left, top, right, bottom.
            If added Then
                ca = New CellsSimpleArea(c.ColumnIndex, c.RowIndex, c.ColumnIndex, c.RowIndex)
                Areas.Add(ca)
            End If

            ' Every cell passed in is marked, whether it extended a rectangle or started one.
            ' c.Tag must hold a CellExtData.
            CType(c.Tag, CellExtData).MarkCellWithNewBackColor(Mark)

            Return ca
        End Function

        Friend Sub AddCell(c As DataGridViewCell)
            Dim ca As CellsSimpleArea
            ' New cells are appended to the most recent rectangle. With no rectangles yet, an
            ' empty placeholder is used: its spans (-1 to -2) contain no index, so the first cell
            ' always starts a real rectangle, and the placeholder itself is never stored.
            If Areas.Count > 0 Then
                ca = Areas(Areas.Count - 1)
            Else
                ca = New CellsSimpleArea()
            End If
            AddCell(c, ca)
        End Sub

        ''' <summary>
        ''' Walks every cell that each rectangle covers and restores its saved style before the list
        ''' is emptied. Each of these grid cells must still exist and carry a CellExtData tag.
        ''' </summary>
        Friend Sub Clear(table As DataGridView)
            For Each ca As CellsSimpleArea In Areas
                For row As Integer = ca.TopR To ca.BottomR
                    For col As Integer = ca.LeftC To ca.RightC
                        CType(table.Rows(row).Cells(col).Tag, CellExtData).RestorePrevStyle()
                    Next
                Next
            Next
            Areas.Clear()
        End Sub

        Friend Sub SelectArea(area As DataGridViewSelectedCellCollection, table As DataGridView)
            ' An empty selection leaves the current marks as they are; no clearing is done.
            If area.Count = 0 Then
                Exit Sub
            End If
            Clear(table)

            Dim ca As New CellsSimpleArea()

            ' Cells are taken in the collection's order, and each one is tested only against the
            ' rectangle returned for the cell before it.
            For Each c As DataGridViewCell In area
                ca = AddCell(c, ca)
            Next
        End Sub

        Public Class CellsSimpleArea
            ''' <summary>
            ''' The default bounds give empty spans (top greater than bottom), so a default instance
            ''' matches no cell.
            ''' </summary>
            Friend TopR As Integer = -1, LeftC As Integer = -1, BottomR As Integer = -2, RightC As Integer = -2

            Public Sub New()

            End Sub

            Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
                Me.TopR = top
                Me.LeftC = left
                Me.BottomR = bottom
                Me.RightC = right
            End Sub
        End Class
    End Class

    Public Class XLSStyle

        Public Class XLSAlignment
            ''' <summary>
            ''' Keys are vertical and horizontal names joined together. Excel's "Center" vertical
            ''' value maps to the grid's Middle row of alignments.
            ''' </summary>
            Private _convertTable As New Dictionary(Of String, DataGridViewContentAlignment)
            ''' <summary>
            ''' The defaults form the key "MiddleLeft", so a style that gives only one attribute
            ''' still combines with the other default.
            ''' </summary>
            Friend Vertical As String = "Middle", Horizontal As String = "Left"

            Public Sub New()
                _convertTable.Add("BottomCenter", DataGridViewContentAlignment.BottomCenter)
                _convertTable.Add("BottomLeft", DataGridViewContentAlignment.BottomLeft)
                _convertTable.Add("BottomRight", DataGridViewContentAlignment.BottomRight)
                _convertTable.Add("MiddleCenter", DataGridViewContentAlignment.MiddleCenter)
                _convertTable.Add("MiddleLeft", DataGridViewContentAlignment.MiddleLeft)
                _convertTable.Add("MiddleRight", DataGridViewContentAlignment.MiddleRight)
                _convertTable.Add("CenterCenter", DataGridViewContentAlignment.MiddleCenter)
                _convertTable.Add("CenterLeft", DataGridViewContentAlignment.MiddleLeft)
                _convertTable.Add("CenterRight", DataGridViewContentAlignment.MiddleRight)
                _convertTable.Add("TopCenter", DataGridViewContentAlignment.TopCenter)
                _convertTable.Add("TopLeft", DataGridViewContentAlignment.TopLeft)
                _convertTable.Add("TopRight", DataGridViewContentAlignment.TopRight)
            End Sub

            Friend Function ToDataGridViewContentAlignment() As DataGridViewContentAlignment
                Dim r As DataGridViewContentAlignment = DataGridViewContentAlignment.NotSet

                ' A pair not in the table, for example "Bottom" with "Justify", gives NotSet. Keys
                ' are matched case-sensitively.
                If _convertTable.ContainsKey(Vertical & Horizontal) Then
                    r = _convertTable(Vertical & Horizontal)
                End If

                Return r
            End Function
        End Class

        Public Class XLSFont
            ''' <summary>
            ''' A Size of -1 means no size was given. CreateCellStyle then keeps the base font size.
            ''' </summary>
            Friend FontName As String, Size As Single = -1, Bold As Boolean
            Friend Color As String = String.Empty
        End Class

        Public Class XLSInterior
            Friend Color As String, Pattern As String
        End Class

        Public Class XLSNumberFormat
            Friend Format As String
        End Class

        Friend ID As String, Alignment As XLSAlignment, Font As XLSFont, Interior As XLSInterior, NumberFormat As XLSNumberFormat

        Public Sub New(n As XmlNode)
            ' The node must have an ss:ID attribute; only the element and attribute names written
            ' here, with their "ss:" prefixes, are recognised.
            ID = n.Attributes("ss:ID").Value
            For Each nChild As XmlNode In n.ChildNodes
                ' If a child element kind appears more than once, a later one replaces the object
                ' built from the earlier one.
                Select Case nChild.Name
                    Case "Alignment"
                        Alignment = New XLSAlignment()
                        For Each att As XmlAttribute In nChild.Attributes
                            Select Case att.Name
                                Case "ss:Vertical" : Alignment.Vertical = att.Value
                                Case "ss:Horizontal" : Alignment.Horizontal = att.Value
                            End Select
                        Next
                    Case "Font"
                        Font = New XLSFont()
                        For Each att As XmlAttribute In nChild.Attributes
                            Select Case att.Name
                                Case "ss:FontName" : Font.FontName = att.Value
                                ' The size text is converted with CInt, so a fractional point size
                                ' is rounded to a whole number.
                                Case "ss:Size" : Font.Size = CInt(att.Value)
                                ' Only the exact value "1" turns bold on.
                                Case "ss:Bold" : Font.Bold = (att.Value = "1")
                                Case "ss:Color" : Font.Color = att.Value
                            End Select
                        Next
                    Case "Interior"
                        Interior = New XLSInterior()
                        For Each att As XmlAttribute In nChild.Attributes
                            Select Case att.Name
                                Case "ss:Color" : Interior.Color = att.Value
                                Case "ss:Pattern" : Interior.Pattern = att.Value
                            End Select
                        Next
                    Case "NumberFormat"
                        NumberFormat = New XLSNumberFormat()
                        For Each att As XmlAttribute In nChild.Attributes
                            Select Case att.Name
                                Case "ss:Format" : NumberFormat.Format = att.Value
                            End Select
                        Next

                End Select
            Next
        End Sub

        ''' <summary>
        ''' When a parent style is given, that same object is changed and returned rather than a
        ''' copy.
        ''' </summary>
        Private Function CreateCellStyle(Optional parentStype As DataGridViewCellStyle = Nothing) As DataGridViewCellStyle
            Dim cStyle As DataGridViewCellStyle = parentStype

            ' Наследование параметров от колонки, если не указаны другие
            If cStyle Is Nothing Then
                cStyle = New DataGridViewCellStyle()
            End If

            ' An Alignment element always overwrites the alignment, even when its pair maps to
            ' NotSet.
            If Alignment IsNot Nothing Then
                cStyle.Alignment = Alignment.ToDataGridViewContentAlignment()
            End If
            If (Interior IsNot Nothing AndAlso Interior.Color <> String.Empty) Then
                cStyle.BackColor = ColorFromCode(Interior.Color)
            End If
            If Font IsNot Nothing Then
                If Font.Color <> String.Empty Then
                    cStyle.ForeColor = ColorFromCode(Font.Color)
                End If

                Dim family As FontFamily = FontFamily.GenericSansSerif
                Dim fontSize As Single = 10.0F
                ' With no font yet, a new Label's default font supplies the family and size that
                ' Excel leaves unspecified.
                If cStyle.Font Is Nothing Then
                    cStyle.Font = (New Label()).Font
                End If
                If cStyle.Font IsNot Nothing Then
                    family = cStyle.Font.FontFamily
                    fontSize = cStyle.Font.Size
                End If
                ' Only the bold flag is applied, so the result is either Bold or Regular and no
                ' other style is kept.
                cStyle.Font = New Font(family, CSng(IIf(Font.Size = -1, fontSize, Font.Size)), CType(CInt(IIf(Font.Bold, FontStyle.Bold, FontStyle.Regular)), FontStyle))
            End If

            Return cStyle
        End Function

        ''' <summary>
        ''' Built once, on first read. Changes made later to Alignment, Font or Interior do not
        ''' affect the cached style.
        ''' </summary>
        Friend ReadOnly Property CellStyle() As DataGridViewCellStyle
            Get
                If _mCellStyle Is Nothing Then
                    _mCellStyle = CreateCellStyle()
                End If

                Return _mCellStyle
            End Get
        End Property

        Friend ReadOnly Property KnownTypeCellStyle() As DataGridViewCellStyle
            Get
                If _mKnownTypeCellStyle Is Nothing Then
                    ' The clone makes sure the base style has been built. It then differs from it
                    ' only in being aligned TopRight.
                    _mKnownTypeCellStyle = CellStyle.Clone()
                    _mKnownTypeCellStyle.Alignment = DataGridViewContentAlignment.TopRight
                End If
                Return _mKnownTypeCellStyle
            End Get
        End Property
        Private _mCellStyle As DataGridViewCellStyle = Nothing
        Private _mKnownTypeCellStyle As DataGridViewCellStyle = Nothing

        Private Function ColorFromCode(colorCode As String) As Color
            ' The colour code is read as hex after "#" is removed. Text that is not hex makes
            ' Parse throw.
            Dim t As Integer = Int32.Parse(colorCode.Replace("#", ""), System.Globalization.NumberStyles.AllowHexSpecifier)

            ' For "#FF8000" t is 16744448, giving red (t And &HFF0000)/65536 = 255, green (t And
            ' &HFF00)/256 = 128 and blue t And 255 = 0. The three-argument FromArgb makes the
            ' colour opaque.
            Return Color.FromArgb(CInt((t And 16711680) / 65536), CInt((t And 65280) / 256), (t And 255))
        End Function
    End Class

    Public Class TsdComment
        Private Const DateFormat As String = "dd/MM/yyyy"

        Public Start As Date
        Public Finish As Date
        Public Text As String
        Public AssnLink As String
        ''' <summary>
        ''' -1 means no work value; any value above -1, including 0, is printed.
        ''' </summary>
        Public Work As Double = -1

        Public Overrides Function ToString() As String
            Dim r As String

            Dim Link As String = ""
            ' This local string hides the field, so the numeric field is reached as Me.Work.
            Dim Work As String = ""

            If AssnLink <> "" Then Link = "|" & AssnLink
            If Me.Work > -1 Then Work = "|" & Me.Work.ToString

            ' Only the calendar days are compared, so a start and finish on the same day print one
            ' date. The "/" in the format is replaced by the current culture's date separator.
            If Start.Date = Finish.Date Then
                r = Start.ToString(DateFormat)
            Else
                r = Start.ToString(DateFormat) & " - " & Finish.ToString(DateFormat)
            End If

            ' Gives date[|work]|text[|link]. The text separator is always written, even when Text
            ' is empty.
            Return r & Work & "|" & Text & Link
        End Function

    End Class

    Public Class TsdCommentBunch
        Public Start As Date
        Public Finish As Date
        Private _comments As New List(Of TsdComment)
        Private Const DateFormat As String = "dd/MM/yyyy"
        Private Const Title As String = ""

        Public Sub AddComment(comment As TsdComment)
            _comments.Add(comment)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _comments.Count
            End Get
        End Property

        Public Overrides Function ToString() As String
            Dim r As String
            Dim dateString As String

            If Start.Date = Finish.Date Then
                dateString = Start.ToString(DateFormat)
            Else
                dateString = Start.ToString(DateFormat) & " - " & Finish.ToString(DateFormat)
            End If

            ' A header line with the bunch's date range in brackets comes first. Then each comment
            ' follows on its own line, indented four spaces, and every line ends with CR LF.
            r = " (" & dateString & ")" & vbCrLf

            For Each c As TsdComment In _comments
                r &= "    "
                r &= c.ToString & vbCrLf
            Next

            Return r
        End Function
    End Class


#End Region

    Public Class TaskTotalsException
        Inherits Exception

        Public TaskName As String

        Public Sub New(taskName As String)
            Me.TaskName = taskName
        End Sub

        ''' <summary>
        ''' The message always comes from the resource string and never includes TaskName. Callers
        ''' read the name from the TaskName field instead.
        ''' </summary>
        Public Overrides ReadOnly Property Message() As String
            Get
                Return My.Resources.messages.EXCEL_Totals_error
            End Get
        End Property
    End Class


    Public Enum ExchangeTimeInterval
        Day
        Week
        Month
    End Enum

End Class

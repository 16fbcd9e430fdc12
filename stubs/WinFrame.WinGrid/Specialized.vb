' Stand-in for the third-party grid control WinFrame.WinGrid: the typed columns and cells (numbers,
' dates, check boxes, buttons, progress bars, images).
Imports WinFrame.WinGrid.Rendering

Namespace WinFrame.WinGrid.Specialized

    ''' <summary>A column whose values are of one type, shown through DataFormatString.</summary>
    Public MustInherit Class TypedGridColumn
        Inherits GridColumn

        Public Sub New()
        End Sub

        Public Sub New(ByVal headerText As String, ByVal width As Integer)
            MyBase.New(headerText, width)
        End Sub

        ''' <summary>A composite format such as "{0:N2}"; empty shows the value as it is.</summary>
        Public Property DataFormatString As String = String.Empty

        Friend Overrides Function FormatValue(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) OrElse String.IsNullOrEmpty(DataFormatString) Then Return MyBase.FormatValue(value)
            Try
                Return String.Format(DataFormatString, value)
            Catch ex As FormatException
                Return MyBase.FormatValue(value)
            End Try
        End Function
    End Class

    ''' <summary>A column of values of type T: typed text is converted to T.</summary>
    Public Class GridColumn(Of T)
        Inherits TypedGridColumn

        Public Sub New()
        End Sub

        Public Sub New(ByVal headerText As String, ByVal width As Integer)
            MyBase.New(headerText, width)
        End Sub

        Friend Overrides Function ParseValue(ByVal text As String) As Object
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            If GetType(T).IsEnum Then Return [Enum].Parse(GetType(T), text.Trim(), True)
            Return Convert.ChangeType(text.Trim(), GetType(T), Globalization.CultureInfo.CurrentCulture)
        End Function
    End Class

    Public Class GridDoubleColumn
        Inherits GridColumn(Of Double)

        Public Sub New()
        End Sub

        Public Sub New(ByVal headerText As String, ByVal width As Integer)
            MyBase.New(headerText, width)
        End Sub

        Friend Overrides Function CreateCell() As GridCell
            Return New GridDoubleCell()
        End Function

        Friend Overrides Function ParseValue(ByVal text As String) As Object
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            Dim t As String = text.Replace(" ", "").Replace(ChrW(160), "").Trim()
            Dim percent As Boolean = t.EndsWith("%")
            Dim d As Double = Double.Parse(t.TrimEnd("%"c), Globalization.CultureInfo.CurrentCulture)
            Return If(percent, d / 100, d)
        End Function
    End Class

    Public Class GridIntegerColumn
        Inherits GridColumn(Of Integer)
    End Class

    Public Class GridDateTimeColumn
        Inherits GridColumn(Of DateTime)

        Friend Overrides Function CreateCell() As GridCell
            Return New GridDateTimeCell()
        End Function

        Friend Overrides Function EditText(ByVal value As Object) As String
            If TypeOf value Is Date Then Return CDate(value).ToShortDateString()
            Return MyBase.EditText(value)
        End Function
    End Class

    ''' <summary>A column of Boolean values drawn as check boxes; a click toggles the value.</summary>
    Public Class GridCheckBoxColumn
        Inherits GridColumn(Of Boolean)

        Friend Overrides Function CreateCell() As GridCell
            Return New GridCheckBoxCell()
        End Function

        Friend Overrides ReadOnly Property TogglesOnClick As Boolean
            Get
                Return True
            End Get
        End Property

        Friend Overrides Sub CellClicked(ByVal root As WinGrid, ByVal row As GridRow)
            Dim cell = If(Index < row.Cells.Count, TryCast(row.Cells(Index), GridCheckBoxCell), Nothing)
            If cell IsNot Nothing AndAlso Not cell.DrawButton Then Return
            root.ToggleValue(row, Me)
        End Sub

        Friend Overrides Function DrawValue(ByVal context As RenderingContext, ByVal cell As GridCell, ByVal value As Object,
                                            ByVal bounds As Rectangle, ByVal font As Font, ByVal selected As Boolean) As Boolean
            Dim cb = TryCast(cell, GridCheckBoxCell)
            If cb IsNot Nothing AndAlso Not cb.DrawButton Then Return True
            DrawCheck(context, bounds, AsBoolean(value), CellHorizontalAlignment)
            Return True
        End Function

        Friend Shared Function AsBoolean(ByVal value As Object) As Boolean
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            Try
                Return Convert.ToBoolean(value)
            Catch ex As FormatException
                Return False
            End Try
        End Function

        Friend Shared Sub DrawCheck(ByVal context As RenderingContext, ByVal bounds As Rectangle, ByVal checked As Boolean, ByVal alignment As StringAlignment)
            Dim x As Integer = bounds.X + 3
            If alignment = StringAlignment.Center Then x = bounds.X + (bounds.Width - 13) \ 2
            If alignment = StringAlignment.Far Then x = bounds.Right - 16
            ControlPaint.DrawCheckBox(context.Graphics, x, bounds.Y + (bounds.Height - 13) \ 2, 13, 13, If(checked, ButtonState.Checked, ButtonState.Normal) Or ButtonState.Flat)
        End Sub
    End Class

    ''' <summary>A column of Boolean values, drawn as check boxes or as an image for True.</summary>
    Public Class GridBooleanColumn
        Inherits GridColumn(Of Boolean)

        Public Property DisplayType As BooleanDisplayType = BooleanDisplayType.CheckBox

        Friend Overrides Function CreateCell() As GridCell
            Return New GridBooleanCell()
        End Function

        Friend Overrides ReadOnly Property TogglesOnClick As Boolean
            Get
                Return DisplayType = BooleanDisplayType.CheckBox
            End Get
        End Property

        Friend Overrides Sub CellClicked(ByVal root As WinGrid, ByVal row As GridRow)
            root.CommitValue(row, Me, Not GridCheckBoxColumn.AsBoolean(row.GetCellValue(Me)))
        End Sub

        Friend Overrides Function DrawValue(ByVal context As RenderingContext, ByVal cell As GridCell, ByVal value As Object,
                                            ByVal bounds As Rectangle, ByVal font As Font, ByVal selected As Boolean) As Boolean
            Dim v As Boolean = GridCheckBoxColumn.AsBoolean(value)
            If DisplayType = BooleanDisplayType.CheckBox Then
                GridCheckBoxColumn.DrawCheck(context, bounds, v, CellHorizontalAlignment)
            ElseIf v Then
                IndependentText.DrawText(context.Graphics, ChrW(&H2714), font, bounds, New TextFormattingInformation(StringAlignment.Center, False), If(selected, context.SelectionForeColor, context.ForeColor))
            End If
            Return True
        End Function
    End Class

    ''' <summary>A column of buttons; a click raises ButtonClicked with the row.</summary>
    Public Class GridButtonColumn
        Inherits GridColumn

        Public Event ButtonClicked As EventHandler(Of GridRowColumnEventArgs)

        Friend Overrides Sub CellClicked(ByVal root As WinGrid, ByVal row As GridRow)
            RaiseEvent ButtonClicked(Me, New GridRowColumnEventArgs(row, Me))
        End Sub

        Friend Overrides Function DrawValue(ByVal context As RenderingContext, ByVal cell As GridCell, ByVal value As Object,
                                            ByVal bounds As Rectangle, ByVal font As Font, ByVal selected As Boolean) As Boolean
            Dim r As Rectangle = Rectangle.Inflate(bounds, -1, -1)
            If r.Width <= 2 OrElse r.Height <= 2 Then Return True
            ControlPaint.DrawButton(context.Graphics, r, ButtonState.Normal)
            Dim fore As Color = SystemColors.ControlText
            If cell IsNot Nothing AndAlso Not cell.ForeColor.IsEmpty Then fore = cell.ForeColor
            IndependentText.DrawText(context.Graphics, FormatValue(value), font, r, New TextFormattingInformation(StringAlignment.Center, False), fore)
            Return True
        End Function
    End Class

    ''' <summary>A column of fractions (0..1, or percents above 1) drawn as bars.</summary>
    Public Class GridProgressBarColumn
        Inherits GridColumn(Of Double)

        Public Property ForeColor As Color = SystemColors.Highlight

        Friend Overrides Function DrawValue(ByVal context As RenderingContext, ByVal cell As GridCell, ByVal value As Object,
                                            ByVal bounds As Rectangle, ByVal font As Font, ByVal selected As Boolean) As Boolean
            If value Is Nothing OrElse IsDBNull(value) OrElse Not IsNumeric(value) Then Return True
            Dim f As Double = Convert.ToDouble(value)
            If f > 1 Then f /= 100
            f = Math.Max(0, Math.Min(1, f))
            Dim r As Rectangle = Rectangle.Inflate(bounds, -2, -3)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return True
            context.Graphics.DrawRectangle(Pens.Gray, r)
            Using b As New SolidBrush(ForeColor)
                context.Graphics.FillRectangle(b, r.X + 1, r.Y + 1, CInt((r.Width - 1) * f), r.Height - 1)
            End Using
            Return True
        End Function
    End Class

    ''' <summary>A column whose values are images.</summary>
    Public Class GridImageColumn
        Inherits GridColumn

        Friend Overrides Function DrawValue(ByVal context As RenderingContext, ByVal cell As GridCell, ByVal value As Object,
                                            ByVal bounds As Rectangle, ByVal font As Font, ByVal selected As Boolean) As Boolean
            Dim img = TryCast(value, Image)
            If img Is Nothing AndAlso cell IsNot Nothing Then img = cell.Image
            If img IsNot Nothing Then context.Graphics.DrawImage(img, bounds.X + Math.Max(0, (bounds.Width - img.Width) \ 2), bounds.Y + Math.Max(0, (bounds.Height - img.Height) \ 2), img.Width, img.Height)
            Return True
        End Function
    End Class

    ''' <summary>A column of Boolean values that shows TrueImage for True and nothing for False.</summary>
    Public Class GridConditionalImageColumn
        Inherits GridColumn(Of Boolean)

        Public Property TrueImage As Image

        Friend Overrides Function DrawValue(ByVal context As RenderingContext, ByVal cell As GridCell, ByVal value As Object,
                                            ByVal bounds As Rectangle, ByVal font As Font, ByVal selected As Boolean) As Boolean
            Dim img = TrueImage
            If img IsNot Nothing AndAlso GridCheckBoxColumn.AsBoolean(value) Then
                context.Graphics.DrawImage(img, bounds.X + Math.Max(0, (bounds.Width - img.Width) \ 2), bounds.Y + Math.Max(0, (bounds.Height - img.Height) \ 2), img.Width, img.Height)
            End If
            Return True
        End Function
    End Class

    Public Class GridDoubleCell
        Inherits GridCell
    End Class

    Public Class GridDateTimeCell
        Inherits GridCell
    End Class

    Public Class GridBooleanCell
        Inherits GridCell
    End Class

    ''' <summary>A check box cell; with DrawButton False it shows no box and cannot be toggled.</summary>
    Public Class GridCheckBoxCell
        Inherits GridCell

        Private _drawButton As Boolean = True

        Public Property DrawButton As Boolean
            Get
                Return _drawButton
            End Get
            Set(ByVal value As Boolean)
                _drawButton = value
                RedrawNeeded()
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return GridCheckBoxColumn.AsBoolean(GetValue())
            End Get
            Set(ByVal value As Boolean)
                SetValue(value)
            End Set
        End Property
    End Class

End Namespace

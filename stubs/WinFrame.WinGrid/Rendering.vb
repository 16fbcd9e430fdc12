' Stand-in for the third-party grid control WinFrame.WinGrid: the renderers (colour schemes) and the
' drawing context handed to rows and cells.
Namespace WinFrame.WinGrid.Rendering

    ''' <summary>A look for the grid: the colours it draws headers, lines and selection in.</summary>
    Public Interface ISandGridRenderer
    End Interface

    Public Enum Office2007ColorScheme
        Blue
        Black
    End Enum

    Public Enum ColumnShadeType
        None
    End Enum

    Public Enum Office2007GroupHeaderStyle
        [Default]
    End Enum

    ''' <summary>The Office 2007 look; ColorScheme picks the header and selection colours.</summary>
    Public Class Office2007Renderer
        Implements ISandGridRenderer
        Public Property ColorScheme As Office2007ColorScheme = Office2007ColorScheme.Blue
        Public Property ColumnShade As ColumnShadeType = ColumnShadeType.None
        Public Property GroupHeaderStyle As Office2007GroupHeaderStyle = Office2007GroupHeaderStyle.Default
    End Class

    ''' <summary>The Windows XP look: system colours.</summary>
    Public Class WindowsXPRenderer
        Implements ISandGridRenderer
    End Class

    ''' <summary>How text is placed in a cell.</summary>
    Public Class TextFormattingInformation
        Friend ReadOnly Alignment As StringAlignment
        Friend ReadOnly WordWrap As Boolean

        Friend Sub New(ByVal alignment As StringAlignment, ByVal wordWrap As Boolean)
            Me.Alignment = alignment
            Me.WordWrap = wordWrap
        End Sub

        Friend Function ToStringFormat() As StringFormat
            Dim sf As New StringFormat()
            sf.Alignment = Alignment
            sf.LineAlignment = If(WordWrap, StringAlignment.Near, StringAlignment.Center)
            sf.Trimming = StringTrimming.EllipsisCharacter
            If Not WordWrap Then sf.FormatFlags = StringFormatFlags.NoWrap
            Return sf
        End Function
    End Class

    ''' <summary>Draws text the same way on screen and on paper.</summary>
    Public NotInheritable Class IndependentText
        Private Sub New()
        End Sub

        Public Shared Sub DrawText(ByVal graphics As Graphics, ByVal text As String, ByVal font As Font, ByVal bounds As Rectangle,
                                   ByVal textFormat As TextFormattingInformation, ByVal color As Color)
            If String.IsNullOrEmpty(text) OrElse bounds.Width <= 0 OrElse bounds.Height <= 0 Then Return
            Dim r As New RectangleF(bounds.X + 2, bounds.Y + 1, Math.Max(0, bounds.Width - 4), Math.Max(0, bounds.Height - 2))
            Dim tf = If(textFormat, New TextFormattingInformation(StringAlignment.Near, False))
            Using sf = tf.ToStringFormat(), b As New SolidBrush(color)
                If Not tf.WordWrap AndAlso text.Contains(vbLf) Then sf.FormatFlags = 0
                graphics.DrawString(text, font, b, r, sf)
            End Using
        End Sub
    End Class

    ''' <summary>What a row or cell draws with: the Graphics and the renderer's colours.</summary>
    Public Class RenderingContext
        Implements IDisposable

        Private ReadOnly _graphics As Graphics
        Friend BackColor As Color
        Friend ReadOnly ForeColor As Color
        Friend ReadOnly SelectionBackColor As Color
        Friend ReadOnly SelectionForeColor As Color
        Friend ReadOnly HeaderBackColor As Color
        Friend ReadOnly GridLinePen As Pen

        Friend Sub New(ByVal graphics As Graphics, ByVal renderer As ISandGridRenderer, ByVal backColor As Color, ByVal foreColor As Color)
            _graphics = graphics
            Me.BackColor = backColor
            Me.ForeColor = foreColor
            SelectionBackColor = SystemColors.Highlight
            SelectionForeColor = SystemColors.HighlightText
            HeaderBackColor = SystemColors.Control
            Dim line As Color = SystemColors.ControlLight
            Dim office = TryCast(renderer, Office2007Renderer)
            If office IsNot Nothing Then
                Select Case office.ColorScheme
                    Case Office2007ColorScheme.Black
                        HeaderBackColor = Color.FromArgb(215, 219, 224)
                        SelectionBackColor = Color.FromArgb(255, 220, 130)
                    Case Else
                        HeaderBackColor = Color.FromArgb(219, 232, 249)
                        SelectionBackColor = Color.FromArgb(255, 220, 130)
                End Select
                SelectionForeColor = foreColor
                line = Color.FromArgb(208, 215, 229)
            End If
            GridLinePen = New Pen(line)
        End Sub

        Public ReadOnly Property Graphics As Graphics
            Get
                Return _graphics
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            GridLinePen.Dispose()
        End Sub
    End Class

End Namespace

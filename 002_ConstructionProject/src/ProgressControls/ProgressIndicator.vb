Namespace ProgressControls

    ''' <summary>What the indicator writes in its centre.</summary>
    Public Enum TextDisplayModes
        None
        Text
        Percentage
        ''' <summary>The percentage while ShowPercentage is set, else the text.</summary>
        Auto
    End Enum

    ''' <summary>
    ''' A busy indicator: NumberOfCircles dots on a ring, NumberOfVisibleCircles of them drawn,
    ''' turning one step per tick while started, with the percentage or a text in the middle.
    ''' </summary>
    Public Class ProgressIndicator
        Inherits Control

        Private WithEvents timer As New Timer With {.Interval = 100}
        Private position As Integer = 0
        Private _percentage As Single = 0

        Public Property CircleColor As Color = Color.DarkGray
        Public Property NumberOfCircles As Integer = 8
        Public Property NumberOfVisibleCircles As Integer = 8
        Public Property ShowPercentage As Boolean = False
        Public Property ShowText As Boolean = False
        Public Property TextDisplay As TextDisplayModes = TextDisplayModes.Auto

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        ''' <summary>Completed share, 0 to 100.</summary>
        Public Property Percentage As Single
            Get
                Return _percentage
            End Get
            Set(value As Single)
                _percentage = Math.Max(0, Math.Min(100, value))
                Invalidate()
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Public Sub Start()
            timer.Start()
        End Sub

        Public Sub [Stop]()
            timer.Stop()
        End Sub

        Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
            If NumberOfCircles > 0 Then position = (position + 1) Mod NumberOfCircles
            Invalidate()
        End Sub

        Private Function CentreText() As String
            Select Case TextDisplay
                Case TextDisplayModes.None : Return String.Empty
                Case TextDisplayModes.Text : Return If(ShowText, Text, String.Empty)
                Case TextDisplayModes.Percentage : Return If(ShowPercentage, String.Format("{0:0}%", _percentage), String.Empty)
                Case Else
                    If ShowPercentage Then Return String.Format("{0:0}%", _percentage)
                    Return If(ShowText, Text, String.Empty)
            End Select
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If NumberOfCircles <= 0 Then Exit Sub
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim size As Single = Math.Min(Width, Height)
            Dim dot As Single = size / 8
            Dim radius As Single = (size - dot) / 2
            Dim cx As Single = Width / 2.0F, cy As Single = Height / 2.0F
            Dim visible As Integer = Math.Min(NumberOfVisibleCircles, NumberOfCircles)
            For i As Integer = 0 To visible - 1
                Dim k As Integer = (position - i + NumberOfCircles) Mod NumberOfCircles
                Dim angle As Double = 2 * Math.PI * k / NumberOfCircles
                Dim alpha As Integer = CInt(255 * (visible - i) / visible)
                Using b As New SolidBrush(Color.FromArgb(alpha, CircleColor))
                    e.Graphics.FillEllipse(b, CSng(cx + radius * Math.Cos(angle) - dot / 2), CSng(cy + radius * Math.Sin(angle) - dot / 2), dot, dot)
                End Using
            Next
            Dim s As String = CentreText()
            If s <> String.Empty Then
                TextRenderer.DrawText(e.Graphics, s, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace

' Describes a cell style (alignment, borders, fill, protection, number format, font) and can turn
' it into a WinForms DataGridViewCellStyle. Convert reads the alignment, fill colour and font
' parts, skipping any that are Nothing or empty. Colours are "#RRGGBB" hex strings, and a font
' size of -1 means "keep the default size".
Imports System.Windows.Forms

Namespace ExcelDocument
Public Class XCellStyle
    Public ID As String = String.Empty
    Public Name As String = String.Empty
    Public Alignment As XAlignment
    Public Borders As New List(Of XBorder)
    Public Interior As XInterior
    Public Protection As Boolean = False
    Public NumberFormat As String = String.Empty
    Public Font As XFont

    Public Sub New(ByVal id As String, ByVal name As String, ByVal alignment As XAlignment, ByVal interior As XInterior, ByVal protection As Boolean, ByVal numberFormat As String, ByVal font As XFont)
        Me.ID = id
        Me.Name = name
        Me.Alignment = alignment
        Me.Interior = interior
        Me.Protection = protection
        Me.NumberFormat = numberFormat
        Me.Font = font
    End Sub

    ''' <summary>
    ''' Builds a grid style from whichever parts are set. Borders, protection and the number format
    ''' are not carried over.
    ''' </summary>
    Public Function Convert() As DataGridViewCellStyle
        Dim ret As New DataGridViewCellStyle
        If Me.Alignment IsNot Nothing Then
            ret.Alignment = Me.Alignment.ToDataGridViewContentAlignment
        End If
        ' An empty colour string means "no fill", so the grid's back colour is left unset.
        If Me.Interior IsNot Nothing AndAlso Me.Interior.Color <> String.Empty Then
            ret.BackColor = ColorFromCode(Me.Interior.Color)
        End If
        If Me.Font IsNot Nothing Then
            If Me.Font.Color <> String.Empty Then
                ret.ForeColor = ColorFromCode(Me.Font.Color)
            End If
            Dim family As FontFamily = FontFamily.GenericSansSerif
            Dim fontSize As Single = 10
            ' A fresh Label's font supplies the default family and size that the style's own
            ' values are laid over.
            If ret.Font Is Nothing Then
                ret.Font = New Label().Font
            End If
            If ret.Font IsNot Nothing Then
                family = ret.Font.FontFamily
                fontSize = ret.Font.Size
            End If
            ' Only bold is carried over. A size of -1 keeps the default size, and family always
            ' comes from the default font.
            ret.Font = New Font(family, If(Me.Font.Size = -1, fontSize, Me.Font.Size), If(Me.Font.Bold, FontStyle.Bold, FontStyle.Regular))
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Strips "#" and parses the rest as hex.
    ''' </summary>
    Private Function ColorFromCode(ByVal colorCode As String) As System.Drawing.Color
        Dim colorVal As Integer = Integer.Parse(colorCode.Replace("#", String.Empty), Globalization.NumberStyles.AllowHexSpecifier)
        ' Each channel is masked out and shifted down by division. For example, "#102030" gives
        ' red 16, green 32 and blue 48. Alpha is left at opaque.
        Return Color.FromArgb((colorVal And &HFF0000) / 65536, (colorVal And &HFF00) / 256, colorVal And &HFF)
    End Function

End Class

Public Class XFont
    Public Color As String = String.Empty
    Public Bold As Boolean = False
    ''' <summary>
    ''' -1 is the "not set" marker that Convert replaces with the default size.
    ''' </summary>
    Public Size As Integer = -1

    Public Sub New(Optional ByVal bold As Boolean = False, Optional ByVal color As String = "", Optional ByVal size As Integer = -1)
        Me.Bold = bold
        Me.Color = color
        Me.Size = size
    End Sub
End Class

Public Class XBorder
    Public Position As String = String.Empty
    Public LineStyle As String = "Continuous"
    Public Weight As Integer = 3
    Public Color As String = "#FFFFFF"

    ''' <summary>
    ''' Empty strings and a weight of -1 keep the field defaults, so callers can pass them to mean
    ''' "unchanged".
    ''' </summary>
    Public Sub New(ByVal position As String, ByVal lineStyle As String, ByVal weight As Integer, ByVal color As String)
        If position <> String.Empty Then Me.Position = position
        If lineStyle <> String.Empty Then Me.LineStyle = lineStyle
        If weight <> -1 Then Me.Weight = weight
        If color <> String.Empty Then Me.Color = color
    End Sub
End Class

Public Class XAlignment

    Public Vertical As String = "Middle"
    Public Horizontal As String = "Left"
    Public WrapText As Boolean = False

    Private convertTable As Dictionary(Of String, DataGridViewContentAlignment)

    ''' <summary>
    ''' Horizontal is optional and defaults to "Left".
    ''' </summary>
    Public Sub New(ByVal vertical As String, ByVal wrapText As Boolean, Optional ByVal horizontal As String = "Left")
        Me.Vertical = vertical
        Me.WrapText = wrapText
        Me.Horizontal = horizontal
    End Sub

    Public Sub New()

    End Sub

    ''' <summary>
    ''' The lookup key is Vertical followed by Horizontal. For example, "Center" and "Left" give
    ''' "CenterLeft", which maps to MiddleLeft. Any pair not in the table gives NotSet.
    ''' </summary>
    Friend Function ToDataGridViewContentAlignment() As DataGridViewContentAlignment
        If convertTable Is Nothing Then initConvertTable()
        Dim ret As DataGridViewContentAlignment = DataGridViewContentAlignment.NotSet


        ' The table is built once per instance, on first use.
        If convertTable.ContainsKey(Me.Vertical & Me.Horizontal) Then
            ret = convertTable.Item(Me.Vertical & Me.Horizontal)
        End If
        Return ret
    End Function
    Private Sub initConvertTable()
        convertTable = New Dictionary(Of String, DataGridViewContentAlignment)
        convertTable.Add("BottomCenter", DataGridViewContentAlignment.BottomCenter)
        convertTable.Add("BottomLeft", DataGridViewContentAlignment.BottomLeft)
        convertTable.Add("BottomRight", DataGridViewContentAlignment.BottomRight)
        convertTable.Add("MiddleCenter", DataGridViewContentAlignment.MiddleCenter)
        convertTable.Add("MiddleLeft", DataGridViewContentAlignment.MiddleLeft)
        convertTable.Add("MiddleRight", DataGridViewContentAlignment.MiddleRight)
        ' The vertical "Center" is treated like "Middle", since the grid alignments only name
        ' Middle.
        convertTable.Add("CenterCenter", DataGridViewContentAlignment.MiddleCenter)
        convertTable.Add("CenterLeft", DataGridViewContentAlignment.MiddleLeft)
        convertTable.Add("CenterRight", DataGridViewContentAlignment.MiddleRight)
        convertTable.Add("TopCenter", DataGridViewContentAlignment.TopCenter)
        convertTable.Add("TopLeft", DataGridViewContentAlignment.TopLeft)
        convertTable.Add("TopRight", DataGridViewContentAlignment.TopRight)
    End Sub
End Class

Public Class XInterior
    Public Color As String = String.Empty
    Public Pattern As String = String.Empty

    Public Sub New(ByVal color As String, ByVal pattern As String)
        Me.Color = color
        Me.Pattern = pattern
    End Sub
End Class
End Namespace

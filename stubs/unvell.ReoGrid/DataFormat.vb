' Stand-in for the ReoGrid spreadsheet control (unvell.ReoGrid.DataFormat): the cell data formats
' and the registry of formatters that turn a cell's data into its display text.
Namespace unvell.ReoGrid.DataFormat

    Public Enum CellDataFormatFlag
        General
        Number
        DateTime
        Percent
        Text
        Custom
    End Enum

    ''' <summary>Turns a cell's data into its display text.</summary>
    Public Interface IDataFormatter
        Function FormatCell(cell As Cell) As String
        Function PerformTestFormat() As Boolean
    End Interface

    ''' <summary>The formatters by format; a cell of a format without one shows its data as text.</summary>
    Public NotInheritable Class DataFormatterManager
        Public Shared ReadOnly Property Instance As New DataFormatterManager
        Public ReadOnly Property DataFormatters As New Dictionary(Of CellDataFormatFlag, IDataFormatter)
        Private Sub New()
        End Sub
    End Class

End Namespace

' Holds the workbook-level containers: styles, document properties, sheets keyed by name, and
' workbook named ranges.
Imports System.Collections.ObjectModel

Namespace ExcelDocument
Public Class ExcelBook

    Public Styles As New KeyedCollection(Of String, XCellStyle)
    Public DocumentProperties As New KeyedCollection(Of String, XDocProperty)
    Public Sheets As New KeyedCollection(Of String, XSheet)
    Public NamedRanges As New NamedRangesCollection

End Class
End Namespace

' Builds the resource sheet named "RS". A ResSelectPart goes at column 2, row 2, and the ResPart
' header and rows follow below it. The table's bounds then set the autofilter range and the frozen
' pane, and column widths are adjusted last.
Imports Microsoft.Office.Interop

Public Class ResForm
    Inherits ExchangeForm

    Private coors As ExcelDocument.Coordinates
    Dim exportedRes As List(Of MSProject.Resource)
    Dim exportedTsks As List(Of MSProject.Task)
    Private resColumnsSettings As ExchangeSchema.ResColumns

    ''' <summary>
    ''' Intentionally empty; this form writes only through Generate.
    ''' </summary>
    Public Overrides Sub Save(ByVal path As String)
    End Sub
    Public Sub New(ByVal exportedRes As List(Of MSProject.Resource), ByVal exportedTasks As List(Of MSProject.Task), ByVal resColumnsSettings As ExchangeSchema.ResColumns)
        Me.exportedRes = exportedRes
        exportedTsks = exportedTasks
        ' Falls back to default column settings when none are given.
        Me.resColumnsSettings = IIf(resColumnsSettings Is Nothing, New ExchangeSchema.ResColumns, resColumnsSettings)
    End Sub

    Public Sub Generate(ByVal xdoc As ExcelDocument.ExcelDoc)
        Dim xsheet As New ExcelDocument.XSheet("RS")
        xdoc.WorkBook.Sheets.Add(xsheet.Name, xsheet)

        coors = New ExcelDocument.Coordinates(2, 2)
        Dim rsColumns As New ResSelectPart(resColumnsSettings)
        rsColumns.InsertInto(xsheet, coors)

        coors.x = 2
        ' The resource table starts one row below where the selection part ended, back at column
        ' 2.
        coors.y += 1

        Dim resPart As New ResPart(exportedRes, exportedTsks, resColumnsSettings)
        Dim tblRange As New ExcelDocument.Range(coors.x, coors.y, coors.x, coors.y)
        xsheet.autoFilterRef.xMin = tblRange.xMin
        xsheet.autoFilterRef.yMin = tblRange.yMin
        resPart.InsertHeaderInto(xsheet, coors)

        coors.x = tblRange.xMin
        coors.y += 1
        resPart.InsertInto(xsheet, coors)
        tblRange.xMax = coors.x
        ' InsertInto leaves coors one row past the last data row, hence the minus one.
        tblRange.yMax = coors.y - 1
        ' The pane freezes two columns to the right of the table's first column, at the header
        ' row.
        xsheet.frozenPaneCoors = New ExcelDocument.Coordinates(tblRange.xMin + 2, tblRange.yMin)
        xsheet.autoFilterRef.xMax = coors.x
        xsheet.autoFilterRef.yMax = coors.y - 1

        AdjustColumnWidth(xsheet)
    End Sub

End Class

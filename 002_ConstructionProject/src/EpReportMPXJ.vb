''' <summary>
''' Report export used for assignment and resource reports of plans without subprojects
''' (SaveAsExcelXML). It writes the same workbook as EpReport, through EpReport.Export.
''' </summary>
Public Class EpReportMPXJ
    Inherits EpReport
End Class

' Holds the settings of one Excel data validation: its kind, up to two formulas, the prompt and
' error texts with their show flags, blank and drop-down options, and the target given both as an
' sqref string and as coordinates.
Namespace ExcelDocument
Public Class XDataValidation
    Public allowBlank As Boolean
    Public ErrorMessage As String
    Public errorTitle As String
    Public prompt As String
    Public promptTitle As String
    Public showDropDown As Boolean
    Public showErrorMessage As Boolean
    Public showInputMessage As Boolean
    Public sqref As String
    Public type As XDataValidationType
    Public formula1 As String
    Public formula2 As String

    Public coors As Coordinates

    Public Enum XDataValidationType
        dvt_None
        dvt_Whole
        dvt_Decimal
        dvt_List
        dvt_Date
        dvt_Time
        dvt_TextLength
        dvt_Custom
    End Enum


End Class
End Namespace

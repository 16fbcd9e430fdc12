' Loads an Excel exchange file and reads its header values into public fields. The schema name
' comes from the Category document property. The resource id, the ready flag and the period start
' come from the named ranges ResUID_2, Ready and CurPerStart. GetCellValue resolves each named
' range to the value of its single cell. Fields whose source is missing keep their initial
' defaults.
Imports ConstructionProject.ExcelDocument

Public Class ExchangeFormProps
    Public Ready As Boolean = False
    Public gantResUID As Integer = -1
    Public SchemaName As String = ""
    Public filePath As String = ""
    ''' <summary>
    ''' Defaults to the first open period's start; a CurPerStart range holding no valid date also
    ''' resets it to this value.
    ''' </summary>
    Public PeriodStartDate As Date = BulkOfPeriods.FirstOpenPeriod.StartDate

    Public Sub New(filePath As String)
        Me.filePath = filePath

        Dim eDoc As New ExcelDoc
        Try
            ' Any load failure is rethrown with a localized message, keeping the original
            ' exception as the inner exception.
            eDoc = eDoc.Load(filePath)

        Catch ex As Exception
            Throw New Exception(My.Resources.strings.Excel_InvalidDocFormat, ex)
        End Try

        Dim exBook As ExcelBook = eDoc.WorkBook
        If Not exBook Is Nothing Then

            For Each prop As XDocProperty In exBook.DocumentProperties
                ' If several Category properties exist, the last one wins.
                If prop.Name = "Category" Then SchemaName = prop.Value
            Next

            For Each name As NamedRange In exBook.NamedRanges

                Select Case name.Name
                    Case "ResUID_2"
                        Dim resUID As Integer = -1
                        Dim v As Object = GetCellValue(exBook, name)
                        If v IsNot Nothing Then
                            ' A missing or non-numeric value leaves -1; CInt rounds fractional
                            ' values to the nearest integer.
                            If IsNumeric(v) Then resUID = CInt(v)
                        End If
                        gantResUID = resUID
                    Case "Ready"
                        Dim readyText As String = "No"
                        Dim v As Object = GetCellValue(exBook, name)
                        If v IsNot Nothing Then readyText = CStr(v)

                        ' The comparison is case-sensitive, so "Yes" or even "no" sets Ready. It
                        ' is never set back to False.
                        If readyText <> "No" And readyText <> String.Empty Then Me.Ready = True
                    Case "CurPerStart"
                        Dim PeriodStart As Date = BulkOfPeriods.FirstOpenPeriod.StartDate
                        Dim v As Object = GetCellValue(exBook, name)
                        If v IsNot Nothing Then
                            If IsDate(v) Then PeriodStart = CDate(v)
                        End If
                        Me.PeriodStartDate = PeriodStart
                End Select

            Next
        End If

    End Sub

    Private Shared Function GetCellValue(exBook As ExcelBook, nr As NamedRange) As Object
        Dim result As Object = Nothing

        Try
            ' Only single-cell ranges yield a value; larger ranges return Nothing. Any exception,
            ' such as an unknown sheet name, is swallowed and also returns Nothing.
            If nr.TopPart.SingleCell Then
                Dim rng As CellsRange = nr.TopPart
                Dim resUidCell As XCell = exBook.Sheets(rng.SheetName).Cells.GetCell(rng.SheetName, rng.TopLeft)
                If Not resUidCell Is Nothing Then
                    result = resUidCell.Value
                End If
            End If
        Catch ex As Exception
        End Try

        Return result
    End Function
End Class

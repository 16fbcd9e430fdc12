''' <summary>
''' Reads back the resource sheet named "RS". It returns Nothing when the book is Nothing or has no
''' such sheet. Otherwise it maps each numeric cell of the ResUID_clmn named range to its value,
''' keyed by the cell's x coordinate minus 4.
''' </summary>
Public Class ResSheetLoader
    Public Shared Function LoadResourceSheet(ByVal excelBook As ExcelDocument.ExcelBook) As Dictionary(Of Integer, Integer)
        Dim dict As Dictionary(Of Integer, Integer) = Nothing
        If excelBook IsNot Nothing Then

            Dim xsheet As ExcelDocument.XSheet = Nothing
            For Each sh As ExcelDocument.XSheet In excelBook.Sheets
                ' If several sheets share this name, the last one is used.
                If sh.Name = "RS" Then
                    xsheet = sh
                End If
            Next
            If xsheet Is Nothing Then Return Nothing
            dict = New Dictionary(Of Integer, Integer)
            For Each cL As ExcelDocument.XCell In xsheet.Cells
                For Each nr As ExcelDocument.NamedRange In excelBook.NamedRanges.GetRangesForCell(cL)
                    If nr.Name = "ResUID_clmn" And IsNumeric(cL.Value) Then
                        Try
                            ' Any failure in Add, such as a repeated key, is ignored, so the first
                            ' entry for a key stays.
                            dict.Add(cL.Coors.x - 4, cL.Value)
                        Catch ex As Exception

                        End Try
                    End If
                Next
            Next

        End If
        Return dict
    End Function
End Class

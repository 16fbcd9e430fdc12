' Builds a three-level totals tree in the grid when the control loads: one enlarged summary row
' for the whole estimate, a summary row for each chapter nested under it, and a plain row for each
' position under its chapter. The doc field must be set before Load, or the grid stays empty.
Imports ConstructionProject.Smeta.ARPSDoc

Partial Friend Class ARPSDocTotals
    Public doc As ConstructionProject.Smeta.ARPSDoc

    Private Sub ARPSDocTotals_Load(sender As Object, e As EventArgs) Handles Me.Load

        If doc IsNot Nothing Then

            'Создание итоговой строки сметы
            Dim BaseRow As New ARPSDocTotalsSGridBindingRow(doc.docTotals)
            BaseRow.Summary = True
            ' CInt rounds the scaled size to a whole number, so a size of 8.25 becomes 9.9 and
            ' then 10.
            BaseRow.Font = New Font(BaseRow.Font.FontFamily.Name, CInt(BaseRow.Font.Size * 1.2))
            Me.sGrid.Rows.Add(BaseRow)

            'Добавление разделов с итогами
            For Each chapter As Smeta.ARPSDoc.Chapter In doc.Chapters
                Dim ChapterRow As New ARPSDocTotalsSGridBindingRow(chapter.Totals)
                ChapterRow.Summary = True
                ' Chapter rows are nested under the estimate row, not added to sGrid.Rows, so the
                ' grid keeps one top-level row.
                BaseRow.NestedRows.Add(ChapterRow)

                'Добавление позиций с итогами
                For Each position As Smeta.ARPSDoc.Position In chapter.Positions
                    Dim PositionRow As New ARPSDocTotalsSGridBindingRow(position.Totals)
                    ChapterRow.NestedRows.Add(PositionRow)
                Next
            Next
        End If

    End Sub
End Class

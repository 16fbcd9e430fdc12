' Formats ReoGrid cell values for display. A missing value shows as empty text, a zero Double as a
' dash, and any other Double as a grouped number with one to four decimals in the current culture.
' Every other value uses its own ToString, and any exception yields empty text.
Imports System.Globalization

Public Class PreviewDataFormater
    Implements unvell.ReoGrid.DataFormat.IDataFormatter

    Public Sub New()

    End Sub

    Public Function FormatCell(cell As unvell.ReoGrid.Cell) As String Implements unvell.ReoGrid.DataFormat.IDataFormatter.FormatCell
        If cell.Data Is Nothing Then
            Return String.Empty
        End If

        Try

            If TypeOf cell.Data Is Double Then
                Dim dData As Double = CType(cell.Data, Double)
                If dData.Equals(0) Then
                    Return "-"
                Else
                    ' At least one decimal is always shown and at most four, so with en-US 1234.5
                    ' gives "1,234.5" and 3 gives "3.0".
                    Return dData.ToString("#,###,##0.0###", CultureInfo.CurrentCulture)
                End If
            End If

            Return cell.Data.ToString()

        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Always reports True.
    ''' </summary>
    Private Function PerformTestFormat() As Boolean Implements unvell.ReoGrid.DataFormat.IDataFormatter.PerformTestFormat
        Return True
    End Function
End Class

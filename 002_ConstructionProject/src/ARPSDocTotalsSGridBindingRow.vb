' Shows one row of a totals grid by reading the public fields of a Totals object through
' reflection. The constructor maps each field name to its FieldInfo. GetCellValue uses a column's
' DataPropertyName to find the field and formats doubles as numbers. DrawRowBackground shades rows
' flagged as Summary in light gray.
Imports WinFrame.WinGrid

Friend Class ARPSDocTotalsSGridBindingRow
    Inherits GridRow

    Private Totals As Smeta.ARPSDoc.Totals
    Private fi As New Dictionary(Of String, System.Reflection.FieldInfo)
    Public Property Summary As Boolean = False

    Public Sub New(Totals As Smeta.ARPSDoc.Totals)
        Me.Totals = Totals
        ' GetFields with no flags returns only public fields, so private fields never reach the
        ' grid.
        Dim totalsField = Totals.GetType().GetFields()
        For Each ffi In totalsField
            fi.Add(ffi.Name, ffi)
        Next
    End Sub

    Public Overrides Function GetCellValue(ByVal column As WinFrame.WinGrid.GridColumn) As Object
        If fi.ContainsKey(column.DataPropertyName) Then
            Dim value = fi(column.DataPropertyName).GetValue(Totals)
            If TypeOf value Is Double Then
                ' The "N" format uses the current culture with its default two decimals, so 1234.5
                ' becomes "1,234.50" under en-US.
                value = String.Format("{0:N}", value)
            End If
            Return value
        Else
            ' A column with no matching public field shows an empty cell.
            Return Nothing
        End If
    End Function

    Protected Overrides Sub DrawRowBackground(ByVal context As Rendering.RenderingContext)
        MyBase.DrawRowBackground(context)
        ' The gray fill is drawn after the base background so it covers it. Selected rows keep the
        ' base selection look.
        If Not Me.Selected AndAlso Summary Then
            Using brush As New Drawing.SolidBrush(Drawing.Color.LightGray)
                context.Graphics.FillRectangle(brush, Me.Bounds)
            End Using
        End If
    End Sub
End Class

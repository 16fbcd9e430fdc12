' A dialog that, only while Enabled is True, collects per-resource costs into the ResCosts table
' keyed by Code, then shows Cost1 and Cost2 totals. Log calls must come before ShowF for their
' amounts to appear in the summary.
Namespace Smeta
Public Class SmetaDebug
    Public Enabled As Boolean = False
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Adds rCost to Cost2 of the row matching r("Code"), creating it with zero costs first, so
    ''' logging 5 then 3 for one code gives Cost2 = 8.
    ''' </summary>
    Public Sub Log(r As DataRow, rCost As Double)
        If Enabled Then
            Dim cr As DataRow
            ' Rows.Find requires ResCosts to have a primary key.
            cr = ResCosts.Rows.Find(r("Code"))
            If cr Is Nothing Then
                cr = ResCosts.Rows.Add(r("Code"), r("Name"), 0, 0)
            End If
            cr("Cost2") += rCost
        End If
    End Sub
    Public Shadows Sub ShowF()
        If Enabled Then
            SummaryLabel.Text = ""
            Dim rCost As Object
            rCost = ResCosts.Compute("Sum(Cost1)", "")
            ' Compute returns DBNull when ResCosts has no rows, so that part of the label is
            ' skipped.
            If Not rCost Is DBNull.Value Then
                SummaryLabel.Text += "Sum(Cost1)=" & Format(CDbl(rCost), "C")
            End If
            rCost = ResCosts.Compute("Sum(Cost2)", "")
            If Not rCost Is DBNull.Value Then
                SummaryLabel.Text += " Sum(Cost2)=" & Format(CDbl(rCost), "C")
            End If
            MyBase.Show()
        End If
    End Sub
End Class
End Namespace

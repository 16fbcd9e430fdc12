''' <summary>
''' Shown before an ARPS estimate is loaded: the additional coefficients kept for the estimate
''' (the ones ARPSEdit saves beside it) in an editable grid. OK saves the edited values and lets
''' the load go on with them; Cancel stops the load.
''' </summary>
Public Class EditAdditionalSmetaCoeffs
    Inherits System.Windows.Forms.Form

    Private xmlDS As New dsARPS
    Private smetaLoader As Smeta.ARPSScheme.Loader = Nothing
    Private ctrlCoeff As New Coeff
    Private WithEvents OkButton As New Button
    Private WithEvents Cancel_Button As New Button

    Public Sub New()
        Try
            Dim sls As New Smeta.ARPSDoc.SmetaLoadSettings
            sls.ReversalPositionsBehavior = Smeta.ARPSDoc.SmetaLoadSettings.eReversalPositionsBehavior.AsIs
            sls.AddFromXml = False
            smetaLoader = Smeta.ARPSScheme.Loader.Create(New Smeta.ARPSDoc(sls), Nothing)
            If smetaLoader IsNot Nothing Then smetaLoader.ReadDataSet(xmlDS)
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString())
        End Try

        Text = "Дополнительные коэффициенты сметы"
        StartPosition = FormStartPosition.CenterParent
        Size = New Size(800, 400)
        ctrlCoeff.Dock = DockStyle.Fill
        ctrlCoeff.dgv_Coeff.DataSource = xmlDS.Coeff
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .AutoSize = True}
        Cancel_Button.Text = "Отмена"
        OkButton.Text = "OK"
        buttons.Controls.Add(Cancel_Button)
        buttons.Controls.Add(OkButton)
        Controls.Add(ctrlCoeff)
        Controls.Add(buttons)
        AcceptButton = OkButton
        CancelButton = Cancel_Button
    End Sub

    ''' <summary>True when the estimate has additional coefficients kept for it.</summary>
    Public ReadOnly Property IsCoeffsToEdit As Boolean
        Get
            Return xmlDS.Coeff.Rows.Count > 0
        End Get
    End Property

    Private Sub OkButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OkButton.Click
        Try
            ctrlCoeff.dgv_Coeff.EndEdit()
            If smetaLoader IsNot Nothing Then smetaLoader.SaveDataSet(xmlDS)
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString())
        End Try
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub
End Class

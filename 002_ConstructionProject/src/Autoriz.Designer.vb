Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Autoriz : Inherits Form


    Friend WithEvents autorizControl As ConstructionProject.AutorizControl
    Private components As Global.System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If (disposing AndAlso (Not Me.components Is Nothing)) Then
                Me.components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(Autoriz))
        Me.autorizControl = New ConstructionProject.AutorizControl
        Me.SuspendLayout()
        '
        'autorizControl
        '
        Me.autorizControl.AccessibleDescription = Nothing
        Me.autorizControl.AccessibleName = Nothing
        resources.ApplyResources(Me.autorizControl, "autorizControl")
        Me.autorizControl.BackgroundImage = Nothing
        Me.autorizControl.Font = Nothing
        Me.autorizControl.Name = "autorizControl"
        '
        'Autoriz
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.autorizControl)
        Me.Font = Nothing
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.Name = "Autoriz"
        Me.ResumeLayout(False)

    End Sub

End Class

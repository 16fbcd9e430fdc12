''' <summary>
''' A label on the left and a text box docked to the right edge.
''' </summary>
Public Class Setting

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    Public Property LabelLength() As Object
        Get
            Return Nothing
        End Get
        Set(ByVal value As Object)

        End Set
    End Property

End Class

''' <summary>
''' Panel whose Apply and Clear buttons call ApplyFilter or ClearFilter on the FilterBuilder
''' assigned through Filter, and do nothing while none is assigned.
''' </summary>
Public Class ApplyFilterControlPanel

    Private m_filter As FilterBuilder

    Public Sub New()
        ' Starts with no filter, so clicks are ignored until a caller sets Filter.
        m_filter = Nothing

        InitializeComponent()
    End Sub

    Public Property Filter() As FilterBuilder
        Get
            Return m_filter
        End Get
        Set(ByVal value As FilterBuilder)
            m_filter = value
        End Set
    End Property

    Private Sub ApplyFilterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyFilterButton.Click

        If (Filter Is Nothing) Then
            Exit Sub
        End If

        Filter.ApplyFilter()
    End Sub


    Private Sub ClearFilterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearFilterButton.Click

        If (Filter Is Nothing) Then
            Exit Sub
        End If

        Filter.ClearFilter()
    End Sub
End Class

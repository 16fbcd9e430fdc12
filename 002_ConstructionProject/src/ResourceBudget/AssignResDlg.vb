' A picker dialog that lists the teams or resources of a NormPool and, for resources, takes a
' positive work amount. The constructor fills resList from the pool according to the mode.
' refreshList then rebuilds the ListView from resList through the text filter and the kind combo.
' OK checks the chosen name against the pool, and for resources the work value, before closing
' with DialogResult.OK. SelectedRes and Work expose the result, and the window size is kept in
' SM.RBM once construction ends.
Namespace ResourceBudget
Friend Class AssignResDlg
    Public Const MsgInvalidWork As String = "Трудозатраты назначения должны быть положительным числом"

    Public Enum DlgType
        Volume = 1
        Team = 2
        ComplexRes = 3
        Item = 4 'стоимостная составляющая
        Work = 5 'трудовой ресурс
    End Enum

    ''' <summary>
    ''' This is the combo entry that disables kind filtering; refreshList lets every kind through
    ''' while it is selected.
    ''' </summary>
    Public emptyFilter As String = "[все]"

    Private pool As NormPool
    Private resList As New List(Of ResProperties)
    ''' <summary>
    ''' This stays False until the constructor finishes, so that Resize events raised by the size
    ''' assignments there do not overwrite the saved size in SM.RBM.
    ''' </summary>
    Dim initialized As Boolean = False
    Private mode As DlgType

    Private ReadOnly Property crName As String
        Get
            ' This reads the name column of the first selected row; with no selection,
            ' SelectedItems(0) throws and an empty name is returned.
            Try
                Dim res As String = resourcesView.SelectedItems(0).SubItems(1).Text
                If res Is Nothing Then res = ""
                Return res
            Catch ex As ArgumentOutOfRangeException
                Return ""
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The resource is looked up again by name in the pool, in the team or resource list according
    ''' to mode, so names act as keys.
    ''' </summary>
    Public ReadOnly Property SelectedRes As ResProperties
        Get
            If mode = DlgType.Team Then
                Return pool.GetTeamByName(crName).Resource
            Else
                Return pool.GetCRByName(crName).Resource
            End If
        End Get
    End Property

    Public ReadOnly Property Work As Decimal
        Get
            ' Parse throws on text that is not a number; OK_Button_Click only closes with OK after
            ' TryParse accepted the text.
            Return Decimal.Parse(workBox.Text)
        End Get
    End Property

    Private Sub addResource(res As ResProperties)
        resList.Add(res)
        ' Each distinct Kind is added to the combo once, so the combo offers only kinds that are
        ' present in the list.
        If Not resKindSelect.Items.Contains(res.Kind) Then
            resKindSelect.Items.Add(res.Kind)
        End If
    End Sub

    Private Sub refreshList()
        resourcesView.Items.Clear()
        Dim filter As String = resFilterInput.Text.ToLower()
        Dim kind As String = resKindSelect.Text
        For Each resP In resList
            ' The match is a case-insensitive substring test on code or name, so the filter "ab"
            ' matches the code "AB-12". Or/And do not short-circuit here, so every part is
            ' evaluated.
            If ((filter = "") Or resP.Code.ToLower().Contains(filter) Or resP.Name.ToLower().Contains(filter)) _
                And ((kind = emptyFilter) Or resP.Kind = kind) Then
                resourcesView.Items.Add(New ListViewItem({resP.Code, resP.Name, Nothing}))
            End If
        Next
        ' The first row is preselected so that crName has a value without a click.
        If resourcesView.Items.Count > 0 Then resourcesView.SelectedIndices.Add(0)
    End Sub

    Public Sub New(ByRef pPool As NormPool, pMode As DlgType)
        InitializeComponent()
        pool = pPool
        mode = pMode
        resKindSelect.Items.Add(emptyFilter)
        resKindSelect.SelectedIndex = 0
        ' Both this height and the 437 below are replaced by the saved height a few lines later.
        Height = 402 'Для высоты, совпадающей с макетом без фильтров

        If mode = DlgType.Team Then
            workPanel.Visible = False
            Text = "Назначение команды на задачу"
            For Each team In pool.Teams
                addResource(team.Resource)
            Next
        Else
            If mode = DlgType.Volume Then
                Text = "Назначение физ. объема на задачу"
                workLabel.Text = ResProperties.WorkLabelByKind("0.ОБЪЕМЫ") & ":"
            ElseIf mode = DlgType.Item Then
                Text = "Назначение статьи на задачу"
                workLabel.Text = ResProperties.WorkLabelByKind("1.СТАТЬИ") & ":"
            ElseIf mode = DlgType.Work Then
                Text = "Назначение трудового ресурса на задачу"
                workLabel.Text = ResProperties.WorkLabelByKind("3.ТРУД") & ":"
            ElseIf mode = DlgType.ComplexRes Then
                resKindPanel.Visible = True
                Height = 437 'высота, совпадающая с макетом для назначения комплексного ресурса
            End If
            For Each cRes In pool.Resources
                ' Volume, Item and Work modes keep only resources of their own kind, while
                ' ComplexRes keeps every resource.
                If (mode = DlgType.Volume And cRes.Resource.Kind = "0.ОБЪЕМЫ") _
                    Or (mode = DlgType.Item And cRes.Resource.Kind = "1.СТАТЬИ") _
                    Or (mode = DlgType.Work And cRes.Resource.Kind = "3.ТРУД") _
                    Or (mode = DlgType.ComplexRes) Then
                    addResource(cRes.Resource)
                End If
            Next
        End If
        refreshList()
        Width = SM.RBM.assignResWidth
        Height = SM.RBM.assignResHeight
        initialized = True
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If mode = DlgType.Team Then
            If Not pool.ContainsTeamName(crName) Then
                MsgBox("Выбранная команда отсутствует в справочнике")
                Return
            End If
        Else
            If Not pool.ContainsResName(crName) Then
                MsgBox("Выбранный ресурс отсутствует в справочнике")
                Return
            End If
            Dim w As Decimal
            Dim valid As Boolean = True
            If Not Decimal.TryParse(workBox.Text, w) Then valid = False
            ' When TryParse fails, w stays 0 and fails this test too, so zero, negative and
            ' non-numeric input all give the same message.
            If w <= 0 Then valid = False
            If Not valid Then
                MsgBox(MsgInvalidWork)
                workBox.Focus()
                Return
            End If
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' This is wired to Click rather than SelectedIndexChanged, so choosing a row with the mouse
    ''' moves focus to the work box.
    ''' </summary>
    Private Sub resourcesView_SelectedIndexChanged(sender As Object, e As EventArgs) Handles resourcesView.Click
        workBox.Focus()
    End Sub

    Private Sub resFilterInput_GotFocus(sender As Object, e As EventArgs) Handles resFilterInput.GotFocus
        filterTipText.Visible = False
    End Sub
    Private Sub resFilterInput_LostFocus(sender As Object, e As EventArgs) Handles resFilterInput.LostFocus
        Dim filter As String = resFilterInput.Text.ToLower()
        ' The tip reappears only if the filter is left empty when focus leaves the box.
        filterTipText.Visible = (filter = "")
    End Sub

    Private Sub resFiterInput_TextChanged(sender As Object, e As EventArgs) Handles resFilterInput.TextChanged
        refreshList()
    End Sub

    Private Sub resKindSelect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles resKindSelect.SelectedIndexChanged
        refreshList()
    End Sub

    'меняем ширину столбцов пропорционально размеру ListView
    Private Sub resourcesView_Resize(sender As Object, e As EventArgs) Handles resourcesView.Resize
        ' 417 is the reference width at which the columns are 130 and 260 wide; at a width of 834,
        ' k is 2 and they become 260 and 520.
        Dim k As Single = resourcesView.Width / 417
        CodeCol.Width = 130 * k
        NameCol.Width = 260 * k
    End Sub

    Private Sub AssignResDlg_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' The size is saved only after construction, so later dialogs open at the size the user
        ' last chose.
        If initialized Then
            SM.RBM.assignResWidth = Width
            SM.RBM.assignResHeight = Height
        End If
    End Sub

End Class
End Namespace

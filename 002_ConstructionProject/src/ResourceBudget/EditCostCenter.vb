' Edits a center resource: which other resources roll up into it, with what rate and utilization,
' and which limit items attach to it. The constructor fills two checked lists from the passed
' resource properties and builds tmpNorms, a name-keyed working set of the pool norms that already
' reference the center's code. Selecting a resource loads or creates its working norm, and leaving
' the rate or utilization box writes into that norm. Only OK_Button_Click applies the check states
' to the norm pool and the center, while Cancel just closes with a Cancel result.
Imports ixlemex

Namespace ResourceBudget
Friend Class EditCostCenter
    Private costCenter As ComplexResource
    ''' <summary>
    ''' Keyed by resource name, not code; whether a name is present decides the initial check state
    ''' in resourceList.
    ''' </summary>
    Private tmpNorms As New Dictionary(Of String, SourceNorm)
    Private normStore As NormPool

    Private Const help_CC As String = "Стоимостной центр служит для суммирования группы статей. Стоимостные центры могут моделировать взаиморасчеты и движение денежных средств. Для анализа остатков по периодам выведите поле «Совокупные затраты» в «Использовании ресурсов»"

    Private Const help_WC As String = "Центр трудозатрат используется для суммирования трудозатрат по группе ресурсов. Используется в целях отчетности."

    Private Const help_MC As String = "Центр материалов служит для объединения разных материалов в целях отчетности. Вы можете использовать проценты для включения материала в центр с поправкой, чтобы корректно свести все материалы к общей единице измерения."

    ''' <summary>
    ''' One instance serves both checked lists, so any state it keeps is shared between them.
    ''' </summary>
    Private reorder As New ReorderCheckedList

    Public Sub New(ByVal pCostCenter As ComplexResource, _
                   ByRef resList As List(Of ResProperties), _
                   ByRef pNormPool As NormPool)
        InitializeComponent()

        nameBox.Text = pCostCenter.Name
        virtualCheck.Checked = pCostCenter.Resource.Virtual
        costCenter = pCostCenter
        normStore = pNormPool

        ' A kind outside these three codes leaves the help box empty.
        Select Case costCenter.Resource.Kind
            Case "6.ЦЕНТРЫ"
                helpTextBox.Text = help_CC
            Case "6.ЦТРУД"
                helpTextBox.Text = help_WC
            Case "6.ЦМАТ"
                helpTextBox.Text = help_MC
        End Select

        Dim ccKind As String = costCenter.Resource.Kind
        ' "6.ЦЕНТРЫ" has no case here, so it keeps the labels and title set in the designer.
        Select Case ccKind
            Case "6.ЦТРУД"
                centerLabel.Text = "Центр трудозатрат:"
                Me.Text = "Редактирование центра трудозатрат"

            Case "6.ЦМАТ"
                centerLabel.Text = "Центр материалов:"
                Me.Text = "Редактирование центра материалов"
        End Select

        tmpNorms = New Dictionary(Of String, SourceNorm)

        For Each resource As ComplexResource In normStore.Resources
            ' Collects every pool resource that already carries a norm pointing at this center, so
            ' those rows start checked.
            If resource.ContainsCode(costCenter.Code) Then
                tmpNorms.Add(resource.Name, resource.NormByCode(costCenter.Code))
            End If
        Next

        For Each prop As ResProperties In resList
            ' Skips the center itself so it cannot be made part of its own total.
            If prop.Code <> costCenter.Code Then
                Dim rCat As String = CStr(prop.Category)
                Select Case prop.Kind
                    Case "7.ЛИМИТЫ"
                        ' Limits are checked when the center itself holds a norm with the limit's
                        ' code, the reverse direction from ordinary resources, which hold norms
                        ' pointing at the center.
                        limitsList.Items.Add(prop, costCenter.ContainsCode(prop.Code))

                    Case Else
                        ' VB's And binds tighter than Or, so each line pairs one center kind with
                        ' the resources it accepts: "1.СТАТЬИ" items, category 3 or 4, or category
                        ' 2. Resources matching none are not listed at all.
                        If ccKind = "6.ЦЕНТРЫ" And prop.Kind = "1.СТАТЬИ" Or _
                           ccKind = "6.ЦТРУД" And (rCat = 3 Or rCat = 4) Or _
                           ccKind = "6.ЦМАТ" And rCat = 2 Then _
                            resourceList.Items.Add(prop, tmpNorms.ContainsKey(prop.Name))

                End Select
            End If
        Next
    End Sub

    Private Sub resourceList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resourceList.SelectedIndexChanged
        If resourceList.SelectedItem Is Nothing Then
            rateBox.Clear()
            utilizationBox.Clear()
        Else
            Dim prop As ResProperties = CType(resourceList.SelectedItem, ResProperties)
            Dim tmp As SourceNorm
            If tmpNorms.ContainsKey(prop.Name) Then
                tmp = tmpNorms(prop.Name)
            Else
                ' Created with the center's defaults and stored at once, so the Leave handlers and
                ' the OK handler can find it by name.
                tmp = New SourceNorm(costCenter.Resource)
                tmp.SetDefaults(costCenter.Resource)
                tmpNorms.Add(prop.Name, tmp)
            End If

            rateBox.SetValue(tmp.Rate)
            ' Utilization is kept as a fraction and shown as a percent: 0.25 displays as 25.
            utilizationBox.SetValue(tmp.Utilization * 100)
        End If

    End Sub

    Private Sub rateBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles rateBox.Leave
        Dim prop As ResProperties = CType(resourceList.SelectedItem, ResProperties)
        If Not prop Is Nothing Then
            ' The lookup guards against a row that has not been selected since the form opened.
            If tmpNorms.ContainsKey(prop.Name) Then _
                tmpNorms(prop.Name).Rate = rateBox.GetValue
        End If
    End Sub

    Private Sub utilizationBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles utilizationBox.Leave
        Dim prop As ResProperties = CType(resourceList.SelectedItem, ResProperties)
        If Not prop Is Nothing Then
            If tmpNorms.ContainsKey(prop.Name) Then _
                tmpNorms(prop.Name).Utilization = CSng(utilizationBox.GetValue) / 100
        End If
    End Sub

    Private Sub resourceList_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles resourceList.ItemCheck
        reorder.ProcessEvent(resourceList, e)
    End Sub

    Private Sub limitsList_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles limitsList.ItemCheck
        reorder.ProcessEvent(limitsList, e)
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        costCenter.Resource.Virtual = virtualCheck.Checked

        'Добавляем нормы, у которых стоят галки.
        Dim i As Integer
        ' A checked row gets its pool resource, found by name or newly created and added, and
        ' gains a norm only if it lacks one for this code, so an existing norm is not added a
        ' second time.
        For i = 0 To resourceList.Items.Count - 1
            Dim prop As ResProperties = CType(resourceList.Items(i), ResProperties)
            Dim res As ComplexResource
            If resourceList.GetItemChecked(i) Then
                If normStore.ContainsResName(prop.Name) Then
                    res = normStore.GetCRByName(prop.Name)
                Else
                    res = New ComplexResource(normStore, prop)
                    normStore.AddCR(res)
                End If
                If Not res.ContainsCode(costCenter.Code) Then
                    Dim tmp As SourceNorm = tmpNorms(prop.Name)
                    res.AddNorm(prop, tmp)
                End If
            Else ' Удаляем несмеченные
                ' An unchecked row with no resource in the pool has nothing to remove.
                If normStore.ContainsResName(prop.Name) Then
                    res = normStore.GetCRByName(prop.Name)
                    res.RemoveNormByCode(costCenter.Code)
                End If
            End If
        Next

        For i = 0 To limitsList.Items.Count - 1
            Dim prop As ResProperties = CType(limitsList.Items(i), ResProperties)
            If limitsList.GetItemChecked(i) Then
                If Not costCenter.ContainsCode(prop.Code) Then
                    ' Limit norms go onto the center itself, with fixed Rate 1, Quantity 1 and
                    ' Utilization 1000.
                    Dim Norm As New SourceNorm(prop)
                    Norm.Rate = 1
                    Norm.Quantity = 1
                    Norm.Utilization = 1000
                    costCenter.AddNorm(prop, Norm)
                End If
            Else
                If costCenter.ContainsCode(prop.Code) Then _
                    costCenter.RemoveNormByCode(prop.Code)
            End If
        Next

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub resPropertiesBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resPropertiesBtn.Click
        ' EditResource works on the same costCenter object, so after OK the name box is refreshed
        ' from it.
        Using dlg As New EditResource(normStore, costCenter)

            If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                nameBox.Text = costCenter.Name
            End If
        End Using
    End Sub
End Class
End Namespace

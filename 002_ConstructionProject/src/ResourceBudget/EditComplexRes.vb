' Lets the user edit a complex resource's norms in a tabbed dialog, with one tab per resource
' category, without touching the resource until OK is pressed. The constructor copies each
' candidate resource's norm into tmpNorms, keyed by tab name and then by resource name, and fills
' the lists. Selecting an item loads its copied norm into the edit boxes, and each box's Leave
' handler writes the value back. Add and delete buttons change both a list and tmpNorms. OK writes
' the list contents back into cr: plain lists through changeResNorms and checked lists through
' changeCheckedResNorms. Cancel leaves cr's norms unchanged.
Namespace ResourceBudget
Friend Class EditComplexRes

    'Сохраняет инф-ию о нормах, создаваемых в текущем диалоге, но еще не созданных в StdProject.
    Private tmpNorms As New Dictionary(Of String, Dictionary(Of String, SourceNorm))
    ''' <summary>
    ''' Filling is switched off through Disabled while the constructor loads the checked lists.
    ''' Process is then run on each checked list, and ItemCheck events on the item, cost-centre and
    ''' limit lists are passed to this object.
    ''' </summary>
    Private reorder As New ReorderCheckedList
    Private normStore As NormPool
    ''' <summary>
    ''' The complex resource being edited. Its norms change only in changeResNorms and
    ''' changeCheckedResNorms, which run from OK.
    ''' </summary>
    Private cr As ComplexResource
    Private resList As List(Of ResProperties)
    ''' <summary>
    ''' Stays Nothing unless the edited resource is Work or Machine. For those it holds the kind
    ''' passed to SelectResources when adding to the work tab.
    ''' </summary>
    Private workResKind As String

    ''' <summary>
    ''' Label texts for the utilization box. Work and machine tabs show a load percentage, while
    ''' item, payment and cost-centre tabs show a percentage of cost.
    ''' </summary>
    Const utilizationLabel_work As String = "Загрузка (%)"
    Const utilizationLabel_money As String = "% от стоимости"

    'Тексты помощи
    Private Const help_Volume As String = "Физический объем является мерой производственных и строительных операций. Задайте нормативы потребления ресурсов на единицу физического объема операции. Также можно задать стоимости физического объема по статьям. Для ввода физических объемов в проекте рекомендуется настроить Визуальные колонки"
    Private Const help_Item As String = "Статьи позволяют моделировать доходы и расходы в разрезе стоимостных составляющих. Вы можете использовать вложенные друг в друга статьи и задать проценты для разноски статей между собой. Статьи можно группировать в стоимостные центры."
    ''' <summary>
    ''' Left empty, so the help box is blank for the "1.ОПЛАТА" kind.
    ''' </summary>
    Private Const help_Payment As String = ""
    Private Const help_Material As String = "Укажите стоимость материала в разрезе статей. Используйте проценты от стоимости материала на базе календаря стоимостей MS Project. Вы можете также задать, из каких полуфабрикатов производится материал. Рекомендуется задать лимиты поставок, сами значения лимитов указываются уже в проекте."
    Private Const help_MaterialSet As String = "Укажите, из каких материалов состоит комплект материалов. Вы можете использовать комплекты материалов для назначения сразу групп материалов."
    Private Const help_Component As String = "Полуфабрикаты используются для моделирования вспомогательного производства материалов. Вы можете указать, из каких материалов состоит полуфабрикат и какое оборудование требуется, чтобы его произвести. При использовании полуфабрикатов автоматически моделируется запуск вспомогательного производства для них."
    Private Const help_Work As String = "Трудовые ресурсы – это инженеры, сотрудники или рабочие. Укажите стоимость ресурса в разрезе статей. Используйте проценты от стоимости ресурса на базе календаря стоимостей MS Project. Вы можете также задать потребность в сопуствующих ресурсах и помощниках."
    Private Const help_Helper As String = "Помощники используются для моделирования специалистов, работающих вместе с ведущим специалистом в группе. Помощниками можно моделировать широкий круг задач - от вспомогательных рабочих до трудозатрат менеджеров на управление некими ресурсами."
    Private Const help_Driver As String = "Операторы и водители используются для выбора в машины и механизмы. Укажите стоимость работы операторов в разрезе статей. Используйте проценты от стоимости ресурса на базе календаря стоимостей MS Project."
    Private Const help_Machine As String = "Укажите стоимость использования машины или механизма в разрезе статей. Используйте проценты от стоимости ресурса на базе календаря стоимостей MS Project. Вы можете также задать потребность машины в топливе и материалах, а также задать оператора или водителя."
    Private Const help_FinLimit As String = "Лимит финансирования предназначен для контроля возможного перерасхода по какой-то статье. Значение лимита или график финансирования указываются в самом проекте. На базе лимитов срабатывает система оптимизации графика проектов с учетом ограничений по финансированию."
    Private Const help_DlvLimit As String = "Лимит поставок предназначен для контроля ограничений по поставкам. Значение лимита или график поставок указываются в самом проекте. На базе лимитов срабатывает система оптимизации графика проектов с учетом ограничений по поставкам."

    'Сопоставляет категорию ресурсов название вкладки
    Private _categoryToTabName As Dictionary(Of ResProperties.Categories, String) = Nothing
    ''' <summary>
    ''' Built on first use because the tab controls exist only after InitializeComponent. Categories
    ''' without an entry here, such as Driver or Helper, make the indexer throw, so every resource
    ''' passed to addResToTmpNorms or changeSelectedIndex must have one of these seven categories.
    ''' </summary>
    Private ReadOnly Property categoryToTabName As Dictionary(Of ResProperties.Categories, String)
        Get
            If _categoryToTabName Is Nothing Then
                _categoryToTabName = New Dictionary(Of ResProperties.Categories, String)
                _categoryToTabName.Add(ResProperties.Categories.Work, workResTab.Name)
                _categoryToTabName.Add(ResProperties.Categories.Material, materialResTab.Name)
                _categoryToTabName.Add(ResProperties.Categories.Machine, machineResTab.Name)
                _categoryToTabName.Add(ResProperties.Categories.Item, itemResTab.Name)
                _categoryToTabName.Add(ResProperties.Categories.Payment, PaymentResTab.Name)
                _categoryToTabName.Add(ResProperties.Categories.Center, costCenterTab.Name)
                _categoryToTabName.Add(ResProperties.Categories.Limit, limitResTab.Name)
            End If
            Return _categoryToTabName
        End Get
    End Property

    ''' <summary>
    ''' pResList and pNormPool are passed ByRef but never reassigned. The fields keep references to
    ''' the caller's objects.
    ''' </summary>
    Public Sub New(ByVal pCR As ComplexResource, ByRef pResList As List(Of ResProperties), ByRef pNormPool As NormPool)

        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        'Меняем название некоторых вкладок для некоторых типов ресурсов
        normStore = pNormPool
        cr = pCR
        resList = pResList

        ' The limit tab stays only when the edited resource is a material. For any other category
        ' it is removed, and getSelectedNorm can never see it.
        Select Case cr.Resource.Category
            Case ResProperties.Categories.Material
                'Ничего не менять
            Case Else
                resKindTabs.TabPages.Remove(limitResTab)
        End Select

        If cr.Resource.Category = ResProperties.Categories.Work Then
            workResTab.Text = "Помощники"
            workResKind = "3.ПОМОЩН"
        End If

        If cr.Resource.Category = ResProperties.Categories.Material Then
            materialResTab.Text = "Полуфабрикаты и компоненты"
            costCenterTab.Text = "Центры материалов"
        End If

        If cr.Resource.Category = ResProperties.Categories.Machine Then
            workResTab.Text = "Операторы и водители"
            workResKind = "3.ВОДИТ"
        End If

        If cr.Resource.Category = ResProperties.Categories.Machine Or cr.Resource.Category = ResProperties.Categories.Work Then
            costCenterTab.Text = "Центры трудозатрат"
        End If


        ' Picks the help text by the resource's kind string. A kind with no matching case leaves
        ' the help box as the designer set it.
        Select Case cr.Resource.Kind
            Case "0.ОБЪЕМЫ"
                helpTextBox.Text = help_Volume
            Case "2.МАТ"
                helpTextBox.Text = help_Material
            Case "2.КОМПЛ"
                helpTextBox.Text = help_MaterialSet
            Case "2.ПОЛУФ"
                helpTextBox.Text = help_Component
            Case "3.ТРУД"
                helpTextBox.Text = help_Work
            Case "3.ПОМОЩН"
                helpTextBox.Text = help_Helper
            Case "3.ВОДИТ"
                helpTextBox.Text = help_Driver
            Case "4.МАШ"
                helpTextBox.Text = help_Machine
            Case "1.СТАТЬИ"
                helpTextBox.Text = help_Item
            Case "1.ОПЛАТА"
                helpTextBox.Text = help_Payment
            Case "7.ЛИМИТЫ"
                helpTextBox.Text = help_FinLimit
            Case "7.ЛИМПОСТ"
                helpTextBox.Text = help_DlvLimit
        End Select


        'Формируем tmpNorms
        tmpNorms.Add(workResTab.Name, New Dictionary(Of String, SourceNorm))
        tmpNorms.Add(materialResTab.Name, New Dictionary(Of String, SourceNorm))
        tmpNorms.Add(machineResTab.Name, New Dictionary(Of String, SourceNorm))

        ' Keeps the reorder helper from reacting while items are added with their check state
        ' below. It is enabled again before Process runs on the filled lists.
        reorder.Disabled = True

        'По умолчанию SourceNorm НЕ создана. Создаем SourceNorm только в tmpNorms
        For Each rInfo As ResProperties In resList
            ' The edited resource never lists itself as its own component.
            If rInfo.Code <> pCR.Code Then
                If rInfo.Category = ResProperties.Categories.Material Then
                    ' Work and material resources appear only if cr already holds a norm with the
                    ' same code and the same resource name, so they start as a list of current
                    ' components.
                    If resourceInCR(rInfo) Then
                        materialResList.Items.Add(rInfo)
                        addResToTmpNorms(rInfo)
                    End If
                ElseIf rInfo.Category = ResProperties.Categories.Work Then
                    If resourceInCR(rInfo) Then
                        workResList.Items.Add(rInfo)
                        addResToTmpNorms(rInfo)
                    End If
                Else
                    Select Case rInfo.Kind
                        Case "4.МАШ"
                            ' Machines are matched by code alone, without the name check that
                            ' resourceInCR applies.
                            If pCR.ContainsCode(rInfo.Code) Then
                                machineResList.Items.Add(rInfo)
                                addResToTmpNorms(rInfo)
                            End If

                        Case "1.СТАТЬИ"
                            ' Items, payments and limits are all listed. The check mark shows
                            ' whether cr already uses the code, and every listed one gets a
                            ' temporary norm so it can be edited before it is checked.
                            itemResList.Items.Add(rInfo, pCR.ContainsCode(rInfo.Code))
                            addResToTmpNorms(rInfo)

                        Case "1.ОПЛАТА"
                            paymentResList.Items.Add(rInfo, pCR.ContainsCode(rInfo.Code))
                            addResToTmpNorms(rInfo)

                        Case "6.ЦЕНТРЫ"
                            ' Cost centres of kind "6.ЦЕНТРЫ" go only to resources that are not
                            ' material, machine or work. Those three categories get "6.ЦТРУД" or
                            ' "6.ЦМАТ" centres instead, so costCenterList holds just one family.
                            If pCR.Resource.Category <> ResProperties.Categories.Material And pCR.Resource.Category <> ResProperties.Categories.Machine And pCR.Resource.Category <> ResProperties.Categories.Work Then
                                costCenterList.Items.Add(rInfo, pCR.ContainsCode(rInfo.Code))
                                addResToTmpNorms(rInfo)
                            End If

                        Case "6.ЦТРУД"
                            If pCR.Resource.Category = ResProperties.Categories.Machine Or pCR.Resource.Category = ResProperties.Categories.Work Then
                                costCenterList.Items.Add(rInfo, pCR.ContainsCode(rInfo.Code))
                                addResToTmpNorms(rInfo)
                            End If

                        Case "6.ЦМАТ"
                            If pCR.Resource.Category = ResProperties.Categories.Material Then
                                costCenterList.Items.Add(rInfo, pCR.ContainsCode(rInfo.Code))
                                addResToTmpNorms(rInfo)
                            End If

                        Case "7.ЛИМПОСТ"
                            limitResList.Items.Add(rInfo, pCR.ContainsCode(rInfo.Code))
                            addResToTmpNorms(rInfo)
                    End Select
                End If
            End If
        Next
        reorder.Disabled = False

        reorder.Process(itemResList)
        reorder.Process(paymentResList)
        reorder.Process(costCenterList)
        reorder.Process(limitResList)

        nameBox.Text = pCR.Name
        virtualCheck.Checked = pCR.Resource.Virtual
        ' The Virtual flag is offered only for the seven listed categories. For any other category
        ' the checkbox is hidden, but OK still copies its value back into cr.
        If pCR.Resource.Category <> ResProperties.Categories.Item And _
            pCR.Resource.Category <> ResProperties.Categories.Center And _
            pCR.Resource.Category <> ResProperties.Categories.Material And _
            pCR.Resource.Category <> ResProperties.Categories.Work And _
            pCR.Resource.Category <> ResProperties.Categories.Driver And _
            pCR.Resource.Category <> ResProperties.Categories.Helper And _
            pCR.Resource.Category <> ResProperties.Categories.Machine Then
            virtualCheck.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' True only when cr has a norm for the code and that norm's ResName equals the resource's
    ''' name. A code match with a different name counts as absent.
    ''' </summary>
    Private Function resourceInCR(ByVal rInfo As ResProperties) As Boolean
        If cr.ContainsCode(rInfo.Code) AndAlso (cr.NormByCode(rInfo.Code).ResName = rInfo.Name) Then
            resourceInCR = True
        Else
            resourceInCR = False
        End If
    End Function

    ''' <summary>
    ''' Puts a detached copy of the norm into the dictionary for the resource's tab. If cr already
    ''' has a norm for the code, its six values are copied; otherwise SetDefaults fills the new
    ''' norm. The dictionary key is rInfo.Name, and Dictionary.Add throws on a name already present,
    ''' which is why addResource checks ContainsKey before calling this.
    ''' </summary>
    Private Sub addResToTmpNorms(ByVal rInfo As ResProperties)

        Dim normsOfTab As Dictionary(Of String, SourceNorm)
        ' Creates the tab's dictionary on first use. This is how the item, payment, centre and
        ' limit tabs get theirs.
        If tmpNorms.ContainsKey(categoryToTabName(rInfo.Category)) Then
            normsOfTab = tmpNorms(categoryToTabName(rInfo.Category))
        Else
            normsOfTab = New Dictionary(Of String, SourceNorm)
            tmpNorms.Add(categoryToTabName(rInfo.Category), normsOfTab)
        End If

        If cr.ContainsCode(rInfo.Code) Then
            Dim cpNorm As SourceNorm = cr.NormByCode(rInfo.Code)
            Dim tmpNorm As New SourceNorm(rInfo)
            tmpNorm.FixedExpense = cpNorm.FixedExpense
            tmpNorm.Productivity = cpNorm.Productivity
            tmpNorm.Quantity = cpNorm.Quantity
            tmpNorm.Rate = cpNorm.Rate
            tmpNorm.Correction = cpNorm.Correction
            tmpNorm.Utilization = cpNorm.Utilization
            normsOfTab.Add(rInfo.Name, tmpNorm)
        Else
            Dim tmpNorm As New SourceNorm(rInfo)
            tmpNorm.SetDefaults(rInfo)
            normsOfTab.Add(rInfo.Name, tmpNorm)
        End If

    End Sub

    ''' <summary>
    ''' Each tab's Enter handler only shows or hides the six edit boxes for that category. The
    ''' values themselves are reloaded by resKindTabs_SelectedIndexChanged. Material norms edit
    ''' fixed expense, correction and rate only.
    ''' </summary>
    Private Sub materialResTab_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles materialResTab.Enter
        fixedExpenseBox.Visible = True
        fixedExpenseLabel.Visible = True

        correctionBox.Visible = True
        correctionLabel.Visible = True

        rateBox.Visible = True
        rateLabel.Visible = True

        productivityBox.Visible = False
        productivityLabel.Visible = False

        quantityBox.Visible = False
        quantityLabel.Visible = False

        utilizationBox.Visible = False
        utilizationLabel.Visible = False
    End Sub

    ''' <summary>
    ''' Item norms add utilization, shown as a percentage of cost.
    ''' </summary>
    Private Sub itemResTab_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles itemResTab.Enter
        fixedExpenseBox.Visible = True
        fixedExpenseLabel.Visible = True

        correctionBox.Visible = True
        correctionLabel.Visible = True

        rateBox.Visible = True
        rateLabel.Visible = True

        productivityBox.Visible = False
        productivityLabel.Visible = False

        quantityBox.Visible = False
        quantityLabel.Visible = False

        utilizationBox.Visible = True
        utilizationLabel.Visible = True
        utilizationLabel.Text = utilizationLabel_money
    End Sub

    ''' <summary>
    ''' Work norms use all six fields, with utilization labelled as load.
    ''' </summary>
    Private Sub workResTab_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles workResTab.Enter
        fixedExpenseBox.Visible = True
        fixedExpenseLabel.Visible = True

        correctionBox.Visible = True
        correctionLabel.Visible = True

        rateBox.Visible = True
        rateLabel.Visible = True

        productivityBox.Visible = True
        productivityLabel.Visible = True

        quantityBox.Visible = True
        quantityLabel.Visible = True

        utilizationBox.Visible = True
        utilizationLabel.Visible = True
        utilizationLabel.Text = utilizationLabel_work
    End Sub

    ''' <summary>
    ''' Same field set as the work tab.
    ''' </summary>
    Private Sub machineResTab_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles machineResTab.Enter
        fixedExpenseBox.Visible = True
        fixedExpenseLabel.Visible = True

        correctionBox.Visible = True
        correctionLabel.Visible = True

        rateBox.Visible = True
        rateLabel.Visible = True

        productivityBox.Visible = True
        productivityLabel.Visible = True

        quantityBox.Visible = True
        quantityLabel.Visible = True

        utilizationBox.Visible = True
        utilizationLabel.Visible = True
        utilizationLabel.Text = utilizationLabel_work
    End Sub

    ''' <summary>
    ''' Cost-centre norms expose only rate and utilization.
    ''' </summary>
    Private Sub costCenterTab_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles costCenterTab.Enter
        fixedExpenseBox.Visible = False
        fixedExpenseLabel.Visible = False

        correctionBox.Visible = False
        correctionLabel.Visible = False

        rateBox.Visible = True
        rateLabel.Visible = True

        productivityBox.Visible = False
        productivityLabel.Visible = False

        quantityBox.Visible = False
        quantityLabel.Visible = False

        utilizationBox.Visible = True
        utilizationLabel.Visible = True
        utilizationLabel.Text = utilizationLabel_money
    End Sub

    ''' <summary>
    ''' Limit norms have no editable fields, so every box is hidden. The label text is still reset,
    ''' though it stays hidden.
    ''' </summary>
    Private Sub limitResTab_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles limitResTab.Enter
        fixedExpenseBox.Visible = False
        fixedExpenseLabel.Visible = False

        correctionBox.Visible = False
        correctionLabel.Visible = False

        rateBox.Visible = False
        rateLabel.Visible = False

        productivityBox.Visible = False
        productivityLabel.Visible = False

        quantityBox.Visible = False
        quantityLabel.Visible = False

        utilizationBox.Visible = False
        utilizationLabel.Visible = False
        utilizationLabel.Text = utilizationLabel_money
    End Sub

    ''' <summary>
    ''' Utilization and correction are stored as fractions but shown as percentages. For example, a
    ''' Utilization of 0.25 appears as 25 and a Correction of 0.1 appears as 10. The matching Leave
    ''' handlers divide by 100 on the way back.
    ''' </summary>
    Private Sub fillNormTexts(ByVal tmpNorm As SourceNorm)
        fixedExpenseBox.SetValue(tmpNorm.FixedExpense)
        productivityBox.SetValue(tmpNorm.Productivity)
        rateBox.SetValue(tmpNorm.Rate)
        quantityBox.SetValue(tmpNorm.Quantity)
        utilizationBox.SetValue(tmpNorm.Utilization * 100)
        correctionBox.SetValue(tmpNorm.Correction * 100)
    End Sub

    Private Sub removeNormTexts()
        fixedExpenseBox.Clear()
        productivityBox.Clear()
        rateBox.Clear()
        quantityBox.Clear()
        utilizationBox.Clear()
        correctionBox.Clear()
    End Sub

    ''' <summary>
    ''' Shared by every list's SelectedIndexChanged. With no selection, such as after the last item
    ''' is deleted, the boxes are cleared. Otherwise the norm is looked up by the item's category
    ''' tab and name, so every listed item needs an entry in tmpNorms.
    ''' </summary>
    Private Sub changeSelectedIndex(ByVal resListCtrl As ListBox)
        If resListCtrl.SelectedItem Is Nothing Then
            removeNormTexts()
            Return
        End If

        Dim rInfo As ResProperties = CType(resListCtrl.SelectedItem, ResProperties)
        Dim tmpNorm As SourceNorm = tmpNorms(categoryToTabName(rInfo.Category))(rInfo.Name)
        fillNormTexts(tmpNorm)
    End Sub

    Private Sub workResList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles workResList.SelectedIndexChanged
        changeSelectedIndex(workResList)
    End Sub

    Private Sub materialResList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles materialResList.SelectedIndexChanged
        changeSelectedIndex(materialResList)
    End Sub

    Private Sub machineResList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles machineResList.SelectedIndexChanged
        changeSelectedIndex(machineResList)
    End Sub

    Private Sub itemResList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itemResList.SelectedIndexChanged
        changeSelectedIndex(itemResList)
    End Sub

    Private Sub paymentResList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles paymentResList.SelectedIndexChanged
        changeSelectedIndex(paymentResList)
    End Sub

    Private Sub costCenterList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles costCenterList.SelectedIndexChanged
        changeSelectedIndex(costCenterList)
    End Sub

    Private Sub limitResList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles limitResList.SelectedIndexChanged
        changeSelectedIndex(limitResList)
    End Sub

    ''' <summary>
    ''' Only these three checked lists forward ItemCheck to the reorder helper. paymentResList gets
    ''' Process at construction but has no ItemCheck handler here.
    ''' </summary>
    Private Sub itemResList_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles itemResList.ItemCheck
        reorder.ProcessEvent(itemResList, e)
    End Sub

    Private Sub costCenterList_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles costCenterList.ItemCheck
        reorder.ProcessEvent(costCenterList, e)
    End Sub

    Private Sub limitResList_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles limitResList.ItemCheck
        reorder.ProcessEvent(limitResList, e)
    End Sub

    ''' <summary>
    ''' Returns the temporary norm behind the selected item of whichever tab is active, or Nothing
    ''' when that list has no selection. The tab name doubles as the tmpNorms key, which matches how
    ''' categoryToTabName fills the dictionaries.
    ''' </summary>
    Private Function getSelectedNorm() As SourceNorm
        Dim resListCtrl As ListBox = Nothing
        Dim tabName As String = resKindTabs.SelectedTab.Name

        Select Case tabName
            Case workResTab.Name
                resListCtrl = workResList
            Case materialResTab.Name
                resListCtrl = materialResList
            Case itemResTab.Name
                resListCtrl = itemResList
            Case PaymentResTab.Name
                resListCtrl = paymentResList
            Case machineResTab.Name
                resListCtrl = machineResList
            Case costCenterTab.Name
                resListCtrl = costCenterList
            Case limitResTab.Name
                resListCtrl = limitResList
        End Select

        ' resListCtrl is set only for the seven tab names above. A tab outside this Select leaves
        ' it Nothing.
        If resListCtrl.SelectedItem Is Nothing Then
            getSelectedNorm = Nothing
            Exit Function
        End If

        ' SelectedItem is Object, so .Name here is resolved at run time against the ResProperties
        ' item.
        getSelectedNorm = tmpNorms(tabName)(resListCtrl.SelectedItem.Name)

    End Function

    ''' <summary>
    ''' Runs after switching tabs, so the boxes show the norm selected in the new tab's list, or are
    ''' emptied if that list has no selection.
    ''' </summary>
    Private Sub resKindTabs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles resKindTabs.SelectedIndexChanged
        Dim tmpNorm As SourceNorm = getSelectedNorm()

        If Not tmpNorm Is Nothing Then
            fillNormTexts(tmpNorm)
        Else
            removeNormTexts()
        End If
    End Sub

    ''' <summary>
    ''' Each Leave handler writes one box back into the selected temporary norm, so moving focus
    ''' commits a value. If nothing is selected, the typed value is dropped.
    ''' </summary>
    Private Sub fixedExpenseBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles fixedExpenseBox.Leave
        Dim tmpNorm As SourceNorm = getSelectedNorm()
        If Not tmpNorm Is Nothing Then tmpNorm.FixedExpense = fixedExpenseBox.GetValue()
    End Sub

    Private Sub productivityBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles productivityBox.Leave
        Dim tmpNorm As SourceNorm = getSelectedNorm()
        If Not tmpNorm Is Nothing Then tmpNorm.Productivity = productivityBox.GetValue()
    End Sub

    Private Sub rateBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles rateBox.Leave
        Dim tmpNorm As SourceNorm = getSelectedNorm()
        If Not tmpNorm Is Nothing Then tmpNorm.Rate = rateBox.GetValue()
    End Sub

    Private Sub quantityBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles quantityBox.Leave
        Dim tmpNorm As SourceNorm = getSelectedNorm()
        If Not tmpNorm Is Nothing Then tmpNorm.Quantity = quantityBox.GetValue()
    End Sub

    ''' <summary>
    ''' The box shows a percentage. For example, typing 40 stores 0.4, which fillNormTexts shows
    ''' again as 40.
    ''' </summary>
    Private Sub utilizationBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles utilizationBox.Leave
        Dim tmpNorm As SourceNorm = getSelectedNorm()
        If Not tmpNorm Is Nothing Then tmpNorm.Utilization = utilizationBox.GetValue() / 100
    End Sub

    Private Sub correctionBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles correctionBox.Leave
        Dim tmpNorm As SourceNorm = getSelectedNorm()
        If Not tmpNorm Is Nothing Then tmpNorm.Correction = correctionBox.GetValue() / 100
    End Sub

    ''' <summary>
    ''' Opens SelectResources for one category and adds each chosen resource to the list and to
    ''' tmpNorms. Only the work category passes workResKind; every other category passes an empty
    ''' kind.
    ''' </summary>
    Private Sub addResource(ByVal listCtrl As ListBox, _
                            ByVal category As ResProperties.Categories)
        Dim selForm As SelectResources
        If category = ResProperties.Categories.Work Then
            selForm = New SelectResources(resList, cr.Name, category, workResKind)
        Else
            selForm = New SelectResources(resList, cr.Name, category, "")
        End If

        If selForm.ShowDialog = DialogResult.OK Then
            For Each rInfo As ResProperties In selForm.SelectedResources
                Dim normList As Dictionary(Of String, SourceNorm) = tmpNorms(categoryToTabName(category))
                ' Skips a resource whose name is already in this tab, which also keeps
                ' addResToTmpNorms from throwing on a duplicate key.
                If normList.ContainsKey(rInfo.Name) Then Continue For
                Dim isRoleAlreadyAdded As Boolean = False

                ' Skips a resource whose code equals the Role of any norm already in the tab. This
                ' is checked across the whole tab, not just the resources added in this pass.
                For Each pair In normList
                    If pair.Value.Role = rInfo.Code Then
                        isRoleAlreadyAdded = True
                        Exit For
                    End If
                Next

                If Not isRoleAlreadyAdded Then
                    addResToTmpNorms(rInfo)
                    listCtrl.Items.Add(rInfo)
                    ' Selects the first row only when the list had no selection, so its norm
                    ' appears in the boxes through SelectedIndexChanged.
                    If listCtrl.SelectedItem Is Nothing Then listCtrl.SelectedIndex = 0
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected resource from the list and from tmpNorms. Its norm in cr stays until
    ''' OK, where changeResNorms deletes any norm of that category whose name is no longer listed.
    ''' </summary>
    Private Sub delResource(ByVal listCtrl As ListBox)
        Dim rInfo As ResProperties = CType(listCtrl.SelectedItem, ResProperties)
        If rInfo Is Nothing Then Return
        tmpNorms(categoryToTabName(rInfo.Category)).Remove(rInfo.Name)
        listCtrl.Items.Remove(listCtrl.SelectedItem)
        ' Reselects the first remaining row. If the list is now empty, the selection handler
        ' clears the boxes.
        If listCtrl.Items.Count > 0 Then listCtrl.SelectedIndex = 0
    End Sub

    Private Sub addWorkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addWorkButton.Click
        addResource(workResList, ResProperties.Categories.Work)
    End Sub

    Private Sub delWorkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delWorkButton.Click
        delResource(workResList)
    End Sub

    Private Sub addMaterialButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addMaterialButton.Click
        addResource(materialResList, ResProperties.Categories.Material)
    End Sub

    Private Sub delMaterialButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delMaterialButton.Click
        delResource(materialResList)
    End Sub

    Private Sub addMachineButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addMachineButton.Click
        addResource(machineResList, ResProperties.Categories.Machine)
    End Sub

    Private Sub delMachineButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delMachineButton.Click
        delResource(machineResList)
    End Sub

    ''' <summary>
    ''' Commits a checked list. Unchecked items lose their norm in cr. Checked items reuse or create
    ''' a norm in cr and take all six values from the temporary copy. Because every listed item got
    ''' a temporary norm in the constructor, this works even for items that were only just checked.
    ''' </summary>
    Private Sub changeCheckedResNorms(ByVal listCtrl As CheckedListBox)
        For i As Integer = 0 To listCtrl.Items.Count - 1
            Dim rInfo As ResProperties = CType(listCtrl.Items(i), ResProperties)
            If Not listCtrl.GetItemChecked(i) Then
                If cr.ContainsCode(rInfo.Code) Then cr.RemoveNormByCode(rInfo.Code)
                Continue For
            End If

            Dim tmpNorm As SourceNorm

            If cr.ContainsCode(rInfo.Code) Then
                tmpNorm = cr.NormByCode(rInfo.Code)
            Else
                tmpNorm = New SourceNorm(rInfo)
                cr.AddNorm(rInfo, tmpNorm)
            End If

            ' The tab key comes from the item's own category, not from a parameter. For instance,
            ' a "6.ЦМАТ" centre is looked up in whatever tab its category maps to.
            Dim cpNorm As SourceNorm = tmpNorms.Item(categoryToTabName(rInfo.Category)).Item(rInfo.Name)
            tmpNorm.FixedExpense = cpNorm.FixedExpense
            tmpNorm.Productivity = cpNorm.Productivity
            tmpNorm.Rate = cpNorm.Rate
            tmpNorm.Quantity = cpNorm.Quantity
            tmpNorm.Utilization = cpNorm.Utilization
            tmpNorm.Correction = cpNorm.Correction
        Next
    End Sub

    ''' <summary>
    ''' Commits a plain list. Every listed resource gets a norm in cr with the six values copied
    ''' from tmpNorms. Any norm in cr whose resource, found in normStore by name, has this category
    ''' but is no longer listed is then removed.
    ''' </summary>
    Private Sub changeResNorms(ByVal listCtrl As ListBox, ByVal category As ResProperties.Categories)
        'Создаем список существующих ресурсов
        Dim existingResList As New List(Of String)
        For Each rInfo As ResProperties In listCtrl.Items
            existingResList.Add(rInfo.Name)

            Dim tmpNorm As SourceNorm
            If cr.ContainsCode(rInfo.Code) Then
                tmpNorm = cr.NormByCode(rInfo.Code)
            Else
                tmpNorm = New SourceNorm(rInfo)
                cr.AddNorm(rInfo, tmpNorm)
            End If

            Dim cpNorm As SourceNorm = tmpNorms(categoryToTabName(category))(rInfo.Name)
            tmpNorm.FixedExpense = cpNorm.FixedExpense
            tmpNorm.Productivity = cpNorm.Productivity
            tmpNorm.Rate = cpNorm.Rate
            tmpNorm.Quantity = cpNorm.Quantity
            tmpNorm.Utilization = cpNorm.Utilization
            tmpNorm.Correction = cpNorm.Correction
        Next

        'Создаем список норм, которые надо удалить из КР
        Dim deleteNormList As New List(Of SourceNorm)
        For Each norm As SourceNorm In cr.Norms
            ' The category comes from looking up the norm's resource in normStore by name, so each
            ' norm in cr needs a matching complex resource there.
            If (normStore.GetCRByName(norm.ResName).Resource.Category = category) AndAlso (Not existingResList.Contains(norm.ResName)) Then deleteNormList.Add(norm)
        Next

        'Удаляем нормы
        For Each norm As SourceNorm In deleteNormList
            cr.Norms.Remove(norm)
        Next
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Copies all six boxes into the selected norm, even boxes hidden on this tab, so the
        ' selection matches the screen before anything is committed.
        Dim tmpNorm As SourceNorm = getSelectedNorm()

        If Not tmpNorm Is Nothing Then
            tmpNorm.FixedExpense = fixedExpenseBox.GetValue()
            tmpNorm.Productivity = productivityBox.GetValue()
            tmpNorm.Rate = rateBox.GetValue()
            tmpNorm.Quantity = quantityBox.GetValue()
            tmpNorm.Utilization = utilizationBox.GetValue() / 100
            tmpNorm.Correction = correctionBox.GetValue() / 100
        End If

        ' The three plain lists are committed before the four checked lists. Each changeResNorms
        ' call deletes only norms of its own category, so the order does not affect which norms
        ' survive.
        changeResNorms(workResList, ResProperties.Categories.Work)
        changeResNorms(materialResList, ResProperties.Categories.Material)
        changeResNorms(machineResList, ResProperties.Categories.Machine)
        changeCheckedResNorms(itemResList)
        changeCheckedResNorms(paymentResList)
        changeCheckedResNorms(costCenterList)
        changeCheckedResNorms(limitResList)
        cr.Resource.Virtual = virtualCheck.Checked

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        ' Norm edits exist only in tmpNorms, so closing here leaves cr's norms as they were on
        ' entry.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' EditResource works directly on cr. After OK, the name box is refreshed from cr, since the
    ''' name may have changed there.
    ''' </summary>
    Private Sub resPropertiesBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resPropertiesBtn.Click
        Dim frm As New EditResource(normStore, cr)
        If frm.ShowDialog = DialogResult.OK Then
            nameBox.Text = cr.Name
        End If
    End Sub
    ''' <summary>
    ''' Payment norms show the same fields as item norms: fixed expense, correction, rate and
    ''' utilization as a percentage of cost.
    ''' </summary>
    Private Sub PaymentResTab_Enter(sender As Object, e As EventArgs) Handles PaymentResTab.Enter
        fixedExpenseBox.Visible = True
        fixedExpenseLabel.Visible = True

        correctionBox.Visible = True
        correctionLabel.Visible = True

        rateBox.Visible = True
        rateLabel.Visible = True

        productivityBox.Visible = False
        productivityLabel.Visible = False

        quantityBox.Visible = False
        quantityLabel.Visible = False

        utilizationBox.Visible = True
        utilizationLabel.Visible = True
        utilizationLabel.Text = utilizationLabel_money
    End Sub
End Class
End Namespace

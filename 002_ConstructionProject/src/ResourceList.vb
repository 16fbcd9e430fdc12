' Lets the user pick Project resources, or resource group names, from a list narrowed by typed
' text. Both loaders fill dataList with key/value pairs sorted by key without regard to case. They
' set resourceLoaded to record which kind of data is held, then call applyFilter, which rebuilds
' the list box from the matching keys. The list box holds only keys, so selections are mapped back
' to their stored values through getEntry. Two shared helpers check the active project for a given
' resource name or group name.
Imports Microsoft.Office.Interop.MSProject

''' <summary>
''' Компонент для выбора ресурса из найденных
''' </summary>
Public Class ResourceList

#Region "Данные"
    ''' <summary>
    ''' Сравниватель ключей
    ''' </summary>
    Private Class KeyComparerClass
        Implements IComparer
        ''' <summary>
        ''' Both items must be DictionaryEntry values, or DirectCast throws; keys are compared
        ''' without regard to case, so "beta" sorts after "Alpha".
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
            Dim c1 As DictionaryEntry = DirectCast(x, DictionaryEntry)
            Dim c2 As DictionaryEntry = DirectCast(y, DictionaryEntry)
            Dim comparer As New CaseInsensitiveComparer()

            Return comparer.Compare(c1.Key, c2.Key)
        End Function ' Compare
    End Class ' KeyComparerClass

    ''' <summary>
    ''' Событие происходит, если выбранное значение изменилось
    ''' </summary>
    Public Event SelectedValueChanged()

    ''' <summary>
    ''' Поле для поиска
    ''' </summary>
    Private searchField As PjField = PjField.pjResourceName

    ''' <summary>
    ''' Список данных
    ''' </summary>
    Private dataList As New ArrayList
    ''' <summary>
    ''' Ресурсы загружены
    ''' </summary>
    Private resourceLoaded As Boolean = False
#End Region

#Region "Функции"
    ''' <summary>
    ''' Загрузка ресурсов
    ''' </summary>
    ''' <param name="resources">Список ресурсов</param>
    Private Sub loadResources(ByVal resources As Object)
        ' The list box can't have its Items edited while a DataSource is bound, so any binding is
        ' dropped before applyFilter refills it.
        resListBox.DataSource = Nothing
        dataList.Clear()
        Dim kc As New KeyComparerClass
        ' Null entries in the collection are skipped.
        For Each res As Resource In resources
            If Not res Is Nothing Then
                Dim key As String = res.Name
                ' A resource named "Crane" with code "K1" gets the key "Crane (K1)"; with an empty
                ' code the key is just the name.
                If res.Code <> String.Empty Then
                    key &= " (" & res.Code & ")"
                End If
                dataList.Add(New DictionaryEntry(key, res))
            End If
        Next
        If dataList.Count > 0 Then
            dataList.Sort(kc)
        End If
        ' Only resources can be searched by code. resourceLoaded = True makes matchItem test a
        ' field of the Resource instead of the displayed key.
        searchByCode.Enabled = True
        resourceLoaded = True
        applyFilter()
    End Sub

    ''' <summary>
    ''' Проверка, подходит ли элемент для фильтра
    ''' </summary>
    Private Function matchItem(ByVal i As DictionaryEntry, ByVal s As String) As Boolean
        ' Matching is a substring test that ignores case, so an empty search text matches every
        ' item. For resources only the chosen field is tested, which means a search by name never
        ' looks at the code in brackets.
        s = s.ToLower
        If resourceLoaded Then
            Dim res As Resource = i.Value
            Return res.GetField(searchField).ToLower.Contains(s)
        Else
            Return i.Key.ToString.ToLower.Contains(s)
        End If
    End Function

    ''' <summary>
    ''' Применяем фильтр
    ''' </summary>
    Private Sub applyFilter()
        ' The list is rebuilt from the full dataList on every call and shows keys only; the first
        ' match is selected by default.
        resListBox.Items.Clear()
        Dim s As String = searchTextBox.Text
        For Each item As DictionaryEntry In dataList
            If matchItem(item, s) Then
                resListBox.Items.Add(item.Key)
            End If
        Next
        If resListBox.Items.Count > 0 Then
            resListBox.SelectedIndex = 0
        End If
    End Sub
#End Region

#Region "Процедуры"

    ''' <summary>
    ''' Установить содержание списка
    ''' </summary>
    ''' <param name="resources">Ресурсы</param>
    Public Sub LoadWithResources(ByVal resources As Microsoft.Office.Interop.MSProject.Resources)
        loadResources(resources)
    End Sub

    ''' <summary>
    ''' Установить содержание списка
    ''' </summary>
    Public Sub LoadWithResources(ByVal resources As List(Of Resource))
        ' An in-memory list goes through the same loader as a Project Resources collection.
        loadResources(resources)
    End Sub

    ''' <summary>
    ''' Установить содержание списка
    ''' </summary>
    ''' <param name="resources">Ресурсы</param>
    Public Sub LoadWithGroups(ByVal resources As Microsoft.Office.Interop.MSProject.Resources)
        ' Each distinct non-empty group name becomes one entry whose key and value are both that
        ' name. The groups list keeps a group shared by many resources to a single entry, and
        ' since its check is case-sensitive, "Crew" and "crew" give two entries.
        resListBox.DataSource = Nothing
        dataList.Clear()
        Dim groups As New ArrayList
        Dim kc As New KeyComparerClass
        For Each res As Resource In resources
            If Not res Is Nothing AndAlso (Not groups.Contains(res.Group) And res.Group <> String.Empty) Then
                groups.Add(res.Group)
                dataList.Add(New DictionaryEntry(res.Group, res.Group))
            End If
        Next
        If dataList.Count > 0 Then dataList.Sort(kc)
        ' Plain group names have no code. resourceLoaded = False makes matchItem test the key
        ' itself.
        searchByCode.Enabled = False
        resourceLoaded = False
        applyFilter()
    End Sub

    ''' <summary>
    ''' Режим выделения в списке
    ''' </summary>
    Public Property SelectionMode As System.Windows.Forms.SelectionMode
        Get
            Return resListBox.SelectionMode
        End Get
        Set(ByVal value As System.Windows.Forms.SelectionMode)
            resListBox.SelectionMode = value
        End Set
    End Property
    ''' <summary>
    ''' Отображаемый текст
    ''' </summary>
    Public ReadOnly Property SelectedText As Object
        Get
            Return resListBox.Text
        End Get
    End Property

    ''' <summary>
    ''' Установить выбранное значение
    ''' </summary>
    Public Property SelectedValue As Object
        Get
            If resListBox.SelectedItem Is Nothing Then
                Return Nothing
            Else
                ' Gives the stored value for the selected key: a Resource after a resource load,
                ' or the group name string after a group load.
                Return getEntry(resListBox.SelectedItem).Value
            End If
        End Get
        Set(ByVal value As Object)
            Try

                ' The selection is cleared first, so a value that matches nothing leaves nothing
                ' selected. A resource is matched by its name, not by the key with its code. The
                ' loop doesn't stop at a match, so when several entries match, the last one stays
                ' selected.
                resListBox.SelectedItem = Nothing
                For Each entry As DictionaryEntry In dataList
                    Dim e As String
                    If TypeOf entry.Value Is Resource Then
                        e = DirectCast(entry.Value, Resource).Name
                    Else
                        e = entry.Value.ToString
                    End If
                    If e = value Then
                        resListBox.SelectedItem = entry.Key
                    End If
                Next
            Catch ex As Exception
                ' A failure in the lookup is shown through Misc.ShowExtError and is not passed on
                ' to the caller.
                Misc.ShowExtError("", ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Получение значения словаря по его ключу
    ''' </summary>
    Private Function getEntry(ByVal key As String) As DictionaryEntry
        ' A linear scan that returns the first entry with this key, so among duplicate keys the
        ' first entry always wins. With no match it returns an empty DictionaryEntry whose Value
        ' is Nothing.
        For Each entry As DictionaryEntry In dataList
            If entry.Key = key Then
                Return entry
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Выбранные элементы
    ''' </summary>
    Public ReadOnly Property SelectedItems As ArrayList
        Get
            ' A new list is built on each read, and every selected key is turned back into its
            ' full DictionaryEntry.
            SelectedItems = New ArrayList
            For Each item As String In resListBox.SelectedItems
                SelectedItems.Add(getEntry(item))
            Next
        End Get
    End Property
#End Region

#Region "Обработчики"
    Private Sub searchByName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchByName.CheckedChanged
        ' The new field applies on the next applyFilter call, which a change of the search text
        ' triggers.
        searchField = PjField.pjResourceName
    End Sub

    Private Sub searchByCode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchByCode.CheckedChanged
        searchField = PjField.pjResourceCode
    End Sub

    Private Sub resListBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles resListBox.SelectedValueChanged
        RaiseEvent SelectedValueChanged()
    End Sub

    Private Sub searchTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchTextBox.TextChanged
        applyFilter()
    End Sub
#End Region

#Region "Статические"
    ''' <summary>
    ''' Проверяет наличие ресурса в проекте
    ''' </summary>
    ''' <param name="resName">Имя ресурса</param>
    Public Shared Function CheckResourceByName(ByVal resName As String) As Boolean
        ' Scans every resource in the active project through PPInterop.application on each call,
        ' skipping null entries, and returns at the first exact name match.
        For Each item As Resource In PPInterop.application.ActiveProject.Resources
            If Not item Is Nothing Then
                If item.Name = resName Then Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Проверяет наличие группы в проекте
    ''' </summary>
    ''' <param name="groupName">Имя группы</param>
    Public Shared Function CheckGroupByName(ByVal groupName As String) As Boolean
        For Each item As Resource In PPInterop.application.ActiveProject.Resources
            ' A resource with an empty group never matches, even when groupName is empty.
            If Not item Is Nothing AndAlso (item.Group <> String.Empty And item.Group = groupName) Then
                Return True
            End If
        Next
        Return False
    End Function
#End Region

End Class

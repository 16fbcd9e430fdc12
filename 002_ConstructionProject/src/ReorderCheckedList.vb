Imports System.Windows
Imports System.Windows.Forms

Public Class ReorderCheckedList
    Public Disabled As Boolean = False

    Public Sub New()
    End Sub

    Public Sub Process(listCtrl As CheckedListBox)
        If Disabled Then Return
        ' Blocks re-entry while the list is rebuilt, since this is also run from item check
        ' handling.
        Disabled = True
        Dim listChecked = New List(Of ResourceBudget.ResProperties), listUnchecked = New List(Of ResourceBudget.ResProperties)
        For i = 0 To listCtrl.Items.Count - 1
            ' Every item must be a ResProperties, or DirectCast throws.
            Dim rp = DirectCast(listCtrl.Items(i), ResourceBudget.ResProperties)
            If listCtrl.GetItemChecked(i) Then
                listChecked.Add(rp)
            Else
                listUnchecked.Add(rp)
            End If
        Next
        listCtrl.Items.Clear()
        For Each rp In listChecked
            listCtrl.Items.Add(rp, True)
        Next
        For Each rp In listUnchecked
            listCtrl.Items.Add(rp, False)
        Next
        Disabled = False
    End Sub

    Public Sub ProcessEvent(listCtrl As CheckedListBox, e As ItemCheckEventArgs)
        If Disabled Then Return
        Disabled = True
        Dim listChecked = New List(Of ResourceBudget.ResProperties), listUnchecked = New List(Of ResourceBudget.ResProperties)
        Dim selItem As String = String.Empty
        For i = 0 To listCtrl.Items.Count - 1
            Dim rp = DirectCast(listCtrl.Items(i), ResourceBudget.ResProperties)
            ' Событие срабатывает для нажатого элемента, когда он ещё не переместился
            If e.Index = i Then
                selItem = rp.Name
                If e.NewValue = CheckState.Checked Then
                    listChecked.Add(rp)
                Else
                    listUnchecked.Add(rp)
                End If
            Else
                If listCtrl.GetItemChecked(i) Then
                    listChecked.Add(rp)
                Else
                    listUnchecked.Add(rp)
                End If
            End If
        Next
        listCtrl.Items.Clear()
        Dim ind = 0
        For Each rp In listChecked
            listCtrl.Items.Add(rp, True)
            ' Selection is matched by Name, so with duplicate names the last match stays selected.
            If selItem = rp.Name Then listCtrl.SelectedItem = rp
            ' e.Index now names whatever item lands there. Example: A checked, B and C not;
            ' checking C gives A, C, B, so index 2 is B and NewValue becomes Unchecked.
            If e.Index = ind Then e.NewValue = CheckState.Checked
            ind += 1
        Next
        For Each rp In listUnchecked
            listCtrl.Items.Add(rp, False)
            If selItem = rp.Name Then listCtrl.SelectedItem = rp
            If e.Index = ind Then e.NewValue = CheckState.Unchecked
            ind += 1
        Next
        Disabled = False
    End Sub
End Class

' Dialog form that creates a material resource in the project given to the constructor. On load it
' fills the measure list from the value list of custom task field Text30. It also fills the group
' list from the distinct groups of non-budget, non-cost resources. The create button checks the
' name and measure, rejects duplicate names, adds the resource, and sets resHasBeenCreated and
' CreatedRes for whoever opened the form. Editing the name re-runs the spelling check, which
' enables or disables the create button.
Option Strict Off
Imports Microsoft.Office.Interop.MSProject

Public Class DALREBEX_CreatingLocResMT

    Public Property EntPj As Project
    ''' <summary>
    ''' Becomes True only after the resource has been added and its properties set, at the same
    ''' point CreatedRes is assigned.
    ''' </summary>
    Public resHasBeenCreated As Boolean = False
    Public Property CreatedRes As Resource

    Public Sub New(pj As Project)
        EntPj = pj
        InitializeComponent()

    End Sub

    Private Sub CreatingLocResMT_Opening(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.AutoSize = False
        Me.AutoScaleMode = AutoScaleMode.Dpi

        Dim FlagOK As Boolean = False
        Dim measure As String
        Dim NNumValue As Integer = 1
        'цикл по списку
        Dim app As Application = EntPj.Application
        ' Reads list items by index starting at 1 until a call throws, and any exception ends the
        ' loop. For example, with three list entries, index 4 fails and the combo holds three
        ' items. An empty list leaves the combo empty.
        Do
            Try
                measure = app.CustomFieldValueListGetItem(PjCustomField.pjCustomTaskText30, PjValueListItem.pjValueListValue, NNumValue)
                app.CustomFieldValueListGetItem(PjCustomField.pjCustomTaskText30, PjValueListItem.pjValueListDescription, NNumValue)
                ComboBox1_Measure.Items.Add(measure)
                NNumValue += 1
            Catch
                FlagOK = True
            End Try
        Loop Until FlagOK = True

        'Default choice of group of resources
        Dim defResGroupName As String = String.Empty

        Dim resArr = New ArrayList

        For Each res As Resource In EntPj.Resources
            ' Budget and cost resources and blank groups are skipped, and the Contains check keeps
            ' each group name once. The first group whose name contains the default group text,
            ' ignoring case, becomes the preselected one.
            If res IsNot Nothing AndAlso Not res.Budget AndAlso res.Type <> PjResourceTypes.pjResourceTypeCost AndAlso Not String.IsNullOrEmpty(res.Group) AndAlso Not resArr.Contains(res.Group) Then
                resArr.Add(res.Group)
                If String.IsNullOrEmpty(defResGroupName) AndAlso res.Group.ToLower.Contains(DALREBEX_Constants.DefaultResGroup.ToLower) Then defResGroupName = res.Group
            End If
        Next
        ' The data source is bound only when at least one group was found, so otherwise the group
        ' combo stays empty and no group is assigned on creation.
        If resArr.Count > 0 Then
            ComboBox2_Group.DataSource = resArr
            If Not String.IsNullOrEmpty(defResGroupName) Then
                ComboBox2_Group.SelectedItem = defResGroupName
            End If
        End If

        Me.CenterToParent()
    End Sub

    Private Sub Button2_Close_Click(sender As Object, e As EventArgs) Handles Button2_Close.Click
        Me.Close()

    End Sub

    Private Sub Button1_CreateRes_Click(sender As Object, e As EventArgs) Handles Button1_CreateRes.Click
        Try
            If Not String.IsNullOrEmpty(TextBox1_LocResMT.Text) Then
                If Not String.IsNullOrEmpty(ComboBox1_Measure.Text) Then

                    Dim measMT As String = ComboBox1_Measure.Text      'Возможно выпадающий список
                    ' When the measure is rejected, Exit Try jumps past the outer handler to the
                    ' final close check, which does nothing because no resource was created.
                    If Not DALREBEX_Main.CheckAndAddMeasure(measMT, EntPj) Then
                        MsgBox(My.Resources.DALREBEXLoc_messages.WrongML)
                        Exit Try
                    End If

                    Dim IsExistName As Boolean = False
                    ' The search stops at the first resource whose name equals the entered text.
                    For Each MatRes As Resource In EntPj.Resources 'Проверка на совпадение имени
                        If MatRes IsNot Nothing AndAlso MatRes.Name = TextBox1_LocResMT.Text Then
                            IsExistName = True
                            Exit For
                        End If
                    Next

                    If IsExistName = False Then 'Если совпадения нет - добавляется материальный ресурс

                        Dim MatRes As Resource = Nothing
                        Try
                            ' The flag stays off while the type, material label and generic
                            ' setting are written. It is switched back on before the group is
                            ' assigned.
                            DALREBEX_Handlers.ResBeforeChangeEventAllow = False
                            MatRes = EntPj.Resources.Add(TextBox1_LocResMT.Text)
                            MatRes.Type = PjResourceTypes.pjResourceTypeMaterial
                            MatRes.MaterialLabel = measMT
                            MatRes.EnterpriseGeneric = CheckBox1_Generic.Checked
                            DALREBEX_Handlers.ResBeforeChangeEventAllow = True
                            If Not String.IsNullOrEmpty(ComboBox2_Group.Text) Then MatRes.Group = ComboBox2_Group.Text
                            resHasBeenCreated = True
                            CreatedRes = MatRes
                        Catch ex As Exception
                            ' On failure the flag is restored and any half-built resource is
                            ' deleted. The exception is then rethrown to the outer handler, which
                            ' shows it.
                            DALREBEX_Handlers.ResBeforeChangeEventAllow = True
                            If MatRes IsNot Nothing Then MatRes.Delete()
                            Throw
                        End Try

                    Else
                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.CreatLocRes_name_eqv, TextBox1_LocResMT.Text))
                    End If

                Else
                    MsgBox(My.Resources.DALREBEXLoc_messages.CreatLocRes_ML, MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.CreatLocRes_ML_title)

                End If

            Else
                MsgBox(My.Resources.DALREBEXLoc_messages.CreatLocRes_name, MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.CreatLocRes_name_title)


            End If
        Catch ex As Exception
            Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.CreatLocRes_ex)
            ' Restores the flag again for exceptions raised outside the inner block.
            DALREBEX_Handlers.ResBeforeChangeEventAllow = True
        End Try
        ' Closes whichever form is active, and only after a successful creation.
        If resHasBeenCreated Then Form.ActiveForm.Close()


    End Sub

    'Проверка правильности написания наименования
    Private Sub TextBox1_LocResMT_TextChanged(sender As Object, e As EventArgs) Handles TextBox1_LocResMT.TextChanged
        Dim wrongLetter As String = ""
        ' wrongLetter receives the offending text from the check and is shown in the label. The
        ' create button stays disabled until the name passes.
        If DALREBEX_Main.SpellingIsCorrect(TextBox1_LocResMT.Text, wrongLetter) Then
            Label3_Info.Text = ""
            Button1_CreateRes.Enabled = True
        Else
            Label3_Info.Text = String.Format(My.Resources.DALREBEXLoc_messages.CreatLocRes_char, wrongLetter)
            Button1_CreateRes.Enabled = False
        End If

    End Sub
End Class

' A dialog form that adds a subcontractor resource to the project passed to its constructor. On
' load it fills the group combo box from the groups of the existing resources. The create button
' checks that the typed name is not empty and not already used, then adds a material resource with
' Flag17 set, the generic setting from the check box and the chosen group. Typing in the name box
' checks the name with SpellingIsCorrect and turns the create button on or off.
Imports Microsoft.Office.Interop.MSProject
Imports ConstructionProject.DALREBEX_Constants

Public Class DALREBEX_CreatingLocResSC
    Public Property EntPj As Project
    ''' <summary>
    ''' This field and CreatedLocResSC stay set after the form closes, so whoever opened it can see
    ''' whether a resource was added and which one.
    ''' </summary>
    Public resHasBeenCreated As Boolean = False
    Public Property CreatedLocResSC As Resource
    ''' <summary>
    ''' The project is stored before InitializeComponent so that the Load handler can read its
    ''' resources.
    ''' </summary>
    Public Sub New(pj As Project)
        EntPj = pj
        InitializeComponent()
    End Sub
    Private Sub CreatingLocResSC_Opening(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AutoSize = False
        Me.AutoScaleMode = AutoScaleMode.Dpi
        ' Only resources that are not budget or cost resources and have a non-empty group give a
        ' group. Each group is listed once, in the order it is first found.
        Dim resGroupList As New ArrayList
        Dim defaultGroup As String = String.Empty
        For Each res As Resource In EntPj.Resources
            If res IsNot Nothing AndAlso (Not res.Budget) AndAlso
                res.Type <> PjResourceTypes.pjResourceTypeCost AndAlso
                (Not String.IsNullOrEmpty(res.[Group])) AndAlso (Not resGroupList.Contains(res.[Group])) Then
                resGroupList.Add(res.[Group])
                ' The first group whose name contains DefaultSubconGroup, ignoring case, becomes
                ' the preselected item. Later matches do not replace it.
                If String.IsNullOrEmpty(defaultGroup) AndAlso res.[Group].ToLower.Contains(DefaultSubconGroup.ToLower) Then defaultGroup = res.[Group]
            End If
        Next
        ' If no group qualifies, the combo box gets no data source, and whatever text it holds is
        ' used as the group on creation.
        If resGroupList.Count > 0 Then
            ComboBox2_Group.DataSource = resGroupList
            If Not String.IsNullOrEmpty(defaultGroup) Then ComboBox2_Group.SelectedItem = defaultGroup
        End If
        Me.CenterToParent()
    End Sub

    Private Sub Button2_Close_Click(sender As Object, e As EventArgs) Handles Button2_Close.Click
        Me.Close()
    End Sub

    Private Sub Button1_CreateResSC_Click(sender As Object, e As EventArgs) Handles Button1_CreateResSC.Click
        Try
            If Not String.IsNullOrEmpty(TextBox1_LocResSC.Text) Then
                Dim resExists = False
                ' Scans every resource for an exact name match, so a duplicate name is refused
                ' before Add is called.
                For Each res As Resource In EntPj.Resources
                    If res IsNot Nothing AndAlso res.Name = TextBox1_LocResSC.Text Then
                        resExists = True
                        Exit For
                    End If
                Next
                If Not resExists Then
                    Dim newRes As Resource = Nothing
                    Try
                        ' ResBeforeChangeEventAllow is False while the type and flags are set.
                        ' Every path puts it back to True, including both Catch blocks.
                        ResBeforeChangeEventAllow = False
                        newRes = EntPj.Resources.Add(TextBox1_LocResSC.Text)
                        newRes.Type = PjResourceTypes.pjResourceTypeMaterial
                        newRes.MaterialLabel = ""
                        newRes.Flag17 = True 'subcontractor
                        newRes.EnterpriseGeneric = CheckBox1_Generic.Checked
                        ResBeforeChangeEventAllow = True
                        ' The group is assigned after the flag is True again, and only when some
                        ' group text is present.
                        If Not String.IsNullOrEmpty(ComboBox2_Group.Text) Then newRes.[Group] = ComboBox2_Group.Text
                        resHasBeenCreated = True
                        CreatedLocResSC = newRes
                    Catch ex As Exception
                        ' Removes a partly configured resource, so that it does not stay in the project.
                        If newRes IsNot Nothing Then newRes.Delete()
                        ResBeforeChangeEventAllow = True
                        ShowException(ex, My.Resources.DALREBEXLoc_messages.CreatLocRes_ex)
                    End Try
                Else
                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.CreatLocRes_name_eqv, TextBox1_LocResSC.Text))
                End If
            Else
                MsgBox(My.Resources.DALREBEXLoc_messages.CreatLocRes_name, MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.CreatLocRes_name_title)
            End If
        Catch ex As Exception
            ShowException(ex, My.Resources.DALREBEXLoc_messages.CreatLocRes_ex)
            ResBeforeChangeEventAllow = True
        End Try
        ' The form stays open after an empty name, a duplicate name or a failed creation, so the
        ' user can correct the name.
        If resHasBeenCreated Then Me.Close()
    End Sub

    Private Sub TextBox1_LocResSC_TextChanged(sender As Object, e As EventArgs) Handles TextBox1_LocResSC.TextChanged
        Dim errorMsg As String = ""
        ' SpellingIsCorrect fills errorMsg. That message is shown in the label while the create
        ' button is disabled.
        If SpellingIsCorrect(TextBox1_LocResSC.Text, errorMsg) Then
            Label3_Info.Text = ""
            Button1_CreateResSC.Enabled = True
        Else
            Label3_Info.Text = String.Format(My.Resources.DALREBEXLoc_messages.CreatLocRes_char, errorMsg)
            Button1_CreateResSC.Enabled = False
        End If
    End Sub
End Class

Imports Ionic.Zip
Imports TPExchange

Public Class SelectTemplate
    ''' <summary>
    ''' Holds the description of the checked strip button. bApplay_Click maps it back to a file
    ''' name, so it has to equal a Description in tplList.
    ''' </summary>
    Dim tplDesc As String = String.Empty
    Dim wp As System.Net.WebProxy
    Dim tplList As System.ComponentModel.BindingList(Of TPExchange.Template)

    Public Sub New()

        Me.InitializeComponent()
        ' When SM.CheckInternetConnection returns False, or when the loaded list is empty, the
        ' constructor returns early. It sets Cancel and disables bApplay, so bApplay_Click never
        ' runs with wp or tplList unset.
        If Not SM.CheckInternetConnection() Then
            MsgBox(My.Resources.messages.SelectTemplate_NoInternetConnection, MsgBoxStyle.Information)
            Me.DialogResult = DialogResult.Cancel
            Me.bApplay.Enabled = False
            Return
        End If

        wp = SM.ProxySet.GetProxy()
        tplList = TPExchange.Template.LoadWeb(wp)

        If tplList.Count = 0 Then
            MessageBox.Show(my.Resources.strings.Template_listBlank, My.Resources.strings.TurboPlanner,
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.DialogResult = DialogResult.Cancel
            Me.bApplay.Enabled = False
            Return
        End If

        ' Buttons follow tplList order and the first is pre-checked, so once templates load,
        ' tplDesc already has a value. The cast below works because Items.Add(String) on a
        ' ToolStrip creates a ToolStripButton.
        For Each tmp As TPExchange.Template In tplList
            Me.tsTemplateList.Items.Add(tmp.Description)
        Next
        Dim fItem As ToolStripButton = Me.tsTemplateList.Items(0)
        fItem.Checked = True
        tplDesc = fItem.Text
    End Sub

    Private Sub tsTemplateList_ItemClicked(ByVal sender As Object,
                                           ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) _
        Handles tsTemplateList.ItemClicked
        ' Selection is matched by text, so two templates that share a description are both
        ' checked. Both then resolve to the first such template in bApplay_Click.
        For Each item As ToolStripButton In Me.tsTemplateList.Items
            If item.Text <> e.ClickedItem.Text Then
                item.Checked = False
            Else
                item.Checked = True
                tplDesc = item.Text
            End If
        Next
    End Sub

    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bApplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles bApplay.Click
        If String.IsNullOrEmpty(tplDesc) Then
            MessageBox.Show(my.Resources.strings.Template_select, My.Resources.strings.TurboPlanner,
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        'Get file name
        Using wc = New System.Net.WebClient
        ' The download reuses the proxy that was used to load the template list.
        If wp IsNot Nothing Then wc.Proxy = wp
        Dim fileTemplateg As String = String.Empty
        For Each tpl As TPExchange.Template In tplList
            If tpl.Description = tplDesc Then
                fileTemplateg = tpl.FileName
                Exit For
            End If
        Next

        ' If no description matches, nothing is downloaded and the dialog stays open.
        If Not String.IsNullOrEmpty(fileTemplateg) Then
            ' For a file name abc, the archive is fetched from MirrorLink/abc.zip and saved as
            ' abc.zip inside SharedLocalSettingsPath.
            Dim zipfileName = $"{SM.SharedLocalSettingsPath}\{fileTemplateg}.zip"
            Try
                wc.DownloadFile($"{Misc.MirrorLink}/{fileTemplateg}.zip", zipfileName)
            Catch ex As System.Net.WebException
                ' A failed download can leave a partial archive behind, so it is removed before
                ' the error is shown and the dialog stays open.
                If System.IO.File.Exists(zipfileName) Then System.IO.File.Delete(zipfileName)
                MessageBox.Show(ex.Message, My.Resources.strings.TurboPlanner,
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End Try

            Using zip As Ionic.Zip.ZipFile = ZipFile.Read(zipfileName)
                ' Archive entries replace same-named files in the settings folder without
                ' prompting. The zip itself is deleted only after the Using block has released it.
                zip.ExtractAll(SM.SharedLocalSettingsPath, ExtractExistingFileAction.OverwriteSilently)
            End Using
            System.IO.File.Delete(zipfileName)
            MessageBox.Show(My.Resources.messages.TemplateSuccessfullyApplied, My.Resources.strings.TurboPlanner,
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' OK is set only after extraction succeeds, which lets the caller tell an applied
            ' template from a closed dialog.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
        End Using
    End Sub
End Class

' Lets the user choose a shared working folder and records it for the rest of the add-in. Both the
' Select button and closing the form save a non-empty path, or offer a folder named CP under My
' Documents when the box is empty. Saving stores the path in two properties on SM and seeds the
' shared settings file from the default settings folder when it is missing. Since Me.Close raises
' FormClosing, a Select click saves twice.
Imports pbn = Microsoft.Office.Interop


Public Class DirectorySharing
    Private Sub bSelectDirectorySharing_Click(sender As Object, e As EventArgs) Handles bSelectDirectorySharing.Click
        If fbDialog.ShowDialog() = DialogResult.OK Then tbDirectorySharing.Text = fbDialog.SelectedPath
    End Sub

    ''' <summary>
    ''' With an empty box the form stays open after the prompt, so the user can still pick a folder.
    ''' </summary>
    Private Sub bSelect_Click(sender As Object, e As EventArgs) Handles bSelect.Click
        If tbDirectorySharing.Text <> String.Empty Then
            SaveDirectory(tbDirectorySharing.Text)
            Me.Close()
        Else
            CreateCPfolderInMyDocs()
        End If
    End Sub

    ''' <summary>
    ''' Runs after Select and Cancel as well, so every exit path saves or proposes a folder.
    ''' </summary>
    Private Sub DirectorySharing_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If tbDirectorySharing.Text <> String.Empty Then
            SaveDirectory(tbDirectorySharing.Text)
        Else
            CreateCPfolderInMyDocs()
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the user accepts the default folder, which is created if missing and
    ''' saved.
    ''' </summary>
    Private Function CreateCPfolderInMyDocs() As Boolean
        Dim CPFolderInMyDocs As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\CP"
        ' The proposed path is shown while the question is asked, and cleared again on No so
        ' nothing unchosen is saved on close.
        tbDirectorySharing.Text = CPFolderInMyDocs
        If MessageBox.Show(My.Resources.messages.DirSharing_EmptyPath, My.Resources.strings.ConstructionProject, MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
            If Not System.IO.Directory.Exists(CPFolderInMyDocs) Then
                System.IO.Directory.CreateDirectory(CPFolderInMyDocs)
            End If
            SaveDirectory(CPFolderInMyDocs)
            Return True
        End If
        tbDirectorySharing.Text = ""
        Return False
    End Function

    Private Sub SaveDirectory(patch As String)
        SM.RegDirectorySharingPath = patch
        SM.DirectorySharingPath = patch
        ' The copy only happens when the default file exists and the target does not, so repeated
        ' saves never overwrite an existing shared settings file.
        If (IO.File.Exists(SM.DefaultSettingsPath & "\" & SM.cfSettingsXml)) AndAlso (Not IO.File.Exists(SM.GlobalFieldSettingsFile)) Then
            'copy root settings.xml from default settings folder to Directory Sharing folder
            IO.File.Copy(SM.DefaultSettingsPath & "\" & SM.cfSettingsXml, SM.GlobalFieldSettingsFile)
        End If
    End Sub

    Private Sub Button1_Cancel_Click(sender As Object, e As EventArgs) Handles Button1_Cancel.Click
        Me.Close()
    End Sub
End Class

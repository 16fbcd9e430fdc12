' Holds the add-in's registry key path and offers clearing, export and import through regedit.
' Clear asks for confirmation and has a .reg backup written by RegeditExport before it deletes
' values, so cancelling either dialog leaves the registry unchanged. The two constants name the
' same key: the first includes the hive for regedit and Registry.GetValue, and the second is
' relative to CurrentUser for OpenSubKey.
Imports Microsoft.Win32
Public Class TPRegistry

    Friend Const appRegistryKey As String = "HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect"
    Friend Const appRegistryKeyCurrentUser As String = "Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect"

    ''' <summary>
    ''' delete all keys from registry
    ''' </summary>
    Public Shared Sub Clear()
        ' Deleted all keys from registry
        Dim appRKey As RegistryKey
        Try
            If MsgBox(String.Format(My.Resources.strings.TPRegistryClear_Question,
                                    TPRegistry.appRegistryKey, vbNewLine), MsgBoxStyle.Critical Or MsgBoxStyle.YesNo,
                                    My.Resources.strings.TPRegistryClear_Question_Title) <> MsgBoxResult.Yes Then Exit Sub
            Using saveFileDialog As New SaveFileDialog
                saveFileDialog.Title = My.Resources.strings.TPRegistryClear_Savebackup
                saveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                saveFileDialog.FileName = String.Format("CPsettings_{0:yyyy-MM-ddTHH-mm-ss}.reg", Date.Now())
                saveFileDialog.Filter = My.Resources.strings.TPRegistryClear_SaveBcp_Filter
                If saveFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
                ' Shell is called with Wait set to True, so the backup file is complete before any
                ' value below is deleted.
                RegeditExport(TPRegistry.appRegistryKey, saveFileDialog.FileName)
            End Using
            appRKey = My.Computer.Registry.CurrentUser.OpenSubKey(appRegistryKeyCurrentUser, True)
            If Not appRKey Is Nothing Then
                Dim appRKeyValueNames() As String = appRKey.GetValueNames
                ' These four are the Office add-in registration values and are kept. Every other
                ' value name is deleted, and subkeys are left in place.
                Dim tkAddInKeys() As String = New String() {"Description", "FriendlyName", "Manifest", "LoadBehavior"}
                For Each appRKeyValueName In appRKeyValueNames
                    If Not tkAddInKeys.Contains(appRKeyValueName) Then appRKey.DeleteValue(appRKeyValueName)
                Next
                appRKey.Close()
                MsgBox(My.Resources.strings.TPRegistryClear_DeletedMsg, MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' export reg key
    ''' </summary>
    ''' <param name="sKey">key name</param>
    ''' <param name="sFilename">save file name</param>
    Public Shared Sub RegeditExport(ByVal sKey As String, ByVal sFilename As String)
        Try
            ' A double quote in either argument would break the quoting of the command line, so
            ' the export is silently skipped.
            If InStr(sFilename, """") > 0 OrElse InStr(sKey, """") > 0 Then Exit Sub
            Shell("regedit.exe /s /e """ & sFilename & """ """ & sKey & """", AppWinStyle.Hide, True)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' import reg file sFilename
    ''' </summary>
    ''' <param name="sFilename">file name</param>
    Public Shared Sub RegeditImport(ByVal sFilename As String)
        If InStr(sFilename, """") > 0 Then Exit Sub
        ' Unlike the export, this call does not wait, so regedit may still be importing when the
        ' method returns.
        Shell("regedit.exe /s /c """ & sFilename & """", AppWinStyle.Hide)
    End Sub
End Class

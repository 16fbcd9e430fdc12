Imports System.ComponentModel
Imports Microsoft.Office.Interop
Imports UltraXLS

Public Class DbSettingsControl
    ''' <summary>
    ''' Holds the same list instance that is bound to the grid, so edits made in the grid change it
    ''' directly, and SaveSettings validates and stores it.
    ''' </summary>
    Private _contactFieldList As BindingList(Of SsContactField)

    Public Overrides Sub LoadSettings()
        Try
            tbServerName.Text = ConnectServer
            tbDbName.Text = ConnectDb
            tbUser.Text = ConnectUser
            tbPassword.Text = ConnectPwd

            ' Only the columns defined on the grid are shown; properties of SsContactField do not
            ' add columns of their own.
            dgv.AutoGenerateColumns = False

            SM.ContactFieldList = Nothing
            _contactFieldList = SM.ContactFieldList
            dgv.DataSource = _contactFieldList

            ' A failure in the version check is swallowed here, so the rest of loading still runs
            ' and IsSettingsLoaded is still set.
            Try
                Dim res = DBVersion.IsDBCompatible()
                ' The placeholders are not in argument order: {0} is the database version, {2} is
                ' the compatibility word chosen by res, and {1} is the add-in version.
                lDBVersion.Text = String.Format("{0} - {2} с версией надстройки ({1})",
                                                DBVersion.DB,
                                                DBVersion.AddIn,
                                                IIf(res, "совместима", "не совместима"))
            Catch ex As Exception
            End Try

            IsSettingsLoaded = True
        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub

    Public Overrides Sub SaveSettings()
        Try
            ' Every non-empty MspField must resolve to a task field constant. The first name that
            ' fails shows a message and exits before any connection value or field is stored.
            For Each scf In _contactFieldList
                If Not String.IsNullOrEmpty(scf.MspField) Then
                    Try
                        ' The call is a check: an unrecognized name makes it throw.
                        Dim constant = PPInterop.application.FieldNameToFieldConstant(scf.MspField, MSProject.PjFieldType.pjTask)
                    Catch ex As Exception
                        Misc.ErrorMsg(String.Format(My.Resources.messages.invalidFieldName, scf.MspField))
                        Exit Sub
                    End Try
                End If
            Next
            ConnectServer = tbServerName.Text
            ConnectDb = tbDbName.Text
            ConnectUser = tbUser.Text
            ConnectPwd = tbPassword.Text

            ' The contact fields are saved only when db exists. Otherwise only the connection
            ' values above are written.
            If db IsNot Nothing Then
                SsContactField.Save(_contactFieldList)
                SM.ContactFieldList = _contactFieldList
            End If
        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub
End Class

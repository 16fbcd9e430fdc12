' Settings page that copies stored options into its controls in LoadSettings and writes them back
' in SaveSettings. Boolean options are saved as strings through ToString and read back with
' GetBool. The publish-period combo is bound to MasterPublishPeriod items, which hold MS Project
' timescale units as integers. Any exception in either method is shown in an error dialog and not
' rethrown.
Imports System.ComponentModel
Imports ixlemex
Public Class GeneralUltraControl
    Inherits BaseSettingsControl

    Public Overrides Sub LoadSettings()
        Try
            cbShowUltraRibbon.Checked = SM.settingsStoreManager.GetBool("ShowUltraRibbon", False)

            ' If LoadSource has any other value, neither radio button is changed here.
            Select Case SM.Smeta.LoadSource
                Case SmetaSettings.LoadSources.FileARPS110
                    rbFile.Checked = True
                Case SmetaSettings.LoadSources.DBARPS110Plus
                    rbDb.Checked = True
            End Select

            tbConstructionTemplate.Text = SM.ConstructionTemplate
            tbTaskToLoadSmeta.Text = SM.TaskToLoadSmeta
            tbStmFolder.Text = SM.STMFolder

            ' The binding is set up only on the first load. Later loads just change the selection.
            If cbPublishPeriod.DataSource Is Nothing Then
                cbPublishPeriod.ValueMember = "Value"
                cbPublishPeriod.DisplayMember = "Name"
                cbPublishPeriod.DataSource = MasterPublishPeriod.GetList()
            End If

            ' The cast to Integer is needed because the ValueMember holds Integer values. A boxed
            ' enum would not match a boxed Int32.
            cbPublishPeriod.SelectedValue = CInt(SM.MasterPublishPeriod)

            cbShowFix.Checked = SM.settingsStoreManager.GetBool("UltraShowFixButtons", False)

            cbDontPublishDetailResources.Checked = SM.settingsStoreManager.GetBool("UltraDontPublishDetailResources", False)

            ' This line runs only when every step above succeeds, so a failed load leaves the flag
            ' unchanged.
            IsSettingsLoaded = True

        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub

    Public Overrides Sub SaveSettings()
        Try
            SM.settingsStoreManager.SetItem("ShowUltraRibbon", cbShowUltraRibbon.Checked.ToString)

            ' If neither button is checked, the current LoadSource is kept.
            If rbFile.Checked Then
                SM.Smeta.LoadSource = SmetaSettings.LoadSources.FileARPS110
            ElseIf rbDb.Checked Then
                SM.Smeta.LoadSource = SmetaSettings.LoadSources.DBARPS110Plus
            End If

            SM.ConstructionTemplate = tbConstructionTemplate.Text
            SM.TaskToLoadSmeta = tbTaskToLoadSmeta.Text
            SM.STMFolder = tbStmFolder.Text
            ' With no selection, SelectedValue is Nothing, and CInt turns that into 0 before the
            ' enum cast.
            SM.MasterPublishPeriod = CType(CInt(cbPublishPeriod.SelectedValue), Microsoft.Office.Interop.MSProject.PjTimescaleUnit)

            SM.settingsStoreManager.SetItem("UltraShowFixButtons", cbShowFix.Checked.ToString)

            SM.settingsStoreManager.SetItem("UltraDontPublishDetailResources", cbDontPublishDetailResources.Checked.ToString)

        Catch ex As Exception
            ixlemex.Misc.ShowErrorDialog(ex.ToString)
        End Try
    End Sub
End Class

''' <summary>
''' Value/label pair for the publish-period combo. The enum is stored as an Integer so the combo can
''' compare values as Int32.
''' </summary>
Public Class MasterPublishPeriod
    Public Property Value As Integer
    Public Property Name As String

    Public Sub New(value As Microsoft.Office.Interop.MSProject.PjTimescaleUnit, name As String)
        Me.Value = CInt(value)
        Me.Name = name
    End Sub

    ''' <summary>
    ''' Builds a new list on each call. Periods run from shortest to longest (day, week, ten-day
    ''' period, month, quarter, half-year, year), with Russian display names.
    ''' </summary>
    Public Shared Function GetList() As BindingList(Of MasterPublishPeriod)
        Dim list As New BindingList(Of MasterPublishPeriod)
        list.Add(New MasterPublishPeriod(Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays, "день"))
        list.Add(New MasterPublishPeriod(Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleWeeks, "неделя"))
        list.Add(New MasterPublishPeriod(Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleThirdsOfMonths, "декада"))
        list.Add(New MasterPublishPeriod(Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleMonths, "месяц"))
        list.Add(New MasterPublishPeriod(Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleQuarters, "квартал"))
        list.Add(New MasterPublishPeriod(Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleHalfYears, "полугодие"))
        list.Add(New MasterPublishPeriod(Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleYears, "год"))

        Return list
    End Function
End Class

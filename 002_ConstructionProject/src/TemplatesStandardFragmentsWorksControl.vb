' A settings page that copies a fixed set of keyed values between the settings store and its text
' and check boxes. LoadSettings fills the controls and then sets IsSettingsLoaded. SaveSettings
' first runs CFCheck on eleven custom-field boxes, passing the task field type, and then writes
' every value back under the same keys. Both methods catch errors inside their Try blocks and show
' them in a dialog without rethrowing.
Imports Microsoft.Office.Interop.MSProject
Imports psiinterop


Public Class TemplatesStandardFragmentsWorksControl
    Inherits BaseSettingsControl
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Reads run in order, so if one throws, the controls after it keep their previous values.
    ''' </summary>
    Public Overrides Sub LoadSettings()
        Try
            ' Путь к шаблонам
            cfTemplate_MainTab.Text = SM.settingsStoreManager.GetItem("cfTemplate")

            ' Коэф трудоемкости
            cfWeightKoeff_MainTab.Text = SM.settingsStoreManager.GetItem("cfWeightKoeff")

            ' Место хранения шаблонов

            tbTemplateFolder.Text = IIf(PSI.PROJECT_SERVER_URI = "", SM.TemplatesLocation, "Project Server")

            ' Шаблон проекта по умолчанию

            DefaultTemplateName.Text = SM.settingsStoreManager.GetItem("DefaultTemplateName")

            ' Коэф стоимости

            cfCostWeightKoeff.Text = SM.settingsStoreManager.GetItem("cfCostWeightKoeff")

            'Настоящая стоимость

            cfSrcCost.Text = SM.settingsStoreManager.GetItem("cfSrcCost")

            'Стоимость

            cfCost.Text = SM.settingsStoreManager.GetItem("cfCost")

            'Округление до кратности

            needRound.Checked = SM.settingsStoreManager.GetBool("needRound", False)

            ' These two flags, like needRound, read as False when no value is stored.
            showClosingWarning.Checked = SM.settingsStoreManager.GetBool("showClosingWarning", False)

            woTempl.Checked = SM.settingsStoreManager.GetBool("woTempl", False)

            'Тип задачи 

            cfTaskType.Text = SM.settingsStoreManager.GetItem("cfTaskType")

            'Руководитель проекта 

            cfSupervisor.Text = SM.settingsStoreManager.GetItem("cfSupervisor")

            ' Группа ресурсов 

            cfResourceGroup.Text = SM.settingsStoreManager.GetItem("cfResourceGroup")

            'Группа выполнения

            cfGroup.Text = SM.settingsStoreManager.GetItem("cfGroup")

            'Должность 

            cfPosition.Text = SM.settingsStoreManager.GetItem("cfPosition")

            'Тип соединения 
            cfTypeConnect.Text = SM.settingsStoreManager.GetItem("cfTypeConnect")

            ' This is set last, so it becomes True only when every read above succeeded.
            IsSettingsLoaded = True

        Catch ex As Exception
            ' The full exception text is shown and the error is swallowed, so the caller sees a
            ' normal return.
            ixlemex.Misc.ShowErrorDialog(ex.ToString())
        End Try
    End Sub

    Public Overrides Sub SaveSettings()

        ' These calls sit outside the Try, so an exception from CFCheck leaves this method
        ' uncaught and no SetItem below runs.
        CFCheck(cfTemplate_MainTab, PjFieldType.pjTask)
        CFCheck(cfWeightKoeff_MainTab, PjFieldType.pjTask)
        CFCheck(cfTaskType, PjFieldType.pjTask)
        CFCheck(cfSupervisor, PjFieldType.pjTask)
        CFCheck(cfResourceGroup, PjFieldType.pjTask)
        CFCheck(cfGroup, PjFieldType.pjTask)
        CFCheck(cfPosition, PjFieldType.pjTask)
        CFCheck(cfTypeConnect, PjFieldType.pjTask)
        CFCheck(cfCostWeightKoeff, PjFieldType.pjTask)
        CFCheck(cfSrcCost, PjFieldType.pjTask)
        CFCheck(cfCost, PjFieldType.pjTask)

        Try

            SM.settingsStoreManager.SetItem("cfTemplate", cfTemplate_MainTab.Text)
            SM.settingsStoreManager.SetItem("cfWeightKoeff", cfWeightKoeff_MainTab.Text)
            ' DefaultTemplateName gets no CFCheck call, and tbTemplateFolder is only displayed and
            ' never written back.
            SM.settingsStoreManager.SetItem("DefaultTemplateName", DefaultTemplateName.Text)
            SM.settingsStoreManager.SetItem("cfCostWeightKoeff", cfCostWeightKoeff.Text)
            SM.settingsStoreManager.SetItem("cfSrcCost", cfSrcCost.Text)
            SM.settingsStoreManager.SetItem("cfCost", cfCost.Text)

            ' Check box states are passed to SetItem as booleans, and LoadSettings reads them back
            ' with GetBool.
            SM.settingsStoreManager.SetItem("needRound", needRound.Checked)
            SM.settingsStoreManager.SetItem("showClosingWarning", showClosingWarning.Checked)
            SM.settingsStoreManager.SetItem("woTempl", woTempl.Checked)

            SM.settingsStoreManager.SetItem("cfTaskType", cfTaskType.Text)
            SM.settingsStoreManager.SetItem("cfSupervisor", cfSupervisor.Text)
            SM.settingsStoreManager.SetItem("cfResourceGroup", cfResourceGroup.Text)
            SM.settingsStoreManager.SetItem("cfGroup", cfGroup.Text)
            SM.settingsStoreManager.SetItem("cfPosition", cfPosition.Text)
            SM.settingsStoreManager.SetItem("cfTypeConnect", cfTypeConnect.Text)

        Catch ex As Exception
            ' Writes are not rolled back, so keys saved before the failing call keep their new
            ' values.
            ixlemex.Misc.ShowErrorDialog(ex.ToString())
        End Try
    End Sub
End Class

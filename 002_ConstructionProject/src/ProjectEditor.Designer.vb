<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProjectEditor
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProjectEditor))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.bSetScale = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbCode = New System.Windows.Forms.TextBox()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbLocation = New System.Windows.Forms.TextBox()
        Me.tbScale = New System.Windows.Forms.TextBox()
        Me.bSetLocation = New System.Windows.Forms.Button()
        Me.bSetSTM = New System.Windows.Forms.Button()
        Me.tbSTM = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lStatus = New System.Windows.Forms.Label()
        Me.tbStatus = New System.Windows.Forms.TextBox()
        Me.bSetStatus = New System.Windows.Forms.Button()
        Me.bSave = New System.Windows.Forms.Button()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbSiteNo = New System.Windows.Forms.TextBox()
        Me.tbCipherNo = New System.Windows.Forms.TextBox()
        Me.tbDirection = New System.Windows.Forms.TextBox()
        Me.tbType = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbCity = New System.Windows.Forms.Label()
        Me.tbCity = New System.Windows.Forms.TextBox()
        Me.tbAddress = New System.Windows.Forms.TextBox()
        Me.lbAddress = New System.Windows.Forms.Label()
        Me.lbFloors = New System.Windows.Forms.Label()
        Me.tbFloors = New System.Windows.Forms.TextBox()
        Me.tbStages = New System.Windows.Forms.TextBox()
        Me.tbLandArea = New System.Windows.Forms.TextBox()
        Me.tbTotalArea = New System.Windows.Forms.TextBox()
        Me.lbStages = New System.Windows.Forms.Label()
        Me.lbLandArea = New System.Windows.Forms.Label()
        Me.lbTotalArea = New System.Windows.Forms.Label()
        Me.lbCommercialArea = New System.Windows.Forms.Label()
        Me.tbCommercialArea = New System.Windows.Forms.TextBox()
        Me.lbPlannedFinish = New System.Windows.Forms.Label()
        Me.lbPlannedCost = New System.Windows.Forms.Label()
        Me.tbPlannedCost = New System.Windows.Forms.TextBox()
        Me.lbSiteManager = New System.Windows.Forms.Label()
        Me.tbSiteManager = New System.Windows.Forms.TextBox()
        Me.lbAdministrator = New System.Windows.Forms.Label()
        Me.tbAdministrator = New System.Windows.Forms.TextBox()
        Me.lbEngineerQA = New System.Windows.Forms.Label()
        Me.tbEngineerQA = New System.Windows.Forms.TextBox()
        Me.lbAccountant = New System.Windows.Forms.Label()
        Me.lbCostManager = New System.Windows.Forms.Label()
        Me.lbLawyer = New System.Windows.Forms.Label()
        Me.lbScheduler = New System.Windows.Forms.Label()
        Me.lbSalesManager = New System.Windows.Forms.Label()
        Me.lbFinancier = New System.Windows.Forms.Label()
        Me.lbGIP = New System.Windows.Forms.Label()
        Me.tbAccountant = New System.Windows.Forms.TextBox()
        Me.tbCostManager = New System.Windows.Forms.TextBox()
        Me.tbLawyer = New System.Windows.Forms.TextBox()
        Me.tbScheduler = New System.Windows.Forms.TextBox()
        Me.tbSalesManager = New System.Windows.Forms.TextBox()
        Me.tbFinancier = New System.Windows.Forms.TextBox()
        Me.tbGIP = New System.Windows.Forms.TextBox()
        Me.tbGIPZB = New System.Windows.Forms.TextBox()
        Me.lbGIPZB = New System.Windows.Forms.Label()
        Me.DatePickerPlannedFinish = New System.Windows.Forms.DateTimePicker()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tbText1 = New System.Windows.Forms.TextBox()
        Me.tbText2 = New System.Windows.Forms.TextBox()
        Me.tbText3 = New System.Windows.Forms.TextBox()
        Me.tbText4 = New System.Windows.Forms.TextBox()
        Me.tbText5 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tbNum1 = New System.Windows.Forms.TextBox()
        Me.tbNum2 = New System.Windows.Forms.TextBox()
        Me.tbNum3 = New System.Windows.Forms.TextBox()
        Me.tbNum4 = New System.Windows.Forms.TextBox()
        Me.tbNum5 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.dtpDate2 = New System.Windows.Forms.DateTimePicker()
        Me.dtpDate1 = New System.Windows.Forms.DateTimePicker()
        Me.dtpDate3 = New System.Windows.Forms.DateTimePicker()
        Me.dtpDate4 = New System.Windows.Forms.DateTimePicker()
        Me.dtpDate5 = New System.Windows.Forms.DateTimePicker()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbCustomer = New System.Windows.Forms.Label()
        Me.lbPhase = New System.Windows.Forms.Label()
        Me.tbCustomer = New System.Windows.Forms.TextBox()
        Me.tbPhase = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.bSetScale, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tbCode, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tbName, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.tbLocation, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.tbScale, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.bSetLocation, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.bSetSTM, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.tbSTM, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lStatus, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.tbStatus, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.bSetStatus, 4, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'bSetScale
        '
        resources.ApplyResources(Me.bSetScale, "bSetScale")
        Me.bSetScale.Name = "bSetScale"
        Me.bSetScale.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'tbCode
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbCode, 4)
        resources.ApplyResources(Me.tbCode, "tbCode")
        Me.tbCode.Name = "tbCode"
        '
        'tbName
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbName, 4)
        resources.ApplyResources(Me.tbName, "tbName")
        Me.tbName.Name = "tbName"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'tbLocation
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbLocation, 3)
        resources.ApplyResources(Me.tbLocation, "tbLocation")
        Me.tbLocation.Name = "tbLocation"
        Me.tbLocation.ReadOnly = True
        '
        'tbScale
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbScale, 3)
        resources.ApplyResources(Me.tbScale, "tbScale")
        Me.tbScale.Name = "tbScale"
        Me.tbScale.ReadOnly = True
        '
        'bSetLocation
        '
        resources.ApplyResources(Me.bSetLocation, "bSetLocation")
        Me.bSetLocation.Name = "bSetLocation"
        Me.bSetLocation.UseVisualStyleBackColor = True
        '
        'bSetSTM
        '
        resources.ApplyResources(Me.bSetSTM, "bSetSTM")
        Me.bSetSTM.Name = "bSetSTM"
        Me.bSetSTM.UseVisualStyleBackColor = True
        '
        'tbSTM
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbSTM, 3)
        resources.ApplyResources(Me.tbSTM, "tbSTM")
        Me.tbSTM.Name = "tbSTM"
        Me.tbSTM.ReadOnly = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'lStatus
        '
        resources.ApplyResources(Me.lStatus, "lStatus")
        Me.lStatus.Name = "lStatus"
        '
        'tbStatus
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbStatus, 3)
        resources.ApplyResources(Me.tbStatus, "tbStatus")
        Me.tbStatus.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.tbStatus.Name = "tbStatus"
        '
        'bSetStatus
        '
        resources.ApplyResources(Me.bSetStatus, "bSetStatus")
        Me.bSetStatus.Name = "bSetStatus"
        Me.bSetStatus.UseVisualStyleBackColor = True
        '
        'bSave
        '
        resources.ApplyResources(Me.bSave, "bSave")
        Me.bSave.Name = "bSave"
        Me.bSave.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        Me.bCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.bCancel, "bCancel")
        Me.bCancel.Name = "bCancel"
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.TabControl1, 2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel1)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel3)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.tbSiteNo, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.tbCipherNo, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.tbDirection, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.tbType, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lbCity, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.tbCity, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.tbAddress, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lbAddress, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lbFloors, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.tbFloors, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.tbStages, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.tbLandArea, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.tbTotalArea, 1, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.lbStages, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.lbLandArea, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.lbTotalArea, 0, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.lbCommercialArea, 0, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.tbCommercialArea, 1, 10)
        Me.TableLayoutPanel3.Controls.Add(Me.lbPlannedFinish, 0, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.lbPlannedCost, 0, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.tbPlannedCost, 1, 12)
        Me.TableLayoutPanel3.Controls.Add(Me.lbSiteManager, 0, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.tbSiteManager, 1, 13)
        Me.TableLayoutPanel3.Controls.Add(Me.lbAdministrator, 0, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.tbAdministrator, 1, 14)
        Me.TableLayoutPanel3.Controls.Add(Me.lbEngineerQA, 0, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.tbEngineerQA, 1, 15)
        Me.TableLayoutPanel3.Controls.Add(Me.lbAccountant, 0, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.lbCostManager, 0, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.lbLawyer, 0, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.lbScheduler, 0, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.lbSalesManager, 0, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.lbFinancier, 0, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.lbGIP, 0, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.tbAccountant, 1, 16)
        Me.TableLayoutPanel3.Controls.Add(Me.tbCostManager, 1, 17)
        Me.TableLayoutPanel3.Controls.Add(Me.tbLawyer, 1, 18)
        Me.TableLayoutPanel3.Controls.Add(Me.tbScheduler, 1, 19)
        Me.TableLayoutPanel3.Controls.Add(Me.tbSalesManager, 1, 20)
        Me.TableLayoutPanel3.Controls.Add(Me.tbFinancier, 1, 21)
        Me.TableLayoutPanel3.Controls.Add(Me.tbGIP, 1, 22)
        Me.TableLayoutPanel3.Controls.Add(Me.tbGIPZB, 1, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.lbGIPZB, 0, 23)
        Me.TableLayoutPanel3.Controls.Add(Me.DatePickerPlannedFinish, 1, 11)
        Me.TableLayoutPanel3.Controls.Add(Me.lbCustomer, 0, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.lbPhase, 0, 25)
        Me.TableLayoutPanel3.Controls.Add(Me.tbCustomer, 1, 24)
        Me.TableLayoutPanel3.Controls.Add(Me.tbPhase, 1, 25)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'tbSiteNo
        '
        resources.ApplyResources(Me.tbSiteNo, "tbSiteNo")
        Me.tbSiteNo.Name = "tbSiteNo"
        '
        'tbCipherNo
        '
        resources.ApplyResources(Me.tbCipherNo, "tbCipherNo")
        Me.tbCipherNo.Name = "tbCipherNo"
        '
        'tbDirection
        '
        resources.ApplyResources(Me.tbDirection, "tbDirection")
        Me.tbDirection.Name = "tbDirection"
        '
        'tbType
        '
        resources.ApplyResources(Me.tbType, "tbType")
        Me.tbType.Name = "tbType"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'lbCity
        '
        resources.ApplyResources(Me.lbCity, "lbCity")
        Me.lbCity.Name = "lbCity"
        '
        'tbCity
        '
        resources.ApplyResources(Me.tbCity, "tbCity")
        Me.tbCity.Name = "tbCity"
        '
        'tbAddress
        '
        resources.ApplyResources(Me.tbAddress, "tbAddress")
        Me.tbAddress.Name = "tbAddress"
        '
        'lbAddress
        '
        resources.ApplyResources(Me.lbAddress, "lbAddress")
        Me.lbAddress.Name = "lbAddress"
        '
        'lbFloors
        '
        resources.ApplyResources(Me.lbFloors, "lbFloors")
        Me.lbFloors.Name = "lbFloors"
        '
        'tbFloors
        '
        resources.ApplyResources(Me.tbFloors, "tbFloors")
        Me.tbFloors.Name = "tbFloors"
        '
        'tbStages
        '
        resources.ApplyResources(Me.tbStages, "tbStages")
        Me.tbStages.Name = "tbStages"
        '
        'tbLandArea
        '
        resources.ApplyResources(Me.tbLandArea, "tbLandArea")
        Me.tbLandArea.Name = "tbLandArea"
        '
        'tbTotalArea
        '
        resources.ApplyResources(Me.tbTotalArea, "tbTotalArea")
        Me.tbTotalArea.Name = "tbTotalArea"
        '
        'lbStages
        '
        resources.ApplyResources(Me.lbStages, "lbStages")
        Me.lbStages.Name = "lbStages"
        '
        'lbLandArea
        '
        resources.ApplyResources(Me.lbLandArea, "lbLandArea")
        Me.lbLandArea.Name = "lbLandArea"
        '
        'lbTotalArea
        '
        resources.ApplyResources(Me.lbTotalArea, "lbTotalArea")
        Me.lbTotalArea.Name = "lbTotalArea"
        '
        'lbCommercialArea
        '
        resources.ApplyResources(Me.lbCommercialArea, "lbCommercialArea")
        Me.lbCommercialArea.Name = "lbCommercialArea"
        '
        'tbCommercialArea
        '
        resources.ApplyResources(Me.tbCommercialArea, "tbCommercialArea")
        Me.tbCommercialArea.Name = "tbCommercialArea"
        '
        'lbPlannedFinish
        '
        resources.ApplyResources(Me.lbPlannedFinish, "lbPlannedFinish")
        Me.lbPlannedFinish.Name = "lbPlannedFinish"
        '
        'lbPlannedCost
        '
        resources.ApplyResources(Me.lbPlannedCost, "lbPlannedCost")
        Me.lbPlannedCost.Name = "lbPlannedCost"
        '
        'tbPlannedCost
        '
        resources.ApplyResources(Me.tbPlannedCost, "tbPlannedCost")
        Me.tbPlannedCost.Name = "tbPlannedCost"
        '
        'lbSiteManager
        '
        resources.ApplyResources(Me.lbSiteManager, "lbSiteManager")
        Me.lbSiteManager.Name = "lbSiteManager"
        '
        'tbSiteManager
        '
        resources.ApplyResources(Me.tbSiteManager, "tbSiteManager")
        Me.tbSiteManager.Name = "tbSiteManager"
        '
        'lbAdministrator
        '
        resources.ApplyResources(Me.lbAdministrator, "lbAdministrator")
        Me.lbAdministrator.Name = "lbAdministrator"
        '
        'tbAdministrator
        '
        resources.ApplyResources(Me.tbAdministrator, "tbAdministrator")
        Me.tbAdministrator.Name = "tbAdministrator"
        '
        'lbEngineerQA
        '
        resources.ApplyResources(Me.lbEngineerQA, "lbEngineerQA")
        Me.lbEngineerQA.Name = "lbEngineerQA"
        '
        'tbEngineerQA
        '
        resources.ApplyResources(Me.tbEngineerQA, "tbEngineerQA")
        Me.tbEngineerQA.Name = "tbEngineerQA"
        '
        'lbAccountant
        '
        resources.ApplyResources(Me.lbAccountant, "lbAccountant")
        Me.lbAccountant.Name = "lbAccountant"
        '
        'lbCostManager
        '
        resources.ApplyResources(Me.lbCostManager, "lbCostManager")
        Me.lbCostManager.Name = "lbCostManager"
        '
        'lbLawyer
        '
        resources.ApplyResources(Me.lbLawyer, "lbLawyer")
        Me.lbLawyer.Name = "lbLawyer"
        '
        'lbScheduler
        '
        resources.ApplyResources(Me.lbScheduler, "lbScheduler")
        Me.lbScheduler.Name = "lbScheduler"
        '
        'lbSalesManager
        '
        resources.ApplyResources(Me.lbSalesManager, "lbSalesManager")
        Me.lbSalesManager.Name = "lbSalesManager"
        '
        'lbFinancier
        '
        resources.ApplyResources(Me.lbFinancier, "lbFinancier")
        Me.lbFinancier.Name = "lbFinancier"
        '
        'lbGIP
        '
        resources.ApplyResources(Me.lbGIP, "lbGIP")
        Me.lbGIP.Name = "lbGIP"
        '
        'tbAccountant
        '
        resources.ApplyResources(Me.tbAccountant, "tbAccountant")
        Me.tbAccountant.Name = "tbAccountant"
        '
        'tbCostManager
        '
        resources.ApplyResources(Me.tbCostManager, "tbCostManager")
        Me.tbCostManager.Name = "tbCostManager"
        '
        'tbLawyer
        '
        resources.ApplyResources(Me.tbLawyer, "tbLawyer")
        Me.tbLawyer.Name = "tbLawyer"
        '
        'tbScheduler
        '
        resources.ApplyResources(Me.tbScheduler, "tbScheduler")
        Me.tbScheduler.Name = "tbScheduler"
        '
        'tbSalesManager
        '
        resources.ApplyResources(Me.tbSalesManager, "tbSalesManager")
        Me.tbSalesManager.Name = "tbSalesManager"
        '
        'tbFinancier
        '
        resources.ApplyResources(Me.tbFinancier, "tbFinancier")
        Me.tbFinancier.Name = "tbFinancier"
        '
        'tbGIP
        '
        resources.ApplyResources(Me.tbGIP, "tbGIP")
        Me.tbGIP.Name = "tbGIP"
        '
        'tbGIPZB
        '
        resources.ApplyResources(Me.tbGIPZB, "tbGIPZB")
        Me.tbGIPZB.Name = "tbGIPZB"
        '
        'lbGIPZB
        '
        resources.ApplyResources(Me.lbGIPZB, "lbGIPZB")
        Me.lbGIPZB.Name = "lbGIPZB"
        '
        'DatePickerPlannedFinish
        '
        resources.ApplyResources(Me.DatePickerPlannedFinish, "DatePickerPlannedFinish")
        Me.DatePickerPlannedFinish.Name = "DatePickerPlannedFinish"
        Me.DatePickerPlannedFinish.Value = New Date(2024, 4, 10, 0, 0, 0, 0)
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel4)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.Label13, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label14, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label15, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label16, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label17, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.tbText1, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.tbText2, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.tbText3, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.tbText4, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.tbText5, 1, 4)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'tbText1
        '
        resources.ApplyResources(Me.tbText1, "tbText1")
        Me.tbText1.Name = "tbText1"
        '
        'tbText2
        '
        resources.ApplyResources(Me.tbText2, "tbText2")
        Me.tbText2.Name = "tbText2"
        '
        'tbText3
        '
        resources.ApplyResources(Me.tbText3, "tbText3")
        Me.tbText3.Name = "tbText3"
        '
        'tbText4
        '
        resources.ApplyResources(Me.tbText4, "tbText4")
        Me.tbText4.Name = "tbText4"
        '
        'tbText5
        '
        resources.ApplyResources(Me.tbText5, "tbText5")
        Me.tbText5.Name = "tbText5"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel5)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        resources.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
        Me.TableLayoutPanel5.Controls.Add(Me.Label18, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label19, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label20, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label21, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label22, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.tbNum1, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.tbNum2, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.tbNum3, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.tbNum4, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.tbNum5, 1, 4)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'tbNum1
        '
        resources.ApplyResources(Me.tbNum1, "tbNum1")
        Me.tbNum1.Name = "tbNum1"
        '
        'tbNum2
        '
        resources.ApplyResources(Me.tbNum2, "tbNum2")
        Me.tbNum2.Name = "tbNum2"
        '
        'tbNum3
        '
        resources.ApplyResources(Me.tbNum3, "tbNum3")
        Me.tbNum3.Name = "tbNum3"
        '
        'tbNum4
        '
        resources.ApplyResources(Me.tbNum4, "tbNum4")
        Me.tbNum4.Name = "tbNum4"
        '
        'tbNum5
        '
        resources.ApplyResources(Me.tbNum5, "tbNum5")
        Me.tbNum5.Name = "tbNum5"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel6)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        resources.ApplyResources(Me.TableLayoutPanel6, "TableLayoutPanel6")
        Me.TableLayoutPanel6.Controls.Add(Me.Label23, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label24, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label25, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label26, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.Label27, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.dtpDate2, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.dtpDate1, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.dtpDate3, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.dtpDate4, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.dtpDate5, 1, 4)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'dtpDate2
        '
        Me.dtpDate2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.dtpDate2, "dtpDate2")
        Me.dtpDate2.Name = "dtpDate2"
        '
        'dtpDate1
        '
        Me.dtpDate1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.dtpDate1, "dtpDate1")
        Me.dtpDate1.Name = "dtpDate1"
        '
        'dtpDate3
        '
        Me.dtpDate3.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.dtpDate3, "dtpDate3")
        Me.dtpDate3.Name = "dtpDate3"
        '
        'dtpDate4
        '
        Me.dtpDate4.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.dtpDate4, "dtpDate4")
        Me.dtpDate4.Name = "dtpDate4"
        '
        'dtpDate5
        '
        Me.dtpDate5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.dtpDate5, "dtpDate5")
        Me.dtpDate5.Name = "dtpDate5"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.TabControl1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.bCancel, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.bSave, 0, 1)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'lbCustomer
        '
        resources.ApplyResources(Me.lbCustomer, "lbCustomer")
        Me.lbCustomer.Name = "lbCustomer"
        '
        'lbPhase
        '
        resources.ApplyResources(Me.lbPhase, "lbPhase")
        Me.lbPhase.Name = "lbPhase"
        '
        'tbCustomer
        '
        resources.ApplyResources(Me.tbCustomer, "tbCustomer")
        Me.tbCustomer.Name = "tbCustomer"
        '
        'tbPhase
        '
        resources.ApplyResources(Me.tbPhase, "tbPhase")
        Me.tbPhase.Name = "tbPhase"
        '
        'ProjectEditor
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.bCancel
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProjectEditor"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents bSave As System.Windows.Forms.Button
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbLocation As System.Windows.Forms.TextBox
    Friend WithEvents tbScale As System.Windows.Forms.TextBox
    Friend WithEvents bSetLocation As System.Windows.Forms.Button
    Friend WithEvents bSetScale As System.Windows.Forms.Button
    Public WithEvents tbCode As System.Windows.Forms.TextBox
    Friend WithEvents bSetSTM As System.Windows.Forms.Button
    Friend WithEvents tbSTM As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents lStatus As System.Windows.Forms.Label
    Friend WithEvents tbStatus As System.Windows.Forms.TextBox
    Friend WithEvents bSetStatus As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents tbSiteNo As System.Windows.Forms.TextBox
    Friend WithEvents tbCipherNo As System.Windows.Forms.TextBox
    Friend WithEvents tbDirection As System.Windows.Forms.TextBox
    Friend WithEvents tbType As System.Windows.Forms.TextBox
    Friend WithEvents tbText1 As System.Windows.Forms.TextBox
    Friend WithEvents tbText2 As System.Windows.Forms.TextBox
    Friend WithEvents tbText3 As System.Windows.Forms.TextBox
    Friend WithEvents tbText4 As System.Windows.Forms.TextBox
    Friend WithEvents tbText5 As System.Windows.Forms.TextBox
    Friend WithEvents tbNum1 As System.Windows.Forms.TextBox
    Friend WithEvents tbNum2 As System.Windows.Forms.TextBox
    Friend WithEvents tbNum3 As System.Windows.Forms.TextBox
    Friend WithEvents tbNum4 As System.Windows.Forms.TextBox
    Friend WithEvents tbNum5 As System.Windows.Forms.TextBox
    Friend WithEvents dtpDate2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDate1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDate3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDate4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDate5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbCity As System.Windows.Forms.Label
    Friend WithEvents tbCity As System.Windows.Forms.TextBox
    Friend WithEvents tbAddress As System.Windows.Forms.TextBox
    Friend WithEvents lbAddress As System.Windows.Forms.Label
    Friend WithEvents lbFloors As System.Windows.Forms.Label
    Friend WithEvents tbFloors As System.Windows.Forms.TextBox
    Friend WithEvents tbStages As System.Windows.Forms.TextBox
    Friend WithEvents tbLandArea As System.Windows.Forms.TextBox
    Friend WithEvents tbTotalArea As System.Windows.Forms.TextBox
    Friend WithEvents lbStages As System.Windows.Forms.Label
    Friend WithEvents lbLandArea As System.Windows.Forms.Label
    Friend WithEvents lbTotalArea As System.Windows.Forms.Label
    Friend WithEvents lbCommercialArea As System.Windows.Forms.Label
    Friend WithEvents tbCommercialArea As System.Windows.Forms.TextBox
    Friend WithEvents lbPlannedFinish As System.Windows.Forms.Label
    Friend WithEvents lbPlannedCost As System.Windows.Forms.Label
    Friend WithEvents tbPlannedCost As System.Windows.Forms.TextBox
    Friend WithEvents lbSiteManager As System.Windows.Forms.Label
    Friend WithEvents tbSiteManager As System.Windows.Forms.TextBox
    Friend WithEvents lbAdministrator As System.Windows.Forms.Label
    Friend WithEvents tbAdministrator As System.Windows.Forms.TextBox
    Friend WithEvents lbEngineerQA As System.Windows.Forms.Label
    Friend WithEvents tbEngineerQA As System.Windows.Forms.TextBox
    Friend WithEvents lbAccountant As System.Windows.Forms.Label
    Friend WithEvents lbCostManager As System.Windows.Forms.Label
    Friend WithEvents lbLawyer As System.Windows.Forms.Label
    Friend WithEvents lbScheduler As System.Windows.Forms.Label
    Friend WithEvents lbSalesManager As System.Windows.Forms.Label
    Friend WithEvents lbFinancier As System.Windows.Forms.Label
    Friend WithEvents lbGIP As System.Windows.Forms.Label
    Friend WithEvents lbGIPZB As System.Windows.Forms.Label
    Friend WithEvents tbAccountant As System.Windows.Forms.TextBox
    Friend WithEvents tbCostManager As System.Windows.Forms.TextBox
    Friend WithEvents tbLawyer As System.Windows.Forms.TextBox
    Friend WithEvents tbScheduler As System.Windows.Forms.TextBox
    Friend WithEvents tbSalesManager As System.Windows.Forms.TextBox
    Friend WithEvents tbFinancier As System.Windows.Forms.TextBox
    Friend WithEvents tbGIP As System.Windows.Forms.TextBox
    Friend WithEvents tbGIPZB As System.Windows.Forms.TextBox
    Friend WithEvents DatePickerPlannedFinish As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbCustomer As System.Windows.Forms.Label
    Friend WithEvents lbPhase As System.Windows.Forms.Label
    Friend WithEvents tbCustomer As System.Windows.Forms.TextBox
    Friend WithEvents tbPhase As System.Windows.Forms.TextBox
End Class

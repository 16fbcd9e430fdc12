' Declares the controls and form-level state of a settings window, as one part of a
' designer-generated partial class. The controls fall into groups: custom-field text boxes, a
' SkyDrive panel with credentials and a folder picker, and a settings-management panel with a
' list, selectors and upload, download and delete buttons. Besides the designer controls, the
' class keeps two custom panel instances, three scope labels, a settings object and a reference to
' the currently selected panel.
Imports Microsoft.ProjectServer.Client

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class TPSettings
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class bind to each control's events through a Handles
    ''' clause, and Friend makes the controls reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents cfDeliverableType As System.Windows.Forms.TextBox
    Friend WithEvents cfDeliverableGuid As System.Windows.Forms.TextBox
    Friend WithEvents passedFields As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents cfChangedTask As System.Windows.Forms.TextBox
    Friend WithEvents cfShortCode As System.Windows.Forms.TextBox
    Friend WithEvents cfFullCode As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel_Ex_Sky As System.Windows.Forms.Panel
    Friend WithEvents skyDriveGroup As System.Windows.Forms.GroupBox
    Friend WithEvents skyDrivePasswordLabel As System.Windows.Forms.Label
    Friend WithEvents skyDriveUserLabel As System.Windows.Forms.Label
    Friend WithEvents sdPassword As System.Windows.Forms.TextBox
    Friend WithEvents sdUser As System.Windows.Forms.TextBox
    Friend WithEvents sdFolderPath As System.Windows.Forms.TextBox
    Friend WithEvents sdChooseFolder As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents sdReadyForImportRestr As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_Ex_Sharepoint As System.Windows.Forms.Panel
    ''' <summary>
    ''' Kept as a field rather than created per use, so one dialog instance lasts as long as the
    ''' form.
    ''' </summary>
    Friend WithEvents SyncFolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents OwnerClnm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel_SettingsManage As System.Windows.Forms.Panel
    Friend WithEvents Settings_List As System.Windows.Forms.ListView
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents select_settings As System.Windows.Forms.ComboBox
    Friend WithEvents upload_settings As System.Windows.Forms.Button
    Friend WithEvents download_settings As System.Windows.Forms.Button
    Friend WithEvents delete_settings As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents UseWebService As System.Windows.Forms.CheckBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents select_org As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents user_name As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents bTemplateManager As System.Windows.Forms.Button
    Friend WithEvents bUpdateVersion As System.Windows.Forms.Button
    Friend WithEvents bViewVersions As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level makes these private fields. They lack WithEvents, so their events need
    ''' AddHandler rather than Handles, and each starts as Nothing until assigned.
    ''' </summary>
    Dim Panel_RB As RBMSettingsPanel
    Dim Panel_Proxy As ProxyControl
    ''' <summary>
    ''' Russian display labels naming the user, organization and project settings scopes.
    ''' </summary>
    Private Const UserSettings = "Пользователя"
    Private Const OrgSettings = "Организации"
    Private Const ProjSettings = "Проекта"

    ''' <summary>
    ''' Starts as Nothing until some method assigns it.
    ''' </summary>
    Private settingsSaver As AppSettings

    ''' <summary>
    ''' Typed as the base Control so it can point at any panel, built-in or custom.
    ''' </summary>
    Private selectedPanel As Control

End Class

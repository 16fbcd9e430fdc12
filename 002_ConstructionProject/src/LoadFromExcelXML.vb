Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Web
Imports System.Xml
Imports Microsoft.Office.Interop.MSProject
Imports Microsoft.Office.Interop
Imports ConstructionProject.ExcelDocument
Imports ConstructionProject.ConstructionProjectMain
Imports System.Security.Cryptography

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class LoadFromExcelXML
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' MyBase.Dispose sits in Finally so the form and its controls are still released if
        ' disposing the component container throws.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects must not be touched. components stays Nothing if the designer added no
            ' non-control components.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container also disposes every component registered in it.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoadFromExcelXML))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanelWithButtons = New System.Windows.Forms.TableLayoutPanel()
        Me.Worksheet = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.worksheetName = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SchemaName = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.selectFilePathButton = New System.Windows.Forms.Button()
        Me.IDArea = New System.Windows.Forms.TextBox()
        Me.filePath = New System.Windows.Forms.TextBox()
        Me.selectIDAreaButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.headersToLoadArea = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.selectHeadersToLoadAreaButton = New System.Windows.Forms.Button()
        Me.selectHeadersAreaButton = New System.Windows.Forms.Button()
        Me.headersArea = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.selectedFields = New System.Windows.Forms.DataGridView()
        Me.selectedFields_ID = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.selectedFields_ToLoad = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.selectedFields_FieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.selectedFields_rIdx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.selectedFields_cIdx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.selectFieldsButton = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.fileInfo = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.bOpenInExcel = New System.Windows.Forms.Button()
        Me.loadingProgressBar = New System.Windows.Forms.ProgressBar()
        Me.bOpenFolder = New System.Windows.Forms.Button()
        Me.loadGridBackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.TableLayoutPanelWithButtons.SuspendLayout()
        CType(Me.Worksheet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.selectedFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.Name = "OK_Button"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'TableLayoutPanelWithButtons
        '
        resources.ApplyResources(Me.TableLayoutPanelWithButtons, "TableLayoutPanelWithButtons")
        Me.TableLayoutPanelWithButtons.Controls.Add(Me.Worksheet, 0, 1)
        Me.TableLayoutPanelWithButtons.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanelWithButtons.Controls.Add(Me.TableLayoutPanel3, 1, 1)
        Me.TableLayoutPanelWithButtons.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanelWithButtons.Controls.Add(Me.TableLayoutPanel4, 0, 2)
        Me.TableLayoutPanelWithButtons.Name = "TableLayoutPanelWithButtons"
        '
        'Worksheet
        '
        Me.Worksheet.AllowUserToAddRows = False
        Me.Worksheet.AllowUserToDeleteRows = False
        Me.Worksheet.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.Worksheet, "Worksheet")
        Me.Worksheet.Name = "Worksheet"
        Me.Worksheet.ReadOnly = True
        Me.Worksheet.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.worksheetName)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.SchemaName)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.selectFilePathButton)
        Me.Panel1.Controls.Add(Me.IDArea)
        Me.Panel1.Controls.Add(Me.filePath)
        Me.Panel1.Controls.Add(Me.selectIDAreaButton)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.headersToLoadArea)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.selectHeadersToLoadAreaButton)
        Me.Panel1.Controls.Add(Me.selectHeadersAreaButton)
        Me.Panel1.Controls.Add(Me.headersArea)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'worksheetName
        '
        Me.worksheetName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.worksheetName.FormattingEnabled = True
        resources.ApplyResources(Me.worksheetName, "worksheetName")
        Me.worksheetName.Name = "worksheetName"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'SchemaName
        '
        Me.SchemaName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SchemaName.FormattingEnabled = True
        resources.ApplyResources(Me.SchemaName, "SchemaName")
        Me.SchemaName.Name = "SchemaName"
        Me.SchemaName.Sorted = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'selectFilePathButton
        '
        resources.ApplyResources(Me.selectFilePathButton, "selectFilePathButton")
        Me.selectFilePathButton.Name = "selectFilePathButton"
        Me.selectFilePathButton.UseVisualStyleBackColor = True
        '
        'IDArea
        '
        resources.ApplyResources(Me.IDArea, "IDArea")
        Me.IDArea.Name = "IDArea"
        Me.IDArea.ReadOnly = True
        '
        'filePath
        '
        resources.ApplyResources(Me.filePath, "filePath")
        Me.filePath.Name = "filePath"
        '
        'selectIDAreaButton
        '
        resources.ApplyResources(Me.selectIDAreaButton, "selectIDAreaButton")
        Me.selectIDAreaButton.Name = "selectIDAreaButton"
        Me.selectIDAreaButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'headersToLoadArea
        '
        resources.ApplyResources(Me.headersToLoadArea, "headersToLoadArea")
        Me.headersToLoadArea.Name = "headersToLoadArea"
        Me.headersToLoadArea.ReadOnly = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'selectHeadersToLoadAreaButton
        '
        resources.ApplyResources(Me.selectHeadersToLoadAreaButton, "selectHeadersToLoadAreaButton")
        Me.selectHeadersToLoadAreaButton.Name = "selectHeadersToLoadAreaButton"
        Me.selectHeadersToLoadAreaButton.UseVisualStyleBackColor = True
        '
        'selectHeadersAreaButton
        '
        resources.ApplyResources(Me.selectHeadersAreaButton, "selectHeadersAreaButton")
        Me.selectHeadersAreaButton.Name = "selectHeadersAreaButton"
        Me.selectHeadersAreaButton.UseVisualStyleBackColor = True
        '
        'headersArea
        '
        resources.ApplyResources(Me.headersArea, "headersArea")
        Me.headersArea.Name = "headersArea"
        Me.headersArea.ReadOnly = True
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.selectedFields, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.selectFieldsButton, 0, 1)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'selectedFields
        '
        Me.selectedFields.AllowUserToAddRows = False
        Me.selectedFields.AllowUserToDeleteRows = False
        Me.selectedFields.AllowUserToResizeColumns = False
        Me.selectedFields.AllowUserToResizeRows = False
        Me.selectedFields.BackgroundColor = System.Drawing.Color.White
        Me.selectedFields.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.selectedFields.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.selectedFields.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.selectedFields_ID, Me.selectedFields_ToLoad, Me.selectedFields_FieldName, Me.selectedFields_rIdx, Me.selectedFields_cIdx})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.selectedFields.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.selectedFields, "selectedFields")
        Me.selectedFields.Name = "selectedFields"
        Me.selectedFields.RowHeadersVisible = False
        '
        'selectedFields_ID
        '
        resources.ApplyResources(Me.selectedFields_ID, "selectedFields_ID")
        Me.selectedFields_ID.Name = "selectedFields_ID"
        '
        'selectedFields_ToLoad
        '
        resources.ApplyResources(Me.selectedFields_ToLoad, "selectedFields_ToLoad")
        Me.selectedFields_ToLoad.Name = "selectedFields_ToLoad"
        '
        'selectedFields_FieldName
        '
        resources.ApplyResources(Me.selectedFields_FieldName, "selectedFields_FieldName")
        Me.selectedFields_FieldName.Name = "selectedFields_FieldName"
        Me.selectedFields_FieldName.ReadOnly = True
        Me.selectedFields_FieldName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.selectedFields_FieldName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'selectedFields_rIdx
        '
        resources.ApplyResources(Me.selectedFields_rIdx, "selectedFields_rIdx")
        Me.selectedFields_rIdx.Name = "selectedFields_rIdx"
        Me.selectedFields_rIdx.ReadOnly = True
        '
        'selectedFields_cIdx
        '
        resources.ApplyResources(Me.selectedFields_cIdx, "selectedFields_cIdx")
        Me.selectedFields_cIdx.Name = "selectedFields_cIdx"
        Me.selectedFields_cIdx.ReadOnly = True
        '
        'selectFieldsButton
        '
        resources.ApplyResources(Me.selectFieldsButton, "selectFieldsButton")
        Me.selectFieldsButton.Name = "selectFieldsButton"
        Me.selectFieldsButton.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.fileInfo)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'fileInfo
        '
        resources.ApplyResources(Me.fileInfo, "fileInfo")
        Me.fileInfo.Name = "fileInfo"
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.bOpenInExcel, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.OK_Button, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Cancel_Button, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.loadingProgressBar, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.bOpenFolder, 1, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'bOpenInExcel
        '
        resources.ApplyResources(Me.bOpenInExcel, "bOpenInExcel")
        Me.bOpenInExcel.Name = "bOpenInExcel"
        Me.bOpenInExcel.UseVisualStyleBackColor = True
        '
        'loadingProgressBar
        '
        Me.loadingProgressBar.ForeColor = System.Drawing.Color.SpringGreen
        resources.ApplyResources(Me.loadingProgressBar, "loadingProgressBar")
        Me.loadingProgressBar.Name = "loadingProgressBar"
        Me.loadingProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'bOpenFolder
        '
        resources.ApplyResources(Me.bOpenFolder, "bOpenFolder")
        Me.bOpenFolder.Name = "bOpenFolder"
        Me.bOpenFolder.UseVisualStyleBackColor = True
        '
        'loadGridBackgroundWorker
        '
        Me.loadGridBackgroundWorker.WorkerReportsProgress = True
        Me.loadGridBackgroundWorker.WorkerSupportsCancellation = True
        '
        'LoadFromExcelXML
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.TableLayoutPanelWithButtons)
        Me.KeyPreview = True
        Me.Name = "LoadFromExcelXML"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.TableLayoutPanelWithButtons.ResumeLayout(False)
        CType(Me.Worksheet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.selectedFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    ''' <summary>
    ''' OK_Button is the form's AcceptButton but has no DialogResult, so pressing it or Enter does
    ''' not close the dialog by itself.
    ''' </summary>
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    ''' <summary>
    ''' Cancel_Button is the CancelButton with DialogResult Cancel, so a click or Esc closes the
    ''' dialog and returns Cancel without any handler.
    ''' </summary>
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    ''' <summary>
    ''' This panel is the form's only direct child and holds the whole layout: Panel1 and Panel2 on
    ''' the top row, the Worksheet grid and TableLayoutPanel3 on the middle row, and
    ''' TableLayoutPanel4 in the first column of the bottom row.
    ''' </summary>
    Friend WithEvents TableLayoutPanelWithButtons As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' This grid is read-only and uses cell selection, so users can select ranges of cells but
    ''' cannot edit them.
    ''' </summary>
    Friend WithEvents Worksheet As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Panel1 holds the file path box, the schema and worksheet combo boxes, and the three area
    ''' text boxes, each with its select button.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents selectFilePathButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Unlike the three area boxes, filePath is not read-only, so the user can type a path as well
    ''' as set it through selectFilePathButton.
    ''' </summary>
    Friend WithEvents filePath As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' fileInfo is the only control in Panel2.
    ''' </summary>
    Friend WithEvents fileInfo As System.Windows.Forms.Label
    ''' <summary>
    ''' headersArea, headersToLoadArea and IDArea are read-only, so their text can change only from
    ''' code, never by typing.
    ''' </summary>
    Friend WithEvents headersArea As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents selectHeadersToLoadAreaButton As System.Windows.Forms.Button
    Friend WithEvents selectHeadersAreaButton As System.Windows.Forms.Button
    Friend WithEvents headersToLoadArea As System.Windows.Forms.TextBox
    Friend WithEvents selectIDAreaButton As System.Windows.Forms.Button
    Friend WithEvents IDArea As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The columns are ID, ToLoad, FieldName, rIdx and cIdx, in that order. FieldName, rIdx and
    ''' cIdx are read-only, so only the two check-box columns can be changed.
    ''' </summary>
    Friend WithEvents selectedFields As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Stacks the selectedFields grid in row 0 above selectFieldsButton in row 1.
    ''' </summary>
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents selectFieldsButton As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' InitializeComponent sets WorkerReportsProgress and WorkerSupportsCancellation to True. If
    ''' either is turned off, ReportProgress or CancelAsync throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents loadGridBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents loadingProgressBar As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' Sorted is True, so items show in alphabetical order whatever order they are added in, and
    ''' SelectedIndex refers to the sorted position; DropDownList allows only listed items.
    ''' </summary>
    Friend WithEvents SchemaName As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' worksheetName is a DropDownList but is not sorted, so its items keep the order in which they
    ''' are added.
    ''' </summary>
    Friend WithEvents worksheetName As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents selectedFields_ID As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents selectedFields_ToLoad As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents selectedFields_FieldName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents selectedFields_rIdx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents selectedFields_cIdx As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Columns 0 to 4 hold, in order, the progress bar, bOpenFolder, bOpenInExcel, OK_Button and
    ''' Cancel_Button.
    ''' </summary>
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents bOpenInExcel As System.Windows.Forms.Button
    Friend WithEvents bOpenFolder As System.Windows.Forms.Button

    ''' <summary>
    ''' Created empty with the form; because the field is Public, other code may also replace it.
    ''' </summary>
    Public FormulasFromTemplate As New Dictionary(Of String, Dictionary(Of String, String))
    Private _logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
    ''' <summary>
    ''' With no As clause a field is typed Object, since local type inference does not apply to
    ''' fields.
    ''' </summary>
    Private _modName = My.Resources.strings.GL_mod_forms
    Private _fieldsDictionary As New Dictionary(Of String, PjField)
    Private _keyFields As New List(Of PjField)
    Private _taskResExKeyList As New List(Of TaskResourceExcelKeys)
    ''' <summary>
    ''' vbCr is the single carriage-return character.
    ''' </summary>
    Private Const ForbiddenSymbol As String = vbCr

    Private _dataBeginRow As Integer
    Private _dataEndRow As Integer
#Region "For verification of data in excel"

    Private _mppKeys As New List(Of String)
    ''' <summary>
    ''' A List rather than a Dictionary, so the same Task may appear in more than one pair.
    ''' </summary>
    Private _spaceCountList As New List(Of KeyValuePair(Of Microsoft.Office.Interop.MSProject.Task, Integer))
    Private _newTaskKeys As New List(Of String)
    Private _newTaskNamesRange As NamedRange
    Private _taskNamesLocalRange As NamedRange
    Private _syncCodeNamedRange As NamedRange
    Private _excelSheet As XSheet
#End Region
    Public LoadType As ExcelLoadType
    Private _baseHeaders As New List(Of Integer)
    Private _receiverHeaders As New List(Of Integer)

    Private _assignResColumnIdx As Integer
    Private _OverrunColumnIdx As Integer
    Private _RemainWorkColumnIdx As Integer

    Private _selectedFieldsDictionary As New Dictionary(Of Integer, DataGridViewRow)


    ''' <summary>
    ''' Each of the five CellsArea fields is given its own color, so no two share one.
    ''' </summary>
    Private _headers As New CellsArea(Color.LightSkyBlue)
    Private _headersToLoad As New CellsArea(Color.LightGreen)
    Private _resourceColumns As New CellsArea(Color.Khaki)
    Private _keyColumns As New CellsArea(Color.Orange)
    Private _keyResColumns As New CellsArea(Color.Plum)

    ''' <summary>
    ''' The values are untyped ArrayLists, so their items come back as Object and readers must cast
    ''' them.
    ''' </summary>
    Private _tsdPlanDic As New Dictionary(Of Integer, ArrayList)
    Private _tsdFactDic As New Dictionary(Of Integer, ArrayList)
    Private _tsdCommentsDic As New Dictionary(Of Integer, ArrayList)
    Private _resColumnUidDic As New Dictionary(Of Integer, Integer)

    Public GantResUID As Integer

    ''' <summary>
    ''' Also an ArrayList, so its items are held as Object.
    ''' </summary>
    Private _tsdDates As New ArrayList
    ''' <summary>
    ''' Keyed by DateTime, so two intervals with the same key cannot both be stored; calling Add
    ''' with an existing key throws ArgumentException.
    ''' </summary>
    Private _invalidIntervals As New Dictionary(Of DateTime, DateTime)

    Private _showPreview As Boolean
    Private _boundToProject As Boolean
    Private _projectName As String
    Private _pjFolder As String
    Private _pathReal As String

    Private _fieldSchemaDictionary As New Dictionary(Of String, String)
    ''' <summary>
    ''' Public and starts as False until code sets it.
    ''' </summary>
    Public LoadedWithErrors As Boolean


    ''' <summary>
    ''' At class level, Dim declares Private fields.
    ''' </summary>
    Dim xschema As New XmlDocument
    ''' <summary>
    ''' Unlike xschema, doc is not created here and stays Nothing until something assigns it.
    ''' </summary>
    Dim doc As XmlDocument
    ''' <summary>
    ''' ready starts as False and preload starts as 0, the defaults for their types.
    ''' </summary>
    Dim ready As Boolean
    Dim preload As Integer
End Class

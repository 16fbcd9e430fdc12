' Declares the fields of a Windows Forms form class: a group of radio buttons, several check
' boxes, two data grid views with typed columns, and buttons, plus two XML fields. Each control is
' declared WithEvents, so any method in the class with a Handles clause naming it is bound to its
' events. The Partial keyword merges these declarations with any other declarations of
' CreateExcelSchema into a single class.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Xml
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CreateExcelSchema
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gb1FIlterFileds As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' If one of these fields is assigned a new control instance, Visual Basic unhooks
    ''' Handles-bound handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents fieldType_Work As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Text As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Start As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Percent As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_OutlineCode As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Other As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Number As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Notes As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Flag As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Finish As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Duration As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Date As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Cost As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_All As System.Windows.Forms.RadioButton
    Friend WithEvents cbTimeVisible As System.Windows.Forms.CheckBox
    Friend WithEvents showROFields As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents selectedFieldsGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' These column fields let code reach selectedFieldsGridView's columns by name rather than by
    ''' index, so reordering columns does not change which column each field refers to.
    ''' </summary>
    Friend WithEvents Ord As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A combo box column cell whose value is not among the column's items makes the DataGridView
    ''' raise its DataError event when the cell is displayed.
    ''' </summary>
    Friend WithEvents SummaryRow As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colDistribution As System.Windows.Forms.DataGridViewComboBoxColumn
    ''' <summary>
    ''' Check box cells can hold Nothing, for example on a new row, so code reading them should not
    ''' assume a Boolean value.
    ''' </summary>
    Friend WithEvents colReplicate As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Accumulative As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents selectedFieldToLoad As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Formula As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FieldAlias As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents selectedFieldLocalName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents selectedFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents addFieldButton As System.Windows.Forms.Button
    Friend WithEvents removeFieldButton As System.Windows.Forms.Button
    Friend WithEvents gbSynchMode As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents loadNew As System.Windows.Forms.CheckBox
    Friend WithEvents UpButton As System.Windows.Forms.Button
    Friend WithEvents bFormulaEditor As System.Windows.Forms.Button
    Friend WithEvents DownButton As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents fieldsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FieldName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocalFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DisplayName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btOpenPeriods As System.Windows.Forms.Button

    ''' <summary>
    ''' No initializer, so this stays Nothing until assigned, and member access on it before then
    ''' throws NullReferenceException.
    ''' </summary>
    Private _schema As XmlNode
    ''' <summary>
    ''' Created with each form instance and empty at first, so its DocumentElement is Nothing until
    ''' content is loaded or appended.
    ''' </summary>
    Private _xschema As New XmlDocument
End Class

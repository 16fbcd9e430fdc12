Namespace XLSTableAdapters

    ''' <summary>
    ''' Holds the table adapters of the XLS dataset for a form, with the order in which an update
    ''' would apply inserts, updates and deletes.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.ComponentModel.ToolboxItem(True)>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property xls_Metadata_TableTableAdapter As xls_Metadata_TableTableAdapter
        Public Property xls_LinksTableAdapter As xls_LinksTableAdapter
        Public Property xls_Metadata_FieldsTableAdapter As xls_Metadata_FieldsTableAdapter
        Public Property xls_Links_FieldsTableAdapter As xls_Links_FieldsTableAdapter
        Public Property xls_PeriodTableAdapter As xls_PeriodTableAdapter
    End Class

End Namespace

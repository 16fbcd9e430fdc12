Option Strict Off
Option Explicit On

Namespace ResourceWS
Partial Public Class ResourceDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ResourcesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_TIMESHEET_MGR_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_TIMESHEET_MGR_UID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_DEF_ASSN_OWNERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_DEF_ASSN_OWNER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_HIRE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_HIRE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_TERMINATION_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_TERMINATION_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_IS_TEAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_IS_TEAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_COST_CENTERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_COST_CENTER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_NOTES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BaseCalendarUniqueIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCalendarUniqueId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CREATED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MOD_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOD_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ResourcesRow
            Get
                Return CType(Me.Rows(index),ResourcesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddResourcesRow(ByVal row As ResourcesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddResourcesRow( _
                    ByVal RES_UID As System.Guid,  _
                    ByVal RES_ID As Integer,  _
                    ByVal RES_TYPE As Integer,  _
                    ByVal RES_HAS_NOTES As Boolean,  _
                    ByVal RES_CAN_LEVEL As Boolean,  _
                    ByVal RES_ACCRUE_AT As Short,  _
                    ByVal RES_BOOKING_TYPE As Integer,  _
                    ByVal RES_NAME As String,  _
                    ByVal RES_INITIALS As String,  _
                    ByVal RES_PHONETICS As String,  _
                    ByVal RES_MATERIAL_LABEL As String,  _
                    ByVal RES_RTF_NOTES() As Byte,  _
                    ByVal WRES_ACCOUNT As String,  _
                    ByVal RES_IS_WINDOWS_USER As Boolean,  _
                    ByVal WRES_EMAIL As String,  _
                    ByVal WRES_EMAIL_LANGUAGE As Integer,  _
                    ByVal RES_CHECKOUTBY As System.Guid,  _
                    ByVal RES_CHECKOUTDATE As Date,  _
                    ByVal RES_HYPERLINK_FRIENDLY_NAME As String,  _
                    ByVal RES_HYPERLINK_ADDRESS As String,  _
                    ByVal RES_HYPERLINK_SUB_ADDRESS As String,  _
                    ByVal RES_CODE As String,  _
                    ByVal RES_GROUP As String,  _
                    ByVal RES_EXTERNAL_ID As String,  _
                    ByVal RES_TIMESHEET_MGR_UID As System.Guid,  _
                    ByVal RES_DEF_ASSN_OWNER As System.Guid,  _
                    ByVal RES_HIRE_DATE As Date,  _
                    ByVal RES_TERMINATION_DATE As Date,  _
                    ByVal RES_IS_TEAM As Boolean,  _
                    ByVal RES_COST_CENTER As String,  _
                    ByVal RES_NOTES As String,  _
                    ByVal BaseCalendarUniqueId As System.Guid,  _
                    ByVal CREATED_DATE As Date,  _
                    ByVal MOD_DATE As Date) As ResourcesRow
            Dim rowResourcesRow As ResourcesRow = CType(Me.NewRow,ResourcesRow)
            Dim columnValuesArray() As Object = New Object() {RES_UID, RES_ID, RES_TYPE, RES_HAS_NOTES, RES_CAN_LEVEL, RES_ACCRUE_AT, RES_BOOKING_TYPE, RES_NAME, RES_INITIALS, RES_PHONETICS, RES_MATERIAL_LABEL, RES_RTF_NOTES, WRES_ACCOUNT, RES_IS_WINDOWS_USER, WRES_EMAIL, WRES_EMAIL_LANGUAGE, RES_CHECKOUTBY, RES_CHECKOUTDATE, RES_HYPERLINK_FRIENDLY_NAME, RES_HYPERLINK_ADDRESS, RES_HYPERLINK_SUB_ADDRESS, RES_CODE, RES_GROUP, RES_EXTERNAL_ID, RES_TIMESHEET_MGR_UID, RES_DEF_ASSN_OWNER, RES_HIRE_DATE, RES_TERMINATION_DATE, RES_IS_TEAM, RES_COST_CENTER, RES_NOTES, BaseCalendarUniqueId, CREATED_DATE, MOD_DATE}
            rowResourcesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowResourcesRow)
            Return rowResourcesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRES_UID(ByVal RES_UID As System.Guid) As ResourcesRow
            Return CType(Me.Rows.Find(New Object() {RES_UID}),ResourcesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ResourcesDataTable = CType(MyBase.Clone,ResourcesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ResourcesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRES_UID = MyBase.Columns("RES_UID")
            Me.columnRES_ID = MyBase.Columns("RES_ID")
            Me.columnRES_TYPE = MyBase.Columns("RES_TYPE")
            Me.columnRES_HAS_NOTES = MyBase.Columns("RES_HAS_NOTES")
            Me.columnRES_CAN_LEVEL = MyBase.Columns("RES_CAN_LEVEL")
            Me.columnRES_ACCRUE_AT = MyBase.Columns("RES_ACCRUE_AT")
            Me.columnRES_BOOKING_TYPE = MyBase.Columns("RES_BOOKING_TYPE")
            Me.columnRES_NAME = MyBase.Columns("RES_NAME")
            Me.columnRES_INITIALS = MyBase.Columns("RES_INITIALS")
            Me.columnRES_PHONETICS = MyBase.Columns("RES_PHONETICS")
            Me.columnRES_MATERIAL_LABEL = MyBase.Columns("RES_MATERIAL_LABEL")
            Me.columnRES_RTF_NOTES = MyBase.Columns("RES_RTF_NOTES")
            Me.columnWRES_ACCOUNT = MyBase.Columns("WRES_ACCOUNT")
            Me.columnRES_IS_WINDOWS_USER = MyBase.Columns("RES_IS_WINDOWS_USER")
            Me.columnWRES_EMAIL = MyBase.Columns("WRES_EMAIL")
            Me.columnWRES_EMAIL_LANGUAGE = MyBase.Columns("WRES_EMAIL_LANGUAGE")
            Me.columnRES_CHECKOUTBY = MyBase.Columns("RES_CHECKOUTBY")
            Me.columnRES_CHECKOUTDATE = MyBase.Columns("RES_CHECKOUTDATE")
            Me.columnRES_HYPERLINK_FRIENDLY_NAME = MyBase.Columns("RES_HYPERLINK_FRIENDLY_NAME")
            Me.columnRES_HYPERLINK_ADDRESS = MyBase.Columns("RES_HYPERLINK_ADDRESS")
            Me.columnRES_HYPERLINK_SUB_ADDRESS = MyBase.Columns("RES_HYPERLINK_SUB_ADDRESS")
            Me.columnRES_CODE = MyBase.Columns("RES_CODE")
            Me.columnRES_GROUP = MyBase.Columns("RES_GROUP")
            Me.columnRES_EXTERNAL_ID = MyBase.Columns("RES_EXTERNAL_ID")
            Me.columnRES_TIMESHEET_MGR_UID = MyBase.Columns("RES_TIMESHEET_MGR_UID")
            Me.columnRES_DEF_ASSN_OWNER = MyBase.Columns("RES_DEF_ASSN_OWNER")
            Me.columnRES_HIRE_DATE = MyBase.Columns("RES_HIRE_DATE")
            Me.columnRES_TERMINATION_DATE = MyBase.Columns("RES_TERMINATION_DATE")
            Me.columnRES_IS_TEAM = MyBase.Columns("RES_IS_TEAM")
            Me.columnRES_COST_CENTER = MyBase.Columns("RES_COST_CENTER")
            Me.columnRES_NOTES = MyBase.Columns("RES_NOTES")
            Me.columnBaseCalendarUniqueId = MyBase.Columns("BaseCalendarUniqueId")
            Me.columnCREATED_DATE = MyBase.Columns("CREATED_DATE")
            Me.columnMOD_DATE = MyBase.Columns("MOD_DATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRES_UID = New Global.System.Data.DataColumn("RES_UID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_UID)
            Me.columnRES_ID = New Global.System.Data.DataColumn("RES_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_ID)
            Me.columnRES_TYPE = New Global.System.Data.DataColumn("RES_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_TYPE)
            Me.columnRES_HAS_NOTES = New Global.System.Data.DataColumn("RES_HAS_NOTES", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_HAS_NOTES)
            Me.columnRES_CAN_LEVEL = New Global.System.Data.DataColumn("RES_CAN_LEVEL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_CAN_LEVEL)
            Me.columnRES_ACCRUE_AT = New Global.System.Data.DataColumn("RES_ACCRUE_AT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_ACCRUE_AT)
            Me.columnRES_BOOKING_TYPE = New Global.System.Data.DataColumn("RES_BOOKING_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_BOOKING_TYPE)
            Me.columnRES_NAME = New Global.System.Data.DataColumn("RES_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_NAME)
            Me.columnRES_INITIALS = New Global.System.Data.DataColumn("RES_INITIALS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_INITIALS)
            Me.columnRES_PHONETICS = New Global.System.Data.DataColumn("RES_PHONETICS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_PHONETICS)
            Me.columnRES_MATERIAL_LABEL = New Global.System.Data.DataColumn("RES_MATERIAL_LABEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_MATERIAL_LABEL)
            Me.columnRES_RTF_NOTES = New Global.System.Data.DataColumn("RES_RTF_NOTES", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_RTF_NOTES)
            Me.columnWRES_ACCOUNT = New Global.System.Data.DataColumn("WRES_ACCOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWRES_ACCOUNT)
            Me.columnRES_IS_WINDOWS_USER = New Global.System.Data.DataColumn("RES_IS_WINDOWS_USER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_IS_WINDOWS_USER)
            Me.columnWRES_EMAIL = New Global.System.Data.DataColumn("WRES_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWRES_EMAIL)
            Me.columnWRES_EMAIL_LANGUAGE = New Global.System.Data.DataColumn("WRES_EMAIL_LANGUAGE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWRES_EMAIL_LANGUAGE)
            Me.columnRES_CHECKOUTBY = New Global.System.Data.DataColumn("RES_CHECKOUTBY", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_CHECKOUTBY)
            Me.columnRES_CHECKOUTDATE = New Global.System.Data.DataColumn("RES_CHECKOUTDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_CHECKOUTDATE)
            Me.columnRES_HYPERLINK_FRIENDLY_NAME = New Global.System.Data.DataColumn("RES_HYPERLINK_FRIENDLY_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_HYPERLINK_FRIENDLY_NAME)
            Me.columnRES_HYPERLINK_ADDRESS = New Global.System.Data.DataColumn("RES_HYPERLINK_ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_HYPERLINK_ADDRESS)
            Me.columnRES_HYPERLINK_SUB_ADDRESS = New Global.System.Data.DataColumn("RES_HYPERLINK_SUB_ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_HYPERLINK_SUB_ADDRESS)
            Me.columnRES_CODE = New Global.System.Data.DataColumn("RES_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_CODE)
            Me.columnRES_GROUP = New Global.System.Data.DataColumn("RES_GROUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_GROUP)
            Me.columnRES_EXTERNAL_ID = New Global.System.Data.DataColumn("RES_EXTERNAL_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_EXTERNAL_ID)
            Me.columnRES_TIMESHEET_MGR_UID = New Global.System.Data.DataColumn("RES_TIMESHEET_MGR_UID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_TIMESHEET_MGR_UID)
            Me.columnRES_DEF_ASSN_OWNER = New Global.System.Data.DataColumn("RES_DEF_ASSN_OWNER", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_DEF_ASSN_OWNER)
            Me.columnRES_HIRE_DATE = New Global.System.Data.DataColumn("RES_HIRE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_HIRE_DATE)
            Me.columnRES_TERMINATION_DATE = New Global.System.Data.DataColumn("RES_TERMINATION_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_TERMINATION_DATE)
            Me.columnRES_IS_TEAM = New Global.System.Data.DataColumn("RES_IS_TEAM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_IS_TEAM)
            Me.columnRES_COST_CENTER = New Global.System.Data.DataColumn("RES_COST_CENTER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_COST_CENTER)
            Me.columnRES_NOTES = New Global.System.Data.DataColumn("RES_NOTES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_NOTES)
            Me.columnBaseCalendarUniqueId = New Global.System.Data.DataColumn("BaseCalendarUniqueId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCalendarUniqueId)
            Me.columnCREATED_DATE = New Global.System.Data.DataColumn("CREATED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREATED_DATE)
            Me.columnMOD_DATE = New Global.System.Data.DataColumn("MOD_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOD_DATE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ResourceDataSetKey1", New Global.System.Data.DataColumn() {Me.columnRES_UID}, true))
            Me.columnRES_UID.AllowDBNull = false
            Me.columnRES_UID.Unique = true
            Me.columnRES_ID.AllowDBNull = false
            Me.columnRES_ID.DefaultValue = CType(-1,Integer)
            Me.columnRES_TYPE.AllowDBNull = false
            Me.columnRES_TYPE.DefaultValue = CType(2,Integer)
            Me.columnRES_HAS_NOTES.DefaultValue = CType(false,Boolean)
            Me.columnRES_CAN_LEVEL.DefaultValue = CType(true,Boolean)
            Me.columnRES_NAME.AllowDBNull = false
            Me.columnWRES_ACCOUNT.ReadOnly = true
            Me.columnRES_IS_WINDOWS_USER.ReadOnly = true
            Me.columnRES_CHECKOUTBY.ReadOnly = true
            Me.columnRES_CHECKOUTDATE.ReadOnly = true
            Me.columnRES_IS_TEAM.DefaultValue = CType(false,Boolean)
            Me.columnCREATED_DATE.ReadOnly = true
            Me.columnMOD_DATE.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewResourcesRow() As ResourcesRow
            Return CType(Me.NewRow,ResourcesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ResourcesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ResourcesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ResourcesRowChanged(Me, New ResourcesRowChangeEvent(CType(e.Row,ResourcesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ResourcesRowChanging(Me, New ResourcesRowChangeEvent(CType(e.Row,ResourcesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ResourcesRowDeleted(Me, New ResourcesRowChangeEvent(CType(e.Row,ResourcesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ResourcesRowDeleting(Me, New ResourcesRowChangeEvent(CType(e.Row,ResourcesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveResourcesRow(ByVal row As ResourcesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ResourceDataSet = New ResourceDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ResourcesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ResourceCustomFieldsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCUSTOM_FIELD_UID As Global.System.Data.DataColumn
        
        Private columnRES_UID As Global.System.Data.DataColumn
        
        Private columnMD_PROP_UID As Global.System.Data.DataColumn
        
        Private columnFLAG_VALUE As Global.System.Data.DataColumn
        
        Private columnMD_PROP_ID As Global.System.Data.DataColumn
        
        Private columnMD_PROP_NAME As Global.System.Data.DataColumn
        
        Private columnTEXT_VALUE As Global.System.Data.DataColumn
        
        Private columnFIELD_TYPE_ENUM As Global.System.Data.DataColumn
        
        Private columnDATE_VALUE As Global.System.Data.DataColumn
        
        Private columnCODE_VALUE As Global.System.Data.DataColumn
        
        Private columnDUR_VALUE As Global.System.Data.DataColumn
        
        Private columnNUM_VALUE As Global.System.Data.DataColumn
        
        Private columnDUR_FMT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ResourceCustomFields"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
    End Class
    
End Class
End Namespace

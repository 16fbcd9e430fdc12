Namespace ResourceWS
Partial Public Class ResourceDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub CalendarExceptionsRowChangeEventHandler(ByVal sender As Object, ByVal e As CalendarExceptionsRowChangeEvent)
    
    Public Delegate Sub ResourceAvailabilitiesRowChangeEventHandler(ByVal sender As Object, ByVal e As ResourceAvailabilitiesRowChangeEvent)
    
    Public Delegate Sub ResourceCustomFieldsRowChangeEventHandler(ByVal sender As Object, ByVal e As ResourceCustomFieldsRowChangeEvent)
    
    Public Delegate Sub ResourceRatesRowChangeEventHandler(ByVal sender As Object, ByVal e As ResourceRatesRowChangeEvent)
    
    Public Delegate Sub ResourcesRowChangeEventHandler(ByVal sender As Object, ByVal e As ResourcesRowChangeEvent)
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CalendarExceptionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShift4FinishNull()
            Me(Me.tableCalendarExceptions.Shift4FinishColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShift5StartNull() As Boolean
            Return Me.IsNull(Me.tableCalendarExceptions.Shift5StartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShift5StartNull()
            Me(Me.tableCalendarExceptions.Shift5StartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShift5FinishNull() As Boolean
            Return Me.IsNull(Me.tableCalendarExceptions.Shift5FinishColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShift5FinishNull()
            Me(Me.tableCalendarExceptions.Shift5FinishColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecurrenceDaysNull() As Boolean
            Return Me.IsNull(Me.tableCalendarExceptions.RecurrenceDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecurrenceDaysNull()
            Me(Me.tableCalendarExceptions.RecurrenceDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecurrenceMonthDayNull() As Boolean
            Return Me.IsNull(Me.tableCalendarExceptions.RecurrenceMonthDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecurrenceMonthDayNull()
            Me(Me.tableCalendarExceptions.RecurrenceMonthDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecurrenceMonthNull() As Boolean
            Return Me.IsNull(Me.tableCalendarExceptions.RecurrenceMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecurrenceMonthNull()
            Me(Me.tableCalendarExceptions.RecurrenceMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecurrencePositionNull() As Boolean
            Return Me.IsNull(Me.tableCalendarExceptions.RecurrencePositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecurrencePositionNull()
            Me(Me.tableCalendarExceptions.RecurrencePositionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ResourceRatesRow
        Inherits Global.System.Data.DataRow
        
        Private tableResourceRates As ResourceRatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResourceRates = CType(Me.Table,ResourceRatesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableResourceRates.RES_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableResourceRates.RES_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_RATE_TABLE() As Integer
            Get
                Return CType(Me(Me.tableResourceRates.RES_RATE_TABLEColumn),Integer)
            End Get
            Set
                Me(Me.tableResourceRates.RES_RATE_TABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_RATE_EFFECTIVE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResourceRates.RES_RATE_EFFECTIVE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_RATE_EFFECTIVE_DATE' in table 'ResourceRates' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceRates.RES_RATE_EFFECTIVE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_STD_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableResourceRates.RES_STD_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_STD_RATE' in table 'ResourceRates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceRates.RES_STD_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_OVT_RATE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableResourceRates.RES_OVT_RATEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_OVT_RATE' in table 'ResourceRates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceRates.RES_OVT_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_COST_PER_USE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableResourceRates.RES_COST_PER_USEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_COST_PER_USE' in table 'ResourceRates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceRates.RES_COST_PER_USEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResourcesRow() As ResourcesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ResourcesResourceRates")),ResourcesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ResourcesResourceRates"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_RATE_EFFECTIVE_DATENull() As Boolean
            Return Me.IsNull(Me.tableResourceRates.RES_RATE_EFFECTIVE_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_RATE_EFFECTIVE_DATENull()
            Me(Me.tableResourceRates.RES_RATE_EFFECTIVE_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_STD_RATENull() As Boolean
            Return Me.IsNull(Me.tableResourceRates.RES_STD_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_STD_RATENull()
            Me(Me.tableResourceRates.RES_STD_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_OVT_RATENull() As Boolean
            Return Me.IsNull(Me.tableResourceRates.RES_OVT_RATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_OVT_RATENull()
            Me(Me.tableResourceRates.RES_OVT_RATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_COST_PER_USENull() As Boolean
            Return Me.IsNull(Me.tableResourceRates.RES_COST_PER_USEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_COST_PER_USENull()
            Me(Me.tableResourceRates.RES_COST_PER_USEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ResourceAvailabilitiesRow
        Inherits Global.System.Data.DataRow
        
        Private tableResourceAvailabilities As ResourceAvailabilitiesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResourceAvailabilities = CType(Me.Table,ResourceAvailabilitiesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableResourceAvailabilities.RES_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableResourceAvailabilities.RES_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_AVAIL_FROM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResourceAvailabilities.RES_AVAIL_FROMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_AVAIL_FROM' in table 'ResourceAvailabilities' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceAvailabilities.RES_AVAIL_FROMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_AVAIL_TO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResourceAvailabilities.RES_AVAIL_TOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_AVAIL_TO' in table 'ResourceAvailabilities' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceAvailabilities.RES_AVAIL_TOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_AVAIL_UNITS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableResourceAvailabilities.RES_AVAIL_UNITSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_AVAIL_UNITS' in table 'ResourceAvailabilities' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceAvailabilities.RES_AVAIL_UNITSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResourcesRow() As ResourcesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ResourcesResourceAvailabilities")),ResourcesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ResourcesResourceAvailabilities"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_AVAIL_FROMNull() As Boolean
            Return Me.IsNull(Me.tableResourceAvailabilities.RES_AVAIL_FROMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_AVAIL_FROMNull()
            Me(Me.tableResourceAvailabilities.RES_AVAIL_FROMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_AVAIL_TONull() As Boolean
            Return Me.IsNull(Me.tableResourceAvailabilities.RES_AVAIL_TOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_AVAIL_TONull()
            Me(Me.tableResourceAvailabilities.RES_AVAIL_TOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_AVAIL_UNITSNull() As Boolean
            Return Me.IsNull(Me.tableResourceAvailabilities.RES_AVAIL_UNITSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_AVAIL_UNITSNull()
            Me(Me.tableResourceAvailabilities.RES_AVAIL_UNITSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ResourcesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ResourcesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ResourcesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ResourcesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ResourceCustomFieldsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ResourceCustomFieldsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ResourceCustomFieldsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ResourceCustomFieldsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CalendarExceptionsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CalendarExceptionsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CalendarExceptionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CalendarExceptionsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ResourceRatesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ResourceRatesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ResourceRatesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ResourceRatesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ResourceAvailabilitiesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ResourceAvailabilitiesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ResourceAvailabilitiesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ResourceAvailabilitiesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace

Option Strict Off
Option Explicit On

Namespace ResourceWS
Partial Public Class ResourceDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ResourceCustomFieldsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CUSTOM_FIELD_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableResourceCustomFields.CUSTOM_FIELD_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableResourceCustomFields.CUSTOM_FIELD_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableResourceCustomFields.RES_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableResourceCustomFields.RES_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_UID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableResourceCustomFields.MD_PROP_UIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_UID' in table 'ResourceCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCustomFields.MD_PROP_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLAG_VALUE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableResourceCustomFields.FLAG_VALUEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FLAG_VALUE' in table 'ResourceCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCustomFields.FLAG_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableResourceCustomFields.MD_PROP_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_ID' in table 'ResourceCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCustomFields.MD_PROP_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MD_PROP_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableResourceCustomFields.MD_PROP_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MD_PROP_NAME' in table 'ResourceCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCustomFields.MD_PROP_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEXT_VALUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableResourceCustomFields.TEXT_VALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT_VALUE' in table 'ResourceCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCustomFields.TEXT_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIELD_TYPE_ENUM() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableResourceCustomFields.FIELD_TYPE_ENUMColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIELD_TYPE_ENUM' in table 'ResourceCustomFields' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCustomFields.FIELD_TYPE_ENUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_VALUE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResourceCustomFields.DATE_VALUEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_VALUE' in table 'ResourceCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCustomFields.DATE_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE_VALUE() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableResourceCustomFields.CODE_VALUEColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODE_VALUE' in table 'ResourceCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCustomFields.CODE_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUR_VALUE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableResourceCustomFields.DUR_VALUEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUR_VALUE' in table 'ResourceCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCustomFields.DUR_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUM_VALUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResourceCustomFields.NUM_VALUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUM_VALUE' in table 'ResourceCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCustomFields.NUM_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUR_FMT() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableResourceCustomFields.DUR_FMTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUR_FMT' in table 'ResourceCustomFields' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCustomFields.DUR_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResourcesRow() As ResourcesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ResourcesResourceCustomFields")),ResourcesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ResourcesResourceCustomFields"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_UIDNull() As Boolean
            Return Me.IsNull(Me.tableResourceCustomFields.MD_PROP_UIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_UIDNull()
            Me(Me.tableResourceCustomFields.MD_PROP_UIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFLAG_VALUENull() As Boolean
            Return Me.IsNull(Me.tableResourceCustomFields.FLAG_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFLAG_VALUENull()
            Me(Me.tableResourceCustomFields.FLAG_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_IDNull() As Boolean
            Return Me.IsNull(Me.tableResourceCustomFields.MD_PROP_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_IDNull()
            Me(Me.tableResourceCustomFields.MD_PROP_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMD_PROP_NAMENull() As Boolean
            Return Me.IsNull(Me.tableResourceCustomFields.MD_PROP_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMD_PROP_NAMENull()
            Me(Me.tableResourceCustomFields.MD_PROP_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEXT_VALUENull() As Boolean
            Return Me.IsNull(Me.tableResourceCustomFields.TEXT_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEXT_VALUENull()
            Me(Me.tableResourceCustomFields.TEXT_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIELD_TYPE_ENUMNull() As Boolean
            Return Me.IsNull(Me.tableResourceCustomFields.FIELD_TYPE_ENUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIELD_TYPE_ENUMNull()
            Me(Me.tableResourceCustomFields.FIELD_TYPE_ENUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_VALUENull() As Boolean
            Return Me.IsNull(Me.tableResourceCustomFields.DATE_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_VALUENull()
            Me(Me.tableResourceCustomFields.DATE_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODE_VALUENull() As Boolean
            Return Me.IsNull(Me.tableResourceCustomFields.CODE_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODE_VALUENull()
            Me(Me.tableResourceCustomFields.CODE_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUR_VALUENull() As Boolean
            Return Me.IsNull(Me.tableResourceCustomFields.DUR_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUR_VALUENull()
            Me(Me.tableResourceCustomFields.DUR_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUM_VALUENull() As Boolean
            Return Me.IsNull(Me.tableResourceCustomFields.NUM_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUM_VALUENull()
            Me(Me.tableResourceCustomFields.NUM_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUR_FMTNull() As Boolean
            Return Me.IsNull(Me.tableResourceCustomFields.DUR_FMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUR_FMTNull()
            Me(Me.tableResourceCustomFields.DUR_FMTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CalendarExceptionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableCalendarExceptions As CalendarExceptionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCalendarExceptions = CType(Me.Table,CalendarExceptionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_UID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableCalendarExceptions.RES_UIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableCalendarExceptions.RES_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableCalendarExceptions.NameColumn),String)
            End Get
            Set
                Me(Me.tableCalendarExceptions.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Start() As Date
            Get
                Return CType(Me(Me.tableCalendarExceptions.StartColumn),Date)
            End Get
            Set
                Me(Me.tableCalendarExceptions.StartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Finish() As Date
            Get
                Return CType(Me(Me.tableCalendarExceptions.FinishColumn),Date)
            End Get
            Set
                Me(Me.tableCalendarExceptions.FinishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shift1Start() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalendarExceptions.Shift1StartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shift1Start' in table 'CalendarExceptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarExceptions.Shift1StartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shift1Finish() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalendarExceptions.Shift1FinishColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shift1Finish' in table 'CalendarExceptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarExceptions.Shift1FinishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shift2Start() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalendarExceptions.Shift2StartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shift2Start' in table 'CalendarExceptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarExceptions.Shift2StartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shift2Finish() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalendarExceptions.Shift2FinishColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shift2Finish' in table 'CalendarExceptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarExceptions.Shift2FinishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shift3Start() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalendarExceptions.Shift3StartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shift3Start' in table 'CalendarExceptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarExceptions.Shift3StartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shift3Finish() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalendarExceptions.Shift3FinishColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shift3Finish' in table 'CalendarExceptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarExceptions.Shift3FinishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shift4Start() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalendarExceptions.Shift4StartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shift4Start' in table 'CalendarExceptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarExceptions.Shift4StartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shift4Finish() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalendarExceptions.Shift4FinishColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shift4Finish' in table 'CalendarExceptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarExceptions.Shift4FinishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shift5Start() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalendarExceptions.Shift5StartColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shift5Start' in table 'CalendarExceptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarExceptions.Shift5StartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shift5Finish() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalendarExceptions.Shift5FinishColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shift5Finish' in table 'CalendarExceptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarExceptions.Shift5FinishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecurrenceType() As Integer
            Get
                Return CType(Me(Me.tableCalendarExceptions.RecurrenceTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableCalendarExceptions.RecurrenceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecurrenceFrequency() As Integer
            Get
                Return CType(Me(Me.tableCalendarExceptions.RecurrenceFrequencyColumn),Integer)
            End Get
            Set
                Me(Me.tableCalendarExceptions.RecurrenceFrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecurrenceDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalendarExceptions.RecurrenceDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecurrenceDays' in table 'CalendarExceptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarExceptions.RecurrenceDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecurrenceMonthDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalendarExceptions.RecurrenceMonthDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecurrenceMonthDay' in table 'CalendarExceptions' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarExceptions.RecurrenceMonthDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecurrenceMonth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalendarExceptions.RecurrenceMonthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecurrenceMonth' in table 'CalendarExceptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarExceptions.RecurrenceMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecurrencePosition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCalendarExceptions.RecurrencePositionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecurrencePosition' in table 'CalendarExceptions' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalendarExceptions.RecurrencePositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResourcesRow() As ResourcesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ResourcesCalendarExceptions")),ResourcesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ResourcesCalendarExceptions"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShift1StartNull() As Boolean
            Return Me.IsNull(Me.tableCalendarExceptions.Shift1StartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShift1StartNull()
            Me(Me.tableCalendarExceptions.Shift1StartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShift1FinishNull() As Boolean
            Return Me.IsNull(Me.tableCalendarExceptions.Shift1FinishColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShift1FinishNull()
            Me(Me.tableCalendarExceptions.Shift1FinishColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShift2StartNull() As Boolean
            Return Me.IsNull(Me.tableCalendarExceptions.Shift2StartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShift2StartNull()
            Me(Me.tableCalendarExceptions.Shift2StartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShift2FinishNull() As Boolean
            Return Me.IsNull(Me.tableCalendarExceptions.Shift2FinishColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShift2FinishNull()
            Me(Me.tableCalendarExceptions.Shift2FinishColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShift3StartNull() As Boolean
            Return Me.IsNull(Me.tableCalendarExceptions.Shift3StartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShift3StartNull()
            Me(Me.tableCalendarExceptions.Shift3StartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShift3FinishNull() As Boolean
            Return Me.IsNull(Me.tableCalendarExceptions.Shift3FinishColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShift3FinishNull()
            Me(Me.tableCalendarExceptions.Shift3FinishColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShift4StartNull() As Boolean
            Return Me.IsNull(Me.tableCalendarExceptions.Shift4StartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShift4StartNull()
            Me(Me.tableCalendarExceptions.Shift4StartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShift4FinishNull() As Boolean
            Return Me.IsNull(Me.tableCalendarExceptions.Shift4FinishColumn)
        End Function
        
    End Class
    
End Class
End Namespace

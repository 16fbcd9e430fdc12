Option Strict Off
Option Explicit On

Partial Public Class dsSmetaSS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Smeta_GetByProjectCodeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocNoNull() As Boolean
            Return Me.IsNull(Me.tableSmeta_GetByProjectCode.DocNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocNoNull()
            Me(Me.tableSmeta_GetByProjectCode.DocNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocNameNull() As Boolean
            Return Me.IsNull(Me.tableSmeta_GetByProjectCode.DocNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocNameNull()
            Me(Me.tableSmeta_GetByProjectCode.DocNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ResourceCountMeasureCoeff_SelectBySmetaIdRow
        Inherits Global.System.Data.DataRow
        
        Private tableResourceCountMeasureCoeff_SelectBySmetaId As ResourceCountMeasureCoeff_SelectBySmetaIdDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResourceCountMeasureCoeff_SelectBySmetaId = CType(Me.Table,ResourceCountMeasureCoeff_SelectBySmetaIdDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SmetaId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.SmetaIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SmetaId' в таблице 'ResourceCountMeasureCoeff_SelectBySmet"& _ 
                            "aId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.SmetaIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ResourceCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.ResourceCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ResourceCode' в таблице 'ResourceCountMeasureCoeff_SelectB"& _ 
                            "ySmetaId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.ResourceCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MeasureCoeff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.MeasureCoeffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MeasureCoeff' в таблице 'ResourceCountMeasureCoeff_Select"& _ 
                            "BySmetaId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.MeasureCoeffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewMeasure() As String
            Get
                Try 
                    Return CType(Me(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.NewMeasureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'NewMeasure' в таблице 'ResourceCountMeasureCoeff_SelectBySm"& _ 
                            "etaId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.NewMeasureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSmetaIdNull() As Boolean
            Return Me.IsNull(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.SmetaIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSmetaIdNull()
            Me(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.SmetaIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsResourceCodeNull() As Boolean
            Return Me.IsNull(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.ResourceCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetResourceCodeNull()
            Me(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.ResourceCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMeasureCoeffNull() As Boolean
            Return Me.IsNull(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.MeasureCoeffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMeasureCoeffNull()
            Me(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.MeasureCoeffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNewMeasureNull() As Boolean
            Return Me.IsNull(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.NewMeasureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNewMeasureNull()
            Me(Me.tableResourceCountMeasureCoeff_SelectBySmetaId.NewMeasureColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class WorkVolumeMeasureCoeff_SelectBySmetaIdRow
        Inherits Global.System.Data.DataRow
        
        Private tableWorkVolumeMeasureCoeff_SelectBySmetaId As WorkVolumeMeasureCoeff_SelectBySmetaIdDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId = CType(Me.Table,WorkVolumeMeasureCoeff_SelectBySmetaIdDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SmetaId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.SmetaIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SmetaId' в таблице 'WorkVolumeMeasureCoeff_SelectBySmetaId"& _ 
                            "' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.SmetaIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.SNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SN' в таблице 'WorkVolumeMeasureCoeff_SelectBySmetaId' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MeasureCoeff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.MeasureCoeffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MeasureCoeff' в таблице 'WorkVolumeMeasureCoeff_SelectBySm"& _ 
                            "etaId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.MeasureCoeffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewMeasure() As String
            Get
                Try 
                    Return CType(Me(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.NewMeasureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'NewMeasure' в таблице 'WorkVolumeMeasureCoeff_SelectBySmet"& _ 
                            "aId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.NewMeasureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSmetaIdNull() As Boolean
            Return Me.IsNull(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.SmetaIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSmetaIdNull()
            Me(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.SmetaIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSNNull() As Boolean
            Return Me.IsNull(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.SNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSNNull()
            Me(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.SNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMeasureCoeffNull() As Boolean
            Return Me.IsNull(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.MeasureCoeffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMeasureCoeffNull()
            Me(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.MeasureCoeffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNewMeasureNull() As Boolean
            Return Me.IsNull(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.NewMeasureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNewMeasureNull()
            Me(Me.tableWorkVolumeMeasureCoeff_SelectBySmetaId.NewMeasureColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SmetaSettings_SelectBySmetaIdRow
        Inherits Global.System.Data.DataRow
        
        Private tableSmetaSettings_SelectBySmetaId As SmetaSettings_SelectBySmetaIdDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSmetaSettings_SelectBySmetaId = CType(Me.Table,SmetaSettings_SelectBySmetaIdDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SmetaId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSmetaSettings_SelectBySmetaId.SmetaIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SmetaId' в таблице 'SmetaSettings_SelectBySmetaId' равно D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSmetaSettings_SelectBySmetaId.SmetaIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SmetaType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSmetaSettings_SelectBySmetaId.SmetaTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SmetaType' в таблице 'SmetaSettings_SelectBySmetaId' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSmetaSettings_SelectBySmetaId.SmetaTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSmetaIdNull() As Boolean
            Return Me.IsNull(Me.tableSmetaSettings_SelectBySmetaId.SmetaIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSmetaIdNull()
            Me(Me.tableSmetaSettings_SelectBySmetaId.SmetaIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSmetaTypeNull() As Boolean
            Return Me.IsNull(Me.tableSmetaSettings_SelectBySmetaId.SmetaTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSmetaTypeNull()
            Me(Me.tableSmetaSettings_SelectBySmetaId.SmetaTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Smeta_GetBySmetaIdRow
        Inherits Global.System.Data.DataRow
        
        Private tableSmeta_GetBySmetaId As Smeta_GetBySmetaIdDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSmeta_GetBySmetaId = CType(Me.Table,Smeta_GetBySmetaIdDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableSmeta_GetBySmetaId.idColumn),Integer)
            End Get
            Set
                Me(Me.tableSmeta_GetBySmetaId.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property scode() As String
            Get
                Return CType(Me(Me.tableSmeta_GetBySmetaId.scodeColumn),String)
            End Get
            Set
                Me(Me.tableSmeta_GetBySmetaId.scodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StdName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSmeta_GetBySmetaId.StdNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'StdName' в таблице 'Smeta_GetBySmetaId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSmeta_GetBySmetaId.StdNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProgName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSmeta_GetBySmetaId.ProgNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ProgName' в таблице 'Smeta_GetBySmetaId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSmeta_GetBySmetaId.ProgNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProgVers() As String
            Get
                Try 
                    Return CType(Me(Me.tableSmeta_GetBySmetaId.ProgVersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ProgVers' в таблице 'Smeta_GetBySmetaId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSmeta_GetBySmetaId.ProgVersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DogNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSmeta_GetBySmetaId.DogNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'DogNo' в таблице 'Smeta_GetBySmetaId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSmeta_GetBySmetaId.DogNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DogName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSmeta_GetBySmetaId.DogNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'DogName' в таблице 'Smeta_GetBySmetaId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSmeta_GetBySmetaId.DogNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ObjAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableSmeta_GetBySmetaId.ObjAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ObjAddress' в таблице 'Smeta_GetBySmetaId' равно DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableSmeta_GetBySmetaId.ObjAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property No() As String
            Get
                Try 
                    Return CType(Me(Me.tableSmeta_GetBySmetaId.NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'No' в таблице 'Smeta_GetBySmetaId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSmeta_GetBySmetaId.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSmeta_GetBySmetaId.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Name' в таблице 'Smeta_GetBySmetaId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSmeta_GetBySmetaId.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustOrg() As String
            Get
                Try 
                    Return CType(Me(Me.tableSmeta_GetBySmetaId.CustOrgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'CustOrg' в таблице 'Smeta_GetBySmetaId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSmeta_GetBySmetaId.CustOrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Customer() As String
            Get
                Try 
                    Return CType(Me(Me.tableSmeta_GetBySmetaId.CustomerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Customer' в таблице 'Smeta_GetBySmetaId' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSmeta_GetBySmetaId.CustomerColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

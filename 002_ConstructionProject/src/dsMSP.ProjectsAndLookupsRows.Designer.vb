Option Strict Off
Option Explicit On

Partial Public Class dsMSP
    Inherits Global.System.Data.DataSet
    
    Public Partial Class MSP_TIMEPHASED_DATARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetASSN_PEAK_UNITSNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_PEAK_UNITSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ischange_flagNull() As Boolean
            Return Me.IsNull(Me.tableMSP_TIMEPHASED_DATA.change_flagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setchange_flagNull()
            Me(Me.tableMSP_TIMEPHASED_DATA.change_flagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MSP_PROJECTSRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_PROJECTS As MSP_PROJECTSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_PROJECTS = CType(Me.Table,MSP_PROJECTSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PROJ_ID() As Integer
            Get
                Return CType(Me(Me.tableMSP_PROJECTS.PROJ_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_PROJECTS.PROJ_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PROJ_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_PROJECTS.PROJ_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'PROJ_NAME' в таблице 'MSP_PROJECTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_PROJECTS.PROJ_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PROJ_GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_PROJECTS.PROJ_GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'PROJ_GUID' в таблице 'MSP_PROJECTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_PROJECTS.PROJ_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PROJ_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_PROJECTS.PROJ_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'PROJ_CODE' в таблице 'MSP_PROJECTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_PROJECTS.PROJ_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SObjects_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_PROJECTS.SObjects_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SObjects_ID' в таблице 'MSP_PROJECTS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_PROJECTS.SObjects_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPROJ_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMSP_PROJECTS.PROJ_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPROJ_NAMENull()
            Me(Me.tableMSP_PROJECTS.PROJ_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPROJ_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMSP_PROJECTS.PROJ_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPROJ_GUIDNull()
            Me(Me.tableMSP_PROJECTS.PROJ_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPROJ_CODENull() As Boolean
            Return Me.IsNull(Me.tableMSP_PROJECTS.PROJ_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPROJ_CODENull()
            Me(Me.tableMSP_PROJECTS.PROJ_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSObjects_IDNull() As Boolean
            Return Me.IsNull(Me.tableMSP_PROJECTS.SObjects_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSObjects_IDNull()
            Me(Me.tableMSP_PROJECTS.SObjects_IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MSP_LOOKUPSRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_LOOKUPS As MSP_LOOKUPSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_LOOKUPS = CType(Me.Table,MSP_LOOKUPSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOOK_GUID() As String
            Get
                Return CType(Me(Me.tableMSP_LOOKUPS.LOOK_GUIDColumn),String)
            End Get
            Set
                Me(Me.tableMSP_LOOKUPS.LOOK_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOOK_PARENT_GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_LOOKUPS.LOOK_PARENT_GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'LOOK_PARENT_GUID' в таблице 'MSP_LOOKUPS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_LOOKUPS.LOOK_PARENT_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOOK_NAME() As String
            Get
                Return CType(Me(Me.tableMSP_LOOKUPS.LOOK_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableMSP_LOOKUPS.LOOK_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOOK_DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_LOOKUPS.LOOK_DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'LOOK_DESCRIPTION' в таблице 'MSP_LOOKUPS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_LOOKUPS.LOOK_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOOK_LEVEL() As Short
            Get
                Return CType(Me(Me.tableMSP_LOOKUPS.LOOK_LEVELColumn),Short)
            End Get
            Set
                Me(Me.tableMSP_LOOKUPS.LOOK_LEVELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OUTLINE_TYPE() As Byte
            Get
                Return CType(Me(Me.tableMSP_LOOKUPS.OUTLINE_TYPEColumn),Byte)
            End Get
            Set
                Me(Me.tableMSP_LOOKUPS.OUTLINE_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OUTLINE_NUMBER() As Byte
            Get
                Return CType(Me(Me.tableMSP_LOOKUPS.OUTLINE_NUMBERColumn),Byte)
            End Get
            Set
                Me(Me.tableMSP_LOOKUPS.OUTLINE_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOOK_FULL_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_LOOKUPS.LOOK_FULL_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'LOOK_FULL_NAME' в таблице 'MSP_LOOKUPS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_LOOKUPS.LOOK_FULL_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLOOK_PARENT_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMSP_LOOKUPS.LOOK_PARENT_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOOK_PARENT_GUIDNull()
            Me(Me.tableMSP_LOOKUPS.LOOK_PARENT_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLOOK_DESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableMSP_LOOKUPS.LOOK_DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOOK_DESCRIPTIONNull()
            Me(Me.tableMSP_LOOKUPS.LOOK_DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLOOK_FULL_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMSP_LOOKUPS.LOOK_FULL_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOOK_FULL_NAMENull()
            Me(Me.tableMSP_LOOKUPS.LOOK_FULL_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MSP_RESOURCESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_RESOURCES = CType(Me.Table,MSP_RESOURCESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PROJ_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.PROJ_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'PROJ_ID' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.PROJ_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_UID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_UIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_UID' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_GUID() As String
            Get
                Return CType(Me(Me.tableMSP_RESOURCES.RES_GUIDColumn),String)
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_ID' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_NAME' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_RTYPE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_RTYPEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_RTYPE' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_RTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property change_flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.change_flagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'change_flag' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.change_flagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_CODE' в таблице 'MSP_RESOURCES' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_OUTLINECODE1_GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE1_GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_OUTLINECODE1_GUID' в таблице 'MSP_RESOURCES' равно DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE1_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_OUTLINECODE2_GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE2_GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_OUTLINECODE2_GUID' в таблице 'MSP_RESOURCES' равно DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE2_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_OUTLINECODE3_GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE3_GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_OUTLINECODE3_GUID' в таблице 'MSP_RESOURCES' равно DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE3_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_OUTLINECODE4_GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE4_GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_OUTLINECODE4_GUID' в таблице 'MSP_RESOURCES' равно DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE4_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_OUTLINECODE5_GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE5_GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_OUTLINECODE5_GUID' в таблице 'MSP_RESOURCES' равно DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE5_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_OUTLINECODE6_GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE6_GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_OUTLINECODE6_GUID' в таблице 'MSP_RESOURCES' равно DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE6_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_OUTLINECODE7_GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE7_GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RES_OUTLINECODE7_GUID' в таблице 'MSP_RESOURCES' равно DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_RESOURCES.RES_OUTLINECODE7_GUIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

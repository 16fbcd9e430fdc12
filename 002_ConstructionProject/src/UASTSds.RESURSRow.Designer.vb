Partial Public Class UASTSds
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RESURSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAMER() As String
            Get
                If Me.IsNAMERNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableRESURS.NAMERColumn),String)
                End If
            End Get
            Set
                Me(Me.tableRESURS.NAMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NORMR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRESURS.NORMRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'NORMR' в таблице 'RESURS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRESURS.NORMRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NORMV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRESURS.NORMVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'NORMV' в таблице 'RESURS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRESURS.NORMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMTPV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRESURS.SMTPVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SMTPV' в таблице 'RESURS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRESURS.SMTPVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMTPR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRESURS.SMTPRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SMTPR' в таблице 'RESURS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRESURS.SMTPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMTO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRESURS.SMTOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SMTO' в таблице 'RESURS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRESURS.SMTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMTT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRESURS.SMTTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SMTT' в таблице 'RESURS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRESURS.SMTTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMTZ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRESURS.SMTZColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SMTZ' в таблице 'RESURS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRESURS.SMTZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMTZP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRESURS.SMTZPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SMTZP' в таблице 'RESURS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRESURS.SMTZPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMTTRUD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRESURS.SMTTRUDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SMTTRUD' в таблице 'RESURS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRESURS.SMTTRUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RAZRIAD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRESURS.RAZRIADColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RAZRIAD' в таблице 'RESURS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRESURS.RAZRIADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MASSA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRESURS.MASSAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MASSA' в таблице 'RESURS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRESURS.MASSAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COREN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRESURS.COREN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'COREN_Id' в таблице 'RESURS' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRESURS.COREN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CORENRow() As CORENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("COREN_RESURS")),CORENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("COREN_RESURS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RASCENKARow() As RASCENKARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RASCENKA_RESURS")),RASCENKARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RASCENKA_RESURS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIDPARENTNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.IDPARENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIDPARENTNull()
            Me(Me.tableRESURS.IDPARENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIDPDNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.IDPDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIDPDNull()
            Me(Me.tableRESURS.IDPDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTIPNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.TIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTIPNull()
            Me(Me.tableRESURS.TIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOBOSNOVNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.OBOSNOVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOBOSNOVNull()
            Me(Me.tableRESURS.OBOSNOVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSIZERNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.SIZERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSIZERNull()
            Me(Me.tableRESURS.SIZERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAMERNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.NAMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAMERNull()
            Me(Me.tableRESURS.NAMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNORMRNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.NORMRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNORMRNull()
            Me(Me.tableRESURS.NORMRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNORMVNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.NORMVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNORMVNull()
            Me(Me.tableRESURS.NORMVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSMTPVNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.SMTPVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSMTPVNull()
            Me(Me.tableRESURS.SMTPVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSMTPRNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.SMTPRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSMTPRNull()
            Me(Me.tableRESURS.SMTPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSMTONull() As Boolean
            Return Me.IsNull(Me.tableRESURS.SMTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSMTONull()
            Me(Me.tableRESURS.SMTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSMTTNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.SMTTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSMTTNull()
            Me(Me.tableRESURS.SMTTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSMTZNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.SMTZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSMTZNull()
            Me(Me.tableRESURS.SMTZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSMTZPNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.SMTZPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSMTZPNull()
            Me(Me.tableRESURS.SMTZPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSMTTRUDNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.SMTTRUDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSMTTRUDNull()
            Me(Me.tableRESURS.SMTTRUDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRAZRIADNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.RAZRIADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRAZRIADNull()
            Me(Me.tableRESURS.RAZRIADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMASSANull() As Boolean
            Return Me.IsNull(Me.tableRESURS.MASSAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMASSANull()
            Me(Me.tableRESURS.MASSAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOREN_IdNull() As Boolean
            Return Me.IsNull(Me.tableRESURS.COREN_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOREN_IdNull()
            Me(Me.tableRESURS.COREN_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PROJECTRow
        Inherits Global.System.Data.DataRow
        
        Private tablePROJECT As PROJECTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePROJECT = CType(Me.Table,PROJECTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ID' в таблице 'PROJECT' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IDP() As String
            Get
                If Me.IsIDPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePROJECT.IDPColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePROJECT.IDPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIP() As String
            Get
                If Me.IsTIPNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePROJECT.TIPColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePROJECT.TIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE() As String
            Get
                If Me.IsPRICENull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePROJECT.PRICEColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePROJECT.PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SHIFR() As String
            Get
                If Me.IsSHIFRNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePROJECT.SHIFRColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePROJECT.SHIFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NUMZ() As String
            Get
                If Me.IsNUMZNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePROJECT.NUMZColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePROJECT.NUMZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAMEB() As String
            Get
                If Me.IsNAMEBNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePROJECT.NAMEBColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePROJECT.NAMEBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONTN() As String
            Get
                If Me.IsCONTNNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePROJECT.CONTNColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePROJECT.CONTNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONTD() As String
            Get
                If Me.IsCONTDNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePROJECT.CONTDColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePROJECT.CONTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CODEB() As String
            Get
                If Me.IsCODEBNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePROJECT.CODEBColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePROJECT.CODEBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CODEI() As String
            Get
                If Me.IsCODEINull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePROJECT.CODEIColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePROJECT.CODEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAMEI() As String
            Get
                If Me.IsNAMEINull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePROJECT.NAMEIColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePROJECT.NAMEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MAILI() As String
            Get
                If Me.IsMAILINull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablePROJECT.MAILIColumn),String)
                End If
            End Get
            Set
                Me(Me.tablePROJECT.MAILIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

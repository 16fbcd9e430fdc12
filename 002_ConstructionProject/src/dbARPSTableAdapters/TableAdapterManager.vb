Option Strict Off
Option Explicit On

'The TableAdapterManager of dbARPS, which no piece holds, as the typed-DataSet generator writes it,
'with the members its callers use: the table adapters and the connection.
Namespace dbARPSTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _vChapterTableAdapter As vChapterTableAdapter
        
        Private _vCoeffTableAdapter As vCoeffTableAdapter
        
        Private _vCommentTableAdapter As vCommentTableAdapter
        
        Private _vLimitTableAdapter As vLimitTableAdapter
        
        Private _vPositionTableAdapter As vPositionTableAdapter
        
        Private _vResourceTableAdapter As vResourceTableAdapter
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property vChapterTableAdapter() As vChapterTableAdapter
            Get
                Return Me._vChapterTableAdapter
            End Get
            Set
                Me._vChapterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property vCoeffTableAdapter() As vCoeffTableAdapter
            Get
                Return Me._vCoeffTableAdapter
            End Get
            Set
                Me._vCoeffTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property vCommentTableAdapter() As vCommentTableAdapter
            Get
                Return Me._vCommentTableAdapter
            End Get
            Set
                Me._vCommentTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property vLimitTableAdapter() As vLimitTableAdapter
            Get
                Return Me._vLimitTableAdapter
            End Get
            Set
                Me._vLimitTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property vPositionTableAdapter() As vPositionTableAdapter
            Get
                Return Me._vPositionTableAdapter
            End Get
            Set
                Me._vPositionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property vResourceTableAdapter() As vResourceTableAdapter
            Get
                Return Me._vResourceTableAdapter
            End Get
            Set
                Me._vResourceTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._vChapterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vChapterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vChapterTableAdapter.Connection
                End If
                If ((Not (Me._vCoeffTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vCoeffTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vCoeffTableAdapter.Connection
                End If
                If ((Not (Me._vCommentTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vCommentTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vCommentTableAdapter.Connection
                End If
                If ((Not (Me._vLimitTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vLimitTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vLimitTableAdapter.Connection
                End If
                If ((Not (Me._vPositionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vPositionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vPositionTableAdapter.Connection
                End If
                If ((Not (Me._vResourceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vResourceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vResourceTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
    End Class
    
End Namespace

Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class strings
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New()
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ixlemex.strings", GetType(strings).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property EXTERR_DESCR() As String
            Get
                Return ResourceManager.GetString("EXTERR_DESCR", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EXTERR_DETAILSBTN() As String
            Get
                Return ResourceManager.GetString("EXTERR_DETAILSBTN", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EXTERR_INSTR() As String
            Get
                Return ResourceManager.GetString("EXTERR_INSTR", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EXTERR_TITLE() As String
            Get
                Return ResourceManager.GetString("EXTERR_TITLE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PROGRESS_TITLE() As String
            Get
                Return ResourceManager.GetString("PROGRESS_TITLE", resourceCulture)
            End Get
        End Property
    End Class
End Namespace

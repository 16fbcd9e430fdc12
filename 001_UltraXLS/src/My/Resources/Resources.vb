Namespace My.Resources

    '''<summary>
    '''  The project's default resources (Resources.resx).
    '''</summary>
    Friend Class Resources

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("UltraXLS.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Shared ReadOnly Property TableEditorControl_NewTableRu() As String
            Get
                Return ResourceManager.GetString("TableEditorControl_NewTableRu")
            End Get
        End Property
    End Class
End Namespace

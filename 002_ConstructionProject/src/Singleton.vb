''' <summary>
''' Lazily creates and caches one instance per type argument T, using reflection to call T's public
''' parameterless constructor the first time Instance is read.
''' </summary>
Public Class Singleton(Of T)
    Private Shared _instance As T

    Protected Sub New()
    End Sub

    Private Shared Function createInstance() As T
        Dim instanceType = GetType(T)
        Return CType(instanceType.GetConstructor(Type.EmptyTypes).Invoke(Nothing), T)
    End Function

    Public Shared ReadOnly Property Instance() As T
        Get
            If _instance Is Nothing Then
                _instance = createInstance()
            End If
            Return _instance
        End Get
    End Property
End Class

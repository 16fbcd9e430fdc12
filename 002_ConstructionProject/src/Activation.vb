''' <summary>
''' Exposes the licence type reported by WsActivation, plus shared activation log text.
''' </summary>
Class Activation

    ''Текст лога активации
    Friend Shared logtxt As String = ""

    Friend Shared ReadOnly Property License As String
        Get
            Return WsActivation.GetLicenseType
        End Get
    End Property

End Class

''' <summary>
''' The add-in's wizard module (Modules.TurboMaster). It registers no ribbon command of its own:
''' the first-start wizard is opened by Connect and by the ribbon's own callback.
''' </summary>
Friend Class TurboMaster
    Inherits TPModule

    Public Overrides ReadOnly Property Name As String
        Get
            Return "TurboMaster"
        End Get
    End Property

    Public Overrides Function Init() As Boolean
        Return True
    End Function
End Class

Imports System.Windows
Imports System.Windows.Forms

Class RBMSettings
    Public rcfRBResKind As String = String.Empty
    Public poolEditorWidth As Short = 640
    Public poolEditorHeight As Short = 480
    Public poolEditorTop As Integer = 50
    Public poolEditorLeft As Integer = 50
    Public assignResWidth As Short = 460
    Public assignResHeight As Short = 350

    Property _rcfRBResKind() As String
        Get
            ' Reads the stored value directly under key "rcfRBResKind" on every access.
            Return SM.settingsStoreManager.GetItem("rcfRBResKind")
        End Get
        Set(value As String)
            SM.settingsStoreManager.SetItem("rcfRBResKind", value)
        End Set
    End Property

    Public Sub LoadSettings()
        ' Copies the stored value once; later store changes reach the field only on the next
        ' LoadSettings.
        rcfRBResKind = _rcfRBResKind
    End Sub
End Class

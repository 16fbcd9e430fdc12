''' <summary>
''' Handle looks the host window up by class name on every read. It is IntPtr.Zero when no such
''' window exists, or when the system has no window lookup (Mono has no user32).
''' </summary>
Public Class AppWindow
    Implements System.Windows.Forms.IWin32Window

    Private wcaption As String = String.Empty

    Public Sub New(ByVal caption As String)
        Me.wcaption = caption
    End Sub

    Public ReadOnly Property Handle() As System.IntPtr Implements System.Windows.Forms.IWin32Window.Handle
        Get
            Try
                Return FindWindow("JWinproj-WhimperMainClass", Nothing)
            Catch ex As Exception When TypeOf ex Is EntryPointNotFoundException OrElse TypeOf ex Is DllNotFoundException
                Return IntPtr.Zero
            End Try
        End Get
    End Property
    Private Declare Auto Function FindWindow Lib "user32.dll" (ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
End Class

Imports System.Runtime.InteropServices
Imports System.Drawing

''' <summary>Win32 event codes the add-in hooks (SetWinEventHook).</summary>
Public Enum wEVENT As UInteger
    EVENT_SYSTEM_MENUSTART = &H4UI
    EVENT_SYSTEM_MOVESIZESTART = &HAUI
    EVENT_SYSTEM_MOVESIZEEND = &HBUI
    EVENT_OBJECT_CREATE = &H8000UI
    EVENT_OBJECT_SHOW = &H8002UI
    EVENT_OBJECT_STATECHANGE = &H800AUI
End Enum

''' <summary>
''' One out-of-context WinEvent hook for a single event code on one thread. eObjectEvent is raised
''' for each event whose object id equals the filter given at creation. Enabled installs or removes
''' the hook; where the hook cannot be installed the object simply stays disabled.
''' </summary>
Public Class WinEvent
    Implements IDisposable

    Public Delegate Sub WinEventDelegate(ByVal hWinEventHook As IntPtr, ByVal eventType As UInteger, ByVal hwnd As IntPtr, ByVal idObject As Integer, ByVal idChild As Integer, ByVal dwEventThread As UInteger, ByVal dwmsEventTime As UInteger)

    Public Event eObjectEvent(ByVal hWinEventHook As IntPtr, ByVal eventType As UInteger, ByVal hwnd As IntPtr, ByVal idObject As Integer, ByVal idChild As Integer, ByVal dwEventThread As UInteger, ByVal dwmsEventTime As UInteger)

    Private Const WINEVENT_OUTOFCONTEXT As UInteger = 0

    <DllImport("user32.dll")>
    Private Shared Function SetWinEventHook(ByVal eventMin As UInteger, ByVal eventMax As UInteger, ByVal hmodWinEventProc As IntPtr, ByVal lpfnWinEventProc As WinEventDelegate, ByVal idProcess As UInteger, ByVal idThread As UInteger, ByVal dwFlags As UInteger) As IntPtr
    End Function

    <DllImport("user32.dll")>
    Private Shared Function UnhookWinEvent(ByVal hWinEventHook As IntPtr) As Boolean
    End Function

    Private ReadOnly _event As wEVENT
    Private ReadOnly _hmod As IntPtr
    Private ReadOnly _thread As UInteger
    Private ReadOnly _objectFilter As Integer
    ' Kept in a field so the delegate handed to Windows is not collected.
    Private ReadOnly _proc As WinEventDelegate
    Private _hook As IntPtr = IntPtr.Zero

    Public Sub New(ByVal eventType As wEVENT, ByVal hmod As IntPtr, ByVal idThread As UInteger, ByVal idObject As Integer)
        _event = eventType
        _hmod = hmod
        _thread = idThread
        _objectFilter = idObject
        _proc = AddressOf OnWinEvent
        Enabled = True
    End Sub

    Private Sub OnWinEvent(ByVal hWinEventHook As IntPtr, ByVal eventType As UInteger, ByVal hwnd As IntPtr, ByVal idObject As Integer, ByVal idChild As Integer, ByVal dwEventThread As UInteger, ByVal dwmsEventTime As UInteger)
        If idObject = _objectFilter Then
            RaiseEvent eObjectEvent(hWinEventHook, eventType, hwnd, idObject, idChild, dwEventThread, dwmsEventTime)
        End If
    End Sub

    Public Property Enabled As Boolean
        Get
            Return _hook <> IntPtr.Zero
        End Get
        Set(value As Boolean)
            If value = Enabled Then Exit Property
            Try
                If value Then
                    _hook = SetWinEventHook(CUInt(_event), CUInt(_event), _hmod, _proc, 0, _thread, WINEVENT_OUTOFCONTEXT)
                Else
                    UnhookWinEvent(_hook)
                    _hook = IntPtr.Zero
                End If
            Catch ex As Exception
                ' No window manager to hook into: the event stays off.
                _hook = IntPtr.Zero
            End Try
        End Set
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        Enabled = False
    End Sub
End Class

''' <summary>
''' Window functions of the host's main window and the hooks every window helper shares: the
''' system move/size start and end events of the host's thread.
''' </summary>
Public Class WinAPI
    Implements IDisposable

    <StructLayout(LayoutKind.Sequential)>
    Private Structure RECT
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer
    End Structure

    <DllImport("user32.dll", CharSet:=CharSet.Auto)>
    Public Shared Function FindWindow(ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    End Function

    <DllImport("user32.dll", CharSet:=CharSet.Auto)>
    Public Shared Function FindWindowEx(ByVal hwndParent As IntPtr, ByVal hwndChildAfter As IntPtr, ByVal lpszClass As String, ByVal lpszWindow As String) As IntPtr
    End Function

    <DllImport("user32.dll")>
    Private Shared Function GetWindowThreadProcessId(ByVal hWnd As IntPtr, ByRef lpdwProcessId As Integer) As Integer
    End Function

    <DllImport("user32.dll")>
    Private Shared Function GetWindowRect(ByVal hWnd As IntPtr, ByRef lpRect As RECT) As Boolean
    End Function

    <DllImport("user32.dll", CharSet:=CharSet.Auto)>
    Private Shared Function GetClassName(ByVal hWnd As IntPtr, ByVal lpClassName As System.Text.StringBuilder, ByVal nMaxCount As Integer) As Integer
    End Function

    <DllImport("user32.dll", CharSet:=CharSet.Auto)>
    Private Shared Function GetWindowText(ByVal hWnd As IntPtr, ByVal lpString As System.Text.StringBuilder, ByVal nMaxCount As Integer) As Integer
    End Function

    ''' <summary>The thread that owns the window; 0 when the window is unknown.</summary>
    Public Shared Function wGetWindowThread(ByVal hWnd As IntPtr) As Integer
        Dim processId As Integer
        Return GetWindowThreadProcessId(hWnd, processId)
    End Function

    ''' <summary>The window's screen rectangle; empty when it cannot be read.</summary>
    Public Shared Function wGetWindowRect(ByVal hWnd As IntPtr) As Rectangle
        Dim r As RECT
        If Not GetWindowRect(hWnd, r) Then Return Rectangle.Empty
        Return Rectangle.FromLTRB(r.Left, r.Top, r.Right, r.Bottom)
    End Function

    Public Shared Function wGetClassName(ByVal hWnd As IntPtr) As String
        Dim sb As New System.Text.StringBuilder(256)
        GetClassName(hWnd, sb, sb.Capacity)
        Return sb.ToString()
    End Function

    Public Shared Function wGetWindowText(ByVal hWnd As IntPtr) As String
        Dim sb As New System.Text.StringBuilder(256)
        GetWindowText(hWnd, sb, sb.Capacity)
        Return sb.ToString()
    End Function

    Public WithEvents eSystemMoveSizeStart As WinEvent
    Public WithEvents eSystemMoveSizeEnd As WinEvent

    ''' <summary>Whether minimise/maximise of the host window is reported along with move and size.</summary>
    Public eHcbtMinMaxEnabled As Boolean = False

    Public Sub New()
        Dim thread As UInteger = 0
        Try
            thread = CUInt(wGetWindowThread(FindWindow("JWinproj-WhimperMainClass", Nothing)))
        Catch ex As Exception
        End Try
        eSystemMoveSizeStart = New WinEvent(wEVENT.EVENT_SYSTEM_MOVESIZESTART, IntPtr.Zero, thread, 0) With {.Enabled = False}
        eSystemMoveSizeEnd = New WinEvent(wEVENT.EVENT_SYSTEM_MOVESIZEEND, IntPtr.Zero, thread, 0) With {.Enabled = False}
    End Sub

    ''' <summary>Removes every hook of this object (fields of type WinEvent, here and in derived classes).</summary>
    Public Sub DisableAllEvents()
        eHcbtMinMaxEnabled = False
        Dim t As Type = Me.GetType()
        While t IsNot Nothing
            For Each f As Reflection.FieldInfo In t.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly)
                If GetType(WinEvent).IsAssignableFrom(f.FieldType) Then
                    Dim we = CType(f.GetValue(Me), WinEvent)
                    If we IsNot Nothing Then we.Enabled = False
                End If
            Next
            t = t.BaseType
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DisableAllEvents()
    End Sub
End Class

''' <summary>Lists the windows handed to ShowWindow (class name and caption), for inspection.</summary>
Public Class PaneForm
    Inherits Form

    Private ReadOnly list As New ListBox With {.Dock = DockStyle.Fill}

    Public Sub New()
        Text = "Windows"
        Controls.Add(list)
    End Sub

    Public Sub ShowWindow(ByVal hWnd As IntPtr)
        If hWnd = IntPtr.Zero Then Exit Sub
        list.Items.Add(String.Format("{0:X8}  {1}  {2}", hWnd.ToInt64(), WinAPI.wGetClassName(hWnd), WinAPI.wGetWindowText(hWnd)))
        If Not Visible Then Show()
    End Sub
End Class

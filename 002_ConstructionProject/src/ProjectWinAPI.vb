' Finds the Project application's main window by its window class, then its MDI client area and
' ribbon dock, and creates WinEvent hooks on the thread that owns that window. Success sets
' Available, which the rectangle and docking methods check before touching any window; on failure
' all events are disabled. Dock places a docked form over the MDI client rectangle and shrinks or
' shifts the active Project window by the same fraction so both stay visible. Move and size events
' from the base class are filtered down to the application window and raised again as
' project-level events.
Imports System.ComponentModel
Imports System.Diagnostics.CodeAnalysis
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports System.Security
Imports System.Security.Permissions
Imports System.Drawing

Imports Microsoft.Office.Interop

Public Class ProjectWinAPI
    Inherits WinAPI

    ''' <summary>
    ''' Walks the children of the application window in Z order: passing the previous handle as the
    ''' child-after argument returns the next sibling, and a zero result ends the loop. Every handle
    ''' found is shown through one shared PaneForm.
    ''' </summary>
    Public Sub ShowProjWins()

        Dim hWin As IntPtr = IntPtr.Zero
        Dim s As String = String.Empty
        Dim pf As PaneForm
        pf = New PaneForm

        Do
            hWin = WinAPI.FindWindowEx(appHandle, hWin, Nothing, Nothing)
            If hWin <> IntPtr.Zero Then pf.ShowWindow(hWin)
        Loop Until hWin = IntPtr.Zero

    End Sub
    ''' <summary>
    ''' Thread id of the application window, passed to each WinEvent as its thread argument.
    ''' </summary>
    Private appWihdowThread As Integer = 0
    Private appHandle As IntPtr
    ''' <summary>
    ''' MDI client handle; GetProjectWindowRect looks it up again before each use.
    ''' </summary>
    Private projHandle As IntPtr
    Private ribbonHandle As IntPtr

    Public WithEvents ePjObjectShow As WinEvent
    ' Вызывается при создании объекта 
    Public WithEvents ePjObjectCreate As WinEvent
    ' Вызывается при входе/выходе в/из системное меню окна 
    Public WithEvents ePjSystemMenuStart As WinEvent
    ' Вызывается при активации элемента управления в ленте 
    Public WithEvents eRibbonObjectInvoked As WinEvent
    ''' <summary>
    ''' Becomes True only when every step succeeded and both the application and MDI handles are
    ''' non-zero; any exception leaves it False.
    ''' </summary>
    Private _available As Boolean = False

    Public Sub New()

        _available = False

        Try
            ' Base-class move and size hooks are enabled first; the handlers near the end compare
            ' their hwnd with appHandle.
            eHcbtMinMaxEnabled = True

            eSystemMoveSizeStart.Enabled = True
            eSystemMoveSizeEnd.Enabled = True

            appHandle = WinAPI.FindWindow("JWinproj-WhimperMainClass", Nothing)


            appWihdowThread = WinAPI.wGetWindowThread(appHandle)

            ePjObjectShow = New WinEvent(wEVENT.EVENT_OBJECT_SHOW, IntPtr.Zero, CUInt(appWihdowThread), 0)
            ePjObjectCreate = New WinEvent(wEVENT.EVENT_OBJECT_CREATE, IntPtr.Zero, CUInt(appWihdowThread), 0)
            ePjSystemMenuStart = New WinEvent(wEVENT.EVENT_SYSTEM_MENUSTART, IntPtr.Zero, CUInt(appWihdowThread), -1)

            projHandle = WinAPI.FindWindowEx(appHandle, IntPtr.Zero, "MDIClient", Nothing)
            ribbonHandle = WinAPI.FindWindowEx(appHandle, IntPtr.Zero, "MsoCommandBarDock", "MsoDockTop")

            eRibbonObjectInvoked = New WinEvent(wEVENT.EVENT_OBJECT_STATECHANGE, IntPtr.Zero, CUInt(appWihdowThread), -1)

            ' Set before the checks so that a zero application or MDI handle can still clear it; a
            ' zero ribbon handle does not.
            _available = True

            If appHandle = IntPtr.Zero Then _available = False
            If projHandle = IntPtr.Zero Then _available = False
        Catch ex As Exception
            _available = False
        End Try

        ' On failure every hook is switched off, and errors from disabling are swallowed so this
        ' step cannot make the constructor throw.
        If Not _available Then
            Try
                DisableAllEvents()
            Catch ex As Exception

            End Try
        End If

    End Sub

    Public ReadOnly Property Available As Boolean
        Get
            Return _available
        End Get
    End Property

    Public Function GetApplicationWindowRect() As Rectangle
        If Available Then
            Return WinAPI.wGetWindowRect(appHandle)
        Else
            Return Rectangle.Empty
        End If

    End Function

    ''' <summary>
    ''' Ensures an MDI client exists: with no active project a new one is created first, then the
    ''' handle is found again before its rectangle is read.
    ''' </summary>
    Public Function GetProjectWindowRect() As Rectangle
        If Available Then
            If PPInterop.Application.ActiveProject Is Nothing Then
                PPInterop.Application.FileNew()
            End If

            projHandle = WinAPI.FindWindowEx(appHandle, IntPtr.Zero, "MDIClient", Nothing)

            Return WinAPI.wGetWindowRect(projHandle)
        Else
            Return Rectangle.Empty
        End If

    End Function


    ''' <summary>
    ''' Fixed sizes the docked form from its current size; Hide and Show size it from its
    ''' MinimumSize.
    ''' </summary>
    Public Enum TogglePinStatus
        Hide
        Show
        Fixed
    End Enum

    ''' <summary>
    ''' Only forms that already have a Dock style are placed. If the application is unavailable, the
    ''' project rectangle is empty, or any call throws, the form falls back to DockStyle.None.
    ''' </summary>
    Public Sub Dock(ByVal f As Form, ByVal tps As TogglePinStatus)
        Try
            If f.Dock = DockStyle.None Then Exit Sub

            If Not Available Then
                f.Dock = DockStyle.None
                Exit Sub
            End If

            Dim mswRect As Rectangle = GetProjectWindowRect()
            If mswRect.IsEmpty Then
                f.Dock = DockStyle.None
                Exit Sub
            End If

            ' Through MaximumSize a side-docked form may take at most 60% of the client width, and
            ' a top or bottom form at most 80% of its height.
            Dim minW As Double = 0.6
            Dim minH As Double = 0.8

            Dim msWind As MSProject.Window
            Dim prW As Double
            Dim prH As Double
            Dim w As Integer = 0
            Dim h As Integer = 0
            msWind = PPInterop.Application.ActiveWindow
            ' The form's share is a unitless fraction of the MDI client rectangle, so it can be
            ' applied to Project's usable width and height even though those come from a different
            ' source.
            prW = PPInterop.Application.UsableWidth
            prH = PPInterop.Application.UsableHeight
            Dim prWW As Double
            Dim prHH As Double
            ' Example: a fixed form 200 pixels high in an 800-pixel client gives prHH = 0.25; with
            ' a usable height of 600, top docking moves the Project window to Top 150 with Height
            ' 450.
            If tps = TogglePinStatus.Fixed Then
                prWW = CDbl(f.Width) / CDbl(mswRect.Width)
            Else
                prWW = CDbl(f.MinimumSize.Width) / CDbl(mswRect.Width)
            End If
            If tps = TogglePinStatus.Fixed Then
                prHH = CDbl(f.Height) / CDbl(mswRect.Height)
            Else
                prHH = CDbl(f.MinimumSize.Height) / CDbl(mswRect.Height)
            End If

            Select Case f.Dock
                Case DockStyle.Top
                    w = mswRect.Width
                    ' Top and Bottom stretch the form to the full client width and leave its
                    ' height as set.
                    h = CInt(mswRect.Height * minH)
                    f.MaximumSize = New Size(w, h)
                    f.Width = w
                    f.Location = mswRect.Location
                    msWind.Top = CInt(prH * prHH)
                    msWind.Height = CInt(prH * (1 - prHH))
                Case DockStyle.Bottom
                    w = mswRect.Width
                    h = CInt(mswRect.Height * minH)
                    f.MaximumSize = New Size(w, h)
                    f.Width = w
                    f.Left = mswRect.Left
                    f.Top = mswRect.Bottom - f.Height
                    ' At the bottom the Project window stays at the top edge and is only
                    ' shortened.
                    msWind.Top = 0
                    msWind.Height = CInt(prH * (1 - prHH))
                Case DockStyle.Left
                    ' Left and Right stretch the form to the full client height and shift or
                    ' narrow the Project window by the form's width fraction.
                    f.Location = mswRect.Location
                    w = CInt(mswRect.Width * minW)
                    h = mswRect.Height
                    f.MaximumSize = New Size(w, h)
                    f.Height = h
                    msWind.Left = CInt(prW * prWW)
                    msWind.Width = CInt(prW * (1 - prWW))

                Case DockStyle.Right
                    w = CInt(mswRect.Width * minW)
                    h = mswRect.Height
                    f.MaximumSize = New Size(w, h)
                    f.Height = h
                    f.Left = mswRect.Right - f.Width
                    f.Top = mswRect.Top
                    ' At the right the Project window stays at the left edge and is only narrowed.
                    msWind.Left = 0
                    msWind.Width = CInt(prW * (1 - prWW))

                Case DockStyle.Fill
                    ' Fill covers the whole client rectangle and leaves the Project window
                    ' unchanged.
                    w = mswRect.Width
                    h = mswRect.Height
                    f.MaximumSize = New Size(w, h)
                    f.Size = mswRect.Size
                    f.Location = mswRect.Location
            End Select
        Catch ex As Exception
            f.Dock = DockStyle.None
        End Try

    End Sub
    ''' <summary>
    ''' Called without a form, it puts every Project window back at the left edge with the full
    ''' usable width. Called with a form, it does nothing.
    ''' </summary>
    Public Sub ResizeProjectWindows(Optional ByVal f As Form = Nothing)
        If f Is Nothing Then
            For Each msWind As MSProject.Window In PPInterop.Application.Windows2
                msWind.Left = 0
                msWind.Width = CInt(PPInterop.Application.UsableWidth)
            Next
        End If
    End Sub


    Public Class ProjectAppWindow
        Inherits ixlemex.AppWindow

        ''' <summary>
        ''' Created on the first GetWindow call and reused by every later call.
        ''' </summary>
        Private Shared window As ProjectAppWindow = Nothing

        Public Shared Function GetWindow() As ProjectAppWindow

            If window Is Nothing Then
                window = New ProjectAppWindow
            End If

            Return window

        End Function

        Public Sub New()
            ' Passes the same window class name that the outer constructor searches for.
            MyBase.New("JWinproj-WhimperMainClass")
        End Sub

    End Class

    ' Вызывается при перемещении, изменении размера, минимизации или максимизации окна 
    Public Event eProjectAppMoveSizeStart()
    ''' <summary>
    ''' The base-class hook reports moves and resizes of any window; only those of the application
    ''' window are raised again, without arguments.
    ''' </summary>
    Public Sub eSystemMoveSizeStartHandler(ByVal hWinEventHook As System.IntPtr, ByVal eventType As UInteger, ByVal hwnd As System.IntPtr, ByVal idObject As Integer, ByVal idChild As Integer, ByVal dwEventThread As UInteger, ByVal dwmsEventTime As UInteger) Handles eSystemMoveSizeStart.eObjectEvent
        If hwnd = Me.appHandle Then
            RaiseEvent eProjectAppMoveSizeStart()
        End If
    End Sub

    Public Event eProjectAppMoveSizeEnd()
    ''' <summary>
    ''' Same filter for the end of a move or resize.
    ''' </summary>
    Public Sub eSystemMoveSizeEndHandler(ByVal hWinEventHook As System.IntPtr, ByVal eventType As UInteger, ByVal hwnd As System.IntPtr, ByVal idObject As Integer, ByVal idChild As Integer, ByVal dwEventThread As UInteger, ByVal dwmsEventTime As UInteger) Handles eSystemMoveSizeEnd.eObjectEvent
        If hwnd = Me.appHandle Then
            RaiseEvent eProjectAppMoveSizeEnd()
        End If
    End Sub

    Public Event eProjectAppObjectShow(ByVal hWinEventHook As IntPtr, ByVal eventType As UInteger, ByVal hwnd As IntPtr, ByVal idObject As Integer, ByVal idChild As Integer, ByVal dwEventThread As UInteger, ByVal dwmsEventTime As UInteger)

    ' Вызывается при создании объекта 
    Public Event eProjectAppObjectCreate(ByVal hWinEventHook As IntPtr, ByVal eventType As UInteger, ByVal hwnd As IntPtr, ByVal idObject As Integer, ByVal idChild As Integer, ByVal dwEventThread As UInteger, ByVal dwmsEventTime As UInteger)

    Public Sub eObjectCreateHandler(ByVal hWinEventHook As IntPtr, ByVal eventType As UInteger, ByVal hwnd As IntPtr, ByVal idObject As Integer, ByVal idChild As Integer, ByVal dwEventThread As UInteger, ByVal dwmsEventTime As UInteger) Handles eRibbonObjectInvoked.eObjectEvent
    End Sub

End Class

#If VSTO_AddIn Then
Imports System.Drawing
''' <summary>
''' Manage toolbar creation and its visibility
''' </summary>
''' <remarks></remarks>
Friend Class ToolbarManager
#Region "Private"
    Private application As Microsoft.Office.Interop.MSProject.Application
    Private commandBar As Microsoft.Office.Core.CommandBar
    Private visible_orig As Boolean = True
#End Region

    ''' <summary>
    ''' gets or sets toolbar visibility
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Visible() As Boolean

        Get
            Return commandBar.Visible
        End Get
        Set(ByVal value As Boolean)
            commandBar.Visible = value
        End Set
    End Property
    ''' <summary>
    ''' create or find toolbar with specified name. remove all buttons from it
    ''' </summary>
    ''' <param name="pApplication">MSP application instance.</param>
    ''' <param name="name">Name of toolbar</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal pApplication As Object, ByVal name As String)
        application = pApplication
        Dim errNotExists As ArgumentException
        Try
            ' A missing toolbar raises ArgumentException, which is swallowed so a new one is
            ' created. Any other exception leaves the constructor.
            commandBar = application.CommandBars(name)
            ' Remembered so Show can restore the toolbar's prior visibility. A newly created
            ' toolbar keeps the default of True.
            visible_orig = commandBar.Visible
        Catch errNotExists
        End Try
        If commandBar Is Nothing Then
            Dim p As Integer = Microsoft.Office.Core.MsoBarPosition.msoBarTop
            Dim menubar As Boolean = False
            commandBar = application.CommandBars.Add(name, p, System.Type.Missing, menubar)
        End If
        ' Hidden while buttons are rebuilt. Show makes it visible again.
        commandBar.Visible = False
        Dim ctrl As Microsoft.Office.Core.CommandBarControl

        ' Every existing control is removed, so buttons left from an earlier load are not added a
        ' second time.
        For i As Integer = commandBar.Controls.Count To 1 Step -1
            ctrl = commandBar.Controls(i)
            ctrl.Delete()
        Next
    End Sub
#Region "Adding controls"
    ''' <summary>
    ''' adds controls to toolbar
    ''' </summary>
    ''' <param name="type">type of control being added</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function AddControl(ByVal type As Microsoft.Office.Core.MsoControlType) As Microsoft.Office.Core.CommandBarControl

        Return commandBar.Controls.Add(type)
    End Function

    ''' <summary>
    ''' Add buttons to Toolbar
    ''' </summary>
    ''' <param name="name">Name of button</param>
    ''' <param name="image">Image for button</param>
    ''' <param name="caption">Caption for button. If caption equal to Empty ("") than will be used original name.</param>
    ''' <param name="visible">Visible flag</param>
    ''' <param name="enable">Enable flag</param>
    ''' <param name="position">If specified control will be placed before specified control index. By default button placed to opposite bottom edge</param>
    ''' <returns>Button has been create or not</returns>
    ''' <remarks>
    ''' 1. Name of button may define through resource file for give element. If resource definition is missed than name will be used as it is
    ''' 2. If button already exists then will be returned existing button
    ''' </remarks>
    Public Function AddButton(ByVal name As String, Optional ByVal image As Image = Nothing, _
       Optional ByVal caption As String = "", Optional ByVal visible As Boolean = True, _
       Optional ByVal enable As Boolean = True, Optional ByVal position As Object = Nothing) As Microsoft.Office.Core.CommandBarButton

        Dim button As Microsoft.Office.Core.CommandBarButton = Nothing
        Try
            ' GetString returns Nothing for a missing key, and then the raw name is used as
            ' caption and lookup key.
            Dim btname As String = My.Resources.strings.ResourceManager.GetString(name, My.Resources.strings.Culture)
            'Get name from resource file
            btname = IIf(btname Is Nothing, name, btname)
            'Serch control in commandbar
            Try
                ' Lookup uses the resolved name. A missing control throws, and that is treated as
                ' "not found".
                button = commandBar.Controls(btname)
            Catch ex As Exception
                'Control don't exists. Skip
            End Try
            ' An existing button is returned unchanged. Image, caption, visible, enable and
            ' position are then ignored.
            If (button Is Nothing) Then
                'If control don't exists, than create them
                If (position Is Nothing) Then
                    button = commandBar.Controls.Add(Microsoft.Office.Core.MsoControlType.msoControlButton)
                Else
                    button = commandBar.Controls.Add(Microsoft.Office.Core.MsoControlType.msoControlButton, , , position)
                End If
                'Define toll button parameters
                button.Style = Microsoft.Office.Core.MsoButtonStyle.msoButtonCaption
                If (caption = "") Then
                    button.Caption = btname
                    button.TooltipText = btname
                Else
                    button.Caption = caption
                    button.TooltipText = caption
                End If
                ' Tag holds the untranslated key, not the resource text.
                button.Tag = name
                button.Visible = visible
                button.Enabled = enable
                ' An image switches the button to icon-only style, replacing the caption style set
                ' above. The caption remains as tooltip text.
                If (image IsNot Nothing) Then
                    button.Picture = ixlemex.IPictureDisp.FromImage(image)
                    button.Mask = ixlemex.IPictureDisp.MaskFromImage(image)
                    button.Style = Microsoft.Office.Core.MsoButtonStyle.msoButtonIcon
                End If
            End If
        Catch ex As Exception
            ' Errors are shown, not thrown. The result is Nothing if Add itself failed.
            Misc.ShowExtError("", ex.ToString)
        End Try
        Return button
    End Function

#End Region


    ''' <summary>
    ''' Restore visibility state for toolbar
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Show()
        ' Restores the visibility recorded in the constructor, which is True for a toolbar created
        ' there.
        commandBar.Visible = visible_orig
    End Sub
End Class

#End If

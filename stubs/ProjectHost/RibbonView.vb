' The host: the add-in's ribbon as the host shows it. The markup (customUI XML) names the
' callbacks; they are found on the ribbon object by name and called by reflection, as the host
' does: the markup is read and onLoad called once with the IRibbonUI before the add-in's Startup;
' when the window shows the ribbon, getLabel/getVisible/getEnabled/getImage/getScreentip (and
' the dropDown/editBox/toggle callbacks) for each control, and onAction on a click. Invalidate
' and InvalidateControl make the host ask again. The entries the markup adds to the host's
' context menus (contextMenus) are asked for theirs each time such a menu opens.
Imports System.Reflection
Imports Microsoft.Office.Core

Friend Class RibbonView
    Implements IRibbonUI

    Private ReadOnly ribbon As Object
    Private ReadOnly markup As XElement
    Private tabs As TabControl
    Private window As Form
    Private rebuilding As Boolean
    ''' <summary>The tabs this ribbon shows; other ribbons' tabs share the tab control.</summary>
    Private ReadOnly pages As New List(Of TabPage)

    ''' <summary>Raised after a control's action ran, so the window can show what changed.</summary>
    Friend Event ActionDone()

    Friend Sub New(ribbon As IRibbonExtensibility)
        Me.ribbon = ribbon
        Dim xml = ribbon.GetCustomUI("Microsoft.Project.Project")
        If String.IsNullOrEmpty(xml) Then
            markup = Nothing
            Return
        End If
        markup = XElement.Parse(xml)
        Dim onLoad = Attr(markup, "onLoad")
        If onLoad IsNot Nothing Then Invoke(onLoad, Me)
    End Sub

    ''' <summary>Shows the ribbon's tabs in the window's tab control.</summary>
    Friend Sub Show(tabs As TabControl, window As Form)
        Me.tabs = tabs
        Me.window = window
        Build()
    End Sub

    ''' <summary>Asks every callback again; before the ribbon is shown there is nothing to ask yet.</summary>
    Public Sub Invalidate() Implements IRibbonUI.Invalidate
        If window Is Nothing Then Return
        If window.InvokeRequired Then
            window.BeginInvoke(New MethodInvoker(AddressOf Build))
        Else
            Build()
        End If
    End Sub

    Public Sub InvalidateControl(ControlID As String) Implements IRibbonUI.InvalidateControl
        Invalidate()
    End Sub

#Region "Callbacks"
    Private Class Control
        Implements IRibbonControl
        Private ReadOnly _id As String, _tag As String, _context As Object

        Friend Sub New(id As String, tag As String, context As Object)
            _id = id : _tag = tag : _context = context
        End Sub

        Public ReadOnly Property Id As String Implements IRibbonControl.Id
            Get
                Return _id
            End Get
        End Property

        Public ReadOnly Property Tag As String Implements IRibbonControl.Tag
            Get
                Return _tag
            End Get
        End Property

        Public ReadOnly Property Context As Object Implements IRibbonControl.Context
            Get
                Return _context
            End Get
        End Property
    End Class

    ''' <summary>Calls the ribbon's method of that name; a missing callback or one that throws
    ''' is reported on the error output (once a name) and gives Nothing, as the host goes on
    ''' without it.</summary>
    Private Function Invoke(name As String, ParamArray args As Object()) As Object
        Dim m = ribbon.GetType().GetMethods(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.IgnoreCase) _
            .FirstOrDefault(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase) AndAlso x.GetParameters().Length = args.Length)
        If m Is Nothing Then
            If reported.Add(name) Then Console.Error.WriteLine("Ribbon callback not found: " & name & " (" & args.Length & " arguments)")
            Return Nothing
        End If
        Try
            Return m.Invoke(ribbon, args)
        Catch ex As TargetInvocationException
            If reported.Add(name) Then Console.Error.WriteLine("Ribbon callback " & name & " failed: " & ex.InnerException.ToString())
            Return Nothing
        End Try
    End Function

    Private ReadOnly reported As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    Private Shared Function Attr(e As XElement, name As String) As String
        Dim a = e.Attribute(name)
        Return If(a Is Nothing, Nothing, a.Value)
    End Function

    Private Function Ctl(e As XElement) As Control
        Dim id = If(Attr(e, "id"), If(Attr(e, "idMso"), Attr(e, "idQ")))
        Return New Control(id, Attr(e, "tag"), window)
    End Function

    Private Function Label(e As XElement) As String
        Dim cb = Attr(e, "getLabel")
        If cb IsNot Nothing Then Return CStr(Invoke(cb, Ctl(e)))
        Return If(Attr(e, "label"), If(Attr(e, "idMso"), Attr(e, "id")))
    End Function

    Private Function Flag(e As XElement, attribute As String, callback As String, fallback As Boolean) As Boolean
        Dim cb = Attr(e, callback)
        If cb IsNot Nothing Then
            Dim v = Invoke(cb, Ctl(e))
            Return If(v Is Nothing, fallback, CBool(v))
        End If
        Dim a = Attr(e, attribute)
        Return If(a Is Nothing, fallback, a = "true" OrElse a = "1")
    End Function

    Private Function Screentip(e As XElement) As String
        Dim cb = Attr(e, "getScreentip")
        If cb IsNot Nothing Then Return CStr(Invoke(cb, Ctl(e)))
        Return Attr(e, "screentip")
    End Function

    ''' <summary>The control's picture when its getImage gives one the window can draw.</summary>
    Private Function Picture(e As XElement) As Image
        Dim cb = Attr(e, "getImage")
        If cb Is Nothing Then Return Nothing
        Dim v = Invoke(cb, Ctl(e))
        If TypeOf v Is Image Then Return CType(v, Image)
        If v Is Nothing Then Return Nothing
        Try
            Return PictureConverter.FromPicture(v)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Class PictureConverter
        Inherits AxHost
        Private Sub New()
            MyBase.New(Nothing)
        End Sub
        Friend Shared Function FromPicture(p As Object) As Image
            Return GetPictureFromIPictureDisp(p)
        End Function
    End Class

    Private Sub Action(e As XElement, ParamArray extra As Object())
        Dim cb = Attr(e, "onAction")
        If cb Is Nothing Then Return
        Dim args As New List(Of Object) From {Ctl(e)}
        args.AddRange(extra)
        ' The host's ribbon holds no mouse capture while an action runs: under Mono a held capture
        ' grabs the pointer, so a window the action shows on a thread of its own (a progress
        ' window's cancel button) took no clicks until the action ended.
        If tabs IsNot Nothing Then LetMouseGo(tabs)
        Invoke(cb, args.ToArray())
        RaiseEvent ActionDone()
    End Sub

    Private Shared Sub LetMouseGo(c As Windows.Forms.Control)
        c.Capture = False
        For Each child As Windows.Forms.Control In c.Controls
            LetMouseGo(child)
        Next
    End Sub
#End Region

#Region "Building"
    ''' <summary>The width of a group's rows when none of its controls is wider.</summary>
    Private Const GroupWidth As Integer = 196

    Private Shared Function Named(e As XElement, name As String) As IEnumerable(Of XElement)
        Return e.Elements().Where(Function(x) x.Name.LocalName = name)
    End Function

    ''' <summary>Shows every visible tab of the markup with its groups and controls. A tab shown
    ''' before keeps its page, whose content is made anew.</summary>
    Private Sub Build()
        If markup Is Nothing OrElse rebuilding Then Return
        rebuilding = True
        Try
            tabs.SuspendLayout()
            Dim at = If(pages.Count > 0, tabs.TabPages.IndexOf(pages(0)), tabs.TabCount)
            Dim shown = Named(markup, "ribbon").SelectMany(Function(r) Named(r, "tabs")).SelectMany(Function(t) Named(t, "tab")).
                Where(Function(t) Flag(t, "visible", "getVisible", True)).ToList()
            For Each page In pages.Where(Function(p) Not shown.Contains(CType(p.Tag, XElement))).ToList()
                tabs.TabPages.Remove(page)
                pages.Remove(page)
                page.Dispose()
            Next
            For Each tabNode In shown
                Dim page = pages.FirstOrDefault(Function(p) p.Tag Is tabNode)
                If page Is Nothing Then
                    page = New TabPage With {.Tag = tabNode}
                    tabs.TabPages.Insert(at + shown.IndexOf(tabNode), page)
                    pages.Insert(shown.IndexOf(tabNode), page)
                End If
                page.Text = Label(tabNode)
                ' The page keeps its scrolling pane and the panel in it, whose groups are made anew, so it stays
                ' scrolled where it was, as the host's ribbon stays put after an action, without being scrolled back
                ' (Mono's X11 driver then copies the area and waits for the server's answer, which the message loop
                ' of a window on another thread, such as a progress window's, may take first: the host hung).
                ' A page not shown is made anew, unscrolled: Mono's pane, laid out while hidden, left its scroll bars out of step.
                If page IsNot tabs.SelectedTab Then page.Controls.Cast(Of Windows.Forms.Control)().ToList().ForEach(Sub(c) c.Dispose())
                Dim flow = page.Controls.Cast(Of Windows.Forms.Control)().SelectMany(Function(p) p.Controls.OfType(Of FlowLayoutPanel)()).FirstOrDefault()
                If flow Is Nothing Then
                    flow = New FlowLayoutPanel With {.WrapContents = False, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}
                    Dim pane As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True}
                    pane.Controls.Add(flow)
                    page.Controls.Add(pane)
                End If
                flow.SuspendLayout()
                Dim olds = flow.Controls.Cast(Of Windows.Forms.Control)().ToList()
                For Each group In Named(tabNode, "group")
                    If Not Flag(group, "visible", "getVisible", True) Then Continue For
                    Dim box As New GroupBox With {.Text = Label(group), .Padding = New Padding(2, 2, 2, 2)}
                    Dim strip As New ToolStrip With {.Font = box.Font, .GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.None, .LayoutStyle = ToolStripLayoutStyle.Flow, .AutoSize = False, .CanOverflow = False}
                    For Each c In group.Elements()
                        AddControl(strip.Items, c)
                    Next
                    ' The group is sized from its own controls, laid out in rows at the width of the
                    ' widest (or GroupWidth): a flowing strip's preferred size leaves its items out,
                    ' so sizing to fit it gave heights that were left from the layout before.
                    strip.Width = Math.Max(GroupWidth, strip.Items.Cast(Of ToolStripItem)().Select(Function(i) i.GetPreferredSize(Size.Empty).Width + i.Margin.Horizontal).DefaultIfEmpty(0).Max() + strip.Padding.Horizontal)
                    strip.PerformLayout()
                    strip.Height = strip.Items.Cast(Of ToolStripItem)().Where(Function(i) i.Available).Select(Function(i) i.Bounds.Bottom + i.Margin.Bottom).DefaultIfEmpty(0).Max() + strip.Padding.Bottom
                    box.Controls.Add(strip)
                    strip.Location = box.DisplayRectangle.Location
                    box.Size = strip.Size + (box.Size - box.DisplayRectangle.Size)
                    flow.Controls.Add(box)
                Next
                olds.ForEach(Sub(old) old.Dispose())
                flow.ResumeLayout()
            Next
            tabs.ResumeLayout()
        Finally
            rebuilding = False
        End Try
    End Sub

    ''' <summary>Adds the entries the markup gives the host's context menu of that name
    ''' (ContextMenuTask, ContextMenuResource), their callbacks asked now.</summary>
    Friend Sub AddContextMenu(idMso As String, items As ToolStripItemCollection)
        If markup Is Nothing Then Return
        For Each menu In Named(markup, "contextMenus").SelectMany(Function(m) Named(m, "contextMenu")).Where(Function(m) Attr(m, "idMso") = idMso)
            For Each c In menu.Elements()
                AddControl(items, c)
            Next
        Next
    End Sub

    Private Sub AddControl(items As ToolStripItemCollection, c As XElement)
        Select Case c.Name.LocalName
            Case "separator", "menuSeparator"
                items.Add(New ToolStripSeparator())
                Return
            Case "box", "buttonGroup"
                For Each child In c.Elements()
                    AddControl(items, child)
                Next
                Return
        End Select
        If Not Flag(c, "visible", "getVisible", True) Then Return
        Dim item As ToolStripItem
        Select Case c.Name.LocalName
            Case "button"
                item = New ToolStripButton(Label(c))
                AddHandler item.Click, Sub() Action(c)
            Case "toggleButton", "checkBox"
                Dim b As New ToolStripButton(Label(c)) With {.CheckOnClick = True, .Checked = Flag(c, "pressed", "getPressed", False)}
                AddHandler b.Click, Sub() Action(c, b.Checked)
                item = b
            Case "menu", "splitButton", "dynamicMenu", "gallery"
                Dim d As New ToolStripDropDownButton(Label(c))
                Dim content = c
                If c.Name.LocalName = "dynamicMenu" AndAlso Attr(c, "getContent") IsNot Nothing Then
                    Dim xml = CStr(Invoke(Attr(c, "getContent"), Ctl(c)))
                    If Not String.IsNullOrEmpty(xml) Then content = XElement.Parse(xml)
                End If
                For Each child In content.Elements()
                    If child.Name.LocalName = "button" AndAlso c.Name.LocalName = "splitButton" Then
                        AddHandler d.Click, Sub() Action(child)
                        Continue For
                    End If
                    If child.Name.LocalName = "menu" AndAlso c.Name.LocalName = "splitButton" Then
                        For Each grand In child.Elements()
                            AddControl(d.DropDownItems, grand)
                        Next
                        Continue For
                    End If
                    AddControl(d.DropDownItems, child)
                Next
                item = d
            Case "dropDown", "comboBox"
                Dim combo As New ToolStripComboBox() With {.DropDownStyle = If(c.Name.LocalName = "dropDown", ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)}
                Dim count = If(Attr(c, "getItemCount") Is Nothing, 0, CInt(If(Invoke(Attr(c, "getItemCount"), Ctl(c)), 0)))
                For n = 0 To count - 1
                    combo.Items.Add(If(Attr(c, "getItemLabel") Is Nothing, CStr(n), CStr(Invoke(Attr(c, "getItemLabel"), Ctl(c), n))))
                Next
                For Each it In Named(c, "item")
                    combo.Items.Add(If(Attr(it, "label"), Attr(it, "id")))
                Next
                If Attr(c, "getSelectedItemIndex") IsNot Nothing Then
                    Dim sel = Invoke(Attr(c, "getSelectedItemIndex"), Ctl(c))
                    If sel IsNot Nothing AndAlso CInt(sel) < combo.Items.Count Then combo.SelectedIndex = CInt(sel)
                ElseIf Attr(c, "getText") IsNot Nothing Then
                    combo.Text = CStr(Invoke(Attr(c, "getText"), Ctl(c)))
                End If
                AddHandler combo.SelectedIndexChanged, Sub()
                                                           If rebuilding Then Return
                                                           If c.Name.LocalName = "dropDown" Then
                                                               Action(c, CStr(combo.SelectedIndex), combo.SelectedIndex)
                                                           ElseIf Attr(c, "onChange") IsNot Nothing Then
                                                               Invoke(Attr(c, "onChange"), Ctl(c), combo.Text)
                                                           End If
                                                       End Sub
                item = combo
            Case "editBox"
                Dim box As New ToolStripTextBox()
                If Attr(c, "getText") IsNot Nothing Then box.Text = CStr(Invoke(Attr(c, "getText"), Ctl(c)))
                AddHandler box.Leave, Sub()
                                          If Attr(c, "onChange") IsNot Nothing Then Invoke(Attr(c, "onChange"), Ctl(c), box.Text)
                                      End Sub
                item = New ToolStripLabel(Label(c))
                items.Add(item)
                item = box
            Case "labelControl"
                item = New ToolStripLabel(Label(c))
            Case Else
                Return
        End Select
        item.Enabled = Flag(c, "enabled", "getEnabled", True)
        item.ToolTipText = Screentip(c)
        Dim img = Picture(c)
        If img IsNot Nothing Then item.Image = img
        item.Tag = c
        items.Add(item)
    End Sub
#End Region

End Class

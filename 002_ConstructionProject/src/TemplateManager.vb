' Shows the templates of each organisation for the template type chosen in a toolbar, using web
' service calls for all data. On load it checks that a user and session ID exist, reads the
' organisation and template type lists, makes one checked-state toolbar button per type and then
' fills the panel. LoadTemplateList rebuilds the panel from the shared companyList and
' currentType: after load, on a type switch, after a template is created, and when the detail
' dialog returns No. Clicking a template either starts creation or loads its details into a dialog
' whose OK result closes this form with OK.
Imports ConstructionProject.tpwebconfig

Public Class TemplateManager
    ''' <summary>
    ''' Web service responses pack lists into single strings joined by this separator.
    ''' </summary>
    Dim sep() As String = {"::"}
    Dim companyList As New List(Of CBList)
    Dim typeList As New List(Of CBList)
    ''' <summary>
    ''' Holds the Name of the checked type button, implicitly converted to Integer, so a non-numeric
    ''' name would throw.
    ''' </summary>
    Dim currentType As Integer = 0
    Dim currentTypeName As String = String.Empty
    Private Sub Type_Click(sender As Object, e As EventArgs)
        ' Unchecks only the first checked button found, which is enough while one button at a time
        ' is checked.
        For Each b In tsType.Items
            If TypeOf b Is ToolStripButton Then
                If b.Checked Then
                    b.Checked = False
                    Exit For
                End If
            End If
        Next

        Dim tsb As ToolStripButton = CType(sender, ToolStripButton)
        tsb.Checked = True

        currentType = tsb.Name
        currentTypeName = tsb.Text

        LoadTemplateList()
    End Sub



    Private Sub TemplateManager_Load(sender As Object, e As EventArgs) Handles Me.Load
        If SM.CurrentUser Is Nothing Then
            ShowExtError(My.Resources.messages.UserNotFound, "")
            Me.Close()
            Exit Sub
        End If
        If SM.CurrentUser.SID = String.Empty Then
            ShowExtError(My.Resources.messages.WsSIDNotFound, "")
            Me.Close()
            Exit Sub
        End If

        Try
            Dim stbComps As String() = WebServiceManager.GetOrgList
            ' Elements 1 and 2 are parallel lists of organisation ids and names, read by the same
            ' index.
            Dim cmp() As String = stbComps(1).Split(sep, StringSplitOptions.None)
            Dim NMs() As String = stbComps(2).Split(sep, StringSplitOptions.None)
            companyList.Clear()
            ' The loop runs one past the end to append an entry with an empty id. For example,
            ' three organisations give four entries, the last being the "other company" entry.
            For i = 0 To cmp.Length
                If i = cmp.Length Then
                    companyList.Add(New CBList("", My.Resources.strings.Template_otherCompany))
                Else
                    companyList.Add(New CBList(cmp(i), NMs(i)))
                End If
            Next

            Using WS As New CnfdataControllerPortTypeClient
                Dim tns = WS.getListTemplateTypes
                Dim ns() As String = tns(1).Split(sep, StringSplitOptions.None)
                Dim tes() As String = tns(2).Split(sep, StringSplitOptions.None)
                For i As Integer = 0 To ns.Length - 1
                    Dim n As String = tes(i)
                    Dim tsb As New ToolStripButton(n, Nothing, AddressOf Type_Click)
                    tsb.Name = ns(i)
                    ' The first type starts checked, so currentType and currentTypeName are set
                    ' before the first LoadTemplateList call.
                    If i = 0 Then
                        tsb.Checked = True
                        currentTypeName = n
                        currentType = ns(i)
                    End If
                    tsType.Items.Add(tsb)
                    typeList.Add(New CBList(ns(i), n))
                Next
            End Using

            LoadTemplateList()

        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub
    Private Sub LoadTemplateList()
        Try
            ' The controls are copied out before Clear because Clear only removes them. Each one
            ' is then disposed to free its handle.
            Dim oldControls(flpCompanyList.Controls.Count - 1) As Control
            flpCompanyList.Controls.CopyTo(oldControls, 0)
            flpCompanyList.Controls.Clear()
            For Each oc As Control In oldControls
                oc.Dispose()
            Next
            Using WS As New CnfdataControllerPortTypeClient
                For Each o In companyList
                    ' One request is made per company. sa(0) = 1 means templates were returned and
                    ' are passed to the control.
                    Dim sa() As String = WS.TemplateSelectList1(SM.CurrentUser.SID, SM.ComputerID, 0, 16, o.Value, currentType)
                    Select Case sa(0)
                        Case 1
                            flpCompanyList.Controls.Add(New TemplateCompanyControl(o.Value, o.Name, currentType, AddressOf TplControl_Click, sa))
                        Case 0
                            ' Code 14 adds an empty control only for a real company during first
                            ' installation. Any other code shows an error.
                            If sa(1) = "14" Then
                                If o.Value <> String.Empty And SM.IsFirsInstallation Then
                                    flpCompanyList.Controls.Add(New TemplateCompanyControl(o.Value, o.Name, currentType, AddressOf TplControl_Click, Nothing))
                                End If
                            Else
                                WebServiceManager.ShowError(sa(1), True)
                            End If
                    End Select
                Next
            End Using
        Catch ex As Exception
            ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub
    Private Sub TplControl_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim ctrl As TemplateControl = CType(sender, TemplateControl)
        ' A negative Id marks an empty slot, so a new template is built for the current type and
        ' that company.
        If ctrl.tpl.Id < 0 Then
            Dim tpl As New Template("", currentType, ctrl.tpl.CompanyId)
            Dim frm As New TemplateCreate(tpl, currentTypeName, ctrl.CmpName)
            If frm.ShowDialog = DialogResult.OK Then
                LoadTemplateList()
            End If
        Else
            Using WS As New CnfdataControllerPortTypeClient
                Dim sa() As String = WS.TemplateSelect(SM.CurrentUser.SID, SM.ComputerID, ctrl.tpl.Id)
                ' A zero status means failure with the error code in sa(1). Otherwise sa(1) and
                ' sa(2) hold the description and public flag.
                If CDbl(sa(0)) = 0 Then
                    WebServiceManager.ShowError(sa(1), True)
                    Exit Sub
                Else
                    ctrl.tpl.Description = CStr(sa(1))
                    ctrl.tpl.IsPublic = CBool(sa(2))
                End If

            End Using
            Using frm As New TemplateSelectedControl(ctrl, typeList)
            Dim result = frm.ShowDialog
            If result = DialogResult.OK Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
                Exit Sub
            End If
            ' A No result means the templates changed, so the panel is rebuilt.
            If result = DialogResult.No Then
                LoadTemplateList()
            End If
            End Using
        End If
    End Sub


End Class

' Office ribbon extension for the Project host. It hands the ribbon markup to Office from a
' resource embedded in the assembly, then answers the ribbon's click and visibility callbacks. The
' task buttons read the task under the active cell and compare its Text29 value with the SMR, PAY
' or PRC code lists through DALREBEX_Main.CheckInStr. On a match they open the grid form for that
' kind of task, and the IsVisible callbacks apply the same check to decide whether a button is
' shown. Btn1 and Btn6 store the active project in the shared DALREBEX_Main.CurPj, which
' IsConnected reads later.
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports System.Windows.Forms
Imports ConstructionProject.LicenseRestrictions
Imports System.Reflection
Imports System.IO

<System.Runtime.InteropServices.ComVisible(True)> _
Public Class DALREBEX_Ribbon
    Implements IRibbonExtensibility
    Dim ribbon As IRibbonUI
#Region "IRibbonExtensibility Members"

    ''' <summary>
    ''' ribbonID is ignored, so every ribbon request gets the same markup; if no embedded resource
    ''' matches the name, Nothing is returned.
    ''' </summary>
    Public Function GetCustomUI(ribbonID As String) As String Implements IRibbonExtensibility.GetCustomUI
        Return GetResourceText("ConstructionProject.DALREBEX_Ribbon.xml")
    End Function
#End Region

#Region "Ribbon Callbacks"
    'Create callback methods here. For more information about adding callback methods, visit http://go.microsoft.com/fwlink/?LinkID=271226

    Public Sub Ribbon_Load(ribbonUI As IRibbonUI)
        ' Keeps the IRibbonUI handed over when the ribbon loads, so the class holds a reference to
        ' the ribbon.
        Me.ribbon = ribbonUI
    End Sub

    Public Sub Btn6_Test_Click(control As IRibbonControl)
        ' CurPj is shared state: it is overwritten here before the call, so later callbacks such
        ' as IsConnected see the project last acted on.
        DALREBEX_Main.CurPj = Globals.Connect.Application.ActiveProject
        DALREBEX_PjServer.LT_localValuesCheck(DALREBEX_Main.CurPj)
    End Sub

    Public Sub Btn1_PjCalc_Click(control As IRibbonControl)
        DALREBEX_Main.CurPj = Globals.Connect.Application.ActiveProject
        DALREBEX_Main.FACT_calc_V2(DALREBEX_Main.CurPj)
    End Sub

    Public Sub Btn2_SMR_TaskData_Click(control As IRibbonControl)
        ' When the license check returns True, the handler stops before it touches the project or
        ' opens a form.
        If LicenseRestrictions.LimitLengthProject(True) Then Exit Sub
        Dim myProject As MSProject.Project
        myProject = Globals.Connect.Application.ActiveProject
        Dim ActiveTask As MSProject.Task
        Try
            ' If the active cell has no task, nothing happens and no message is shown.
            If myProject.Application.ActiveCell.Task IsNot Nothing Then
                ActiveTask = myProject.Application.ActiveCell.Task
                ' Only tasks whose Text29 matches the SMR code list ("CON,СМР,БМР") open the works
                ' grid; any other task is silently ignored.
                If (DALREBEX_Main.CheckInStr(DALREBEX_Constants.SMR, ActiveTask.Text29)) Then
                    'открыли/обновили Очередь Задач
                    Dim FormObj = New DALREBEX_Grid_SMR(ActiveTask)
                    If Not FormObj Is Nothing Then FormObj.Show()
                End If
            End If
        Catch ex As Exception
            ' Errors from the Project object model or from the form constructor are shown to the
            ' user and not passed back to the host.
            MsgBox(String.Format("Невозможно отобразить форму Задач, Детали ошибки : {0}{1}", vbCrLf, ex.Message), vbInformation)
        End Try
    End Sub

    Public Sub Btn4_PLT_TaskData_Click(control As IRibbonControl)
        If LicenseRestrictions.LimitLengthProject(True) Then Exit Sub
        Dim myProject As MSProject.Project
        myProject = Globals.Connect.Application.ActiveProject
        Dim ActiveTask As MSProject.Task
        Try
            If myProject.Application.ActiveCell.Task IsNot Nothing Then
                ActiveTask = myProject.Application.ActiveCell.Task
                ' Same pattern as the works button, but the task must match the PAY code list and
                ' the payments grid opens.
                If (DALREBEX_Main.CheckInStr(DALREBEX_Constants.PAY, ActiveTask.Text29)) Then
                    'открыли/обновили  Очередь Платежей
                    Dim FormObj = New DALREBEX_Grid_Payments(ActiveTask)
                    FormObj.Show()
                End If
            End If
        Catch ex As Exception
            MsgBox(String.Format("Невозможно отобразить форму Платежей, Детали ошибки : {0}{1}", vbCrLf, ex.Message), vbInformation)
        End Try
    End Sub

    Public Sub Btn5_Proc_TaskData_Click(control As IRibbonControl)
        If LicenseRestrictions.LimitLengthProject(True) Then Exit Sub
        Dim myProject As MSProject.Project
        myProject = Globals.Connect.Application.ActiveProject
        Dim ActiveTask As MSProject.Task
        Try
            If myProject.Application.ActiveCell.Task IsNot Nothing Then
                ActiveTask = myProject.Application.ActiveCell.Task
                ' Same pattern again, with the PRC code list and the procurement grid.
                If (DALREBEX_Main.CheckInStr(DALREBEX_Constants.PRC, ActiveTask.Text29)) Then
                    'открыли/обновили  Очередь Задач
                    Dim FormObj = New DALREBEX_Grid_Procure(ActiveTask)
                    FormObj.Show()
                End If
            End If
        Catch ex As Exception
            MsgBox(String.Format("Нвозможно отобразить форму Закупок, Детали ошибки : {0}{1}", vbCrLf, ex.Message), vbInformation)
        End Try
    End Sub

    Public Sub Btn3_PS_Setup_Click(control As IRibbonControl)
        Dim Fm = New DALREBEX_PS_Settings() With {
            .Text = "Настройка сервера MS Project Server"
        }
        ' The settings dialog is modal, so the ribbon call waits until it closes.
        Fm.ShowDialog()
    End Sub

    Public Sub Btn7_Help_Click(control As IRibbonControl)
        Try
            ' TryCast returns Nothing when the ribbon control is not a WinForms Control, and the
            ' help file then opens without an owner window.
            Help.ShowHelp(TryCast(control, System.Windows.Forms.Control), DALREBEX_Main.HelpPathStr, HelpNavigator.TableOfContents)
        Catch ex As Exception
            MsgBox(String.Format("Ошибка вызова Справки:{0}{1}", vbCrLf, ex.Message), MsgBoxStyle.Exclamation, "Справка Construction Project")
        End Try
    End Sub

    Public Sub SetMatLabel(control As IRibbonControl)
        Try
            Dim appPj As MSProject.Application = Globals.Connect.Application
            ' If the active cell holds no resource, selRes is Nothing and selRes.Name below
            ' throws; the empty outer Catch swallows it and no form appears.
            Dim selRes As MSProject.Resource = appPj.ActiveCell.Resource
            Dim EIvalue, EIdescr As String
            Dim counter As Integer = 1
            Dim FmObj As New SetResourceMaterialLabel
            Dim MatLabelExist As Boolean = False
            Dim CFcolumnHdr As New System.Windows.Forms.ColumnHeader
            Dim Decrcolumnhdr As New System.Windows.Forms.ColumnHeader

            FmObj.SelResource = selRes
            FmObj.Text = selRes.Name & " - выбор единицы измерения"
            FmObj.StartPosition = FormStartPosition.CenterParent
            FmObj.ListView1_MatLabels.View = View.Details
            FmObj.ListView1_MatLabels.MultiSelect = False
            CFcolumnHdr.Text = "EИ"                                 ' Value Column
            CFcolumnHdr.TextAlign = HorizontalAlignment.Center
            CFcolumnHdr.Width = 100
            CFcolumnHdr.AutoResize(ColumnHeaderAutoResizeStyle.HeaderSize)
            Decrcolumnhdr.TextAlign = HorizontalAlignment.Left
            Decrcolumnhdr.Text = "Описание"                       'Description-Ru column header
            FmObj.ListView1_MatLabels.Columns.Add(CFcolumnHdr)
            FmObj.ListView1_MatLabels.Columns.Add(Decrcolumnhdr)

            ' Reads the Text30 value list by 1-based index until a read throws, so the exception
            ' marks the end of the list. With three items, indices 1 to 3 are added, index 4
            ' throws, and the loop ends.
            Do
                Try
                    EIvalue = appPj.CustomFieldValueListGetItem(CustomField:=MSProject.PjCustomField.pjCustomTaskText30, Field:=MSProject.PjValueListItem.pjValueListValue, Index:=counter)
                    EIdescr = appPj.CustomFieldValueListGetItem(CustomField:=MSProject.PjCustomField.pjCustomTaskText30, Field:=MSProject.PjValueListItem.pjValueListDescription, Index:=counter)
                    Dim lvitem As New ListViewItem(EIvalue)
                    lvitem.SubItems.Add(EIdescr)
                    FmObj.ListView1_MatLabels.Items.Add(lvitem)
                    counter += 1
                Catch ex As Exception
                    MatLabelExist = True
                End Try
            Loop Until MatLabelExist
            ' A width of -2 makes the ListView size the description column to fit its contents.
            FmObj.ListView1_MatLabels.Columns(1).Width = -2               'autosize second column of MatLabels
            FmObj.ShowDialog()
        Catch
        End Try
    End Sub

    Public Function IsResVisible(control As IRibbonControl) As Boolean
        Try
            Dim appPj As MSProject.Application = Globals.Connect.Application
            Dim selRes As MSProject.Resource = appPj.ActiveCell.Resource
            ' Probes the first Text30 value-list item. An empty list makes this call throw, and
            ' the Catch then returns False, which hides the control.
            Dim V1 As String = appPj.CustomFieldValueListGetItem(CustomField:=MSProject.PjCustomField.pjCustomTaskText30, Field:=MSProject.PjValueListItem.pjValueListValue, Index:=1)
            ' In VB, comparing a string with Nothing treats Nothing as an empty string, so an
            ' empty first value also hides the control.
            If V1 <> Nothing Then
                ' And evaluates every operand. The control shows only for a material resource that
                ' is not an enterprise resource and does not have Flag17 set.
                If selRes.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial And Not selRes.Enterprise And Not selRes.Flag17 Then
                    Return True
                Else : Return False
                End If
            Else : Return False
            End If
        Catch
            Return False
        End Try
    End Function

    Public Function IsVisibleP(control As IRibbonControl) As Boolean
        ' Any error, such as no active project or no task, jumps to L0 and the callback reports
        ' the control as hidden.
        On Error GoTo L0
        If Globals.Connect.Application.ActiveCell.Task IsNot Nothing Then
            Dim ActiveTask As MSProject.Task = Globals.Connect.Application.ActiveCell.Task
            ' Only tasks that match the PAY list make the payments control visible.
            If (DALREBEX_Main.CheckInStr(DALREBEX_Constants.PAY, ActiveTask.Text29)) Then Return True
        End If
L0:     Return False
    End Function
    Public Function IsVisibleProc(control As IRibbonControl) As Boolean
        On Error GoTo L0
        If Globals.Connect.Application.ActiveCell.Task IsNot Nothing Then
            Dim ActiveTask As MSProject.Task = Globals.Connect.Application.ActiveCell.Task
            ' Only tasks that match the PRC list make the procurement control visible.
            If (DALREBEX_Main.CheckInStr(DALREBEX_Constants.PRC, ActiveTask.Text29)) Then Return True
        End If
L0:     Return False
    End Function
    Public Function IsVisible(control As IRibbonControl) As Boolean
        On Error GoTo L0
        If Globals.Connect.Application.ActiveCell.Task IsNot Nothing Then
            Dim ActiveTask As MSProject.Task = Globals.Connect.Application.ActiveCell.Task
            ' Only tasks that match the SMR list make the works control visible.
            If (DALREBEX_Main.CheckInStr(DALREBEX_Constants.SMR, ActiveTask.Text29)) Then Return True
        End If
L0:     Return False
    End Function
    Public Function IsConnected(control As IRibbonControl) As Boolean
        Try
            ' With no stored project, the answer comes from whether the application is offline.
            ' With a stored project, it comes from whether its ServerURL is non-empty, since
            ' Nothing equals "" here.
            If DALREBEX_Main.CurPj Is Nothing Then
                If Globals.Connect.Application.IsOffline Then
                    Return False
                Else : Return True
                End If
            ElseIf DALREBEX_Main.CurPj.ServerURL = Nothing Then
                Return False
            Else : Return True
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Shared Function GetResourceText(resourceName As String) As String
        Dim asm As Assembly = Assembly.GetExecutingAssembly()
        Dim resourceNames() As String = asm.GetManifestResourceNames()
        For i As Integer = 0 To resourceNames.Length - 1
            ' Names are compared case-insensitively, and the first match is read in full and
            ' returned.
            If String.Compare(resourceName, resourceNames(i), StringComparison.OrdinalIgnoreCase) = 0 Then
                Using resourceReader As StreamReader = New StreamReader(asm.GetManifestResourceStream(resourceNames(i)))
                    If resourceReader IsNot Nothing Then
                        Return resourceReader.ReadToEnd()
                    End If
                End Using
            End If
        Next
        Return Nothing
    End Function

#End Region

End Class

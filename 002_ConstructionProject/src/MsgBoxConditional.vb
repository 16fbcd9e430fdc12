' A dialog that shows a prompt with a caller-chosen button set and a "don't show again" checkbox.
' The constructor stores the text, title and button style, the Load handler picks the visible
' buttons from that style, and each button records its result in ButtonClicked before closing, for
' the caller to read afterwards.
Option Strict Off
Imports System.Windows.Forms

Public Class MsgBoxConditional
    Public DoNotShowNextTime As Boolean
    Public ButtonClicked As MsgBoxResult
    Private btns As MsgBoxStyle

    Public Sub New(Prompt As String, Buttons As MsgBoxStyle, Title As String, txtAlign As HorizontalAlignment)

        ' This call is required by the designer.
        InitializeComponent()
        ' The leading line break pushes the prompt down one line inside the text box.
        tb_Info.Text = vbCrLf & Prompt
        tb_Info.TextAlign = txtAlign
        Me.Text = Title
        Me.btns = Buttons

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub MsgBoxConditional_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.AutoScaleMode = AutoScaleMode.Dpi
        Select Case btns
            Case MsgBoxStyle.OkCancel

                bt_NO.Visible = False
                bt_Yes.Visible = False
                bt_Ok.Visible = True
                bt_Cancel.Visible = True
            Case MsgBoxStyle.YesNoCancel
                bt_NO.Visible = True
                bt_Yes.Visible = True
                bt_Ok.Visible = False
                bt_Cancel.Visible = True
            Case MsgBoxStyle.OkOnly
                bt_NO.Visible = False
                bt_Yes.Visible = False
                bt_Ok.Visible = True
                bt_Cancel.Visible = False
            ' Any style other than these three closes the dialog at once with Cancel as the
            ' result, so a YesNo style never shows any buttons.
            Case Else
                ButtonClicked = MsgBoxResult.Cancel
                Me.Close()
        End Select

    End Sub

    Private Sub bt_Cancel_Click(sender As Object, e As EventArgs) Handles bt_Cancel.Click
        ButtonClicked = MsgBoxResult.Cancel
        Me.Close()
    End Sub

    Private Sub bt_Ok_Click(sender As Object, e As EventArgs) Handles bt_Ok.Click
        ButtonClicked = MsgBoxResult.Ok
        Me.Close()
    End Sub

    Private Sub bt_NO_Click(sender As Object, e As EventArgs) Handles bt_NO.Click
        ButtonClicked = MsgBoxResult.No
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles bt_Yes.Click
        ButtonClicked = MsgBoxResult.Yes
        Me.Close()
    End Sub

    Private Sub cb_NotShowAgain_CheckedChanged(sender As Object, e As EventArgs) Handles cb_NotShowAgain.CheckedChanged
        DoNotShowNextTime = cb_NotShowAgain.Checked
    End Sub

    Private Sub MsgBoxConditional_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Clears the selection so the prompt does not appear highlighted when the dialog opens.
        tb_Info.SelectionLength = 0
        bt_Yes.Select()
        ' Ok is selected last so it takes focus whenever it is visible; with YesNoCancel, Ok is
        ' hidden and Yes keeps the focus.
        bt_Ok.Select()
    End Sub
End Class

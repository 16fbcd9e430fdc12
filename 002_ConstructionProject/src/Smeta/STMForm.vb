Imports System.IO

Namespace Smeta
    ''' <summary>
    ''' Window of the construction object tree (STM). Its use is marked in the shared STM folder
    ''' (file "stm.usage": action, user, computer), so that loading estimate data, which rewrites
    ''' the tree, is refused while the tree is open elsewhere and the other way round.
    ''' </summary>
    Public Class STMForm
        Inherits System.Windows.Forms.Form

        Private ReadOnly stm As New STMControl With {.Dock = DockStyle.Fill}

        Public Sub New()
            Text = "СТМ"
            Size = New Size(900, 600)
            Controls.Add(stm)
        End Sub

        Private Shared ReadOnly Property UsageFile As String
            Get
                Return Path.Combine(SM.STMFolderPath, "stm.usage")
            End Get
        End Property

        Private Shared ReadOnly Property Me_ As String
            Get
                Return Environment.UserName & ";" & Environment.MachineName
            End Get
        End Property

        ''' <summary>
        ''' True (and the user is told by whom) when the tree is in use by another user or
        ''' computer, or by this one for another action than the one asked for.
        ''' </summary>
        Public Shared Function IsOpenedAnywhere(action As STMUsageAction) As Boolean
            If Not File.Exists(UsageFile) Then Return False
            Dim parts = File.ReadAllText(UsageFile).Split(";"c)
            If parts.Length < 3 Then Return False
            Dim usedFor = CType(CInt(Val(parts(0))), STMUsageAction)
            If usedFor = action AndAlso parts(1) & ";" & parts(2) = Me_ Then Return False
            MsgBox(String.Format("СТМ используется ({0}): {1}, {2}", usedFor, parts(1), parts(2)), MsgBoxStyle.Exclamation)
            Return True
        End Function

        Public Shared Sub STMUsage_Open(action As STMUsageAction)
            Directory.CreateDirectory(SM.STMFolderPath)
            File.WriteAllText(UsageFile, CInt(action).ToString() & ";" & Me_)
        End Sub

        Public Shared Sub STMUsage_Close()
            If File.Exists(UsageFile) Then File.Delete(UsageFile)
        End Sub

        ''' <summary>Shows the tree unless estimate data is being loaded into it somewhere.</summary>
        Public Shared Sub Open()
            If IsOpenedAnywhere(STMUsageAction.OpenForm) Then Exit Sub
            STMUsage_Open(STMUsageAction.OpenForm)
            Try
                Using f As New STMForm
                    f.ShowDialog()
                End Using
            Finally
                STMUsage_Close()
            End Try
        End Sub
    End Class
End Namespace

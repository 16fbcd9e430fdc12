' Builds and runs a fixed chain of stored-procedure steps for one estimate: it loads chapters,
' positions and resources, runs validation, then checks the result. The constructor queues five
' numbered steps into the inherited Steps list. LoadSmetaData shows that list in ExecutionStepsDlg
' and reports success only when the dialog returns OK. The final CheckSmetaCorrectStep reads the
' check procedure's output parameters to set its status text and colour, and when the check fails
' it can open the local estimate card.
Imports System.Data.SqlClient

Namespace Smeta
    Public Class LoadSmetaDataSteps
        Inherits SQLExecutionSteps
        Private SmetaProps As SmetaProps

        Public Sub New(ByVal SmetaProps As SmetaProps)
            Me.SmetaProps = SmetaProps
            Name = "Подготовка данных по смете " & SmetaProps.ArchNum & " " & SmetaProps.Name

            ' Running counter that numbers the steps 1 to 4 here; the increment before the check
            ' step gives that step number 5.
            Dim No As Integer = 0
            ' Each step gets a new SQLExecutionStep and SqlCommand before Steps.Add, so reusing
            ' this variable never alters a step that is already queued.
            Dim Step1 As New SQLExecutionStep()
            No += 1 : Step1.No = No
            Step1.Name = "Подготовка разделов"
            Step1.Command = New SqlCommand()
            With Step1.Command
                .CommandType = CommandType.StoredProcedure
                .CommandText = "apros.LoadChapter"
                ' The three load procedures receive both LocalSmetaId and SmetaId, while the
                ' validation step below receives only LocalSmetaId.
                .Parameters.AddWithValue("@LocalSmetaId", SmetaProps.LocalSmetaId)
                .Parameters.AddWithValue("@SmetaId", SmetaProps.Id)
            End With
            Steps.Add(Step1)

            Step1 = New SQLExecutionStep()
            No += 1 : Step1.No = No
            Step1.Name = "Подготовка позиций"
            Step1.Command = New SqlCommand()
            With Step1.Command
                .CommandType = CommandType.StoredProcedure
                .CommandText = "apros.LoadPosition"
                .Parameters.AddWithValue("@LocalSmetaId", SmetaProps.LocalSmetaId)
                .Parameters.AddWithValue("@SmetaId", SmetaProps.Id)
            End With
            Steps.Add(Step1)

            Step1 = New SQLExecutionStep()
            No += 1 : Step1.No = No
            Step1.Name = "Подготовка ресурсов"
            Step1.Command = New SqlCommand()
            With Step1.Command
                .CommandType = CommandType.StoredProcedure
                .CommandText = "apros.LoadResource"
                .Parameters.AddWithValue("@LocalSmetaId", SmetaProps.LocalSmetaId)
                .Parameters.AddWithValue("@SmetaId", SmetaProps.Id)
            End With
            Steps.Add(Step1)

            ' Validation is queued after the three loads and before the check step, because the
            ' order of Steps is the order in which the steps are listed and numbered.
            Step1 = New SQLExecutionStep()
            No += 1 : Step1.No = No
            Step1.Name = "Расчет контрольного условия"
            Step1.Command = New SqlCommand()
            With Step1.Command
                .CommandType = CommandType.StoredProcedure
                .CommandText = "ss.LocalSmeta_Validate"
                .Parameters.AddWithValue("@LocalSmetaId", SmetaProps.LocalSmetaId)
            End With
            Steps.Add(Step1)

            No += 1
            Steps.Add(New CheckSmetaCorrectStep(No, SmetaProps.LocalSmetaId))
        End Sub

        ''' <summary>
        ''' With no As clause the Boolean result is returned as Object, so callers must convert it.
        ''' </summary>
        Public Shared Function LoadSmetaData(ByVal SmetaProps As SmetaProps)
            Dim Result As Boolean = False

            Try
                Dim LoadSmetaDataSteps As New LoadSmetaDataSteps(SmetaProps)
                Dim dlg As New ExecutionStepsDlg(LoadSmetaDataSteps)
                Dim dlgResult As DialogResult = dlg.ShowDialog()
                If dlgResult = DialogResult.OK Then
                    Result = True
                End If

            Catch ex As Exception
                ' Any exception from building the steps or showing the dialog is reported with its
                ' message and full text, and the function yields False.
                Result = False
                Misc.ShowExtError(ex.Message, ex.ToString)
            End Try

            Return Result
        End Function


        Public Class CheckSmetaCorrectStep
            Inherits SQLExecutionStep
            Private LocalSmetaId As Integer
            ''' <summary>
            ''' Starts False and becomes True only from a non-null output value, so a null result
            ''' counts as incorrect and DetalizeStatus will open the card.
            ''' </summary>
            Private IsSmetaCorrect As Boolean = False

            Public Sub New(ByVal No As Integer, ByVal LocalSmetaId As Integer)
                Me.LocalSmetaId = LocalSmetaId
                Me.No = No
                Name = "Проверка контрольного условия"
                Command = New System.Data.SqlClient.SqlCommand
                With Command
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ss.IsSmetaCorrect"
                    .Parameters.AddWithValue("@LocalSmetaId", LocalSmetaId)
                    Dim p = New System.Data.SqlClient.SqlParameter("@IsSmetaCorrect", SqlDbType.Bit)
                    p.Direction = ParameterDirection.Output
                    p.Value = 0
                    .Parameters.Add(p)

                    ' The size of 4000 caps how much error text the output parameter can carry
                    ' back.
                    p = New System.Data.SqlClient.SqlParameter("@ErrorText", SqlDbType.NVarChar, 4000)
                    p.Direction = ParameterDirection.Output
                    p.Value = ""
                    .Parameters.Add(p)

                End With
            End Sub

            Public Overrides Function DoStep() As Boolean
                Dim Result As Boolean = MyBase.DoStep()

                If Result Then
                    ' Output values are read only after the base step succeeds, and DBNull is
                    ' skipped so CBool never sees it.
                    If Not IsDBNull(Command.Parameters("@IsSmetaCorrect").Value) Then
                        IsSmetaCorrect = CBool(Command.Parameters("@IsSmetaCorrect").Value)
                    End If
                    ' For example, output 0 with a null @ErrorText gives the fixed failure text in
                    ' red; output 1 gives "OK".
                    If IsSmetaCorrect Then
                        Status = "OK"
                    Else
                        If Not IsDBNull(Command.Parameters("@ErrorText").Value) Then
                            Status = CStr(Command.Parameters("@ErrorText").Value)
                        Else
                            Status = "Не удалось загрузить смету"
                        End If
                        StatusColor = Color.Red
                    End If
                End If

                ' Returns the base execution result, so an estimate that fails the check still
                ' returns True; the failure shows only through Status and StatusColor.
                Return Result
            End Function

            Public Overrides Sub DetalizeStatus()
                If Not IsSmetaCorrect Then
                    Dim dlg As New LocalSmetaCard(LocalSmetaId)
                    ' Removes the tbCard page before showing the dialog, so the card opens on its
                    ' remaining tabs.
                    dlg.TabControl1.TabPages.Remove(dlg.tbCard)
                    dlg.ShowDialog()
                End If
            End Sub
        End Class

    End Class
End Namespace

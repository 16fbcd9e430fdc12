' Builds the form from the given loader, reads the active project's load mode and, for each mode,
' enables the load-all and update buttons accordingly, loading and synchronising the rolled-up
' task dataset only in the partial mode.
Imports System.Linq
Imports ConstructionProject.Smeta
Imports WinFrame

''' <summary>
''' Загрузка задач СД из сметы
''' </summary>
''' <remarks></remarks>
Partial Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form

#Region "Properties"
    Public Property SmetaLoader As Smeta.ARPSScheme.Loader

#End Region

#Region "Constructors"


    Public Sub New(ByVal Loader As ARPSScheme.Loader)

        ' A Nothing loader returns before InitializeComponent, leaving the form without controls
        ' and SmetaLoader unset.
        If Loader Is Nothing Then Return
        Me.SmetaLoader = Loader

        ' Этот вызов является обязательным.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().

        ProjectLT = New Smeta.ProjectLookups(DALREBEX_Main.CurPj)

        '====================== загрузка данных в нереальном времени ===================================================================================
        RollUpTasksDS = Nothing

        UASTS.CurPjLoadedMode = UASTS.GetActiveProjectSTSloadedMode(False)

        Select Case UASTS.CurPjLoadedMode

            Case UASTS.LoadedMode.Full

                Me.tsbLoadAll.Enabled = False
                Me.tsbUpadatePj.Enabled = True

            ' RollUpTasksDS was just set to Nothing, so the loading calls must assign it before
            ' the Any check.
            Case UASTS.LoadedMode.RolledUpOrPartial
                LoadRollUpDataset()
                PjToRollUpDSsynch()
                ' Load-all stays available only while the synchronised dataset holds no roll-up
                ' task rows.
                tsbLoadAll.Enabled = Not RollUpTasksDS.RollUpTaskInfo.Any()
                Me.tsbUpadatePj.Enabled = True

            Case UASTS.LoadedMode.NotLoaded

                Me.tsbLoadAll.Enabled = True
                Me.tsbUpadatePj.Enabled = False

        End Select
        '====================== загрузка данных в нереальном времени ==================================================================================


    End Sub

#End Region

End Class

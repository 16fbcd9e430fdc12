' Saves and restores Project application settings around code that changes the project in bulk.
' Disable reads the current screen updating and calculation mode and the codeModify and two allow
' flags, switches off only the groups asked for, and returns the saved values in a new AppState.
' Revert writes back only the groups whose changed flag Disable set, so each Revert restores what
' its own Disable saw. EnableAll ignores saved state and forces automatic calculation, screen
' updating and both allow flags on, with codeModify off.
Imports Microsoft.Office.Interop.MSProject

''' <summary>
''' This class helps save and restore application state
''' </summary>
''' <remarks></remarks>
Friend Class AppState

    ''' <summary>
    ''' Each changed flag is set only by Disable and tested by Revert, so a group that was never
    ''' switched off is left alone on restore.
    ''' </summary>
    Private calcModeChanged As Boolean = False
    Private calcMode As Global.Microsoft.Office.Interop.MSProject.PjCalculation

    Private screenUpdatingChanged As Boolean = False
    Private screenUpdating As Boolean

    ''' <summary>
    ''' One flag covers codeModify and both allow flags, which are always saved and restored
    ''' together.
    ''' </summary>
    Private eventsChanged As Boolean = False
    'events
    Private codeModify As Boolean
    Private DALREBEX_Handlers_AsgBeforeChangeEventAllow As Boolean
    Private DALREBEX_Handlers_ResBeforeChangeEventAllow As Boolean
    ''' <summary>
    ''' Disable application calculation, screen updating and events
    ''' </summary>
    ''' <param name="disableCalculation">Switch application calculation to manual</param>
    ''' <param name="disableScreen">Disable screen updating</param>
    ''' <param name="disableEvents">Disable events connectrd with code </param>
    ''' <remarks></remarks>
    Public Shared Function Disable(Optional ByVal disableCalculation As Boolean = False, Optional ByVal disableScreen As Boolean = False, Optional ByVal disableEvents As Boolean = False) As AppState
        Dim state As AppState = New AppState()
        Dim app As Global.Microsoft.Office.Interop.MSProject.Application = PPInterop.application
        If (disableScreen) Then
            state.screenUpdatingChanged = True
            state.screenUpdating = app.ScreenUpdating
            app.ScreenUpdating = False
        End If
        If (disableCalculation) Then
            state.calcModeChanged = True
            state.calcMode = app.Calculation

            ' A failure to switch to manual is swallowed, but calcModeChanged is already True, so
            ' Revert still writes back the saved mode.
            Try
                app.Calculation = PjCalculation.pjManual
            Catch ex As Exception
            End Try

        End If
        app = Nothing
        If (disableEvents) Then
            state.eventsChanged = True
            state.codeModify = TP_Events.codeModify
            state.DALREBEX_Handlers_AsgBeforeChangeEventAllow = DALREBEX_Handlers.AsgBeforeChangeEventAllow
            state.DALREBEX_Handlers_ResBeforeChangeEventAllow = DALREBEX_Handlers.ResBeforeChangeEventAllow
            ' codeModify is set to True while both allow flags go to False; Revert and EnableAll
            ' keep the same opposite pairing.
            TP_Events.codeModify = True
            DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
            DALREBEX_Handlers.ResBeforeChangeEventAllow = False
        End If
        Return state
    End Function

    ''' <summary>
    ''' restore saved application state
    ''' </summary>
    ''' <param name="state">saved state</param>
    ''' <remarks></remarks>
    Public Shared Sub Revert(ByVal state As AppState)
        Dim app As Global.Microsoft.Office.Interop.MSProject.Application = PPInterop.application
        If (state.calcModeChanged) Then
            Try
                ' Recalculates only when returning to automatic. A recalculation error is ignored,
                ' as is a failure of the assignment below.
                If (state.calcMode = PjCalculation.pjAutomatic) Then
                    app.CalculateProject()
                End If
            Catch ex As Exception
            End Try
            Try
                ' The recalculation above runs before the mode is reassigned, while the
                ' application is still in the mode Disable set.
                app.Calculation = state.calcMode
            Catch ex As Exception
            End Try
        End If
        ' Screen updating is restored after the calculation block, so when Disable froze the
        ' screen the recalculation runs with it still frozen.
        If (state.screenUpdatingChanged) Then
            app.ScreenUpdating = state.screenUpdating
        End If
        app = Nothing
        If (state.eventsChanged) Then
            TP_Events.codeModify = state.codeModify
            DALREBEX_Handlers.AsgBeforeChangeEventAllow = state.DALREBEX_Handlers_AsgBeforeChangeEventAllow
            DALREBEX_Handlers.ResBeforeChangeEventAllow = state.DALREBEX_Handlers_ResBeforeChangeEventAllow
        End If
    End Sub
    ''' <summary>
    ''' enable events processing
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub EnableAll()
        Try

            PPInterop.application.Calculation = PjCalculation.pjAutomatic
        Catch ex As Exception

        End Try
        ' Only the calculation assignment is guarded; if this line throws, the event flags below
        ' keep their current values.
        PPInterop.application.ScreenUpdating = True
        TP_Events.codeModify = False
        DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
        DALREBEX_Handlers.ResBeforeChangeEventAllow = True
    End Sub

    Public Overrides Function ToString() As String
        ' Only calculation mode, screen updating and codeModify are shown; the changed flags and
        ' the two allow flags are left out.
        Return "AppState(" & calcMode & ", " & screenUpdating & ", " & codeModify & ")"
    End Function

End Class

' Compiled only when VSTO_AddIn is defined; a TPModule that wires a Monte-Carlo action into the
' add-in. The constructor captures the Project application object, and Init then builds the
' MonteCarlo object from it and registers MonteCarloButtonClick under a resource key, so Init must
' succeed before the callback fires or mc is Nothing. On each click the current calculation mode
' is saved and passed to mc.ji; if anything in the click throws, the error is shown and the
' filter, sort and calculation mode are reset.
#If VSTO_AddIn Then
Imports System.Windows.Forms
Imports Microsoft.Office.Core
Imports ConstructionProject.ToolbarManager
Imports ExcelWork
Imports System.Xml.Serialization

''' <summary>
'''Main entry point into ConstructionProject assembly. Instance can be created 
'''solely MSP run-time. 
''' This class should not contain code that connects with Enterprise and Addin subassemblies.
''' </summary>
''' <remarks></remarks>
Friend Class TP_TurboRiskManager
    Inherits TPModule
#Region "Private"
    Private applicationObject As Object
    Private commandBar As Microsoft.Office.Core.CommandBar
    Private importButton As Microsoft.Office.Core.CommandBarButton = Nothing
    Private creNewProjButton As Microsoft.Office.Core.CommandBarButton = Nothing
    Private errorInCultureSettingsOccured As Boolean
    ''' <summary>
    ''' Holds the calculation mode read at the start of each click, so the Catch path can put it
    ''' back.
    ''' </summary>
    Dim CalcMode As Long


    Dim mc As TurboRiscManager.MonteCarlo


#End Region
#Region "Initialization"
    ''' <summary>
    ''' instantiation allowed only from project server assembly
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub New()
        MyBase.New()
        Try
            applicationObject = PPInterop.application
            errorInCultureSettingsOccured = False
        Catch e As Exception
            MsgBox(e.ToString)
        End Try
    End Sub
#End Region
#Region "Events"
    Public Sub CommonCatch(ByVal e As Exception, Optional ByVal descr As String = "", Optional ByVal title As String = "")
        Misc.ShowExtError(descr, e.ToString)
    End Sub
#End Region
    Public Sub AddButtonToToolBar(cbar As ToolbarManager)

        ' The handler is bound by a string key through CallbackRegistrator rather than added as a
        ' button on the toolbar passed in.
        CallbackRegistrator.RegisterCallback("TRM_MONTECARLO_BUTTONNAME", AddressOf MonteCarloButtonClick, False, False)
    End Sub
    Private Sub MonteCarloButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        CalcMode = applicationObject.Calculation

        Try
            If errorInCultureSettingsOccured Then
                MessageBox.Show("Error in culture setting occured during Add-in loading. It is impossible to start Monte-Carlo analysis",
                                       "Turbo Risk Manager", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            mc.ji(Activation.License, CalcMode)
        Catch ex As Exception
            CommonCatch(ex)
            ' Resets the view to the all-tasks filter sorted ascending by the resource sort key,
            ' then restores the calculation mode saved at the start of the click.
            applicationObject.FilterApply(Name:=My.Resources.ApplicationDependentStrings.TRM_FILTER_ALLTASKS)
            applicationObject.Sort(Key1:=My.Resources.ApplicationDependentStrings.TRM_SORT_IDENT, Ascending1:=True)
            applicationObject.Calculation = CalcMode
        End Try


    End Sub
    ''' <summary>
    ''' initialization routine. Allowed only from project server assembly
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function Init() As Boolean
        ' Returns False if building MonteCarlo or registering the callback throws, after
        ' CommonCatch has shown the error.
        Dim res As Boolean = False
        Try

            mc = New TurboRiscManager.MonteCarlo(applicationObject)
            AddButtonToToolBar(PPInterop.toolbar)
            res = True
        Catch e As Exception
            CommonCatch(e)
        End Try
        Return res
    End Function
    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Turbo Risk Manager"
        End Get
    End Property
End Class

#End If

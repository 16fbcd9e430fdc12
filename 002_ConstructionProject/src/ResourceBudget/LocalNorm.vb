' Local resource norms attached to MS Project task assignments: a norm's resource, code,
' coefficients and actualization mode are read from an assignment by LocalNormReader and written
' back by LocalNormWriter. The reader's constructor chooses between two storage layouts: values in
' assignment custom fields, or values in the XML field store. The writer stores values only in the
' XML field store. Utilization and Correction are held as fractions in memory and as percents in
' storage, so reading divides by 100 and writing multiplies by 100. The list classes give linear
' lookups by resource name, resource code or norm code.
Imports Microsoft.Office.Interop.MSProject


Namespace ResourceBudget
''' <summary>
''' Abstract base that adds a resource and a norm code to the inherited Norm coefficients; the
''' reader and writer subclasses share these fields so Copy can move them between the two.
''' </summary>
Public MustInherit Class LocalNorm : Inherits Norm

    Public Enum ActualizationMode As Byte
        fact = 0
        calculated = 1
    End Enum

#Region "Строковые представления enumerations"
    Private Const actualMode_fact As String = "ФАКТ"
    Private Const actualMode_calculated As String = "РАСЧЕТ"

    ''' <summary>
    ''' Interaction.Switch tests its pairs in order and returns the first match, so "РАСЧЕТ" and the
    ''' empty string (including Nothing) give calculated, while "ФАКТ" and any other non-empty text
    ''' give fact.
    ''' </summary>
    Public Shared Function StrToActualMode(actualModeStr As String) As ActualizationMode
        Return Microsoft.VisualBasic.Interaction.Switch(actualModeStr = actualMode_calculated, ActualizationMode.calculated,
                  actualModeStr = actualMode_fact, ActualizationMode.fact,
                  actualModeStr = "", ActualizationMode.calculated,
                  actualModeStr <> "", ActualizationMode.fact)
    End Function
    ''' <summary>
    ''' For an enum value other than the two defined ones, Switch finds no true condition and
    ''' returns Nothing.
    ''' </summary>
    Public Shared Function ActualModeToStr(actualMode As ActualizationMode) As String
        Return Microsoft.VisualBasic.Interaction.Switch(actualMode = ActualizationMode.calculated, actualMode_calculated,
                      actualMode = ActualizationMode.fact, actualMode_fact)
    End Function
#End Region
    Public Resource As ResProperties
    Public NormCode As String

    '' Действия с блоком нормы:
    '' Fact - выполнить только входящие в нее фактические объемы
    '' Calculated - сохранить рассчитанный план
    Public Actualization As ActualizationMode = ActualizationMode.calculated
    ''' <summary>
    ''' Reads through Resource, so Resource must be set before this property is used.
    ''' </summary>
    Public ReadOnly Property ResCode As String
        Get
            Return Resource.Code
        End Get
    End Property


End Class

Public Class LocalNormReader : Inherits LocalNorm

    ''' <summary>
    ''' Filled only in fact mode when a period is given; otherwise it stays 0.
    ''' </summary>
    Public ActualWork As Decimal
    Public UniqueID As Integer
    Public Sub New(pResource As ResProperties, pNormCode As String)
        Resource = pResource
        NormCode = pNormCode
    End Sub

    ''' <summary>
    ''' An empty norm-code custom field marks the XML layout, and the values are read through
    ''' XMLCustomFieldsManage. Otherwise the custom fields are read directly and the norm-code field
    ''' is cleared afterwards, so a later read of the same assignment takes the XML branch.
    ''' </summary>
    Public Sub New(ByRef logger As CalcLogger, per As TotalPeriod, ByRef p As Project, ByRef t As Task, ByRef localNormA As Assignment)
        Resource = ResProperties.Load(AssignmentHelper.GetResource(p, localNormA))
        NormCode = AssignmentHelper.GetAssnField(localNormA, SM.cfRBNormCode)
        If NormCode = "" Then
            NormCode = XMLCustomFieldsManage.GetAssigmentField(localNormA.UniqueID, "NormCode", localNormA, SM.cfRBNormCode)
            Actualization = LocalNorm.StrToActualMode(XMLCustomFieldsManage.GetAssigmentField(localNormA.UniqueID, "ActualMode", localNormA, SM.cfRBActualMode))
            LoadAssn(localNormA)
        Else
            Actualization = LocalNorm.StrToActualMode(AssignmentHelper.GetAssnField(localNormA, SM.cfRBActualMode))
            LoadOldAssn(localNormA)
            AssignmentHelper.SetAssnField(localNormA, SM.cfRBNormCode, "", Nothing)
        End If
        ' Only fact-mode norms collect their own actual work, and only when a period is supplied.
        ' The start and end dates filled by the helper are not kept.
        If Actualization = ActualizationMode.fact AndAlso Not per Is Nothing Then 'Власний фактичний об’єм
            Dim startPer As New Date
            Dim endPer As New Date
            If AssignmentHelper.CollectActualWorkForPeriod(per, localNormA, startPer, endPer, ActualWork, False) Then
                ' The "F" format prints the amount with fixed decimals, for example 12.5 as 12.50
                ' under the default two digits.
                logger.Log("Фактический объем ресурса [" & localNormA.ResourceName & "] за период: " & ActualWork.ToString("F"), t.UniqueID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
            Else
                logger.Log("Фактический объем ресурса [" & localNormA.ResourceName & "] в периоде отсутствует", t.UniqueID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
            End If
        End If
        UniqueID = localNormA.UniqueID
    End Sub

    Public Sub LoadAssn(ByRef localNormA As Assignment)
        FixedExpense = XMLCustomFieldsManage.GetAssigmentField(localNormA.UniqueID, "FixedExpense", localNormA, SM.cfRBFixedExpense)
        Productivity = XMLCustomFieldsManage.GetAssigmentField(localNormA.UniqueID, "Productivity", localNormA, SM.cfRBProductivity)
        Rate = XMLCustomFieldsManage.GetAssigmentField(localNormA.UniqueID, "Rate", localNormA, SM.cfRBRate)
        Quantity = XMLCustomFieldsManage.GetAssigmentField(localNormA.UniqueID, "Quantity", localNormA, SM.cfRBQuantity)
        ' Stored as a percent: a stored 85 becomes 0.85 here and is written back as 85 by
        ' SetAssnFields.
        Utilization = XMLCustomFieldsManage.GetAssigmentField(localNormA.UniqueID, "Utilization", localNormA, SM.cfRBUtilization) / 100
        Correction = XMLCustomFieldsManage.GetAssigmentField(localNormA.UniqueID, "Correction", localNormA, SM.cfRBCorrection) / 100
    End Sub
    Public Sub LoadOldAssn(ByRef localNormA As Assignment)
        FixedExpense = AssignmentHelper.GetAssnField(localNormA, SM.cfRBFixedExpense)
        Productivity = AssignmentHelper.GetAssnField(localNormA, SM.cfRBProductivity)
        Rate = AssignmentHelper.GetAssnField(localNormA, SM.cfRBRate)
        Quantity = AssignmentHelper.GetAssnField(localNormA, SM.cfRBQuantity)
        Utilization = AssignmentHelper.GetAssnField(localNormA, SM.cfRBUtilization) / 100
        Correction = AssignmentHelper.GetAssnField(localNormA, SM.cfRBCorrection) / 100
    End Sub


End Class

Public Class LocalNormReaders : Inherits List(Of LocalNormReader)
    ''' <summary>
    ''' Linear search that returns the first reader whose resource name matches, or Nothing when
    ''' none match.
    ''' </summary>
    Public Function ItemByResName(resName As String) As LocalNormReader
        For Each i As LocalNormReader In Me
            If i.Resource.Name = resName Then Return i
        Next
        Return Nothing
    End Function

    Public Function ItemByNormCode(normCode As String) As LocalNormReader
        For Each i As LocalNormReader In Me
            If i.NormCode = normCode Then Return i
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Unlike ItemByNormCode, returns every match; the list is empty rather than Nothing when there
    ''' is no match.
    ''' </summary>
    Public Function ItemsByNormCode(normCode As String) As List(Of LocalNormReader)
        Dim result As New List(Of LocalNormReader)
        For Each i As LocalNormReader In Me
            If i.NormCode = normCode Then result.Add(i)
        Next
        Return result
    End Function
End Class

Public Class LocalNormWriter : Inherits LocalNorm

    Public [Virtual] As Boolean = False

    ''' <summary>
    ''' Resolves the resource by name through the pool and copies the source's coefficients. Virtual
    ''' is taken from the resource, and Actualization keeps its default of calculated.
    ''' </summary>
    Public Shared Function CreateFrom(np As NormPool, source As SourceNorm, normCode As String) As LocalNormWriter
        Dim r As ResProperties = np.GetCRByName(source.ResName).Resource
        Return New LocalNormWriter With {.Resource = r, .NormCode = normCode, .FixedExpense = source.FixedExpense, .Productivity = source.Productivity,
            .Rate = source.Rate, .Quantity = source.Quantity, .Utilization = source.Utilization, .Correction = source.Correction, .Virtual = r.Virtual}
    End Function

    ''' <summary>
    ''' Goes through the base overload, so the writer's own Virtual flag is left unchanged.
    ''' </summary>
    Public Sub Copy(ByRef source As LocalNormReader)
        Copy(CType(source, LocalNorm))
    End Sub
    Public Sub Copy(ByRef source As LocalNormWriter)
        Copy(CType(source, LocalNorm))
        Me.Virtual = source.Virtual

    End Sub
    ''' <summary>
    ''' Copies the Resource reference itself, so both norms then point to the same ResProperties
    ''' object.
    ''' </summary>
    Public Sub Copy(source As LocalNorm)
        Resource = source.Resource
        NormCode = source.NormCode
        FixedExpense = source.FixedExpense
        Productivity = source.Productivity
        Rate = source.Rate
        Quantity = source.Quantity
        Utilization = source.Utilization
        Correction = source.Correction
        Actualization = source.Actualization
    End Sub

    ''' <summary>
    ''' Writes only to the XML field store, by assignment UniqueID, with Utilization and Correction
    ''' converted back to percents.
    ''' </summary>
    Public Sub SetAssnFields(ByRef t As Task, ByRef a As Assignment)
        XMLCustomFieldsManage.SetAssigmentField(a.UniqueID, "NormCode", NormCode)
        XMLCustomFieldsManage.SetAssigmentField(a.UniqueID, "FixedExpense", CDbl(FixedExpense))
        XMLCustomFieldsManage.SetAssigmentField(a.UniqueID, "Productivity", CDbl(Productivity))
        XMLCustomFieldsManage.SetAssigmentField(a.UniqueID, "Rate", CDbl(Rate))
        XMLCustomFieldsManage.SetAssigmentField(a.UniqueID, "Quantity", Quantity)
        XMLCustomFieldsManage.SetAssigmentField(a.UniqueID, "Utilization", Utilization * 100)
        XMLCustomFieldsManage.SetAssigmentField(a.UniqueID, "Correction", Correction * 100)
        XMLCustomFieldsManage.SetAssigmentField(a.UniqueID, "ActualMode", ActualModeToStr(Actualization))
    End Sub
    ''' <summary>
    ''' Makes sure the resource is in the project and that the task has an assignment for it. Values
    ''' are written only when that assignment has no norm code yet, so an existing norm is never
    ''' overwritten. Returns True when the write happened and False when it was skipped.
    ''' </summary>
    Public Function SaveAssn(ByRef p As Project, ByRef destTask As Task) As Boolean
        Dim r As Resource = Resource.AddToProject(p)
        Dim a As Assignment = AssignmentHelper.GetOrCreateAssnByRes(destTask, r)
        If XMLCustomFieldsManage.GetAssigmentField(a.UniqueID, "NormCode", a, SM.cfRBNormCode) = "" Then
            SetAssnFields(destTask, a)
            Return True
        End If
        Return False
    End Function

    Public Overrides Function ToString() As String
        Return String.Format("LocalNormWriter: NC={0}, RC={1}, RN={2}", NormCode, Resource.Code, Resource.Name)
    End Function
End Class
Public Class LocalNormWriters : Inherits List(Of LocalNormWriter)
    Public Function ItemByResName(name As String) As LocalNormWriter
        For Each i As LocalNormWriter In Me
            If i.Resource.Name = name Then Return i
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Compares through the ResCode property, so each item's Resource must be set; returns all
    ''' matches.
    ''' </summary>
    Public Function ItemsByResCode(resCode As String) As List(Of LocalNormWriter)
        Dim result As New List(Of LocalNormWriter)
        For Each i As LocalNormWriter In Me
            If i.ResCode = resCode Then result.Add(i)
        Next
        Return result
    End Function
    ''' <summary>
    ''' Produces a header line followed by one line per writer, each indented by two spaces.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim result As String = "LocalNormWriters:"
        For Each i As LocalNormWriter In Me
            result &= vbCrLf & "  " & i.ToString
        Next
        Return result
    End Function
End Class
End Namespace

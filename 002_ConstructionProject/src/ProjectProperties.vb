Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core

''' <summary>
''' The extended properties of a plan (code, type, status, customer, staff…), kept as string custom
''' document properties of the project file, one per member. Built from a code alone, it reads the
''' open plan that carries that code; with no such plan every value is empty and writes are dropped.
''' </summary>
Public Class ProjectProperties
    Private ReadOnly _pj As MSProject.Project

    Public Sub New(ByVal pj As MSProject.Project)
        _pj = pj
    End Sub

    Public Sub New(ByVal code As String)
        If String.IsNullOrEmpty(code) OrElse PPInterop.application Is Nothing Then Exit Sub
        For Each p As MSProject.Project In PPInterop.application.Projects
            If ReadProperty(p, "Code") = code Then
                _pj = p
                Exit For
            End If
        Next
    End Sub

    Private Shared Function ReadProperty(ByVal pj As MSProject.Project, ByVal name As String) As String
        If pj Is Nothing Then Return String.Empty
        Dim dps As DocumentProperties = pj.CustomDocumentProperties
        For Each dp As DocumentProperty In dps
            If String.Equals(dp.Name, name, StringComparison.OrdinalIgnoreCase) Then
                Return If(dp.Value Is Nothing, String.Empty, dp.Value.ToString())
            End If
        Next
        Return String.Empty
    End Function

    Private Function GetValue(ByVal name As String) As String
        Return ReadProperty(_pj, name)
    End Function

    Private Sub SetValue(ByVal name As String, ByVal value As String)
        If _pj Is Nothing Then Exit Sub
        Dim dps As DocumentProperties = _pj.CustomDocumentProperties
        For Each dp As DocumentProperty In dps
            If String.Equals(dp.Name, name, StringComparison.OrdinalIgnoreCase) Then
                dp.Value = If(value, String.Empty)
                Exit Sub
            End If
        Next
        dps.Add(name, False, MsoDocProperties.msoPropertyTypeString, If(value, String.Empty), Reflection.Missing.Value)
    End Sub

    ''' <summary>
    ''' Writes the plan's status and file path to its PM project record (found by Code). False when
    ''' the plan has no code, no record carries it, or the save fails.
    ''' </summary>
    Public Function Publish() As Boolean
        Try
            If _pj Is Nothing OrElse Code = String.Empty Then Return False
            Dim record As PmProject = PmProject.GetByCode(Code)
            If record.SObjectId = 0 Then Return False
            record.Status = Status
            record.FilePath = _pj.FullName
            Return record.Save(False, Code)
        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
            Return False
        End Try
    End Function

#Region "Properties"
    Public Property Code As String
        Get
            Return GetValue("Code")
        End Get
        Set(value As String)
            SetValue("Code", value)
        End Set
    End Property
    Public Property ProjType As String
        Get
            Return GetValue("ProjType")
        End Get
        Set(value As String)
            SetValue("ProjType", value)
        End Set
    End Property
    Public Property SubprojectsBehavior As String
        Get
            Return GetValue("SubprojectsBehavior")
        End Get
        Set(value As String)
            SetValue("SubprojectsBehavior", value)
        End Set
    End Property
    Public Property Status As String
        Get
            Return GetValue("Status")
        End Get
        Set(value As String)
            SetValue("Status", value)
        End Set
    End Property
    Public Property Customer As String
        Get
            Return GetValue("Customer")
        End Get
        Set(value As String)
            SetValue("Customer", value)
        End Set
    End Property
    Public Property Phase As String
        Get
            Return GetValue("Phase")
        End Get
        Set(value As String)
            SetValue("Phase", value)
        End Set
    End Property
    Public Property City As String
        Get
            Return GetValue("City")
        End Get
        Set(value As String)
            SetValue("City", value)
        End Set
    End Property
    Public Property Address As String
        Get
            Return GetValue("Address")
        End Get
        Set(value As String)
            SetValue("Address", value)
        End Set
    End Property
    Public Property Floors As String
        Get
            Return GetValue("Floors")
        End Get
        Set(value As String)
            SetValue("Floors", value)
        End Set
    End Property
    Public Property NumberOfStages As String
        Get
            Return GetValue("NumberOfStages")
        End Get
        Set(value As String)
            SetValue("NumberOfStages", value)
        End Set
    End Property
    Public Property LandArea As String
        Get
            Return GetValue("LandArea")
        End Get
        Set(value As String)
            SetValue("LandArea", value)
        End Set
    End Property
    Public Property TotalArea As String
        Get
            Return GetValue("TotalArea")
        End Get
        Set(value As String)
            SetValue("TotalArea", value)
        End Set
    End Property
    Public Property CommercialArea As String
        Get
            Return GetValue("CommercialArea")
        End Get
        Set(value As String)
            SetValue("CommercialArea", value)
        End Set
    End Property
    Public Property PlannedFinish As String
        Get
            Return GetValue("PlannedFinish")
        End Get
        Set(value As String)
            SetValue("PlannedFinish", value)
        End Set
    End Property
    Public Property PlannedCost As String
        Get
            Return GetValue("PlannedCost")
        End Get
        Set(value As String)
            SetValue("PlannedCost", value)
        End Set
    End Property
    Public Property SiteManager As String
        Get
            Return GetValue("SiteManager")
        End Get
        Set(value As String)
            SetValue("SiteManager", value)
        End Set
    End Property
    Public Property Administrator As String
        Get
            Return GetValue("Administrator")
        End Get
        Set(value As String)
            SetValue("Administrator", value)
        End Set
    End Property
    Public Property EngineerQA As String
        Get
            Return GetValue("EngineerQA")
        End Get
        Set(value As String)
            SetValue("EngineerQA", value)
        End Set
    End Property
    Public Property Accountant As String
        Get
            Return GetValue("Accountant")
        End Get
        Set(value As String)
            SetValue("Accountant", value)
        End Set
    End Property
    Public Property CostManager As String
        Get
            Return GetValue("CostManager")
        End Get
        Set(value As String)
            SetValue("CostManager", value)
        End Set
    End Property
    Public Property Lawyer As String
        Get
            Return GetValue("Lawyer")
        End Get
        Set(value As String)
            SetValue("Lawyer", value)
        End Set
    End Property
    Public Property Scheduler As String
        Get
            Return GetValue("Scheduler")
        End Get
        Set(value As String)
            SetValue("Scheduler", value)
        End Set
    End Property
    Public Property SalesManager As String
        Get
            Return GetValue("SalesManager")
        End Get
        Set(value As String)
            SetValue("SalesManager", value)
        End Set
    End Property
    Public Property Financier As String
        Get
            Return GetValue("Financier")
        End Get
        Set(value As String)
            SetValue("Financier", value)
        End Set
    End Property
    Public Property GIP As String
        Get
            Return GetValue("GIP")
        End Get
        Set(value As String)
            SetValue("GIP", value)
        End Set
    End Property
    Public Property GIPZB As String
        Get
            Return GetValue("GIPZB")
        End Get
        Set(value As String)
            SetValue("GIPZB", value)
        End Set
    End Property
#End Region
End Class

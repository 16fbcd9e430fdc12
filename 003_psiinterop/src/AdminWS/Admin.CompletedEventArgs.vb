' Carries the outcome of asynchronous operations to their completion handlers, with one event-args
' class per operation. Each class keeps the raw object array passed to its Friend constructor. The
' error, cancellation flag and caller state are handed straight to AsyncCompletedEventArgs.
' Reading Result first asks the base class to throw if the operation failed or was cancelled, and
' only then converts element 0 of the stored array to the operation's return type. Handlers should
' therefore test Error and Cancelled before reading Result, or be ready to catch what it throws.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Imports psiinterop.PSLibrary
Imports psiinterop.AdminWS

Namespace AdminWS

    ''' <summary>
    ''' Wraps the outcome of GetActiveDirectorySyncEnterpriseResourcePoolSettings. Every class below
    ''' repeats this shape: a stored array plus a guarded Result. They differ only in the type that
    ''' element 0 is converted to, and the Nullable(Of Char) class adds an explicit Nothing check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class GetActiveDirectorySyncEnterpriseResourcePoolSettingsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the array reference exactly as passed in, not a copy. Only element 0 is ever read,
        ''' so any further elements are ignored.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly can build one. The exception and cancelled flag go
        ''' straight to the base class, and RaiseExceptionIfNecessary later consults them there.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ADSyncERPSettings
            Get
                ' Runs before any cast. If Error is set, it is rethrown wrapped in a
                ' TargetInvocationException; if Cancelled is True, an InvalidOperationException is
                ' thrown. Result is therefore readable only after a successful completion, and the
                ' check repeats on every read.
                Me.RaiseExceptionIfNecessary()
                ' A reference cast: an object of another type raises InvalidCastException, and
                ' Nothing passes through as Nothing. A null or empty results array fails here with
                ' NullReferenceException or IndexOutOfRangeException.
                Return CType(Me.results(0), ADSyncERPSettings)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same guarded pattern as the class above, but Result yields ADSyncGroupSettings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class GetActiveDirectorySyncGroupSettingsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ADSyncGroupSettings
            Get
                Me.RaiseExceptionIfNecessary()
                ' The cast only checks the type, so the caller receives the very object held in
                ' the array. Changes made to it are visible to any other handler reading this
                ' Result.
                Return CType(Me.results(0), ADSyncGroupSettings)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result converts element 0 to TimesheetLineClassDataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class ReadLineClassesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As TimesheetLineClassDataSet
            Get
                ' If Cancelled is True, reading Result throws InvalidOperationException rather
                ' than returning an empty or Nothing data set.
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), TimesheetLineClassDataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result converts element 0 to TimePeriodDataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class ReadPeriodsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As TimePeriodDataSet
            Get
                Me.RaiseExceptionIfNecessary()
                ' Any subclass of TimePeriodDataSet also passes this cast, since CType on a
                ' reference type accepts derived instances.
                Return CType(Me.results(0), TimePeriodDataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result converts element 0 to TimesheetAuditExportDataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class ReadTimesheetAuditLogCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As TimesheetAuditExportDataSet
            Get
                Me.RaiseExceptionIfNecessary()
                ' A failed operation surfaces here, not at construction. The constructor accepts a
                ' null results array without complaint, and only this read would expose it.
                Return CType(Me.results(0), TimesheetAuditExportDataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result converts element 0 to UnsubmittedTimesheetDataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class ReadPeriodsWithUnsubmittedTimesheetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As UnsubmittedTimesheetDataSet
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), UnsubmittedTimesheetDataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Unlike the data-set classes, Result here is the value type Integer, so conversion rules
    ''' differ from a plain reference cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class SetNotificationAdminInfoNoResultCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary()
                ' CType from Object to Integer uses the runtime conversion rather than unboxing
                ' alone. Element 0 holding Nothing yields 0 instead of an error, and a numeric
                ' string such as "5" becomes 5. Non-numeric text throws InvalidCastException.
                Return CType(Me.results(0), Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is an Integer array rather than a single value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class ListInstalledLanguagesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Nothing in element 0 comes back as Nothing, not as an empty array, so callers
                ' iterating the result need a null check. The same array reference is returned on
                ' every read.
                Return CType(Me.results(0), Integer())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is typed as the general System.Data.DataSet, so any DataSet-derived object in element
    ''' 0 is accepted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class ReadServerVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary()
                ' Callers wanting specific tables must look them up by name on the returned
                ' DataSet, because this cast gives no compile-time table members.
                Return CType(Me.results(0), System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Converts element 0 to DepartmentsDataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class ReadDepartmentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As DepartmentsDataSet
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), DepartmentsDataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Also converts to DepartmentsDataSet, yet it is a distinct type from
    ''' ReadDepartmentsCompletedEventArgs. Neither can be passed where the other is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class ReadDepartmentsByEntityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As DepartmentsDataSet
            Get
                Me.RaiseExceptionIfNecessary()
                ' The conversion is identical to the sibling class. Only the class the handler
                ' receives tells the two operations apart.
                Return CType(Me.results(0), DepartmentsDataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is Boolean, a value type converted with runtime conversion rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class GetSingleCurrencyEnforcedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary()
                ' Nothing in element 0 becomes False, so a missing value cannot be told apart from
                ' a real False. A string "True" or "False" would also convert.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class GetServerCurrencyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary()
                ' CType to String uses the runtime conversion. A non-string primitive such as an
                ' Integer is turned into its text instead of throwing, and Nothing stays Nothing.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result converts element 0 to StatusingSettingsDataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class ReadStatusingSettingsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As StatusingSettingsDataSet
            Get
                Me.RaiseExceptionIfNecessary()
                ' As elsewhere, the data set is returned by reference. Edits a handler makes to
                ' its rows affect the same object any other reader sees.
                Return CType(Me.results(0), StatusingSettingsDataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class GetDatabaseTimeoutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary()
                ' Nothing in element 0 yields 0, so 0 may mean either an actual zero or no value
                ' at all.
                Return CType(Me.results(0), Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is an Integer, with the same conversion rules as
    ''' GetDatabaseTimeoutCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class GetCompatibilityModeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary()
                ' The same Nothing-to-0 rule applies here: a handler cannot distinguish a reported
                ' 0 from an absent value.
                Return CType(Me.results(0), Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result converts element 0 to VersionsDataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class GetProjectProfessionalMinimumBuildNumbersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As VersionsDataSet
            Get
                Me.RaiseExceptionIfNecessary()
                ' A wrong type in element 0 throws InvalidCastException on each read of Result,
                ' not once at construction.
                Return CType(Me.results(0), VersionsDataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The one class whose Result is a nullable value type, so it handles Nothing explicitly
    ''' instead of relying on CType alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class GetADSyncReplacementCharacterCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Nullable(Of Char)
            Get
                ' Runs first, so a failed or cancelled operation throws before the Nothing check
                ' below is reached.
                Me.RaiseExceptionIfNecessary()
                Dim temp1 As Object
                ' Reads element 0 once into a local, so the Nothing test and the conversion see
                ' the same object.
                temp1 = Me.results(0)
                ' Nothing means no character was supplied. This branch returns a Nullable(Of Char)
                ' with HasValue False rather than throwing.
                If (temp1 Is Nothing) Then
                    Dim temp0 As System.Nullable(Of Char)
                    ' A freshly constructed Nullable(Of Char) has no value. Reading its Value
                    ' property would throw, so callers should test HasValue.
                    temp0 = New System.Nullable(Of Char)()
                    Return temp0
                Else
                    ' A boxed Char unboxes into a Nullable with HasValue True. For example, a
                    ' boxed "_"c returns a Nullable whose Value is "_"c.
                    Return CType(temp1, System.Nullable(Of Char))
                End If
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result converts element 0 to FiscalPeriodDataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class ReadFiscalPeriodsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As FiscalPeriodDataSet
            Get
                Me.RaiseExceptionIfNecessary()
                ' Reading Result while Error is set rethrows that error wrapped in
                ' TargetInvocationException. Callers catching by the original exception type must
                ' look at InnerException.
                Return CType(Me.results(0), FiscalPeriodDataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result converts element 0 to FiscalYearDataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class ReadAllDefinedFiscalYearsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As FiscalYearDataSet
            Get
                Me.RaiseExceptionIfNecessary()
                Return CType(Me.results(0), FiscalYearDataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result is the nested TimeSheetSettingsDataTable, not the enclosing TimeSheetSettingsDataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), System.ComponentModel.DesignerCategoryAttribute("code"), System.Diagnostics.DebuggerStepThroughAttribute()> Public Class ReadTimeSheetSettingsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As TimeSheetSettingsDataSet.TimeSheetSettingsDataTable
            Get
                Me.RaiseExceptionIfNecessary()
                ' Element 0 must hold the table itself. A whole TimeSheetSettingsDataSet there
                ' would fail this cast with InvalidCastException.
                Return CType(Me.results(0), TimeSheetSettingsDataSet.TimeSheetSettingsDataTable)
            End Get
        End Property
    End Class

End Namespace

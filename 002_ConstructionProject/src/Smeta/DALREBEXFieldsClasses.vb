' Maps named estimate values onto custom fields of Microsoft Project tasks and assignments: a type
' code in Text29, a unit in Text30, a volume or count in Number20, and the in and out rates in
' Cost2 and Cost3. Each wrapper builds a PPInterop fields object around the COM object once, in
' its constructor, and reads and writes through it. When a Project is passed in, unit and budget
' values are recorded in that project's lookup tables before the field is written. The Rascenka
' properties choose between the in and out rate from DocSettings.SmetaType at the moment of the
' call. DALREBEXAssnFields.SetFields fills a whole assignment in one call and builds its
' consumption text.
Imports System.Globalization
Imports Microsoft.Office.Interop

Imports ConstructionProject.Smeta.ARPSDoc
Imports ConstructionProject.DALREBEX_Constants
Namespace Smeta
Class DALREBEXTaskFields
    Public task As MSProject.Task
    Public tf As PPInterop.TaskFields
    ''' <summary>
    ''' Optional; when Nothing, the Measure and Budget setters skip lookup registration and write
    ''' the raw value.
    ''' </summary>
    Private project As Project = Nothing
    Sub New(task As MSProject.Task, Optional project As Project = Nothing)
        Me.task = task
        tf = New PPInterop.TaskFields(task)
        Me.project = project
    End Sub

    ''' <summary>
    ''' The shared helpers build a temporary wrapper without a project, so no lookup table is
    ''' touched.
    ''' </summary>
    Public Shared Sub SetTypeSMR(t As MSProject.Task)
        Dim f As New DALREBEXTaskFields(t)
        f.Type = Text29_SMR
    End Sub
    Public Shared Function IsTypeSMR(t As MSProject.Task) As Boolean
        Dim f As New DALREBEXTaskFields(t)
        ' Passes the comma-separated list of accepted type codes and the current Text29 value to
        ' CheckInStr.
        Return CheckInStr("CON,СМР,БМР", f.Type)
    End Function

    ''' <summary>
    ''' Unlike the assignment version, this overwrites Text29 even when it already holds an accepted
    ''' code.
    ''' </summary>
    Public Sub SetTypeSMR()
        Me.Type = Text29_SMR
    End Sub

    Public Property Type As String
        Get
            Dim t As String = String.Empty
            Try
                t = tf.Text29
            Catch ex As Exception
                ' The message only informs the user; the exception is rethrown, so callers still
                ' see the failure.
                MsgBox("Microsoft Project не дает доступа на чтение поля Текст29")
                Throw
            End Try
            Return t
        End Get
        Set(value As String)
            Try
                tf.Text29 = value
            Catch ex As Exception
                MsgBox("Microsoft Project не дает доступа на запись поля Текст29")
                Throw
            End Try
        End Set
    End Property
    Public Property Measure As String
        Get
            Return tf.Text30
        End Get
        Set(value As String)
            Try

                Dim AutoCorrVal As String = value
                ' Correction and registration need both a project and non-blank text; otherwise
                ' the value is written unchanged.
                If project IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(value) Then
                    AutoCorrVal = LookupTable.ReplaceForbiddenSymbolsAndCorrectLTvalue(value)
                    ' Registration runs before the write, so if Add throws, the field write is
                    ' skipped and the error is passed on to the caller.
                    project.LT.Measure.Add(AutoCorrVal, value)
                End If
                tf.Text30 = AutoCorrVal
            Catch ex As Exception
                ' Rethrows unchanged, so any failure from the lookup or the field write reaches
                ' the caller.
                Throw
            End Try
        End Set
    End Property

    Public Property Budget As String
        Get
            Return tf.OutlineCode7
        End Get
        Set(value As String)
            Try
                ' Unlike Measure, there is no blank check here, so with a project set even an
                ' empty budget code is passed to Add, with an empty second argument.
                If project IsNot Nothing Then
                    project.LT.Budget.Add(value, "")
                End If
                tf.OutlineCode7 = value
            Catch ex As Exception
                Throw
            End Try
        End Set
    End Property
    Public Property WorkVolum As Double
        Get
            Return tf.Number20
        End Get
        Set(value As Double)
            tf.Number20 = value
        End Set
    End Property
    Public Property Rascenka_IN As Double
        Get
            Return tf.Cost2
        End Get
        Set(value As Double)
            tf.Cost2 = value
        End Set
    End Property
    Public Property Rascenka_OUT As Double
        Get
            Return tf.Cost3
        End Get
        Set(value As Double)
            tf.Cost3 = value
        End Set
    End Property

    'Расценка анализируемой сметы
    Public Property Rascenka As Double
        Get
            ' For any smeta type other than _IN or _OUT, the getter returns 0 and the setter
            ' discards the value. Example: with _OUT, setting 120 writes Cost3 and leaves Cost2 as
            ' it was.
            Select Case DocSettings.SmetaType
                Case ESmetaType._IN
                    Return Rascenka_IN
                Case ESmetaType._OUT
                    Return Rascenka_OUT
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Double)
            Select Case DocSettings.SmetaType
                Case ESmetaType._IN
                    Rascenka_IN = value
                Case ESmetaType._OUT
                    Rascenka_OUT = value
            End Select
        End Set
    End Property

    Public Property MeasureCoeff As Double
        Get
            Dim coeff As Double = 0
            Try
                If Not String.IsNullOrEmpty(tf.Text21) Then
                    ' Parsed with the Ukrainian culture, where the decimal separator is a comma,
                    ' so "1,5" reads as 1.5. Unparsable text is ignored and yields 0.
                    coeff = Double.Parse(tf.Text21, CultureInfo.CreateSpecificCulture("uk"))
                End If
            Catch ex As Exception
            End Try
            Return coeff
        End Get
        Set(value As Double)
            ' A value of exactly 1 is not written as text; the field is cleared instead. An
            ' empty field reads back as 0, not 1.
            If Not value.Equals(1) Then
                Dim ciUkr = CultureInfo.CreateSpecificCulture("uk")
                ' The "N" format writes the culture's default two decimals with group separators.
                ' For example, 0.5 is stored as "0,50", which the getter parses back as 0.5.
                tf.Text21 = value.ToString("N", ciUkr)
            Else
                tf.Text21 = String.Empty
            End If
        End Set
    End Property
End Class

''' <summary>
''' Exposes only the norm code in assignment Text20. The project argument is accepted but not kept,
''' and write errors are swallowed.
''' </summary>
Class AssnFields
    Public assn As MSProject.Assignment
    Public af As PPInterop.AssignmentFields
    Sub New(assn As MSProject.Assignment, Optional project As Project = Nothing)
        Me.assn = assn
        af = New PPInterop.AssignmentFields(assn)
    End Sub
    Public Property NormCode As String
        Get
            Return af.Text20
        End Get
        Set(value As String)
            Try
                af.Text20 = value
            Catch ex As Exception
            End Try
        End Set
    End Property
End Class
''' <summary>
''' Every accessor checks af for Nothing and falls back to a default value instead of failing.
''' </summary>
Class DALREBEXAssnFields
    Public assn As MSProject.Assignment
    Public af As PPInterop.AssignmentFields
    Private project As Project = Nothing
    Sub New(assn As MSProject.Assignment, Optional project As Project = Nothing)
        Me.assn = assn
        af = New PPInterop.AssignmentFields(assn)
        Me.project = project
    End Sub
    ''' <summary>
    ''' Works on the raw COM assignments and writes each of the eight fields only when its value
    ''' differs, so unchanged fields are not rewritten.
    ''' </summary>
    Public Shared Sub CopyFields(fromAssn As MSProject.Assignment, toAssn As MSProject.Assignment)
        If Not toAssn.Flag20.Equals(fromAssn.Flag20) Then
            toAssn.Flag20 = fromAssn.Flag20
        End If
        If Not toAssn.Cost2.Equals(fromAssn.Cost2) Then
            toAssn.Cost2 = fromAssn.Cost2
        End If
        If Not toAssn.Cost3.Equals(fromAssn.Cost3) Then
            toAssn.Cost3 = fromAssn.Cost3

        End If
        If Not toAssn.Number20.Equals(fromAssn.Number20) Then
            toAssn.Number20 = fromAssn.Number20
        End If
        If Not toAssn.Text23.Equals(fromAssn.Text23) Then
            toAssn.Text23 = fromAssn.Text23
        End If
        If Not toAssn.Flag16.Equals(fromAssn.Flag16) Then
            toAssn.Flag16 = fromAssn.Flag16
        End If
        If Not toAssn.Text30.Equals(fromAssn.Text30) Then
            toAssn.Text30 = fromAssn.Text30
        End If
        If Not toAssn.Text29.Equals(fromAssn.Text29) Then
            toAssn.Text29 = fromAssn.Text29
        End If
    End Sub
    Public Sub SetFields(ResCnt As Double, Measure As String, Rascenka As Double, PosVolume As Double, PosMeasure As String)
        ' Order matters. The type code is set first, and Rascenka relies on DocSettings.SmetaType
        ' to choose the rate field.
        SetTypeSMR()

        Me.Measure = Measure
        Me.ResCnt = ResCnt
        Me.Rascenka = Rascenka

        Dim res_cons As Double = 0
        ' A zero volume leaves the consumption at 0 instead of dividing by zero. Example: ResCnt
        ' 10 and PosVolume 3 give 3.3333.
        If PosVolume <> 0 Then
            res_cons = Math.Round(ResCnt / PosVolume, 4)
        End If


        ' The unit part uses the Measure argument as passed, not the corrected value stored in
        ' Text30. The number is formatted with the current culture.
        Consumption = $"{res_cons.ToString} {Measure}/{PosMeasure}"

        ' AutoProgress is set last and is always True after SetFields.
        AutoProgress = True
    End Sub

    Public Shared Sub SetTypeSMR(a As MSProject.Assignment)
        Dim aa As New DALREBEXAssnFields(a)
        aa.Type = Text29_SMR
    End Sub
    Public Shared Function IsTypeSMR(a As MSProject.Assignment) As Boolean
        Dim aa As New DALREBEXAssnFields(a)
        Return CheckInStr("CON,СМР,БМР", aa.Type)
    End Function

    Public Sub SetTypeSMR()
        ' Keeps an existing accepted code and writes Text29_SMR only when the current type is not
        ' one of them.
        If Not CheckInStr("CON,СМР,БМР", Type) Then
            Type = Text29_SMR
        End If
    End Sub

    Public Property Type As String
        Get
            If af Is Nothing Then
                Return String.Empty
            Else
                Return af.Text29
            End If
        End Get
        Set(value As String)
            If af IsNot Nothing Then
                Try
                    af.Text29 = value
                Catch ex As Exception
                End Try
            End If
        End Set
    End Property
    Public Property Measure As String
        Get
            If af Is Nothing Then
                Return String.Empty
            Else
                Return af.Text30
            End If
        End Get
        Set(value As String)
            Try
                Dim AutoCorrVal As String = value
                ' Here the value is corrected whenever it is non-blank. Without a project, a new
                ' ProjectLookups over CurPj receives the registration.
                If Not String.IsNullOrWhiteSpace(value) Then
                    AutoCorrVal = LookupTable.ReplaceForbiddenSymbolsAndCorrectLTvalue(value)
                    If project IsNot Nothing Then
                        project.LT.Measure.Add(AutoCorrVal, value)
                    Else
                        Dim lt = New ProjectLookups(CurPj)
                        lt.Measure.Add(AutoCorrVal, value)
                    End If
                End If

                ' Text30 is written only for material resources; for other types the lookup is
                ' still updated but the field is left as it was. Any error is swallowed, so this
                ' setter never throws.
                If af IsNot Nothing AndAlso assn.ResourceType = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                    af.Text30 = AutoCorrVal
                End If
            Catch ex As Exception
            End Try
        End Set
    End Property
    Public Property ResCnt As Double
        Get
            If af Is Nothing Then
                ' The count defaults to 1 when af is missing, while the other numeric fields
                ' default to 0.
                Return 1
            Else
                Return af.Number20
            End If
        End Get
        Set(value As Double)
            If af IsNot Nothing Then
                af.Number20 = value
            End If
        End Set
    End Property
    Public Property Rascenka_IN As Double
        Get
            If af Is Nothing Then
                Return 0
            Else
                Return af.Cost2
            End If
        End Get
        Set(value As Double)
            If af IsNot Nothing Then
                af.Cost2 = value
                ' With a project, setting the in rate also resets Number12 to 0 and copies
                ' DocSettings.CalcPositionCostFromResources into the task's Flag14. The out rate
                ' does the same with Number13 and Flag15.
                If project IsNot Nothing Then
                    af.Number12 = 0
                    assn.Task.Flag14 = DocSettings.CalcPositionCostFromResources
                End If
            End If
        End Set
    End Property
    Public Property Rascenka_OUT As Double
        Get
            If af Is Nothing Then
                Return 0
            Else
                Return af.Cost3
            End If
        End Get
        Set(value As Double)
            If af IsNot Nothing Then
                af.Cost3 = value
                If project IsNot Nothing Then
                    af.Number13 = 0
                    assn.Task.Flag15 = DocSettings.CalcPositionCostFromResources
                End If
            End If
        End Set
    End Property

    'Расценка анализируемой сметы
    Public Property Rascenka As Double
        Get
            ' Same rule as the task version: any other smeta type reads 0 and ignores writes.
            Select Case DocSettings.SmetaType
                Case ESmetaType._IN
                    Return Rascenka_IN
                Case ESmetaType._OUT
                    Return Rascenka_OUT
                Case Else
                    Return 0
            End Select
        End Get
        Set(value As Double)
            Select Case DocSettings.SmetaType
                Case ESmetaType._IN
                    Rascenka_IN = value
                Case ESmetaType._OUT
                    Rascenka_OUT = value
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Holds the "count unit/position unit" text that SetFields builds. CopyFields copies it as
    ''' Text23.
    ''' </summary>
    Public Property Consumption As String
        Get
            If af Is Nothing Then
                Return String.Empty
            Else
                Return af.Text23
            End If
        End Get
        Set(value As String)
            If af IsNot Nothing Then
                af.Text23 = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Stored in Flag16; SetFields turns it on and CopyFields carries it over.
    ''' </summary>
    Public Property AutoProgress As Boolean
        Get
            If af Is Nothing Then
                Return False
            Else
                Return af.Flag16
            End If
        End Get
        Set(value As Boolean)
            If af IsNot Nothing Then
                af.Flag16 = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored in Flag20, which CopyFields also carries over between assignments.
    ''' </summary>
    Public Property MainAssn As Boolean
        Get
            If af Is Nothing Then
                Return False
            Else
                Return af.Flag20
            End If
        End Get
        Set(value As Boolean)
            If af IsNot Nothing Then
                af.Flag20 = value
            End If
        End Set
    End Property
End Class
End Namespace

' Converts a unit string and a volume range into a scale coefficient and a rewritten unit label.
' It also wraps an MS Project task's Text1–Text30 and Number1 fields so that access failures are
' logged instead of thrown. OptimizeMeasure first strips an existing x10/x100/x1000 prefix. It
' then rescales upward when the smallest scaled volume falls under epsilon, or downward when the
' largest exceeds vmax; both thresholds pass through ApplyType for the given resource type first.
' TaskFields inherits the failure handler from Fields, so every getter and setter sends its errors
' to one place that logs and then calls Misc.CancelExecution.
Imports MSProject = Microsoft.Office.Interop.MSProject
Imports System.Reflection

Partial Module PPInterop

#Region "Measure Optimization"
    Partial Class MeasureChecker
        ''' <summary>
        ''' Оптимизирует значение Единицы Измерения так, что бы можно было его ввести в поле [Единица Измерения]
        ''' </summary>
        ''' <param name="ResType">Тип ресурса, чтобы выяснить, к чему нужно применить измерение</param>
        ''' <param name="MaxVolume">Максимальный объем, чтобы выяснить, нужно ли масштабировать шкалу</param>
        ''' <param name="Measure">Единица измерения, для оценки</param>
        ''' <param name="MeasureCoeff">Для возврата коэффициента, который нужнно применять к фактическим значениям объема и трудозатрат</param>
        ''' <param name="NewMeasure">Для возврата новой единицы измерения, которую нужнно подставить в поле [Единица Измерения]</param>
        Public Shared Sub OptimizeMeasure(ByVal ResType As MSProject.PjResourceTypes, ByVal MinVolume As Double,
                                          ByVal MaxVolume As Double, ByVal Measure As String,
                                          ByRef MeasureCoeff As Double, ByRef NewMeasure As String)
            ' typeCoeff and vmax get their values only from the ApplyType call; nothing else in
            ' this method assigns them, and vmax is a Long, so the upper-bound tests compare a
            ' Double against a Long.
            Dim typeCoeff As Double, vmax As Long

            ' The prefixes are tested longest first because "x1000" also starts with "x100" and
            ' "x10"; in the other order "x1000 м" would match "x10" and leave "00 м" as the unit.
            If Measure.StartsWith("x1000", StringComparison.InvariantCulture) Then
                ' The stripped prefix becomes the starting coefficient, e.g. "x100 шт" gives
                ' MeasureCoeff 100 and NewMeasure "шт"; Trim removes the space that separated
                ' prefix and unit.
                MeasureCoeff = 1000
                NewMeasure = Trim(Measure.Remove(0, 5))
            ElseIf Measure.StartsWith("x100", StringComparison.InvariantCulture) Then
                MeasureCoeff = 100
                NewMeasure = Trim(Measure.Remove(0, 4))
            ElseIf Measure.StartsWith("x10", StringComparison.InvariantCulture) Then
                MeasureCoeff = 10
                NewMeasure = Trim(Measure.Remove(0, 3))
            Else
                ' With no prefix, MeasureCoeff keeps whatever the caller passed in, so the caller
                ' must supply the starting coefficient (for example 1) for the scaling arithmetic
                ' below to mean anything.
                NewMeasure = Measure
            End If

            ' When either bound is zero no rescaling happens, but NewMeasure and any prefix
            ' coefficient are already set. A zero MinVolume could never reach epsilon by
            ' multiplying, so without this exit the upward loop would not end.
            If MinVolume = 0 Or MaxVolume = 0 Then Exit Sub

            ' Its starting value of 0.01 is handed to ApplyType together with typeCoeff and vmax
            ' before any comparison reads it.
            Dim epsilon As Double = 0.01
            ' Called only after the zero-volume exit, so calls with an empty range never reach it.
            ApplyType(ResType, typeCoeff, epsilon, vmax)

            Dim n As Integer = 0
            ' Each test uses MinVolume × typeCoeff × MeasureCoeff, the volume as it would read
            ' under the current coefficient. The small-value branch is checked first, so a range
            ' that is too small at the bottom and too large at the top is only scaled up.
            If Math.Abs(MinVolume * typeCoeff * MeasureCoeff) < epsilon Then
                ' Known large units are swapped for a smaller named unit with one fixed factor of
                ' 1000 instead of an exponent label. This overwrites any prefix coefficient and is
                ' applied once, even if the scaled minimum is still under epsilon.
                If Measure.StartsWith("x1 км", StringComparison.InvariantCulture) Then
                    MeasureCoeff = 1000
                    ' Replacing on Measure rather than NewMeasure gives the same result here,
                    ' because "x1 км" matches none of the x10/x100/x1000 prefixes, so NewMeasure
                    ' still equals Measure.
                    NewMeasure = Measure.Replace("x1 км", "x1 м")
                ElseIf Measure.StartsWith("км", StringComparison.InvariantCulture) Then
                    MeasureCoeff = 1000
                    NewMeasure = Measure.Replace("км", "метр")
                ElseIf Measure.StartsWith("x1 тонн", StringComparison.InvariantCulture) OrElse Measure.Equals("x1 т", StringComparison.InvariantCultureIgnoreCase) Then
                    MeasureCoeff = 1000
                    NewMeasure = Measure.Replace("x1 тонн", "x1 кг")
                    If NewMeasure = Measure Then NewMeasure = Replace(Measure, "x1 т", "x1 кг", Compare:=CompareMethod.Text)
                ElseIf Measure.StartsWith("тонн", StringComparison.InvariantCulture) OrElse Measure.Equals("т", StringComparison.InvariantCultureIgnoreCase) Then
                    MeasureCoeff = 1000
                    NewMeasure = Measure.Replace("тонн", "кг")
                    ' For a bare "т" or "Т" the first Replace finds no "тонн", so the fallback
                    ' swaps the single letter for "кг" ignoring case. Input starting with "тонн"
                    ' is already changed and never reaches the fallback.
                    If NewMeasure = Measure Then NewMeasure = Replace(Measure, "т", "кг", Compare:=CompareMethod.Text)
                Else
                    ' Multiplies the coefficient by 1000 until the scaled minimum reaches epsilon,
                    ' counting steps in n. Example with typeCoeff 1, epsilon 0.01 and MeasureCoeff
                    ' 1: MinVolume 0.000005 gives 0.005 after one step (n=1), then 5 after two
                    ' (n=2), so MeasureCoeff ends at 1000000.
                    Do While (Math.Abs(MinVolume * typeCoeff * MeasureCoeff) < epsilon)
                        n = n + 1
                        ' MeasureCoeff stays a running product, so a prefix coefficient of 100
                        ' followed by two steps ends at 100000000.
                        MeasureCoeff *= 1000
                    Loop
                    ' Each step is three decimal orders, so the example above yields "xE-6 "
                    ' before the unit. The loop condition repeats the enclosing test, so the loop
                    ' runs at least once here and n is at least 1 when the label is built.
                    If n > 0 Then NewMeasure = "xE-" & (n * 3).ToString & " " & NewMeasure
                End If
            ElseIf Math.Abs(MaxVolume * typeCoeff * MeasureCoeff) > vmax Then
                ' Downward scaling multiplies the coefficient by 0.001 per step until the scaled
                ' maximum no longer exceeds vmax. Assuming typeCoeff 1, MeasureCoeff 1 and a vmax
                ' of 999999, MaxVolume 5000000 exceeds it; one step gives 5000, so n is 1 and
                ' MeasureCoeff is 0.001.
                Do While Math.Abs(MaxVolume * typeCoeff * MeasureCoeff) > vmax
                    n = n + 1
                    MeasureCoeff *= 0.001
                Loop
                ' One step is written as the readable "x1000", more steps as an exponent, e.g. n=2
                ' gives "xE6 ". The label goes before NewMeasure, which already has any original
                ' prefix removed. IIf returns Object, which the & operator turns into a string.
                If n > 0 Then NewMeasure = IIf(n > 1, "xE" & (n * 3).ToString, "x1000") & " " & NewMeasure
            End If

            'Исправление наименование измерения для шага "Изменение измерения на метр"
            If NewMeasure = "м" Then NewMeasure = "метр"
        End Sub
    End Class
#End Region

#Region "MS Project Fields"
    ''' <summary>
    ''' Base class holding the shared handler that subclasses call when reading or writing a project
    ''' field throws.
    ''' </summary>
    Class Fields
        ''' <summary>
        ''' Indexed by eRW, where Read is 0 and Write is 1, so rwToStr(eRW.Write) gives "write". The
        ''' array order must match the enum order.
        ''' </summary>
        Private rwToStr() = New Object() {"read", "write"}

        ''' <summary>
        ''' Logs a Warning-level entry naming the field and direction; field "Text3" with eRW.Read
        ''' produces "ERROR, can not read to MS Project field 'Text3'". The source string comes from
        ''' MethodBase.GetCurrentMethod inside this handler, so it names the handler rather than the
        ''' failing property, leaving the field argument as the only pointer to the failed access.
        ''' </summary>
        Protected Sub CannotAccessField(ByVal field As String, ByVal rw As eRW)
            GlobalLogger.Log(String.Format("ERROR, can not {1} to MS Project field '{0}'", field, rwToStr(rw)),
                 String.Format("{0}.{1}", MethodBase.GetCurrentMethod().DeclaringType.ToString, MethodBase.GetCurrentMethod().Name),
                 GlobalLogger.Messages.LogLevel.Warning, Nothing)
            ' Callers are written to carry on if this returns: getters still return their fallback
            ' value and setters simply end.
            Misc.CancelExecution()
        End Sub

        ''' <summary>
        ''' Members double as indexes into rwToStr, so adding one needs a matching string in that
        ''' array at the same position.
        ''' </summary>
        Public Enum eRW
            Read
            Write
        End Enum
    End Class

    Partial Class TaskFields
        Inherits Fields
        ''' <summary>
        ''' The wrapped task is set once in the constructor and not checked for Nothing. With a null
        ''' task, every access throws a NullReferenceException inside its Try and is reported as a
        ''' field failure.
        ''' </summary>
        Private t As MSProject.Task

        ''' <summary>
        ''' Stores the task whose custom fields this instance reads and writes. Nothing is cached,
        ''' so every property call goes straight to MS Project.
        ''' </summary>
        Sub New(ByVal t As MSProject.Task)
            Me.t = t
        End Sub

        ''' <summary>
        ''' Each TextN property forwards to the same-named task field. A failed read is logged and
        ''' answered with String.Empty, so callers cannot tell an unreadable field from an empty
        ''' one. A failed write is logged and the caller sees no exception.
        ''' </summary>
        Public Property Text1 As String
            Get
                Try
                    ' The Return sits inside Try so that the project read itself is covered, not
                    ' just later code.
                    Return t.Text1
                Catch ex As Exception
                    ' The field name is typed by hand and must match the property; a block copied
                    ' without editing every name would log the wrong field.
                    CannotAccessField("Text1", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    ' The assignment is the only statement inside Try, so any project or
                    ' null-reference failure goes to the handler instead of propagating.
                    t.Text1 = value
                Catch ex As Exception
                    CannotAccessField("Text1", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text2 As String
            Get
                Try
                    Return t.Text2
                Catch ex As Exception
                    CannotAccessField("Text2", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text2 = value
                Catch ex As Exception
                    CannotAccessField("Text2", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text3 As String
            Get
                Try
                    Return t.Text3
                Catch ex As Exception
                    CannotAccessField("Text3", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text3 = value
                Catch ex As Exception
                    CannotAccessField("Text3", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text4 As String
            Get
                Try
                    Return t.Text4
                Catch ex As Exception
                    CannotAccessField("Text4", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text4 = value
                Catch ex As Exception
                    CannotAccessField("Text4", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text5 As String
            Get
                Try
                    Return t.Text5
                Catch ex As Exception
                    CannotAccessField("Text5", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text5 = value
                Catch ex As Exception
                    CannotAccessField("Text5", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text6 As String
            Get
                Try
                    Return t.Text6
                Catch ex As Exception
                    CannotAccessField("Text6", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text6 = value
                Catch ex As Exception
                    CannotAccessField("Text6", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text7 As String
            Get
                Try
                    Return t.Text7
                Catch ex As Exception
                    CannotAccessField("Text7", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text7 = value
                Catch ex As Exception
                    CannotAccessField("Text7", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text8 As String
            Get
                Try
                    Return t.Text8
                Catch ex As Exception
                    CannotAccessField("Text8", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text8 = value
                Catch ex As Exception
                    CannotAccessField("Text8", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text9 As String
            Get
                Try
                    Return t.Text9
                Catch ex As Exception
                    CannotAccessField("Text9", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text9 = value
                Catch ex As Exception
                    CannotAccessField("Text9", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text10 As String
            Get
                Try
                    Return t.Text10
                Catch ex As Exception
                    CannotAccessField("Text10", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text10 = value
                Catch ex As Exception
                    CannotAccessField("Text10", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Each property has its own Try, so a failure on one slot does not stop reads or writes of
        ''' the others.
        ''' </summary>
        Public Property Text11 As String
            Get
                Try
                    Return t.Text11
                Catch ex As Exception
                    CannotAccessField("Text11", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text11 = value
                Catch ex As Exception
                    CannotAccessField("Text11", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text12 As String
            Get
                Try
                    Return t.Text12
                Catch ex As Exception
                    CannotAccessField("Text12", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text12 = value
                Catch ex As Exception
                    CannotAccessField("Text12", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text13 As String
            Get
                Try
                    Return t.Text13
                Catch ex As Exception
                    CannotAccessField("Text13", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text13 = value
                Catch ex As Exception
                    CannotAccessField("Text13", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text14 As String
            Get
                Try
                    Return t.Text14
                Catch ex As Exception
                    CannotAccessField("Text14", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text14 = value
                Catch ex As Exception
                    CannotAccessField("Text14", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text15 As String
            Get
                Try
                    Return t.Text15
                Catch ex As Exception
                    CannotAccessField("Text15", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text15 = value
                Catch ex As Exception
                    CannotAccessField("Text15", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text16 As String
            Get
                Try
                    Return t.Text16
                Catch ex As Exception
                    CannotAccessField("Text16", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text16 = value
                Catch ex As Exception
                    CannotAccessField("Text16", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text17 As String
            Get
                Try
                    Return t.Text17
                Catch ex As Exception
                    CannotAccessField("Text17", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text17 = value
                Catch ex As Exception
                    CannotAccessField("Text17", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text18 As String
            Get
                Try
                    Return t.Text18
                Catch ex As Exception
                    CannotAccessField("Text18", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text18 = value
                Catch ex As Exception
                    CannotAccessField("Text18", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text19 As String
            Get
                Try
                    Return t.Text19
                Catch ex As Exception
                    CannotAccessField("Text19", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text19 = value
                Catch ex As Exception
                    CannotAccessField("Text19", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same forwarding shape as the other text slots. Read failures return String.Empty, and
        ''' write failures end silently after logging.
        ''' </summary>
        Public Property Text20 As String
            Get
                Try
                    Return t.Text20
                Catch ex As Exception
                    CannotAccessField("Text20", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text20 = value
                Catch ex As Exception
                    CannotAccessField("Text20", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text21 As String
            Get
                Try
                    Return t.Text21
                Catch ex As Exception
                    CannotAccessField("Text21", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text21 = value
                Catch ex As Exception
                    CannotAccessField("Text21", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text22 As String
            Get
                Try
                    Return t.Text22
                Catch ex As Exception
                    CannotAccessField("Text22", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text22 = value
                Catch ex As Exception
                    CannotAccessField("Text22", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text23 As String
            Get
                Try
                    Return t.Text23
                Catch ex As Exception
                    CannotAccessField("Text23", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text23 = value
                Catch ex As Exception
                    CannotAccessField("Text23", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text24 As String
            Get
                Try
                    Return t.Text24
                Catch ex As Exception
                    CannotAccessField("Text24", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text24 = value
                Catch ex As Exception
                    CannotAccessField("Text24", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text25 As String
            Get
                Try
                    Return t.Text25
                Catch ex As Exception
                    CannotAccessField("Text25", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text25 = value
                Catch ex As Exception
                    CannotAccessField("Text25", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text26 As String
            Get
                Try
                    Return t.Text26
                Catch ex As Exception
                    CannotAccessField("Text26", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text26 = value
                Catch ex As Exception
                    CannotAccessField("Text26", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text27 As String
            Get
                Try
                    Return t.Text27
                Catch ex As Exception
                    CannotAccessField("Text27", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text27 = value
                Catch ex As Exception
                    CannotAccessField("Text27", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text28 As String
            Get
                Try
                    Return t.Text28
                Catch ex As Exception
                    CannotAccessField("Text28", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text28 = value
                Catch ex As Exception
                    CannotAccessField("Text28", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Text29 As String
            Get
                Try
                    Return t.Text29
                Catch ex As Exception
                    CannotAccessField("Text29", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text29 = value
                Catch ex As Exception
                    CannotAccessField("Text29", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Text30 is the highest text slot wrapped, and the series runs unbroken from Text1. A new
        ''' slot is added by copying one block and changing every occurrence of the name, including
        ''' the two strings passed to CannotAccessField.
        ''' </summary>
        Public Property Text30 As String
            Get
                Try
                    Return t.Text30
                Catch ex As Exception
                    CannotAccessField("Text30", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.Text30 = value
                Catch ex As Exception
                    CannotAccessField("Text30", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for a numeric field. A failed read returns 0, which callers cannot tell
        ''' apart from a stored zero.
        ''' </summary>
        Public Property Number1 As Double
            Get
                Try
                    Return t.Number1
                Catch ex As Exception
                    CannotAccessField("Number1", eRW.Read)
                    ' The Integer literal 0 is widened to Double on return.
                    Return 0
                End Try
            End Get
            Set(value As Double)
                Try
                    ' The setter passes the Double straight through. A failure is logged with
                    ' eRW.Write and the caller receives no exception.
                    t.Number1 = value
                Catch ex As Exception
                    CannotAccessField("Number1", eRW.Write)
                End Try
            End Set
        End Property
    End Class
#End Region

End Module

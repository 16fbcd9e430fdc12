' Exposes numbered numeric and Boolean task fields as properties of TaskFields, each reading from
' or writing to the member of t with the same name. Each getter and setter wraps its single access
' to t in its own Try/Catch, so no exception ever leaves a property. When an access fails,
' CannotAccessField is called with the field name and eRW.Read or eRW.Write. A failed read then
' returns a fixed default: 0 for the NumberN properties and False for the FlagN properties. No
' property depends on another or on the order of calls, and none holds state of its own.
Imports MSProject = Microsoft.Office.Interop.MSProject
Imports MSO = Microsoft.Office.Interop.MSProject

Partial Module PPInterop

    Partial Public Class TaskFields
        Inherits Fields

        ''' <summary>
        ''' Number2 passes straight through to t.Number2 with no conversion, range check or caching,
        ''' so each get and each set is a fresh access to t. Every NumberN property below has this
        ''' same shape, with only the digit changed.
        ''' </summary>
        Public Property Number2() As Double
            Get
                ' The Try covers only this one read, so any exception raised while evaluating
                ' t.Number2, of whatever type, lands in the Catch. The exception object ex is
                ' neither examined nor passed on.
                Try
                    Return t.Number2
                Catch ex As Exception
                    ' The literal "Number2" has to match the property's own name.
                    ' CannotAccessField receives only this string and eRW.Read, so a copied block
                    ' with a stale literal would report the wrong field.
                    CannotAccessField("Number2", eRW.Read)
                    ' Returning 0 after a failed read means a caller cannot tell a failure from a
                    ' field that really holds zero. For example, summing Number2 over three tasks
                    ' holding 4, an unreadable value and 6 gives 10, and the loop finishes without
                    ' an error.
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                ' The write side uses the same single-statement Try. Because a setter has no
                ' return value, the only trace of a failure is the CannotAccessField call with
                ' eRW.Write.
                Try
                    t.Number2 = value
                Catch ex As Exception
                    ' After this call the setter ends normally, so the caller's assignment looks
                    ' successful even though the new value may not have reached t.Number2. Code
                    ' that needs confirmation has to read the property back and compare.
                    CannotAccessField("Number2", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Number3 repeats the Number2 pattern exactly. The getter's fallback literal 0 is an
        ''' Integer that widens to the Double 0.0, because the property is declared As Double.
        ''' </summary>
        Public Property Number3() As Double
            Get
                Try
                    Return t.Number3
                Catch ex As Exception
                    CannotAccessField("Number3", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    ' The Double is handed to t.Number3 as given, with no rounding by this
                    ' wrapper. A value such as 2.5 reaches the assignment unchanged.
                    t.Number3 = value
                Catch ex As Exception
                    CannotAccessField("Number3", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Number4 through Number20 differ from Number2 only in the member of t they touch and the
        ''' literal name they report. Any change to the error handling must be repeated in each of
        ''' them to keep their behaviour uniform.
        ''' </summary>
        Public Property Number4() As Double
            Get
                Try
                    Return t.Number4
                Catch ex As Exception
                    CannotAccessField("Number4", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    ' A write that throws leaves the wrapper with no record of the attempted
                    ' value. Only the field name and eRW.Write go to CannotAccessField, so the
                    ' rejected number itself is not reported.
                    t.Number4 = value
                Catch ex As Exception
                    CannotAccessField("Number4", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Number5() As Double
            Get
                Try
                    Return t.Number5
                Catch ex As Exception
                    CannotAccessField("Number5", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number5 = value
                Catch ex As Exception
                    CannotAccessField("Number5", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Number6() As Double
            Get
                Try
                    ' The getter evaluates t.Number6 once per call and returns it directly. Two
                    ' successive reads can therefore differ if t changes in between.
                    Return t.Number6
                Catch ex As Exception
                    CannotAccessField("Number6", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number6 = value
                Catch ex As Exception
                    CannotAccessField("Number6", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Number7() As Double
            Get
                Try
                    Return t.Number7
                Catch ex As Exception
                    CannotAccessField("Number7", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number7 = value
                Catch ex As Exception
                    CannotAccessField("Number7", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Number8() As Double
            Get
                Try
                    Return t.Number8
                Catch ex As Exception
                    CannotAccessField("Number8", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number8 = value
                Catch ex As Exception
                    CannotAccessField("Number8", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Number9() As Double
            Get
                Try
                    Return t.Number9
                Catch ex As Exception
                    CannotAccessField("Number9", eRW.Read)
                    ' The fallback is returned only on the exception path. A successful read of 0
                    ' and a failed read reach the caller as the same value, as in Number2.
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number9 = value
                Catch ex As Exception
                    CannotAccessField("Number9", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Number10() As Double
            Get
                Try
                    Return t.Number10
                Catch ex As Exception
                    ' Read and write failures of the same field are told apart only by this second
                    ' argument: eRW.Read here, eRW.Write in the setter. Swapping them would
                    ' misreport the direction of the failure.
                    CannotAccessField("Number10", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number10 = value
                Catch ex As Exception
                    CannotAccessField("Number10", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Number11() As Double
            Get
                Try
                    Return t.Number11
                Catch ex As Exception
                    CannotAccessField("Number11", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number11 = value
                Catch ex As Exception
                    CannotAccessField("Number11", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Number12() As Double
            Get
                Try
                    Return t.Number12
                Catch ex As Exception
                    CannotAccessField("Number12", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number12 = value
                Catch ex As Exception
                    CannotAccessField("Number12", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Number13() As Double
            Get
                Try
                    Return t.Number13
                Catch ex As Exception
                    CannotAccessField("Number13", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number13 = value
                Catch ex As Exception
                    CannotAccessField("Number13", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Number14() As Double
            Get
                Try
                    Return t.Number14
                Catch ex As Exception
                    CannotAccessField("Number14", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number14 = value
                Catch ex As Exception
                    CannotAccessField("Number14", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Each property reaches t through a member name fixed at compile time, with no shared
        ''' helper. A field cannot be picked by its digit at run time through this class; the caller
        ''' has to name Number15 explicitly.
        ''' </summary>
        Public Property Number15() As Double
            Get
                Try
                    Return t.Number15
                Catch ex As Exception
                    CannotAccessField("Number15", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number15 = value
                Catch ex As Exception
                    CannotAccessField("Number15", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Number16() As Double
            Get
                Try
                    Return t.Number16
                Catch ex As Exception
                    CannotAccessField("Number16", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number16 = value
                Catch ex As Exception
                    CannotAccessField("Number16", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Number17() As Double
            Get
                Try
                    Return t.Number17
                Catch ex As Exception
                    CannotAccessField("Number17", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number17 = value
                Catch ex As Exception
                    CannotAccessField("Number17", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Number18() As Double
            Get
                Try
                    Return t.Number18
                Catch ex As Exception
                    CannotAccessField("Number18", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number18 = value
                Catch ex As Exception
                    CannotAccessField("Number18", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Number19() As Double
            Get
                Try
                    Return t.Number19
                Catch ex As Exception
                    CannotAccessField("Number19", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number19 = value
                Catch ex As Exception
                    CannotAccessField("Number19", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Number20 closes the numeric properties. The Boolean FlagN properties that follow keep
        ''' the same structure but fall back to False instead of 0.
        ''' </summary>
        Public Property Number20() As Double
            Get
                Try
                    Return t.Number20
                Catch ex As Exception
                    CannotAccessField("Number20", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    t.Number20 = value
                Catch ex As Exception
                    CannotAccessField("Number20", eRW.Write)
                End Try
            End Set
        End Property



        ''' <summary>
        ''' Flag1 wraps t.Flag1 the same way the NumberN properties wrap their fields. Its getter
        ''' falls back to False, so an unreadable flag is indistinguishable from one that is
        ''' cleared.
        ''' </summary>
        Public Property Flag1() As Boolean
            Get
                Try
                    Return t.Flag1
                Catch ex As Exception
                    CannotAccessField("Flag1", eRW.Read)
                    ' For example, a caller that keeps only the tasks where Flag1 is True will
                    ' silently drop any task whose flag could not be read. That task appears
                    ' cleared rather than failed.
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    ' The Boolean is passed on as given. If writing True throws, the caller still
                    ' sees no exception; the only effect is the CannotAccessField call with
                    ' "Flag1" and eRW.Write.
                    t.Flag1 = value
                Catch ex As Exception
                    CannotAccessField("Flag1", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Flag2() As Boolean
            Get
                Try
                    Return t.Flag2
                Catch ex As Exception
                    CannotAccessField("Flag2", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag2 = value
                Catch ex As Exception
                    CannotAccessField("Flag2", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Flag3() As Boolean
            Get
                Try
                    Return t.Flag3
                Catch ex As Exception
                    CannotAccessField("Flag3", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag3 = value
                Catch ex As Exception
                    CannotAccessField("Flag3", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Flag4() As Boolean
            Get
                Try
                    Return t.Flag4
                Catch ex As Exception
                    CannotAccessField("Flag4", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag4 = value
                Catch ex As Exception
                    CannotAccessField("Flag4", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Flag5 shares the Flag1 behaviour: False on a failed read, and a swallowed failure on
        ''' write. Only the member of t and the reported name change.
        ''' </summary>
        Public Property Flag5() As Boolean
            Get
                Try
                    Return t.Flag5
                Catch ex As Exception
                    CannotAccessField("Flag5", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag5 = value
                Catch ex As Exception
                    CannotAccessField("Flag5", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Flag6() As Boolean
            Get
                Try
                    Return t.Flag6
                Catch ex As Exception
                    CannotAccessField("Flag6", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag6 = value
                Catch ex As Exception
                    CannotAccessField("Flag6", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Flag7() As Boolean
            Get
                Try
                    Return t.Flag7
                Catch ex As Exception
                    CannotAccessField("Flag7", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag7 = value
                Catch ex As Exception
                    CannotAccessField("Flag7", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Flag8() As Boolean
            Get
                Try
                    Return t.Flag8
                Catch ex As Exception
                    CannotAccessField("Flag8", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag8 = value
                Catch ex As Exception
                    CannotAccessField("Flag8", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Flag9() As Boolean
            Get
                Try
                    Return t.Flag9
                Catch ex As Exception
                    CannotAccessField("Flag9", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag9 = value
                Catch ex As Exception
                    CannotAccessField("Flag9", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' The Catch clauses take any Exception, not just field-access errors. If t is Nothing, for
        ''' instance, the resulting NullReferenceException is also caught and reported as a Flag10
        ''' read or write failure.
        ''' </summary>
        Public Property Flag10() As Boolean
            Get
                Try
                    Return t.Flag10
                Catch ex As Exception
                    CannotAccessField("Flag10", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag10 = value
                Catch ex As Exception
                    CannotAccessField("Flag10", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Flag11() As Boolean
            Get
                Try
                    Return t.Flag11
                Catch ex As Exception
                    CannotAccessField("Flag11", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag11 = value
                Catch ex As Exception
                    ' Each setter reports its own failure independently. Assigning several flags
                    ' in a row where every write fails produces one CannotAccessField call per
                    ' assignment, each with its own field name.
                    CannotAccessField("Flag11", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Flag12() As Boolean
            Get
                Try
                    Return t.Flag12
                Catch ex As Exception
                    CannotAccessField("Flag12", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag12 = value
                Catch ex As Exception
                    CannotAccessField("Flag12", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Flag13() As Boolean
            Get
                Try
                    Return t.Flag13
                Catch ex As Exception
                    CannotAccessField("Flag13", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag13 = value
                Catch ex As Exception
                    CannotAccessField("Flag13", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Flag14() As Boolean
            Get
                Try
                    Return t.Flag14
                Catch ex As Exception
                    CannotAccessField("Flag14", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag14 = value
                Catch ex As Exception
                    CannotAccessField("Flag14", eRW.Write)
                End Try
            End Set
        End Property

        Public Property Flag15() As Boolean
            Get
                Try
                    Return t.Flag15
                Catch ex As Exception
                    CannotAccessField("Flag15", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag15 = value
                Catch ex As Exception
                    CannotAccessField("Flag15", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Flag16 is the last property in this part of TaskFields. Like the others it keeps no
        ''' state, so every get performs a new read of t.Flag16, and every failure triggers its own
        ''' CannotAccessField call.
        ''' </summary>
        Public Property Flag16() As Boolean
            Get
                Try
                    Return t.Flag16
                Catch ex As Exception
                    CannotAccessField("Flag16", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag16 = value
                Catch ex As Exception
                    ' A failed write is not retried. Assigning the value again simply repeats the
                    ' attempt and, if it fails again, reports again with the same name and
                    ' eRW.Write.
                    CannotAccessField("Flag16", eRW.Write)
                End Try
            End Set
        End Property


    End Class

End Module

' Wraps the Text22 to Text30, Number1 to Number20 and Flag1 to Flag7 members of r as typed String,
' Double and Boolean properties of ResourceFields, passing each read and write straight through to
' the member of the same name. Every accessor puts its one forwarding statement in a Try block. On
' any exception it calls CannotAccessField with the property name and eRW.Read or eRW.Write. A
' getter then returns a fallback of String.Empty, 0 or False, so no exception from r leaves these
' properties. The only state used is r, and no accessor depends on another having run first, so
' they can be called in any order.
Imports Microsoft.Office.Interop

Partial Module PPInterop

    Partial Public Class ResourceFields
        Inherits Fields

        ''' <summary>
        ''' Text22 sets the pattern that every property in this file repeats, changing only the
        ''' member name, its type and the fallback value, so a change to the error handling here has
        ''' to be made in each copy to keep them the same.
        ''' </summary>
        Public Property Text22() As String
            Get
                ' The Try covers only the forwarding read, so any exception raised while r
                ' produces Text22 is caught here rather than passed to the caller.
                Try
                    Return r.Text22

                Catch ex As Exception
                    ' The name passed as a literal must match the property, because it is the only
                    ' thing telling CannotAccessField which field failed. eRW.Read marks the
                    ' failure as a read, as opposed to the eRW.Write used in the setter.
                    CannotAccessField("Text22", eRW.Read)
                    ' After a failed read the caller gets an empty string, which looks the same as
                    ' a field that is really empty. For example, if reading r.Text22 throws, the
                    ' caller sees "" and the only sign of the failure is the
                    ' CannotAccessField("Text22", eRW.Read) call.
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                ' The setter mirrors the getter: the assignment to r is the only statement in the
                ' Try, so nothing else runs in between.
                Try
                    r.Text22 = value

                Catch ex As Exception
                    ' The setter has no fallback. Once CannotAccessField has been called, control
                    ' simply leaves the setter, so the caller's assignment seems to succeed even
                    ' though r did not take the value.
                    CannotAccessField("Text22", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Text23 differs from Text22 only in the member it forwards to and the name it reports. A
        ''' failed read still gives String.Empty, and a failed write is reported with eRW.Write and
        ''' nothing else.
        ''' </summary>
        Public Property Text23() As String
            Get
                Try
                    Return r.Text23

                Catch ex As Exception
                    CannotAccessField("Text23", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text23 = value

                Catch ex As Exception
                    CannotAccessField("Text23", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' When adding or renaming a property in this run, the member on r and both string literals
        ''' have to be changed together. A mismatch still compiles but reports the wrong field name
        ''' on failure.
        ''' </summary>
        Public Property Text24() As String
            Get
                Try
                    Return r.Text24

                Catch ex As Exception
                    CannotAccessField("Text24", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text24 = value

                Catch ex As Exception
                    CannotAccessField("Text24", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Text25() As String
            Get
                Try
                    Return r.Text25

                Catch ex As Exception
                    CannotAccessField("Text25", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text25 = value

                Catch ex As Exception
                    CannotAccessField("Text25", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Text26() As String
            Get
                Try
                    Return r.Text26

                Catch ex As Exception
                    CannotAccessField("Text26", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text26 = value

                Catch ex As Exception
                    CannotAccessField("Text26", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' A caller that writes Text27 and then reads it back cannot assume it gets the written
        ''' value, because a failed write is swallowed and a failed read returns "".
        ''' </summary>
        Public Property Text27() As String
            Get
                Try
                    Return r.Text27

                Catch ex As Exception
                    CannotAccessField("Text27", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text27 = value

                Catch ex As Exception
                    CannotAccessField("Text27", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Text28() As String
            Get
                Try
                    Return r.Text28

                Catch ex As Exception
                    CannotAccessField("Text28", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text28 = value

                Catch ex As Exception
                    CannotAccessField("Text28", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Text29() As String
            Get
                Try
                    Return r.Text29

                Catch ex As Exception
                    CannotAccessField("Text29", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text29 = value

                Catch ex As Exception
                    CannotAccessField("Text29", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text30 is the last text property in this file. It follows the same read, write and
        ''' fallback rules as Text22 to Text29.
        ''' </summary>
        Public Property Text30() As String
            Get
                Try
                    Return r.Text30

                Catch ex As Exception
                    CannotAccessField("Text30", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text30 = value

                Catch ex As Exception
                    ' As with every setter here, the caught exception object is not passed on;
                    ' only the field name and the write direction reach CannotAccessField.
                    CannotAccessField("Text30", eRW.Write)
                End Try
            End Set
        End Property
#Region "Number"
        ''' <summary>
        ''' The Number properties are typed Double and otherwise use the same pattern as the Text
        ''' ones, with 0 as the fallback for a failed read.
        ''' </summary>
        Public Property Number1() As Double
            Get
                Try
                    ' Returning from inside the Try hands back r.Number1's value directly. Only
                    ' the Catch path reaches the fallback below.
                    Return r.Number1

                Catch ex As Exception
                    CannotAccessField("Number1", eRW.Read)
                    ' The literal 0 is an Integer that widens to a Double 0.0 for the return. A
                    ' failed read is therefore indistinguishable from a stored zero: if r.Number1
                    ' throws, the caller gets 0.0 and CannotAccessField receives "Number1" and
                    ' eRW.Read.
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    ' A write that r rejects, for whatever reason it throws, is caught below, so
                    ' the value the caller assigned is dropped without any exception.
                    r.Number1 = value

                Catch ex As Exception
                    ' For a write failure the setter's only effect is this call, with eRW.Write.
                    ' Nothing is retried or undone here.
                    CannotAccessField("Number1", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number2() As Double
            Get
                Try
                    Return r.Number2

                Catch ex As Exception
                    CannotAccessField("Number2", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number2 = value

                Catch ex As Exception
                    CannotAccessField("Number2", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number3() As Double
            Get
                Try
                    Return r.Number3

                Catch ex As Exception
                    CannotAccessField("Number3", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number3 = value

                Catch ex As Exception
                    CannotAccessField("Number3", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number4() As Double
            Get
                Try
                    Return r.Number4

                Catch ex As Exception
                    CannotAccessField("Number4", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number4 = value

                Catch ex As Exception
                    CannotAccessField("Number4", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Number5 has the same forwarding and fallback rules as Number1. Arithmetic that relies on
        ''' it should treat a 0 result as possibly a failed read, since the getter cannot signal
        ''' failure any other way.
        ''' </summary>
        Public Property Number5() As Double
            Get
                Try
                    Return r.Number5

                Catch ex As Exception
                    CannotAccessField("Number5", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number5 = value

                Catch ex As Exception
                    CannotAccessField("Number5", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number6() As Double
            Get
                Try
                    Return r.Number6

                Catch ex As Exception
                    CannotAccessField("Number6", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number6 = value

                Catch ex As Exception
                    CannotAccessField("Number6", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number7() As Double
            Get
                Try
                    Return r.Number7

                Catch ex As Exception
                    CannotAccessField("Number7", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number7 = value

                Catch ex As Exception
                    CannotAccessField("Number7", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number8() As Double
            Get
                Try
                    Return r.Number8

                Catch ex As Exception
                    CannotAccessField("Number8", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number8 = value

                Catch ex As Exception
                    CannotAccessField("Number8", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number9() As Double
            Get
                Try
                    Return r.Number9

                Catch ex As Exception
                    CannotAccessField("Number9", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number9 = value

                Catch ex As Exception
                    CannotAccessField("Number9", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Number10 through Number20 repeat the same pattern. Each reports its own name, so a
        ''' failure message identifies the exact numeric field.
        ''' </summary>
        Public Property Number10() As Double
            Get
                Try
                    Return r.Number10

                Catch ex As Exception
                    CannotAccessField("Number10", eRW.Read)
                    ' A fallback of 0 from a failed read can flow silently into sums or
                    ' comparisons made by the caller, because no exception reaches that code.
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number10 = value

                Catch ex As Exception
                    CannotAccessField("Number10", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number11() As Double
            Get
                Try
                    Return r.Number11

                Catch ex As Exception
                    CannotAccessField("Number11", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number11 = value

                Catch ex As Exception
                    CannotAccessField("Number11", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number12() As Double
            Get
                Try
                    Return r.Number12

                Catch ex As Exception
                    CannotAccessField("Number12", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number12 = value

                Catch ex As Exception
                    CannotAccessField("Number12", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number13() As Double
            Get
                Try
                    Return r.Number13

                Catch ex As Exception
                    CannotAccessField("Number13", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number13 = value

                Catch ex As Exception
                    CannotAccessField("Number13", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number14() As Double
            Get
                Try
                    Return r.Number14

                Catch ex As Exception
                    CannotAccessField("Number14", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number14 = value

                Catch ex As Exception
                    CannotAccessField("Number14", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number15() As Double
            Get
                Try
                    Return r.Number15

                Catch ex As Exception
                    CannotAccessField("Number15", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number15 = value

                Catch ex As Exception
                    CannotAccessField("Number15", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number16() As Double
            Get
                Try
                    Return r.Number16

                Catch ex As Exception
                    CannotAccessField("Number16", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number16 = value

                Catch ex As Exception
                    CannotAccessField("Number16", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number17() As Double
            Get
                Try
                    Return r.Number17

                Catch ex As Exception
                    CannotAccessField("Number17", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number17 = value

                Catch ex As Exception
                    CannotAccessField("Number17", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number18() As Double
            Get
                Try
                    Return r.Number18

                Catch ex As Exception
                    CannotAccessField("Number18", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number18 = value

                Catch ex As Exception
                    CannotAccessField("Number18", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number19() As Double
            Get
                Try
                    Return r.Number19

                Catch ex As Exception
                    CannotAccessField("Number19", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number19 = value

                Catch ex As Exception
                    CannotAccessField("Number19", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Number20 ends the numeric run. It follows the same Double pass-through and 0 fallback as
        ''' the nineteen properties before it.
        ''' </summary>
        Public Property Number20() As Double
            Get
                Try
                    Return r.Number20

                Catch ex As Exception
                    CannotAccessField("Number20", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Number20 = value

                Catch ex As Exception
                    ' A failed write here, as in the other Number setters, leaves the caller with
                    ' no error to react to beyond whatever CannotAccessField itself does with
                    ' "Number20" and eRW.Write.
                    CannotAccessField("Number20", eRW.Write)
                End Try
            End Set
        End Property
#End Region

#Region "Flag"
        ''' <summary>
        ''' The Flag properties are typed Boolean and use False as the read fallback. A flag that
        ''' could not be read therefore looks the same as one that is cleared.
        ''' </summary>
        Public Property Flag1() As Boolean
            Get
                Try
                    Return r.Flag1

                Catch ex As Exception
                    CannotAccessField("Flag1", eRW.Read)
                    ' Returning False on failure means a condition tested on Flag1 takes its false
                    ' branch whenever the read throws, so callers that branch on flags should keep
                    ' this in mind.
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    ' The assignment is the only step in the Try. A rejected write goes to the
                    ' Catch and the setter then returns normally.
                    r.Flag1 = value

                Catch ex As Exception
                    ' Write failures on flags are reported in the same way as on text and numbers:
                    ' the literal field name plus eRW.Write, with no value returned.
                    CannotAccessField("Flag1", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Flag2() As Boolean
            Get
                Try
                    Return r.Flag2

                Catch ex As Exception
                    CannotAccessField("Flag2", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag2 = value

                Catch ex As Exception
                    CannotAccessField("Flag2", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Flag3() As Boolean
            Get
                Try
                    Return r.Flag3

                Catch ex As Exception
                    CannotAccessField("Flag3", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag3 = value

                Catch ex As Exception
                    CannotAccessField("Flag3", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Flag4() As Boolean
            Get
                Try
                    Return r.Flag4

                Catch ex As Exception
                    CannotAccessField("Flag4", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag4 = value

                Catch ex As Exception
                    CannotAccessField("Flag4", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Flag5() As Boolean
            Get
                Try
                    Return r.Flag5

                Catch ex As Exception
                    CannotAccessField("Flag5", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag5 = value

                Catch ex As Exception
                    CannotAccessField("Flag5", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Flag6() As Boolean
            Get
                Try
                    Return r.Flag6

                Catch ex As Exception
                    CannotAccessField("Flag6", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag6 = value

                Catch ex As Exception
                    CannotAccessField("Flag6", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Flag7 is the last flag wrapped in this file. It keeps the same rules: False on a failed
        ''' read, a silent return after reporting a failed write.
        ''' </summary>
        Public Property Flag7() As Boolean
            Get
                Try
                    Return r.Flag7

                Catch ex As Exception
                    CannotAccessField("Flag7", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag7 = value

                Catch ex As Exception
                    ' Once this call returns the setter exits, so a caller toggling Flag7 receives
                    ' no exception even when r refused the new value.
                    CannotAccessField("Flag7", eRW.Write)
                End Try
            End Set
        End Property

#End Region

    End Class

End Module

' Wraps text and number fields read and written through the object held in a, so that callers
' never see a failed access as an exception. Each property reads or writes one field of a directly
' inside a Try, and nothing is cached in this class. When reading fails, the property calls
' CannotAccessField with the field name and eRW.Read, then returns a neutral value: String.Empty
' for Text11 to Text30 and 0 for Number1 to Number17. When writing fails, it calls
' CannotAccessField with eRW.Write, and the assignment is simply lost. The properties share no
' state other than a, so they can be called in any order.
Imports Microsoft.Office.Interop.MSProject

Partial Friend Module PPInterop

    Partial Public Class AssignmentFields
        Inherits Fields


#Region "Text"
        ''' <summary>
        ''' Every property below follows this shape: a guarded read in Get and a guarded write in
        ''' Set. When adding a field, copy a whole block and rename every occurrence, including both
        ''' quoted names.
        ''' </summary>
        Public Property Text11() As String
            Get
                ' The Try covers only the single access to a, so a failing field cannot throw out
                ' of this getter and halt a caller that walks many fields.
                Try
                    ' Inside a Get, assigning to the property's own name sets the value to return.
                    ' It does not call the property again.
                    Text11 = a.Text11

                Catch uhoh As Exception
                    ' The quoted name is a separate literal, not taken from the property. If it
                    ' does not match, the failure is reported under the wrong field. eRW.Read
                    ' marks the report as a failed read rather than a failed write.
                    CannotAccessField("Text11", eRW.Read)
                    ' This runs after CannotAccessField returns. If that call throws instead, this
                    ' line is skipped and the exception leaves the getter. On the normal path, a
                    ' failed read and a field that really is empty both come back as String.Empty.
                    Text11 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                ' The write is guarded on its own, so a failed read earlier does not stop a later
                ' write to the same field, and the reverse also holds.
                Try
                    ' Value is passed on unchanged, with no trimming, length check or null
                    ' handling in this code. Whatever a does with it decides the stored result.
                    a.Text11 = Value

                Catch uhoh As Exception
                    ' The exception is not rethrown and the setter has no result to return. A
                    ' caller writing Text11 therefore cannot tell from this property alone whether
                    ' the write took effect.
                    CannotAccessField("Text11", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text12 is the same pattern as Text11. Only the field it touches and the name it reports
        ''' differ.
        ''' </summary>
        Public Property Text12() As String
            Get
                Try
                    ' Each read goes back to a, so two reads of Text12 in a row can return
                    ' different values if a changes in between.
                    Text12 = a.Text12

                Catch uhoh As Exception
                    CannotAccessField("Text12", eRW.Read)
                    ' A failed read of Text12 yields String.Empty, never Nothing, so callers can
                    ' use string methods on the result without a null check.
                    Text12 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    ' Nothing is stored here. Setting Text12 and then reading it returns whatever
                    ' a.Text12 gives back, not a copy kept by this class.
                    a.Text12 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text12", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text13, like its neighbours, does not depend on any other property having been read or
        ''' written first.
        ''' </summary>
        Public Property Text13() As String
            Get
                Try
                    Text13 = a.Text13

                Catch uhoh As Exception
                    CannotAccessField("Text13", eRW.Read)
                    Text13 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text13 = Value

                Catch uhoh As Exception
                    ' Only the write direction is reported here. A later read of Text13 still goes
                    ' to a again and may report its own failure separately.
                    CannotAccessField("Text13", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text14 catches Exception, which is the base of every .NET exception. This covers interop
        ''' faults as well as any conversion failure while assigning the result to String.
        ''' </summary>
        Public Property Text14() As String
            Get
                Try
                    Text14 = a.Text14

                Catch uhoh As Exception
                    CannotAccessField("Text14", eRW.Read)
                    Text14 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text14 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text14", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text15 keeps the same fallback and reporting order as Text11: report first, then
        ''' substitute String.Empty.
        ''' </summary>
        Public Property Text15() As String
            Get
                Try
                    Text15 = a.Text15

                Catch uhoh As Exception
                    CannotAccessField("Text15", eRW.Read)
                    Text15 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text15 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text15", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text16 and the rest of the Text region are independent copies. A change to the error
        ''' handling in one does not carry over to the others.
        ''' </summary>
        Public Property Text16() As String
            Get
                Try
                    Text16 = a.Text16

                Catch uhoh As Exception
                    CannotAccessField("Text16", eRW.Read)
                    Text16 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text16 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text16", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text17 reports under the literal "Text17". Keep that literal in step with the property
        ''' name if the property is ever renamed.
        ''' </summary>
        Public Property Text17() As String
            Get
                Try
                    Text17 = a.Text17

                Catch uhoh As Exception
                    CannotAccessField("Text17", eRW.Read)
                    Text17 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text17 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text17", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' For Text18, a caller that must tell "unreadable" apart from "blank" cannot rely on the
        ''' return value. It needs whatever CannotAccessField records.
        ''' </summary>
        Public Property Text18() As String
            Get
                Try
                    Text18 = a.Text18

                Catch uhoh As Exception
                    CannotAccessField("Text18", eRW.Read)
                    Text18 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text18 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text18", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text19 follows the same read and write guards, with no caching between calls.
        ''' </summary>
        Public Property Text19() As String
            Get
                Try
                    Text19 = a.Text19

                Catch uhoh As Exception
                    CannotAccessField("Text19", eRW.Read)
                    Text19 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text19 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text19", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text20 sits in the middle of the contiguous range Text11 to Text30 that this class part
        ''' exposes.
        ''' </summary>
        Public Property Text20() As String
            Get
                Try
                    Text20 = a.Text20

                Catch uhoh As Exception
                    CannotAccessField("Text20", eRW.Read)
                    Text20 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text20 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text20", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text21 passes writes through unchanged and drops them silently on failure, after
        ''' reporting.
        ''' </summary>
        Public Property Text21() As String
            Get
                Try
                    Text21 = a.Text21

                Catch uhoh As Exception
                    CannotAccessField("Text21", eRW.Read)
                    Text21 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text21 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text21", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text22 can be read many times in a loop. Each read is a fresh access to a.
        ''' </summary>
        Public Property Text22() As String
            Get
                Try
                    Text22 = a.Text22

                Catch uhoh As Exception
                    CannotAccessField("Text22", eRW.Read)
                    Text22 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text22 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text22", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' If the read of Text23 fails, the caller still receives String.Empty, so code that joins
        ''' several Text fields keeps a blank slot for it.
        ''' </summary>
        Public Property Text23() As String
            Get
                Try
                    Text23 = a.Text23

                Catch uhoh As Exception
                    CannotAccessField("Text23", eRW.Read)
                    Text23 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text23 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text23", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text24 reports failures as "Text24" with the matching eRW direction.
        ''' </summary>
        Public Property Text24() As String
            Get
                Try
                    Text24 = a.Text24

                Catch uhoh As Exception
                    CannotAccessField("Text24", eRW.Read)
                    Text24 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text24 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text24", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text25 has no ordering rule: it can be written before or after any other field here.
        ''' </summary>
        Public Property Text25() As String
            Get
                Try
                    Text25 = a.Text25

                Catch uhoh As Exception
                    CannotAccessField("Text25", eRW.Read)
                    Text25 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text25 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text25", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text26 uses the same guarded pattern. The Try blocks keep any exception local to this
        ''' property.
        ''' </summary>
        Public Property Text26() As String
            Get
                Try
                    Text26 = a.Text26

                Catch uhoh As Exception
                    CannotAccessField("Text26", eRW.Read)
                    Text26 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text26 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text26", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text27 returns String.Empty on a failed read, which is the same result as a field
        ''' holding no text.
        ''' </summary>
        Public Property Text27() As String
            Get
                Try
                    Text27 = a.Text27

                Catch uhoh As Exception
                    CannotAccessField("Text27", eRW.Read)
                    Text27 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text27 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text27", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text28 reports a failed write through CannotAccessField and then leaves a unchanged, as
        ''' far as this code is concerned.
        ''' </summary>
        Public Property Text28() As String
            Get
                Try
                    Text28 = a.Text28

                Catch uhoh As Exception
                    CannotAccessField("Text28", eRW.Read)
                    Text28 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text28 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text28", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text29 mirrors Text30 and the others, so loops over Text11 to Text30 see the same
        ''' behaviour for every field.
        ''' </summary>
        Public Property Text29() As String
            Get
                Try
                    Text29 = a.Text29

                Catch uhoh As Exception
                    CannotAccessField("Text29", eRW.Read)
                    Text29 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text29 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text29", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Text30 is the last text field in this part. The region ends after it.
        ''' </summary>
        Public Property Text30() As String
            Get
                Try
                    Text30 = a.Text30

                Catch uhoh As Exception
                    CannotAccessField("Text30", eRW.Read)
                    Text30 = String.Empty
                End Try
            End Get
            Set(ByVal Value As String)
                Try
                    a.Text30 = Value

                Catch uhoh As Exception
                    CannotAccessField("Text30", eRW.Write)
                End Try
            End Set
        End Property
#End Region
#Region "Number"
        ''' <summary>
        ''' The number fields use the same guards as the text fields, but typed as Double with 0 as
        ''' the fallback. For example, if Number1 fails to read while Number2 holds 5, then Number1
        ''' + Number2 evaluates to 5 rather than throwing.
        ''' </summary>
        Public Property Number1() As Double
            Get
                Try
                    ' As with the text getters, assigning to Number1 here sets the return value
                    ' instead of calling the property again.
                    Number1 = a.Number1

                Catch uhoh As Exception
                    CannotAccessField("Number1", eRW.Read)
                    ' The literal 0 widens to a Double 0.0. A failed read is therefore
                    ' indistinguishable from a field that really holds zero.
                    Number1 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    ' Value reaches a unchanged. NaN, infinities and negative numbers are not
                    ' filtered here.
                    a.Number1 = Value

                Catch uhoh As Exception
                    ' The write failure is reported as "Number1" with eRW.Write, and the value is
                    ' discarded.
                    CannotAccessField("Number1", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Number2 follows exactly the same pattern as Number1.
        ''' </summary>
        Public Property Number2() As Double
            Get
                Try
                    Number2 = a.Number2

                Catch uhoh As Exception
                    CannotAccessField("Number2", eRW.Read)
                    Number2 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number2 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number2", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number3() As Double
            Get
                Try
                    Number3 = a.Number3

                Catch uhoh As Exception
                    CannotAccessField("Number3", eRW.Read)
                    Number3 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number3 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number3", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Number4, like every property here, reads a afresh on each call, so summing the same
        ''' field twice makes two separate accesses.
        ''' </summary>
        Public Property Number4() As Double
            Get
                Try
                    Number4 = a.Number4

                Catch uhoh As Exception
                    CannotAccessField("Number4", eRW.Read)
                    Number4 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number4 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number4", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number5() As Double
            Get
                Try
                    Number5 = a.Number5

                Catch uhoh As Exception
                    CannotAccessField("Number5", eRW.Read)
                    Number5 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number5 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number5", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Number6 reports under its own literal name. That literal must track the property name
        ''' for reports to be accurate.
        ''' </summary>
        Public Property Number6() As Double
            Get
                Try
                    Number6 = a.Number6

                Catch uhoh As Exception
                    CannotAccessField("Number6", eRW.Read)
                    Number6 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number6 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number6", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number7() As Double
            Get
                Try
                    Number7 = a.Number7

                Catch uhoh As Exception
                    CannotAccessField("Number7", eRW.Read)
                    Number7 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number7 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number7", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' For Number8, code that averages number fields counts a failed read as 0, which pulls the
        ''' average down rather than skipping the field.
        ''' </summary>
        Public Property Number8() As Double
            Get
                Try
                    Number8 = a.Number8

                Catch uhoh As Exception
                    CannotAccessField("Number8", eRW.Read)
                    Number8 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number8 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number8", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number9() As Double
            Get
                Try
                    Number9 = a.Number9

                Catch uhoh As Exception
                    CannotAccessField("Number9", eRW.Read)
                    Number9 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number9 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number9", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Number10 is guarded on read and write independently, so one direction can fail while the
        ''' other succeeds.
        ''' </summary>
        Public Property Number10() As Double
            Get
                Try
                    Number10 = a.Number10

                Catch uhoh As Exception
                    CannotAccessField("Number10", eRW.Read)
                    Number10 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number10 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number10", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number11() As Double
            Get
                Try
                    Number11 = a.Number11

                Catch uhoh As Exception
                    CannotAccessField("Number11", eRW.Read)
                    Number11 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number11 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number11", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Number12 keeps the same order in its Catch: report the failure, then substitute 0.
        ''' </summary>
        Public Property Number12() As Double
            Get
                Try
                    Number12 = a.Number12

                Catch uhoh As Exception
                    CannotAccessField("Number12", eRW.Read)
                    Number12 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number12 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number12", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number13() As Double
            Get
                Try
                    Number13 = a.Number13

                Catch uhoh As Exception
                    CannotAccessField("Number13", eRW.Read)
                    Number13 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number13 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number13", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Number14 has no dependency on the Text properties or on the other Number properties.
        ''' </summary>
        Public Property Number14() As Double
            Get
                Try
                    Number14 = a.Number14

                Catch uhoh As Exception
                    CannotAccessField("Number14", eRW.Read)
                    Number14 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number14 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number14", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Number15() As Double
            Get
                Try
                    Number15 = a.Number15

                Catch uhoh As Exception
                    CannotAccessField("Number15", eRW.Read)
                    Number15 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number15 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number15", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Number16 drops a failed write after reporting it. No retry is attempted.
        ''' </summary>
        Public Property Number16() As Double
            Get
                Try
                    Number16 = a.Number16

                Catch uhoh As Exception
                    CannotAccessField("Number16", eRW.Read)
                    Number16 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number16 = Value

                Catch uhoh As Exception
                    CannotAccessField("Number16", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Number17 is the last number field. This part exposes the contiguous range Number1 to
        ''' Number17.
        ''' </summary>
        Public Property Number17() As Double
            Get
                Try
                    Number17 = a.Number17

                Catch uhoh As Exception
                    CannotAccessField("Number17", eRW.Read)
                    Number17 = 0
                End Try
            End Get
            Set(ByVal Value As Double)
                Try
                    a.Number17 = Value

                Catch uhoh As Exception
                    ' As with every setter here, nothing is rethrown. Success can only be
                    ' confirmed by reading Number17 back through a.
                    CannotAccessField("Number17", eRW.Write)
                End Try
            End Set
        End Property
#End Region
    End Class

End Module

' Exposes typed read/write properties over Microsoft Project interop objects: the assignment
' wrapper adds outline-code and cost fields, and the resource wrapper holds a Resource passed to
' its constructor and adds the Text1 to Text21 fields. Every getter and setter forwards straight
' to the matching member of the wrapped COM object inside a Try block. When that call throws, the
' field label and an eRW.Read or eRW.Write flag go to CannotAccessField, inherited from Fields,
' and the exception goes no further. Failed reads then yield a default, which is String.Empty for
' text and outline codes and 0 for costs, and failed writes return to the caller normally.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject

Partial Friend Module PPInterop

    Partial Public Class AssignmentFields
        Inherits Fields

        ''' <summary>
        ''' Reads and writes the outline code through CObj(a), so the member is looked up by name at
        ''' run time instead of being checked against the assignment's compiled interface; a name
        ''' the object does not expose surfaces only as a run-time exception, which the Catch turns
        ''' into the same fallback as any other failure.
        ''' </summary>
        Public Property OutlineCode8 As String
            Get
                Try
                    ' The late-bound call yields an Object that Visual Basic converts to String on
                    ' return; because that conversion runs inside the Try, a value that cannot
                    ' become a String is also caught here rather than reaching the caller.
                    Return CObj(a).OutlineCode8
                Catch ex As Exception
                    ' The label is the literal text shown, with a space before the digit, and it
                    ' is the only thing that tells CannotAccessField which field failed, so keep
                    ' it in step if the property is renamed or copied.
                    Me.CannotAccessField("Outline Code8", eRW.Read)
                    ' Returning String.Empty means a caller sees the same result for a failed read
                    ' and for an outline code that is really blank.
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    ' The setter is late-bound in the same way, so the String is handed to the COM
                    ' object as given and any exception the object raises for it is caught below.
                    CObj(a).OutlineCode8 = value
                Catch ex As Exception
                    ' A failed write is not rethrown: once CannotAccessField returns, the setter
                    ' ends normally, so the caller's assignment statement completes as if it had
                    ' succeeded.
                    Me.CannotAccessField("Outline Code8", eRW.Write)
                End Try
            End Set
        End Property

        Public Property OutlineCode9 As String
            Get
                ' OutlineCode9 repeats the late-bound read, falling back to String.Empty after the
                ' failure is passed on under the label Outline Code9.
                Try
                    Return CObj(a).OutlineCode9
                Catch ex As Exception
                    Me.CannotAccessField("Outline Code9", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    ' Like the OutlineCode8 setter, this assignment is resolved by name at run
                    ' time and its failures stop here.
                    CObj(a).OutlineCode9 = value
                Catch ex As Exception
                    Me.CannotAccessField("Outline Code9", eRW.Write)
                End Try
            End Set
        End Property

        Public Property OutlineCode10 As String
            Get
                ' OutlineCode10 is the last late-bound accessor in this class part; the Cost
                ' properties below call the interop members directly on a instead of through CObj.
                Try
                    Return CObj(a).OutlineCode10
                Catch ex As Exception
                    Me.CannotAccessField("Outline Code10", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    CObj(a).OutlineCode10 = value
                Catch ex As Exception
                    ' The write flag is what distinguishes this call from the read failure of the
                    ' same label a few lines above.
                    Me.CannotAccessField("Outline Code10", eRW.Write)
                End Try
            End Set
        End Property

        '''<summary>r/w number, can set</summary>
        Public Property Cost1() As Double
            Get
                ' Cost1 calls the interop member directly on a, so the member name is checked when
                ' compiling and only failures raised by the call itself reach the Catch.
                Try
                    ' Any conversion of the returned value to Double happens inside the Try, so a
                    ' value that cannot become a Double takes the failure path too.
                    Return a.Cost1
                Catch
                    ' This bare Catch takes every exception type, just as Catch ex As Exception
                    ' does above; no exception detail is passed on, only the label and the read
                    ' flag.
                    Me.CannotAccessField("Cost1", eRW.Read)
                    ' 0 is widened to Double 0.0, so a failed read and a genuinely zero Cost1 look
                    ' identical; for example, a total summed over ten assignments silently counts
                    ' every unreadable Cost1 as 0.
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    ' The Double is assigned as given; no range or sign check happens here, so
                    ' negative or very large costs go straight to the interop object, which
                    ' accepts or rejects them.
                    a.Cost1 = value
                Catch
                    ' Write failures carry eRW.Write, so this call differs from a read failure of
                    ' Cost1 only by that flag.
                    Me.CannotAccessField("Cost1", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w number, can set</summary>
        Public Property Cost2() As Double
            Get
                Try
                    Return a.Cost2
                Catch
                    ' Each Cost property passes a label equal to its own name, here Cost2, without
                    ' the space used in the outline-code labels.
                    Me.CannotAccessField("Cost2", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    a.Cost2 = value
                Catch
                    Me.CannotAccessField("Cost2", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w number, can set</summary>
        Public Property Cost3() As Double
            Get
                Try
                    Return a.Cost3
                Catch
                    Me.CannotAccessField("Cost3", eRW.Read)
                    ' As with Cost1, this 0 is a default supplied by the wrapper, not a value read
                    ' from the assignment.
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    a.Cost3 = value
                Catch
                    Me.CannotAccessField("Cost3", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w number, can set</summary>
        Public Property Cost4() As Double
            Get
                Try
                    Return a.Cost4
                Catch
                    Me.CannotAccessField("Cost4", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    ' Cost4 and the remaining cost setters behave like Cost1: no validation before
                    ' the call and no rethrow after it.
                    a.Cost4 = value
                Catch
                    Me.CannotAccessField("Cost4", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w number, can set</summary>
        Public Property Cost5() As Double
            Get
                Try
                    Return a.Cost5
                Catch
                    Me.CannotAccessField("Cost5", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    a.Cost5 = value
                Catch
                    Me.CannotAccessField("Cost5", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w number, can set</summary>
        Public Property Cost6() As Double
            Get
                Try
                    ' Cost6 reads through the same direct call, so a failure in one cost field
                    ' does not stop a caller from reading the others afterwards.
                    Return a.Cost6
                Catch
                    Me.CannotAccessField("Cost6", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    a.Cost6 = value
                Catch
                    Me.CannotAccessField("Cost6", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w number, can set</summary>
        Public Property Cost7() As Double
            Get
                Try
                    Return a.Cost7
                Catch
                    Me.CannotAccessField("Cost7", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    a.Cost7 = value
                Catch
                    Me.CannotAccessField("Cost7", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w number, can set</summary>
        Public Property Cost8() As Double
            Get
                Try
                    ' The Catch blocks hold no state, so repeated failures on Cost8 each produce a
                    ' separate CannotAccessField call.
                    Return a.Cost8
                Catch
                    Me.CannotAccessField("Cost8", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    a.Cost8 = value
                Catch
                    Me.CannotAccessField("Cost8", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w number, can set</summary>
        Public Property Cost9() As Double
            Get
                Try
                    Return a.Cost9
                Catch
                    Me.CannotAccessField("Cost9", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    a.Cost9 = value
                Catch
                    Me.CannotAccessField("Cost9", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w number, can set</summary>
        Public Property Cost10() As Double
            Get
                Try
                    ' Cost10 closes the numbered cost series; both of its Catch calls must name
                    ' Cost10 for failures to be attributed to the right field.
                    Return a.Cost10
                Catch
                    Me.CannotAccessField("Cost10", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    a.Cost10 = value
                Catch
                    Me.CannotAccessField("Cost10", eRW.Write)
                End Try
            End Set
        End Property
    End Class

    Partial Public Class ResourceFields
        Inherits Fields
        ''' <summary>
        ''' The resource whose fields every property in this class reads and writes; only the
        ''' constructor sets it, and no property checks it before use.
        ''' </summary>
        Private r As Resource

        ''' <summary>
        ''' Stores the given Resource without checking it; if Nothing is passed, each later access
        ''' to r throws NullReferenceException inside its Try, so every Text property then reads as
        ''' String.Empty and drops writes, passing each failure to CannotAccessField.
        ''' </summary>
        Public Sub New(ByVal r As Resource)
            Me.r = r
        End Sub
        '''<summary>r/w string, can set</summary>
        Public Property Text1() As String
            Get
                ' Text1 calls the member directly on the Resource, so the name is checked when
                ' compiling and only failures raised by the call itself land in the Catch.
                Try
                    Return r.Text1
                Catch
                    Me.CannotAccessField("Text1", eRW.Read)
                    ' String.Empty stands for both an unreadable and an empty Text1, so callers
                    ' cannot tell the two apart from the return value.
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    ' The string is passed unchanged; whatever length or content limits apply are
                    ' enforced by the Resource object, and a violation comes back as an exception
                    ' that ends in the Catch below.
                    r.Text1 = value
                Catch
                    Me.CannotAccessField("Text1", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text2() As String
            Get
                Try
                    Return r.Text2
                Catch
                    Me.CannotAccessField("Text2", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text2 = value
                Catch
                    Me.CannotAccessField("Text2", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text3() As String
            Get
                Try
                    ' Text3 follows the Text1 pattern, with its own label in both Catch calls.
                    Return r.Text3
                Catch
                    Me.CannotAccessField("Text3", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text3 = value
                Catch
                    Me.CannotAccessField("Text3", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text4() As String
            Get
                Try
                    Return r.Text4
                Catch
                    Me.CannotAccessField("Text4", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text4 = value
                Catch
                    Me.CannotAccessField("Text4", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text5() As String
            Get
                Try
                    ' Each Text property reads one fixed member of r; there is no indexed access,
                    ' so a loop over Text1 to Text21 has to name each property in turn.
                    Return r.Text5
                Catch
                    Me.CannotAccessField("Text5", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text5 = value
                Catch
                    Me.CannotAccessField("Text5", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text6() As String
            Get
                Try
                    Return r.Text6
                Catch
                    Me.CannotAccessField("Text6", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text6 = value
                Catch
                    Me.CannotAccessField("Text6", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text7() As String
            Get
                Try
                    ' A read failure here leaves r untouched, so a later read of Text7 tries the
                    ' interop call again instead of returning a cached result.
                    Return r.Text7
                Catch
                    Me.CannotAccessField("Text7", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text7 = value
                Catch
                    Me.CannotAccessField("Text7", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text8() As String
            Get
                Try
                    Return r.Text8
                Catch
                    Me.CannotAccessField("Text8", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text8 = value
                Catch
                    Me.CannotAccessField("Text8", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text9() As String
            Get
                Try
                    ' Text9 reads directly through r and returns String.Empty on failure, like
                    ' every other Text property in this class.
                    Return r.Text9
                Catch
                    Me.CannotAccessField("Text9", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text9 = value
                Catch
                    Me.CannotAccessField("Text9", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text10() As String
            Get
                Try
                    Return r.Text10
                Catch
                    Me.CannotAccessField("Text10", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text10 = value
                Catch
                    Me.CannotAccessField("Text10", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text11() As String
            Get
                Try
                    ' Text11 starts the upper half of the series, which repeats the same read,
                    ' fallback and label pattern as Text1.
                    Return r.Text11
                Catch
                    Me.CannotAccessField("Text11", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text11 = value
                Catch
                    Me.CannotAccessField("Text11", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text12() As String
            Get
                Try
                    Return r.Text12
                Catch
                    Me.CannotAccessField("Text12", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text12 = value
                Catch
                    Me.CannotAccessField("Text12", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text13() As String
            Get
                Try
                    ' The label passed on failure is Text13, matching the property name exactly.
                    Return r.Text13
                Catch
                    Me.CannotAccessField("Text13", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text13 = value
                Catch
                    Me.CannotAccessField("Text13", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text14() As String
            Get
                Try
                    Return r.Text14
                Catch
                    Me.CannotAccessField("Text14", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text14 = value
                Catch
                    Me.CannotAccessField("Text14", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text15() As String
            Get
                Try
                    ' Reading Text15 runs the COM call each time; nothing is stored in this
                    ' wrapper between calls.
                    Return r.Text15
                Catch
                    Me.CannotAccessField("Text15", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text15 = value
                Catch
                    Me.CannotAccessField("Text15", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text16() As String
            Get
                Try
                    Return r.Text16
                Catch
                    Me.CannotAccessField("Text16", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text16 = value
                Catch
                    Me.CannotAccessField("Text16", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text17() As String
            Get
                Try
                    ' Text17 keeps the same contract: the interop value on success, String.Empty
                    ' after CannotAccessField on failure.
                    Return r.Text17
                Catch
                    Me.CannotAccessField("Text17", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text17 = value
                Catch
                    Me.CannotAccessField("Text17", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text18() As String
            Get
                Try
                    Return r.Text18
                Catch
                    Me.CannotAccessField("Text18", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text18 = value
                Catch
                    Me.CannotAccessField("Text18", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text19() As String
            Get
                Try
                    ' Text19 reads through r like its neighbours; failures on one Text field do
                    ' not affect reads of any other.
                    Return r.Text19
                Catch
                    Me.CannotAccessField("Text19", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text19 = value
                Catch
                    Me.CannotAccessField("Text19", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text20() As String
            Get
                Try
                    Return r.Text20
                Catch
                    Me.CannotAccessField("Text20", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.Text20 = value
                Catch
                    Me.CannotAccessField("Text20", eRW.Write)
                End Try
            End Set
        End Property
        '''<summary>r/w string, can set</summary>
        Public Property Text21() As String
            Get
                Try
                    ' Text21 is the highest-numbered text field this class exposes; its getter
                    ' follows the same pattern as Text1.
                    Return r.Text21
                Catch
                    ' The read flag and the label Text21 are the only details passed on; the
                    ' exception itself is discarded.
                    Me.CannotAccessField("Text21", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    ' Assigning Text21 ends normally even when the interop call throws, so callers
                    ' have only the CannotAccessField call to tell that the write failed.
                    r.Text21 = value
                Catch
                    Me.CannotAccessField("Text21", eRW.Write)
                End Try
            End Set
        End Property
    End Class

End Module

' Wraps Microsoft Project custom fields as typed properties on two partial classes inside the
' PPInterop module. TaskFields covers flags 17 to 20, outline codes 1 to 10 and costs 1 to 10,
' read and written through t. AssignmentFields covers text fields 1 to 10, read and written
' through the Assignment handed to its constructor. Every getter wraps its single access in a Try;
' if it throws, the getter passes the field name and eRW.Read to CannotAccessField and returns a
' type default of False, String.Empty or 0. Every setter passes eRW.Write instead and does not
' rethrow, so the caller sees no exception from the property itself.
Option Explicit On

Imports MSProject = Microsoft.Office.Interop.MSProject

Partial Module PPInterop

    Partial Public Class TaskFields
        Inherits Fields
#Region "Custom Fields"

        ''' <summary>
        ''' The False fallback means a caller cannot tell a cleared flag from a read that threw by
        ''' looking at the returned value alone.
        ''' </summary>
        Public Property Flag17 As Boolean
            Get
                ' Only the one member access sits inside the Try, so an exception from that access
                ' is the only thing turned into the fallback value.
                Try
                    Return t.Flag17
                Catch ex As Exception
                    ' The report comes before the Return, so it is made even though the caller
                    ' then receives an ordinary-looking False.
                    CannotAccessField("Flag17", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' A failed write is caught here and not rethrown, so a loop that sets several
                ' flags in a row carries on past one that fails.
                Try
                    t.Flag17 = value
                Catch ex As Exception
                    CannotAccessField("Flag17", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' When copying this block to add another flag, the name string must be changed in both
        ''' CannotAccessField calls, or failures will be reported under the wrong field.
        ''' </summary>
        Public Property Flag18 As Boolean
            Get
                Try
                    Return t.Flag18
                Catch ex As Exception
                    CannotAccessField("Flag18", eRW.Read)
                    ' Example: if reading Flag18 throws, this returns False, so a test such as If
                    ' Flag18 Then goes to its Else branch as if the flag were cleared.
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag18 = value
                Catch ex As Exception
                    CannotAccessField("Flag18", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' The value given to the setter is passed on unchanged; this class does no checking or
        ''' conversion of its own.
        ''' </summary>
        Public Property Flag19 As Boolean
            Get
                Try
                    Return t.Flag19
                Catch ex As Exception
                    CannotAccessField("Flag19", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag19 = value
                Catch ex As Exception
                    CannotAccessField("Flag19", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Flag20 is the last flag here; the flag range in this class runs from 17 to 20.
        ''' </summary>
        Public Property Flag20 As Boolean
            Get
                Try
                    Return t.Flag20
                Catch ex As Exception
                    CannotAccessField("Flag20", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    t.Flag20 = value
                Catch ex As Exception
                    CannotAccessField("Flag20", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' The outline code properties report a name with a space, such as "Outline Code1", which
        ''' differs from the property name OutlineCode1. Anything that matches on the reported name
        ''' must therefore use the spaced form.
        ''' </summary>
        Public Property OutlineCode1 As String
            Get
                Try
                    Return t.OutlineCode1
                Catch ex As Exception
                    CannotAccessField("Outline Code1", eRW.Read)
                    ' Returning String.Empty rather than Nothing lets callers use members such as
                    ' Length on the result without a null check. An outline code that reads as
                    ' empty gives the same result as a read that failed.
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                ' This setter has no ByVal keyword. That changes nothing, because Visual Basic
                ' passes parameters by value by default.
                Try
                    t.OutlineCode1 = value
                Catch ex As Exception
                    CannotAccessField("Outline Code1", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same read and write pattern as OutlineCode1. Only the member name and the reported label
        ''' "Outline Code2" change.
        ''' </summary>
        Public Property OutlineCode2 As String
            Get
                Try
                    Return t.OutlineCode2
                Catch ex As Exception
                    CannotAccessField("Outline Code2", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.OutlineCode2 = value
                Catch ex As Exception
                    CannotAccessField("Outline Code2", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' The reported label keeps the number joined to "Code" with no space, so here it is
        ''' "Outline Code3".
        ''' </summary>
        Public Property OutlineCode3 As String
            Get
                Try
                    Return t.OutlineCode3
                Catch ex As Exception
                    CannotAccessField("Outline Code3", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.OutlineCode3 = value
                Catch ex As Exception
                    CannotAccessField("Outline Code3", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' A failed read of OutlineCode4 and an empty value both give String.Empty, so the caller
        ''' cannot separate them from the result.
        ''' </summary>
        Public Property OutlineCode4 As String
            Get
                Try
                    Return t.OutlineCode4
                Catch ex As Exception
                    CannotAccessField("Outline Code4", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.OutlineCode4 = value
                Catch ex As Exception
                    CannotAccessField("Outline Code4", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' The setter passes value on as given. Any limit on what text an outline code accepts is
        ''' enforced only by the call inside the Try, which then ends up in the Catch.
        ''' </summary>
        Public Property OutlineCode5 As String
            Get
                Try
                    Return t.OutlineCode5
                Catch ex As Exception
                    CannotAccessField("Outline Code5", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.OutlineCode5 = value
                Catch ex As Exception
                    CannotAccessField("Outline Code5", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' If OutlineCode6 is read, compared with a new value and then written back, a failed read
        ''' makes the comparison run against String.Empty.
        ''' </summary>
        Public Property OutlineCode6 As String
            Get
                Try
                    Return t.OutlineCode6
                Catch ex As Exception
                    CannotAccessField("Outline Code6", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.OutlineCode6 = value
                Catch ex As Exception
                    CannotAccessField("Outline Code6", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' A failed write here is reported with eRW.Write, not eRW.Read, which lets the report say
        ''' which direction failed.
        ''' </summary>
        Public Property OutlineCode7 As String
            Get
                Try
                    Return t.OutlineCode7
                Catch ex As Exception
                    CannotAccessField("Outline Code7", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.OutlineCode7 = value
                Catch ex As Exception
                    CannotAccessField("Outline Code7", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the other outline codes, with the reported label "Outline Code8".
        ''' </summary>
        Public Property OutlineCode8 As String
            Get
                Try
                    Return t.OutlineCode8
                Catch ex As Exception
                    CannotAccessField("Outline Code8", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.OutlineCode8 = value
                Catch ex As Exception
                    CannotAccessField("Outline Code8", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' The Get and Set blocks report the same label, "Outline Code9", so read and write
        ''' failures can be matched up by name.
        ''' </summary>
        Public Property OutlineCode9 As String
            Get
                Try
                    Return t.OutlineCode9
                Catch ex As Exception
                    CannotAccessField("Outline Code9", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.OutlineCode9 = value
                Catch ex As Exception
                    CannotAccessField("Outline Code9", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Example: OutlineCode10 reports "Outline Code10", one space between "Outline" and "Code"
        ''' and none before 10, following the same rule as codes 1 to 9.
        ''' </summary>
        Public Property OutlineCode10 As String
            Get
                Try
                    Return t.OutlineCode10
                Catch ex As Exception
                    CannotAccessField("Outline Code10", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(value As String)
                Try
                    t.OutlineCode10 = value
                Catch ex As Exception
                    CannotAccessField("Outline Code10", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Cost1 is typed Double. The fallback 0 in the getter is an Integer literal, which widens
        ''' to the Double 0.0 on return.
        ''' </summary>
        Public Property Cost1 As Double
            Get
                Try
                    Return t.Cost1
                Catch ex As Exception
                    CannotAccessField("Cost1", eRW.Read)
                    ' Example: with Cost1 = 100 and Cost2 = 50, if reading Cost3 throws, then
                    ' Cost1 + Cost2 + Cost3 gives 150 with no exception, so a sum can hide a
                    ' failed read.
                    Return 0
                End Try
            End Get
            Set(value As Double)
                ' The Double is written straight through, without rounding in this class.
                Try
                    t.Cost1 = value
                Catch ex As Exception
                    CannotAccessField("Cost1", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as Cost1. A failed read gives 0, which is also a legitimate cost value.
        ''' </summary>
        Public Property Cost2 As Double
            Get
                Try
                    Return t.Cost2
                Catch ex As Exception
                    CannotAccessField("Cost2", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(value As Double)
                Try
                    t.Cost2 = value
                Catch ex As Exception
                    CannotAccessField("Cost2", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Cost3 reports "Cost3" with no space, unlike the outline code labels.
        ''' </summary>
        Public Property Cost3 As Double
            Get
                Try
                    Return t.Cost3
                Catch ex As Exception
                    CannotAccessField("Cost3", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(value As Double)
                Try
                    t.Cost3 = value
                Catch ex As Exception
                    CannotAccessField("Cost3", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' A failed write leaves the previous Cost4 in place, as far as this code is concerned,
        ''' because nothing else is attempted after the Catch.
        ''' </summary>
        Public Property Cost4 As Double
            Get
                Try
                    Return t.Cost4
                Catch ex As Exception
                    CannotAccessField("Cost4", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(value As Double)
                Try
                    t.Cost4 = value
                Catch ex As Exception
                    CannotAccessField("Cost4", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Code that reads Cost5, changes it and writes it back starts from 0 when the read fails,
        ''' so the write-back can replace a real value with a figure computed from 0.
        ''' </summary>
        Public Property Cost5 As Double
            Get
                Try
                    Return t.Cost5
                Catch ex As Exception
                    CannotAccessField("Cost5", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(value As Double)
                Try
                    t.Cost5 = value
                Catch ex As Exception
                    CannotAccessField("Cost5", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same read and write pattern, with the reported name "Cost6".
        ''' </summary>
        Public Property Cost6 As Double
            Get
                Try
                    Return t.Cost6
                Catch ex As Exception
                    CannotAccessField("Cost6", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(value As Double)
                Try
                    t.Cost6 = value
                Catch ex As Exception
                    CannotAccessField("Cost6", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same read and write pattern, with the reported name "Cost7".
        ''' </summary>
        Public Property Cost7 As Double
            Get
                Try
                    Return t.Cost7
                Catch ex As Exception
                    CannotAccessField("Cost7", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(value As Double)
                Try
                    t.Cost7 = value
                Catch ex As Exception
                    CannotAccessField("Cost7", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same read and write pattern, with the reported name "Cost8".
        ''' </summary>
        Public Property Cost8 As Double
            Get
                Try
                    Return t.Cost8
                Catch ex As Exception
                    CannotAccessField("Cost8", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(value As Double)
                Try
                    t.Cost8 = value
                Catch ex As Exception
                    CannotAccessField("Cost8", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same read and write pattern, with the reported name "Cost9".
        ''' </summary>
        Public Property Cost9 As Double
            Get
                Try
                    Return t.Cost9
                Catch ex As Exception
                    CannotAccessField("Cost9", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(value As Double)
                Try
                    t.Cost9 = value
                Catch ex As Exception
                    CannotAccessField("Cost9", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Cost10 closes the cost range in this class, which runs from 1 to 10.
        ''' </summary>
        Public Property Cost10 As Double
            Get
                Try
                    Return t.Cost10
                Catch ex As Exception
                    CannotAccessField("Cost10", eRW.Read)
                    Return 0
                End Try
            End Get
            Set(value As Double)
                Try
                    t.Cost10 = value
                Catch ex As Exception
                    CannotAccessField("Cost10", eRW.Write)
                End Try
            End Set
        End Property

#End Region

    End Class

    Partial Public Class AssignmentFields
        Inherits Fields

        ''' <summary>
        ''' Unlike the TaskFields properties, the Text properties go through the field a, which New
        ''' sets. All ten therefore act on the one Assignment given at construction.
        ''' </summary>
        Public Property Text1 As String
            Get
                Try
                    Return a.Text1
                Catch ex As Exception
                    ' The name reported here is "Text1". Assignment fields and task fields share
                    ' the same CannotAccessField call style and are told apart only by the field
                    ' name.
                    CannotAccessField("Text1", eRW.Read)
                    ' A failed read returns String.Empty, so a text field that is blank and one
                    ' that could not be read look the same to the caller.
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                ' The string is passed on as given; no trimming or length check happens in this
                ' setter.
                Try
                    a.Text1 = value
                Catch ex As Exception
                    CannotAccessField("Text1", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as Text1, going through a, with the reported name "Text2".
        ''' </summary>
        Public Property Text2 As String
            Get
                Try
                    Return a.Text2
                Catch ex As Exception
                    CannotAccessField("Text2", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    a.Text2 = value
                Catch ex As Exception
                    CannotAccessField("Text2", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same pattern, with the reported name "Text3".
        ''' </summary>
        Public Property Text3 As String
            Get
                Try
                    Return a.Text3
                Catch ex As Exception
                    CannotAccessField("Text3", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    a.Text3 = value
                Catch ex As Exception
                    CannotAccessField("Text3", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same pattern, with the reported name "Text4".
        ''' </summary>
        Public Property Text4 As String
            Get
                Try
                    Return a.Text4
                Catch ex As Exception
                    CannotAccessField("Text4", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    a.Text4 = value
                Catch ex As Exception
                    CannotAccessField("Text4", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same pattern, with the reported name "Text5".
        ''' </summary>
        Public Property Text5 As String
            Get
                Try
                    Return a.Text5
                Catch ex As Exception
                    CannotAccessField("Text5", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    a.Text5 = value
                Catch ex As Exception
                    CannotAccessField("Text5", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same pattern, with the reported name "Text6".
        ''' </summary>
        Public Property Text6 As String
            Get
                Try
                    Return a.Text6
                Catch ex As Exception
                    CannotAccessField("Text6", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    a.Text6 = value
                Catch ex As Exception
                    CannotAccessField("Text6", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same pattern, with the reported name "Text7".
        ''' </summary>
        Public Property Text7 As String
            Get
                Try
                    Return a.Text7
                Catch ex As Exception
                    CannotAccessField("Text7", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    a.Text7 = value
                Catch ex As Exception
                    CannotAccessField("Text7", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same pattern, with the reported name "Text8".
        ''' </summary>
        Public Property Text8 As String
            Get
                Try
                    Return a.Text8
                Catch ex As Exception
                    CannotAccessField("Text8", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    a.Text8 = value
                Catch ex As Exception
                    CannotAccessField("Text8", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Same pattern, with the reported name "Text9".
        ''' </summary>
        Public Property Text9 As String
            Get
                Try
                    Return a.Text9
                Catch ex As Exception
                    CannotAccessField("Text9", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    a.Text9 = value
                Catch ex As Exception
                    CannotAccessField("Text9", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Text10 is the last text field here; the range in this class runs from 1 to 10.
        ''' </summary>
        Public Property Text10 As String
            Get
                Try
                    Return a.Text10
                Catch ex As Exception
                    CannotAccessField("Text10", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    a.Text10 = value
                Catch ex As Exception
                    CannotAccessField("Text10", eRW.Write)
                End Try
            End Set
        End Property

        ''' <summary>
        ''' a is the only state this part of the class holds. It is set once in New and never
        ''' reassigned here.
        ''' </summary>
        Private a As MSProject.Assignment

        ''' <summary>
        ''' The constructor does not check for Nothing. If it is given Nothing, each later Text
        ''' access throws inside its Try, is reported through CannotAccessField, and the getter
        ''' returns String.Empty.
        ''' </summary>
        Sub New(ByVal a As MSProject.Assignment)
            ' Me is required because the parameter has the same name as the field and hides it.
            ' Without Me, this line would assign the parameter to itself and leave the field
            ' Nothing.
            Me.a = a
        End Sub

    End Class

End Module

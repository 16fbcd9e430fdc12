' Exposes a fixed set of custom fields of the object held in r as typed properties: flags 8
' through 20, outline codes 1 through 10 and costs 1 through 10. Every getter reads the member of
' r with the same name inside a Try. If anything throws, it passes a field label and eRW.Read to
' CannotAccessField, then returns the type's default: False, String.Empty or 0.0. Every setter
' writes straight through to r and, on any exception, reports the label with eRW.Write and returns
' normally. The properties keep no state of their own beyond r, which comes from the class's other
' parts or from Fields, so they can be used in any order.
Imports System.Int16
Imports System.Int32
Imports MSProject = Microsoft.Office.Interop.MSProject
Imports PX = Microsoft.Office.Project.Server
Imports Microsoft.Office
Imports VB = Microsoft.VisualBasic

Partial Friend Module PPInterop

    Partial Public Class ResourceFields
        Inherits Fields

        ''' <summary>
        ''' Flag8 sets the pattern that every property in this file repeats. Only the member of r it
        ''' touches, its label text and its fallback value change from one property to the next.
        ''' </summary>
        Public Property Flag8 As Boolean
            Get
                ' The Catch takes any Exception, not only errors about the field, so any failure
                ' of the read is reported as a field-access failure.
                Try
                    Return r.Flag8
                Catch e As Exception
                    ' Example: if reading r.Flag8 throws, CannotAccessField receives ("Flag8",
                    ' eRW.Read) and the property then yields False.
                    CannotAccessField("Flag8", eRW.Read)
                    ' The getter has to return something because the Catch does not rethrow.
                    ' Returning False means a caller cannot tell a stored False from a failed read
                    ' unless it watches what CannotAccessField does.
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' The setter has no fallback value, so a failed write ends after the report. The
                ' caller's assignment completes without an exception and nothing here retries it.
                Try
                    r.Flag8 = value
                Catch e As Exception
                    CannotAccessField("Flag8", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' The labels are string literals copied into each property. Renaming or adding a flag
        ''' means changing the property name, both accesses to r and both labels together.
        ''' </summary>
        Public Property Flag9 As Boolean
            Get
                Try
                    Return r.Flag9
                Catch e As Exception
                    CannotAccessField("Flag9", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    ' The Boolean is handed to r as received. Whatever coercion or rejection r's
                    ' member applies happens there, not here.
                    r.Flag9 = value
                Catch e As Exception
                    CannotAccessField("Flag9", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' The read label and the write label are identical. Only the eRW value tells the two
        ''' directions apart in a report.
        ''' </summary>
        Public Property Flag10 As Boolean
            Get
                Try
                    Return r.Flag10
                Catch e As Exception
                    CannotAccessField("Flag10", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag10 = value
                Catch e As Exception
                    CannotAccessField("Flag10", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Flag11 As Boolean
            Get
                ' No value is cached. Each read goes back to r.Flag11, so two reads in a row can
                ' differ if r changes between them.
                Try
                    Return r.Flag11
                Catch e As Exception
                    CannotAccessField("Flag11", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag11 = value
                Catch e As Exception
                    CannotAccessField("Flag11", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Flag12 As Boolean
            Get
                ' The pattern of reading inside a Try and falling back to False is repeated here
                ' for Flag12. A new flag property should copy both the Get and the Set blocks so
                ' that reads and writes stay symmetric.
                Try
                    Return r.Flag12
                Catch e As Exception
                    CannotAccessField("Flag12", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag12 = value
                Catch e As Exception
                    CannotAccessField("Flag12", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Flag13 As Boolean
            Get
                Try
                    Return r.Flag13
                Catch e As Exception
                    CannotAccessField("Flag13", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' A write that fails does not change the value a later read returns. That read
                ' still goes to r and may itself fall back to False.
                Try
                    r.Flag13 = value
                Catch e As Exception
                    CannotAccessField("Flag13", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Flag14 As Boolean
            Get
                Try
                    Return r.Flag14
                Catch e As Exception
                    CannotAccessField("Flag14", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag14 = value
                Catch e As Exception
                    CannotAccessField("Flag14", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Flag15 As Boolean
            Get
                Try
                    Return r.Flag15
                Catch e As Exception
                    CannotAccessField("Flag15", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag15 = value
                Catch e As Exception
                    CannotAccessField("Flag15", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Flag16 follows Flag8 exactly. Reads that throw report "Flag16" with eRW.Read and yield
        ''' False, and writes that throw report it with eRW.Write.
        ''' </summary>
        Public Property Flag16 As Boolean
            Get
                Try
                    Return r.Flag16
                Catch e As Exception
                    CannotAccessField("Flag16", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag16 = value
                Catch e As Exception
                    CannotAccessField("Flag16", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Flag17 As Boolean
            Get
                Try
                    Return r.Flag17
                Catch e As Exception
                    CannotAccessField("Flag17", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag17 = value
                Catch e As Exception
                    CannotAccessField("Flag17", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Example: setting Flag18 to True when r.Flag18 throws calls CannotAccessField("Flag18",
        ''' eRW.Write). Control then returns to the caller as if the assignment had succeeded.
        ''' </summary>
        Public Property Flag18 As Boolean
            Get
                Try
                    Return r.Flag18
                Catch e As Exception
                    CannotAccessField("Flag18", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag18 = value
                Catch e As Exception
                    CannotAccessField("Flag18", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Flag19 As Boolean
            Get
                Try
                    Return r.Flag19
                Catch e As Exception
                    CannotAccessField("Flag19", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag19 = value
                Catch e As Exception
                    CannotAccessField("Flag19", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Flag20 closes the flag block. This file declares thirteen flags, Flag8 through Flag20
        ''' inclusive.
        ''' </summary>
        Public Property Flag20 As Boolean
            Get
                Try
                    Return r.Flag20
                Catch e As Exception
                    CannotAccessField("Flag20", eRW.Read)
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                Try
                    r.Flag20 = value
                Catch e As Exception
                    CannotAccessField("Flag20", eRW.Write)
                End Try
            End Set
        End Property


        ''' <summary>
        ''' Outline codes are read as strings. Their labels put a space before the digit, so
        ''' OutlineCode1 reports as "Outline Code1", unlike the flag and cost labels, which match
        ''' their property names.
        ''' </summary>
        Public Property OutlineCode1 As String
            Get
                Try
                    Return r.OutlineCode1
                Catch e As Exception
                    CannotAccessField("Outline Code1", eRW.Read)
                    ' An empty string is the fallback, so an outline code that really is empty
                    ' reads the same as a failed read. Code that tests for String.Empty cannot
                    ' tell the two cases apart.
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                ' The value goes to r unchanged, including Nothing or any text. No format or
                ' length check happens in this setter.
                Try
                    r.OutlineCode1 = value
                Catch e As Exception
                    ' Example: if assigning r.OutlineCode1 throws, CannotAccessField receives
                    ' ("Outline Code1", eRW.Write) and the setter returns without rethrowing.
                    CannotAccessField("Outline Code1", eRW.Write)
                End Try
            End Set
        End Property
        Public Property OutlineCode2 As String
            Get
                Try
                    Return r.OutlineCode2
                Catch e As Exception
                    CannotAccessField("Outline Code2", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.OutlineCode2 = value
                Catch e As Exception
                    CannotAccessField("Outline Code2", eRW.Write)
                End Try
            End Set
        End Property
        Public Property OutlineCode3 As String
            Get
                Try
                    Return r.OutlineCode3
                Catch e As Exception
                    CannotAccessField("Outline Code3", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.OutlineCode3 = value
                Catch e As Exception
                    CannotAccessField("Outline Code3", eRW.Write)
                End Try
            End Set
        End Property
        Public Property OutlineCode4 As String
            Get
                Try
                    Return r.OutlineCode4
                Catch e As Exception
                    CannotAccessField("Outline Code4", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.OutlineCode4 = value
                Catch e As Exception
                    CannotAccessField("Outline Code4", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' OutlineCode5 follows the same shape as OutlineCode1. Only the member of r and the label
        ''' "Outline Code5" differ.
        ''' </summary>
        Public Property OutlineCode5 As String
            Get
                Try
                    Return r.OutlineCode5
                Catch e As Exception
                    CannotAccessField("Outline Code5", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.OutlineCode5 = value
                Catch e As Exception
                    CannotAccessField("Outline Code5", eRW.Write)
                End Try
            End Set
        End Property
        Public Property OutlineCode6 As String
            Get
                Try
                    Return r.OutlineCode6
                Catch e As Exception
                    CannotAccessField("Outline Code6", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.OutlineCode6 = value
                Catch e As Exception
                    CannotAccessField("Outline Code6", eRW.Write)
                End Try
            End Set
        End Property
        Public Property OutlineCode7 As String
            Get
                Try
                    Return r.OutlineCode7
                Catch e As Exception
                    CannotAccessField("Outline Code7", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.OutlineCode7 = value
                Catch e As Exception
                    CannotAccessField("Outline Code7", eRW.Write)
                End Try
            End Set
        End Property
        Public Property OutlineCode8 As String
            Get
                Try
                    Return r.OutlineCode8
                Catch e As Exception
                    CannotAccessField("Outline Code8", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.OutlineCode8 = value
                Catch e As Exception
                    CannotAccessField("Outline Code8", eRW.Write)
                End Try
            End Set
        End Property
        Public Property OutlineCode9 As String
            Get
                Try
                    Return r.OutlineCode9
                Catch e As Exception
                    CannotAccessField("Outline Code9", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.OutlineCode9 = value
                Catch e As Exception
                    CannotAccessField("Outline Code9", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' OutlineCode10 is the last outline code in this file, so the labels run from "Outline
        ''' Code1" through "Outline Code10".
        ''' </summary>
        Public Property OutlineCode10 As String
            Get
                Try
                    Return r.OutlineCode10
                Catch e As Exception
                    CannotAccessField("Outline Code10", eRW.Read)
                    Return String.Empty
                End Try
            End Get
            Set(ByVal value As String)
                Try
                    r.OutlineCode10 = value
                Catch e As Exception
                    CannotAccessField("Outline Code10", eRW.Write)
                End Try
            End Set
        End Property

#Region "Cost fields(10)"
        ''' <summary>
        ''' Cost fields are Doubles with 0.0 as the fallback. A failed read looks the same as a cost
        ''' that is really zero.
        ''' </summary>
        Public Property Cost1 As Double
            Get
                Try
                    Return r.Cost1
                Catch e As Exception
                    CannotAccessField("Cost1", eRW.Read)
                    ' Example: if Cost1 fails and Cost2 reads 250.5, Cost1 + Cost2 gives 250.5. A
                    ' total built from these properties silently counts each failed field as zero.
                    Return 0.0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    ' The Double is assigned as given, with no rounding, sign check or range check
                    ' here. Any limits belong to r's member.
                    r.Cost1 = value
                Catch e As Exception
                    CannotAccessField("Cost1", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Cost2 As Double
            Get
                Try
                    Return r.Cost2
                Catch e As Exception
                    CannotAccessField("Cost2", eRW.Read)
                    Return 0.0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Cost2 = value
                Catch e As Exception
                    CannotAccessField("Cost2", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Cost3 As Double
            Get
                Try
                    Return r.Cost3
                Catch e As Exception
                    CannotAccessField("Cost3", eRW.Read)
                    Return 0.0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Cost3 = value
                Catch e As Exception
                    CannotAccessField("Cost3", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Cost4 As Double
            Get
                Try
                    Return r.Cost4
                Catch e As Exception
                    CannotAccessField("Cost4", eRW.Read)
                    Return 0.0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Cost4 = value
                Catch e As Exception
                    CannotAccessField("Cost4", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Cost5 uses the same read and write handling as Cost1, with "Cost5" as both the read and
        ''' the write label.
        ''' </summary>
        Public Property Cost5 As Double
            Get
                Try
                    Return r.Cost5
                Catch e As Exception
                    CannotAccessField("Cost5", eRW.Read)
                    Return 0.0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Cost5 = value
                Catch e As Exception
                    CannotAccessField("Cost5", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Cost6 As Double
            Get
                Try
                    Return r.Cost6
                Catch e As Exception
                    CannotAccessField("Cost6", eRW.Read)
                    Return 0.0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Cost6 = value
                Catch e As Exception
                    CannotAccessField("Cost6", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Cost7 As Double
            Get
                Try
                    Return r.Cost7
                Catch e As Exception
                    CannotAccessField("Cost7", eRW.Read)
                    Return 0.0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Cost7 = value
                Catch e As Exception
                    CannotAccessField("Cost7", eRW.Write)
                End Try
            End Set
        End Property
        Public Property Cost8 As Double
            Get
                Try
                    Return r.Cost8
                Catch e As Exception
                    CannotAccessField("Cost8", eRW.Read)
                    Return 0.0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Cost8 = value
                Catch e As Exception
                    CannotAccessField("Cost8", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Cost9 is like the others: a throw on either access reports through CannotAccessField,
        ''' and a failed read then yields 0.0.
        ''' </summary>
        Public Property Cost9 As Double
            Get
                Try
                    Return r.Cost9
                Catch e As Exception
                    CannotAccessField("Cost9", eRW.Read)
                    Return 0.0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    r.Cost9 = value
                Catch e As Exception
                    CannotAccessField("Cost9", eRW.Write)
                End Try
            End Set
        End Property
        ''' <summary>
        ''' Cost10 is the last of the ten cost properties, which matches the count in the region
        ''' heading.
        ''' </summary>
        Public Property Cost10 As Double
            Get
                Try
                    Return r.Cost10
                Catch e As Exception
                    CannotAccessField("Cost10", eRW.Read)
                    Return 0.0
                End Try
            End Get
            Set(ByVal value As Double)
                Try
                    ' Like every setter in this file, this assignment either reaches r.Cost10 or
                    ' is reported with eRW.Write and dropped. No exception reaches the caller from
                    ' here.
                    r.Cost10 = value
                Catch e As Exception
                    CannotAccessField("Cost10", eRW.Write)
                End Try
            End Set
        End Property
#End Region

    End Class


End Module

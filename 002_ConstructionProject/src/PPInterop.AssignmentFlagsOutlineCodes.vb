' Exposes numbered Number, Flag and OutlineCode values of the object held in a as typed properties
' of AssignmentFields, one getter and setter pair per field. Every accessor wraps its single
' access to a in Try/Catch. On failure it passes the field name and eRW.Read or eRW.Write to
' CannotAccessField from the base side of the class. Reads then fall back to a default value:
' Nothing for numbers and flags, String.Empty for outline codes. Number and Flag members are bound
' at compile time, while OutlineCode members go through CObj and are resolved by name at run time.
Imports MSP = Microsoft.Office.Interop.MSProject

Partial Module PPInterop

	Partial Public Class AssignmentFields
		Inherits Fields


		''' <summary>
		''' The getter returns a.Number18 directly, and any exception thrown by that access is
		''' turned into a report plus a default value.
		''' </summary>
		Public Property Number18 As Double
			Get
				Try
					Return a.Number18
				Catch ex As Exception
					' The read failure is reported under the literal "Number18", so this string
					' must be kept in step with the property name if the property is renamed.
					CannotAccessField("Number18", eRW.Read)
					' Nothing converted to Double is 0.0, so a failed read is indistinguishable
					' from a stored zero unless CannotAccessField itself interrupts the caller.
					Return Nothing
				End Try
			End Get
			Set
				Try
					' The caught exception is not rethrown from this block; after
					' CannotAccessField returns, the caller continues as if the assignment had
					' happened.
					a.Number18 = Value
				Catch ex As Exception
					CannotAccessField("Number18", eRW.Write)
				End Try
			End Set
		End Property

		''' <summary>
		''' Same pattern as Number18; only the member of a and the name string differ.
		''' </summary>
		Public Property Number19 As Double
			Get
				Try
					Return a.Number19
				Catch ex As Exception
					CannotAccessField("Number19", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Number19 = Value
				Catch ex As Exception
					CannotAccessField("Number19", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Number20 As Double
			Get
				Try
					Return a.Number20
				Catch ex As Exception
					CannotAccessField("Number20", eRW.Read)
					' A failed read again yields 0.0 through Return Nothing.
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Number20 = Value
				Catch ex As Exception
					CannotAccessField("Number20", eRW.Write)
				End Try
			End Set
		End Property


		''' <summary>
		''' For Boolean properties, Return Nothing in the Catch block evaluates to False, so a flag
		''' that cannot be read looks the same as one that is cleared.
		''' </summary>
		Public Property Flag1 As Boolean
			Get
				Try
					Return a.Flag1
				Catch ex As Exception
					CannotAccessField("Flag1", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					' The Boolean is handed straight to a.Flag1, with no conversion done here.
					a.Flag1 = Value
				Catch ex As Exception
					CannotAccessField("Flag1", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Flag2 As Boolean
			Get
				Try
					Return a.Flag2
				Catch ex As Exception
					CannotAccessField("Flag2", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag2 = Value
				Catch ex As Exception
					CannotAccessField("Flag2", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Flag3 As Boolean
			Get
				Try
					Return a.Flag3
				Catch ex As Exception
					CannotAccessField("Flag3", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag3 = Value
				Catch ex As Exception
					CannotAccessField("Flag3", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Flag4 As Boolean
			Get
				Try
					Return a.Flag4
				Catch ex As Exception
					CannotAccessField("Flag4", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag4 = Value
				Catch ex As Exception
					CannotAccessField("Flag4", eRW.Write)
				End Try
			End Set
		End Property

		''' <summary>
		''' Flag5 through Flag20 repeat the Flag1 pattern exactly: read or write one member of a,
		''' and report the matching name on failure.
		''' </summary>
		Public Property Flag5 As Boolean
			Get
				Try
					Return a.Flag5
				Catch ex As Exception
					CannotAccessField("Flag5", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag5 = Value
				Catch ex As Exception
					CannotAccessField("Flag5", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Flag6 As Boolean
			Get
				Try
					Return a.Flag6
				Catch ex As Exception
					CannotAccessField("Flag6", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag6 = Value
				Catch ex As Exception
					CannotAccessField("Flag6", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Flag7 As Boolean
			Get
				Try
					Return a.Flag7
				Catch ex As Exception
					CannotAccessField("Flag7", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag7 = Value
				Catch ex As Exception
					CannotAccessField("Flag7", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Flag8 As Boolean
			Get
				Try
					Return a.Flag8
				Catch ex As Exception
					CannotAccessField("Flag8", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag8 = Value
				Catch ex As Exception
					CannotAccessField("Flag8", eRW.Write)
				End Try
			End Set
		End Property

		''' <summary>
		''' Flag9 reports under "Flag9"; the read and write paths use the same name and differ only
		''' in the eRW value.
		''' </summary>
		Public Property Flag9 As Boolean
			Get
				Try
					Return a.Flag9
				Catch ex As Exception
					CannotAccessField("Flag9", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag9 = Value
				Catch ex As Exception
					CannotAccessField("Flag9", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Flag10 As Boolean
			Get
				Try
					Return a.Flag10
				Catch ex As Exception
					CannotAccessField("Flag10", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag10 = Value
				Catch ex As Exception
					CannotAccessField("Flag10", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Flag11 As Boolean
			Get
				Try
					Return a.Flag11
				Catch ex As Exception
					CannotAccessField("Flag11", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag11 = Value
				Catch ex As Exception
					CannotAccessField("Flag11", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Flag12 As Boolean
			Get
				Try
					Return a.Flag12
				Catch ex As Exception
					CannotAccessField("Flag12", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag12 = Value
				Catch ex As Exception
					CannotAccessField("Flag12", eRW.Write)
				End Try
			End Set
		End Property

		''' <summary>
		''' Flag13 keeps the convention of returning False after a reported read failure.
		''' </summary>
		Public Property Flag13 As Boolean
			Get
				Try
					Return a.Flag13
				Catch ex As Exception
					CannotAccessField("Flag13", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag13 = Value
				Catch ex As Exception
					CannotAccessField("Flag13", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Flag14 As Boolean
			Get
				Try
					Return a.Flag14
				Catch ex As Exception
					CannotAccessField("Flag14", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag14 = Value
				Catch ex As Exception
					CannotAccessField("Flag14", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Flag15 As Boolean
			Get
				Try
					Return a.Flag15
				Catch ex As Exception
					CannotAccessField("Flag15", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag15 = Value
				Catch ex As Exception
					CannotAccessField("Flag15", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Flag16 As Boolean
			Get
				Try
					Return a.Flag16
				Catch ex As Exception
					CannotAccessField("Flag16", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag16 = Value
				Catch ex As Exception
					CannotAccessField("Flag16", eRW.Write)
				End Try
			End Set
		End Property

		''' <summary>
		''' Flag17, like the other flags, has no validation of its own, so whatever the Boolean is,
		''' it is passed through unchanged.
		''' </summary>
		Public Property Flag17 As Boolean
			Get
				Try
					Return a.Flag17
				Catch ex As Exception
					CannotAccessField("Flag17", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag17 = Value
				Catch ex As Exception
					CannotAccessField("Flag17", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Flag18 As Boolean
			Get
				Try
					Return a.Flag18
				Catch ex As Exception
					CannotAccessField("Flag18", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag18 = Value
				Catch ex As Exception
					CannotAccessField("Flag18", eRW.Write)
				End Try
			End Set
		End Property

		Public Property Flag19 As Boolean
			Get
				Try
					Return a.Flag19
				Catch ex As Exception
					CannotAccessField("Flag19", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag19 = Value
				Catch ex As Exception
					CannotAccessField("Flag19", eRW.Write)
				End Try
			End Set
		End Property

		''' <summary>
		''' Flag20 is the last flag here, and OutlineCode accessors follow with a different binding
		''' style.
		''' </summary>
		Public Property Flag20 As Boolean
			Get
				Try
					Return a.Flag20
				Catch ex As Exception
					CannotAccessField("Flag20", eRW.Read)
					Return Nothing
				End Try
			End Get
			Set
				Try
					a.Flag20 = Value
				Catch ex As Exception
					CannotAccessField("Flag20", eRW.Write)
				End Try
			End Set
		End Property

		''' <summary>
		''' CObj(a) makes the member access late-bound, so OutlineCode1 is looked up by name at run
		''' time. A missing member or a rejected value surfaces as an exception inside this Try
		''' instead of as a compile error. This form needs Option Strict Off in this file.
		''' </summary>
		Public Property OutlineCode1 As String
			Get
				Try
					' CStr converts whatever object the late-bound call returns into the String
					' this property promises.
					Return CStr(CObj(a).OutlineCode1)
				Catch ex As Exception
					' The reported name here contains a space ("Outline Code1"), unlike the Number
					' and Flag names, which match their property names exactly.
					CannotAccessField("Outline Code1", eRW.Read)
					' A failed outline code read returns String.Empty rather than Nothing, so
					' callers get a non-null string on this path.
					Return String.Empty
				End Try
			End Get
			Set
				Try
					' Value is passed as a String through late binding, so any conversion the
					' target member needs happens at run time. A conversion failure lands in the
					' Catch below.
					CObj(a).OutlineCode1 = Value
				Catch ex As Exception
					CannotAccessField("Outline Code1", eRW.Write)
				End Try
			End Set
		End Property

		Public Property OutlineCode2 As String
			Get
				Try
					Return CStr(CObj(a).OutlineCode2)
				Catch ex As Exception
					CannotAccessField("Outline Code2", eRW.Read)
					Return String.Empty
				End Try
			End Get
			Set
				Try
					CObj(a).OutlineCode2 = Value
				Catch ex As Exception
					CannotAccessField("Outline Code2", eRW.Write)
				End Try
			End Set
		End Property

		Public Property OutlineCode3 As String
			Get
				Try
					Return CStr(CObj(a).OutlineCode3)
				Catch ex As Exception
					CannotAccessField("Outline Code3", eRW.Read)
					Return String.Empty
				End Try
			End Get
			Set
				Try
					CObj(a).OutlineCode3 = Value
				Catch ex As Exception
					CannotAccessField("Outline Code3", eRW.Write)
				End Try
			End Set
		End Property

		''' <summary>
		''' OutlineCode4 repeats the OutlineCode1 pattern, with the name "Outline Code4" used for
		''' both read and write failures.
		''' </summary>
		Public Property OutlineCode4 As String
			Get
				Try
					Return CStr(CObj(a).OutlineCode4)
				Catch ex As Exception
					CannotAccessField("Outline Code4", eRW.Read)
					Return String.Empty
				End Try
			End Get
			Set
				Try
					CObj(a).OutlineCode4 = Value
				Catch ex As Exception
					CannotAccessField("Outline Code4", eRW.Write)
				End Try
			End Set
		End Property

		Public Property OutlineCode5 As String
			Get
				Try
					Return CStr(CObj(a).OutlineCode5)
				Catch ex As Exception
					CannotAccessField("Outline Code5", eRW.Read)
					Return String.Empty
				End Try
			End Get
			Set
				Try
					CObj(a).OutlineCode5 = Value
				Catch ex As Exception
					CannotAccessField("Outline Code5", eRW.Write)
				End Try
			End Set
		End Property

		Public Property OutlineCode6 As String
			Get
				Try
					Return CStr(CObj(a).OutlineCode6)
				Catch ex As Exception
					CannotAccessField("Outline Code6", eRW.Read)
					Return String.Empty
				End Try
			End Get
			Set
				Try
					CObj(a).OutlineCode6 = Value
				Catch ex As Exception
					CannotAccessField("Outline Code6", eRW.Write)
				End Try
			End Set
		End Property

		''' <summary>
		''' OutlineCode7 is the last accessor in this part of the class and follows the same
		''' late-bound read, report and empty-string fallback.
		''' </summary>
		Public Property OutlineCode7 As String
			Get
				Try
					Return CStr(CObj(a).OutlineCode7)
				Catch ex As Exception
					CannotAccessField("Outline Code7", eRW.Read)
					Return String.Empty
				End Try
			End Get
			Set
				Try
					' A write failure is reported with eRW.Write and then swallowed here, like
					' every other setter in this class.
					CObj(a).OutlineCode7 = Value
				Catch ex As Exception
					CannotAccessField("Outline Code7", eRW.Write)
				End Try
			End Set
		End Property

	End Class

End Module

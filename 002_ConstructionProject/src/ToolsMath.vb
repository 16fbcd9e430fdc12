''' <summary>
''' Number helpers for values read from the host (timescaled values, custom fields), which come
''' as numbers, as text, or as an empty string when a slot holds nothing.
''' </summary>
Module ToolsMath

    ''' <summary>The value as a Double; Nothing, DBNull and text that is not a number give 0.</summary>
    Function DVal(ByVal value As Object) As Double
        Dim d As Double? = DValOrNothing(value)
        Return If(d.HasValue, d.Value, 0.0)
    End Function

    ''' <summary>The value as a Double, or Nothing when it is empty or not a number.</summary>
    Function DValOrNothing(ByVal value As Object) As Double?
        If value Is Nothing OrElse IsDBNull(value) Then Return Nothing
        If TypeOf value Is String AndAlso String.IsNullOrWhiteSpace(CStr(value)) Then Return Nothing
        If Not IsNumeric(value) Then Return Nothing
        Return CDbl(value)
    End Function

End Module

' Helpers that convert loosely typed input into numbers and dates, treating empty input as zero.
Option Strict On
Option Explicit On
Imports Microsoft.VisualBasic

Module Conversions

    ''' <summary>
    ''' Read from the user's regional settings once, when the module is first used, with "," used if
    ''' the value is absent.
    ''' </summary>
    Dim sDecimal As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\International", "sDecimal", ",").ToString

    Function ToDouble(ByVal s As Object) As Double
        If TypeOf s Is Double Then
            Return CDbl(s)
        End If

        Dim Result As Double = 0
        If s Is Nothing Then Return Result
        If TypeOf s Is String AndAlso String.IsNullOrEmpty(CStr(s)) Then Return Result
        ' When the current culture can't parse the text, every "." and "," is replaced by the
        ' regional separator. With sDecimal "," the text "1.5" becomes "1,5" and converts to 1.5.
        If Not Double.TryParse(CStr(s), Globalization.NumberStyles.Any, System.Globalization.CultureInfo.CurrentCulture, Result) Then
            Result = CDbl(Replace(Replace(CStr(s), ".", sDecimal), ",", sDecimal))
        End If
        Return Result

    End Function

    Function ToInteger(ByVal s As String) As Integer
        ' Nothing or "" gives 0. Any other text CInt can't convert throws.
        ToInteger = If((s = vbNullString), 0, CInt(s))
    End Function

    Function ToShort(ByVal s As String) As Short
        Return If((s = vbNullString), 0S, CShort(s))
    End Function

    Function DateMin(ByVal d1 As Date, ByVal d2 As Date) As Date
        ' IIf evaluates both arguments and returns Object, so the result is converted back with
        ' CDate.
        DateMin = CDate(IIf(d1 < d2, d1, d2))
    End Function

    Function DateMax(ByVal d1 As Date, ByVal d2 As Date) As Date
        DateMax = CDate(IIf(d1 > d2, d1, d2))
    End Function

    Function TruncateTimeFromDate(ByVal d As Date) As Date
        Return d.Subtract(d.TimeOfDay)
    End Function

End Module

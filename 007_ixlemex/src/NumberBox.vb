''' <summary>
''' TextBox that reads and writes Decimal values, taking comma or period as the decimal mark and
''' picking displayed decimals from the value's size.
''' </summary>
Public Class NumberBox : Inherits TextBox

    Public Shared Function GetPrecision(ByVal v As Decimal) As Integer
        v = Math.Abs(v)
        ' Values near zero or above 1 get 2 decimals; e.g. 0.005 gives 2 - CInt(-2.3) = 4.
        If Convert.ToDouble(v) < 0.0000001 Or v > System.Decimal.One Then
            Return 2
        Else
            Return 2 - CInt(Math.Log10(CType(v, Double)))
        End If
    End Function

    Public Overloads Function GetValue() As Decimal
        Dim value As String = MyBase.Text.Trim
        If value = "" Then
            Return 0
        End If

        Dim sep As String = System.Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator
        ' Both marks become the current culture's separator, so "1.5" and "1,5" parse alike.
        value = value.Replace(",", sep)
        value = value.Replace(".", sep)

        Return Decimal.Parse(value)
    End Function

    Public Overloads Sub SetValue(ByVal v As Decimal)
        Dim fmt As String = "#0." + New String("0"c, Me.GetPrecision(v))
        MyBase.Text = v.ToString(fmt)
    End Sub

    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal Value As String)
            MyBase.Text = Value
        End Set
    End Property

End Class

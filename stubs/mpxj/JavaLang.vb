' Stand-in for the java.lang boxed numbers that MPXJ (converted from Java) hands out:
' Number, Integer, Double and Boolean, with the value accessors the callers use.
Namespace java.lang

    Public MustInherit Class Number
        Public MustOverride Function doubleValue() As System.Double

        Public Function intValue() As System.Int32
            Return CInt(Math.Truncate(doubleValue()))
        End Function

        Public Function shortValue() As System.Int16
            Return CShort(Math.Truncate(doubleValue()))
        End Function

        Public Overrides Function ToString() As System.String
            Return doubleValue().ToString(Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class

    Public Class [Integer]
        Inherits Number
        Private ReadOnly _value As System.Int32

        Public Sub New(value As System.Int32)
            _value = value
        End Sub

        Public Overrides Function doubleValue() As System.Double
            Return _value
        End Function

        Public Overrides Function Equals(obj As Object) As System.Boolean
            Return TypeOf obj Is [Integer] AndAlso DirectCast(obj, [Integer])._value = _value
        End Function

        Public Overrides Function GetHashCode() As System.Int32
            Return _value
        End Function
    End Class

    Public Class [Double]
        Inherits Number
        Private ReadOnly _value As System.Double

        Public Sub New(value As System.Double)
            _value = value
        End Sub

        Public Overrides Function doubleValue() As System.Double
            Return _value
        End Function
    End Class

    Public Class [Boolean]
        Private ReadOnly _value As System.Boolean

        Public Sub New(value As System.Boolean)
            _value = value
        End Sub

        Public Function booleanValue() As System.Boolean
            Return _value
        End Function
    End Class
End Namespace

Imports MSProject = Microsoft.Office.Interop.MSProject

Partial Friend Module PPInterop
    Partial Class MeasureChecker
        ''' <summary>Largest quantity the host keeps in a units or work field.</summary>
        Private Const MaxFieldValue As Long = 999999999

        ''' <summary>
        ''' The scale a resource type's quantities are kept in: work is stored in minutes (60 per
        ''' hour of volume) and the smallest stored step is a minute; material and cost quantities
        ''' are kept as they are, to two decimals. vmax is the largest value that still fits.
        ''' </summary>
        Private Shared Sub ApplyType(ByVal ResType As MSProject.PjResourceTypes, ByRef typeCoeff As Double, ByRef epsilon As Double, ByRef vmax As Long)
            If ResType = MSProject.PjResourceTypes.pjResourceTypeWork Then
                typeCoeff = 60
                epsilon = 1
            Else
                typeCoeff = 1
                epsilon = 0.01
            End If
            vmax = MaxFieldValue
        End Sub

        ''' <summary>
        ''' True when the volumes, scaled by MeasureCoeff, can be kept in the host's fields: not
        ''' below the smallest step (zero is allowed) and not above the largest value. Otherwise
        ''' ErrorMessage says which bound is broken for NewMeasure.
        ''' </summary>
        Public Shared Function IsMeasureCorrect(ByVal ResType As MSProject.PjResourceTypes, ByVal MinVolume As Double, ByVal MaxVolume As Double,
                                                ByVal MeasureCoeff As Double, ByVal NewMeasure As String, ByRef ErrorMessage As String) As Boolean
            Dim typeCoeff As Double, epsilon As Double, vmax As Long
            ApplyType(ResType, typeCoeff, epsilon, vmax)
            Dim minScaled As Double = Math.Abs(MinVolume * typeCoeff * MeasureCoeff)
            Dim maxScaled As Double = Math.Abs(MaxVolume * typeCoeff * MeasureCoeff)
            If MinVolume <> 0 AndAlso minScaled < epsilon Then
                ErrorMessage = String.Format("{0}: {1} < {2}", NewMeasure, MinVolume * MeasureCoeff, epsilon / typeCoeff)
                Return False
            End If
            If maxScaled > vmax Then
                ErrorMessage = String.Format("{0}: {1} > {2}", NewMeasure, MaxVolume * MeasureCoeff, vmax / typeCoeff)
                Return False
            End If
            ErrorMessage = String.Empty
            Return True
        End Function
    End Class
End Module

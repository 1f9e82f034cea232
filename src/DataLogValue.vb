Public Class DataLogValue

    Private intRawValue As Short

    Public ReadOnly Property RawValue() As Short
        Get
            Return intRawValue
        End Get
    End Property

    'Return a decibel value based on the reference figure
    Default Public ReadOnly Property DBValue(ByVal reference As Integer) As Double
        Get
            ' Raw 100, reference 90: 20 + 90 - 17.5 = 92.5, which rounds to even as 92. Raw zero
            ' gives negative infinity; negative raw gives NaN.
            Return Math.Round((Math.Log10(Convert.ToDouble(intRawValue)) * 10) + reference - 17.5, 0)
        End Get
    End Property

    'Return just the raw value as a string
    Public Overrides Function ToString() As String
        Return intRawValue.ToString
    End Function

    Public Sub New(ByVal rawValue As Short)
        MyBase.New()

        intRawValue = rawValue

    End Sub

End Class

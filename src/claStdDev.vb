' Computes the population standard deviation of an array: the mean comes first, then squared
' deviations are summed, divided by the count rather than count minus one, and square-rooted. Both
' divisions return zero when either operand is zero.
Option Explicit On

Namespace Almanac
Public Class claStdDev
    '***** Standard Deviation Estimation *****
    Private Function SafeDivide(ByVal dbl1 As Double, ByVal dbl2 As Double) As Double
        If (dbl1 = 0) Or (dbl2 = 0) Then
            SafeDivide = 0
        Else
            SafeDivide = dbl1 / dbl2
        End If
    End Function

    Private Function Average(ByVal dblData() As Double) As Double
        Dim dblSum As Double = 0
        Dim i As Integer

        For i = 0 To dblData.Length - 1
            dblSum = dblSum + dblData(i)
        Next i

        Average = SafeDivide(dblSum, dblData.Length)
    End Function

    Public Function CalculateStandardDeviation(ByVal dblData() As Double) As Double
        Dim dblAverage As Double = 0
        Dim dblSquares As Double = 0
        Dim i As Integer

        ' An empty array exits here, so the function returns Double's default of 0.
        If dblData.Length = 0 Then Exit Function

        dblAverage = Average(dblData)
        For i = 0 To dblData.Length - 1
            dblSquares = dblSquares + ((dblData(i) - dblAverage) ^ 2)
        Next i
        ' For {2, 4}, the mean is 3 and the squares sum to 2, so the result is Sqrt(2/2) = 1.
        CalculateStandardDeviation = Math.Sqrt(SafeDivide(dblSquares, dblData.Length))

    End Function

End Class
End Namespace

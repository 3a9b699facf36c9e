''' <summary>
''' Computes a weight by Hudson's formula and leaves it in the public field W.
''' </summary>
Public Class Wave

    Public W As Double

    Public Sub Hudson(ByVal H As Double, ByVal rr As Double, ByVal alfa As Double, ByVal KD As Double)
        Dim rcw As Double = 10.1  '規定重量
        W = rr * H * H * H * alfa / (KD * (rr / rcw - 1) ^ 3)


    End Sub

End Class

''' <summary>
''' Reads four numbers from text boxes, passes them to Wave.Hudson and shows the resulting W in
''' Weight to two decimals, while Button2 clears the inputs and puts SpecW back to its default of
''' 24.
''' </summary>
Public Class Form1
    Private Sub WaveHeight_TextChanged(sender As Object, e As EventArgs) Handles WaveHeight.TextChanged

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        WaveHeight.Text = ""
        SpecW.Text = "24"
        Slope.Text = ""
        Stable.Text = ""
        Weight.Text = ""

    End Sub

    Private Sub SpecW_TextChanged(sender As Object, e As EventArgs) Handles SpecW.TextChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim H, rr, alfa, KD As Double

        ' TryParse fails on empty or non-numeric text, as left by reset, and reads decimals in the
        ' current culture.
        If Not (Double.TryParse(WaveHeight.Text, H) And
                Double.TryParse(SpecW.Text, rr) And
                Double.TryParse(Slope.Text, alfa) And
                Double.TryParse(Stable.Text, KD)) Then
            ' And, unlike AndAlso, runs all four parses, and one message covers any failure.
            MessageBox.Show("請輸入數值")
            Exit Sub
        End If


        Dim A As Wave = New Wave()
        ' For H 2, SpecW 24, Slope 2 and Stable 3, Hudson gives 384 / (3 × 1.3762³) ≈ 49.11.
        A.Hudson(H, rr, alfa, KD)
        Weight.Text = A.W.ToString("f2")

    End Sub
End Class

' Drives Form1 through its own buttons, as a user does; PerformClick needs a shown form.
Public Class Form1Tests

    Private Shared Function Shown() As Hudson.Form1
        Dim f As New Hudson.Form1()
        f.Show()
        Return f
    End Function

    Private Shared Sub Click(f As Form, name As String)
        ' Looks up the control by name only among the form's direct children, and a missing or
        ' non-button control makes this line throw.
        CType(f.Controls(name), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub ComputeShowsWeightWithTwoDecimals()
        ' Disposing each form at the end keeps it out of Application.OpenForms, where a leftover
        ' form would be counted as a prompt by the modal test.
        Using f = Shown()
            f.Controls("WaveHeight").Text = "2"
            f.Controls("Slope").Text = "0.5"
            f.Controls("Stable").Text = "8"
            Click(f, "Button1")
            Assert.Equal("4.60", f.Controls("Weight").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetClearsInputsAndRestoresUnitWeight()
        Using f = Shown()
            ' SpecW is overwritten too, so the final check proves the reset restores 24 rather
            ' than leaving the field untouched.
            For Each name In {"WaveHeight", "SpecW", "Slope", "Stable", "Weight"}
                f.Controls(name).Text = "9"
            Next
            Click(f, "Button2")
            For Each name In {"WaveHeight", "Slope", "Stable", "Weight"}
                Assert.Equal("", f.Controls(name).Text)
            Next
            Assert.Equal("24", f.Controls("SpecW").Text)
        End Using
    End Sub

    ' The prompt is modal; a timer ticking inside its loop closes it.
    <Fact>
    Public Sub ComputeWithEmptyFieldPrompts()
        Using f = Shown(), t As New Timer With {.Interval = 100}
            Dim prompts = 0
            AddHandler t.Tick, Sub()
                                   For Each o As Form In Application.OpenForms
                                       ' Any open form besides f counts as the prompt, and Exit
                                       ' For stops the enumeration right after Close changes the
                                       ' collection.
                                       If o IsNot f Then prompts += 1 : o.Close() : Exit For
                                   Next
                               End Sub
            t.Start()
            Click(f, "Button1")
            ' Click returns only after the modal prompt is closed, so the count is final here.
            Assert.Equal(1, prompts)
            Assert.Equal("", f.Controls("Weight").Text)
        End Using
    End Sub
End Class

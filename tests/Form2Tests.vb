Imports Xunit

Public Class Form2Tests
    ''' <summary>
    ''' Fills Form1 (the program's own instance) with the layers given as index, absorbing part and
    ''' thickness, presses 計算実行 and then 戻る on Form2; returns Form2 with its results.
    ''' </summary>
    Private Shared Function Run(ByVal layers(,) As Double, Optional ByVal repeat() As Short = Nothing, Optional ByVal fx0 As Double = -1) As Coat.Form2
        ' Edu is called for its side effect of creating the Education folder, which the forms use
        ' for their files.
        Edu()
        ' Form1 is the shared default instance from My.Forms, so every field is rewritten on each
        ' run; tests run one at a time.
        Dim f = Global.Coat.My.MyProject.Forms.Form1
        f.Show()
        ' Judging by RepeatedBlockEqualsLayersWrittenOut, Text16 to Text18 give a block's first
        ' layer, last layer and copy count, so {2, 2, 1} leaves the stack unrepeated.
        If repeat Is Nothing Then repeat = {2, 2, 1}
        f.Text3.Text = "1"
        f.Text4.Text = Str(layers.GetLength(0))
        f.Text5.Text = "0.6"
        f.Text10.Text = "-1E-06"
        ' With the default of -1, CalculateShowsReflectanceAndCurve finds the curve's maximum
        ' scaled to 1.
        f.Text11.Text = Str(fx0)
        f.Text14.Text = "4"
        f.Text16.Text = Str(repeat(0))
        f.Text17.Text = Str(repeat(1))
        f.Text18.Text = Str(repeat(2))
        ' All 40 rows are written, and unused ones are set to 0, so no values from an earlier test
        ' stay in the shared form.
        For i As Short = 0 To 39
            Dim used = i < layers.GetLength(0)
            f.Text41(i).Text = If(used, Str(layers(i, 0)), "0")
            f.Text42(i).Text = If(used, Str(layers(i, 1)), "0")
            f.Text43(i).Text = If(used, Str(layers(i, 2)), "0")
        Next
        ' Calculating hides Form1 and shows Form2, and the asserts check that switch.
        f.Command31.PerformClick()
        Dim g = Global.Coat.My.MyProject.Forms.Form2
        Assert.True(g.Visible)
        Assert.False(f.Visible)
        ' Going back makes Form1 visible for the next run, while g still holds the results.
        g.Command1.PerformClick()
        Assert.True(f.Visible)
        Return g
    End Function

    <Fact>
    Sub CalculateShowsReflectanceAndCurve()
        ' A quarter-wave film of index 2 on glass: r = (1.5 - 4) / (1.5 + 4).
        Dim g = Run({{1, 0, 0}, {2, 0, 0.075}, {1.5, 0, 0}})
        ' r = -2.5 / 5.5 = -0.4545, so R = 0.2066.
        Assert.Equal(0.2066, g.R, 4)
        Assert.Contains("R = 0.2066", g.Label1.Text)
        Assert.Contains("T = 0.7934", g.Label1.Text)
        Assert.Equal(400, g.FI.Length)
        Assert.Equal(1, g.FI.Max(), 6)
        ' |E|^2 at the front surface is |1 + r|^2, at the film's back |t|^2 = T / 1.5.
        Assert.Equal((1 - 2.5 / 5.5) ^ 2 / ((1 - 0.2066116) / 1.5), g.FI(0) / g.FI(399), 4)
        Assert.NotNull(g.Picture1.Image)
    End Sub

    <Fact>
    Sub BareInterfaceAndQuarterWaveCoating()
        Dim g = Run({{1, 0, 0}, {1.5, 0, 0}}, fx0:=0.5)
        Assert.Equal(0.04, g.R, 10)
        Assert.Equal(0.96, g.T, 10)
        ' FX0 > 0 sets the value at x = D.
        Assert.Equal(0.5, g.FI(g.FI.Length - 1), 10)
        ' The thickness 0.6 / 4 / 1.2247 = 0.1225 makes the film a quarter wave at index √1.5,
        ' which cancels the reflection.
        g = Run({{1, 0, 0}, {Math.Sqrt(1.5), 0, 0.6 / 4 / Math.Sqrt(1.5)}, {1.5, 0, 0}})
        Assert.True(g.R < 0.0001)
    End Sub

    <Fact>
    Sub EnergyIsKeptWithoutAbsorptionAndLostWithIt()
        Dim g = Run({{1, 0, 0}, {2.3, 0, 0.05}, {1.38, 0, 0.13}, {2.3, 0, 0.21}, {1.52, 0, 0}})
        ' With no absorbing layer, R + T is 1 for any stack.
        Assert.Equal(1, g.R + g.T, 10)
        g = Run({{1, 0, 0}, {2.3, 0.2, 0.05}, {1.52, 0, 0}})
        Assert.True(g.R + g.T < 0.99)
    End Sub

    <Fact>
    Sub RepeatedBlockEqualsLayersWrittenOut()
        Dim g = Run({{1, 0, 0}, {2.3, 0.01, 0.065}, {1.38, 0, 0.109}, {1.52, 0, 0}}, {2, 3, 3})
        Dim repeated = g.R
        g = Run({{1, 0, 0}, {2.3, 0.01, 0.065}, {1.38, 0, 0.109}, {2.3, 0.01, 0.065}, {1.38, 0, 0.109}, {2.3, 0.01, 0.065}, {1.38, 0, 0.109}, {1.52, 0, 0}})
        Assert.Equal(g.R, repeated, 10)
        Assert.True(repeated > 0.5)
    End Sub

    <Fact>
    Sub AbsorptionModeSurvivesSaveAndLoad()
        Dim layers = {{1, 0, 0}, {2, 50000, 0.1}, {1.5, 0, 0}}
        Dim g = Run(layers)
        Dim f = Global.Coat.My.MyProject.Forms.Form1
        f.Command21.PerformClick()
        ' After these clicks, the form reads back Text3 as -1 and absorption-coefficient headings.
        f.Command12.PerformClick()
        f.Command2.PerformClick()
        Assert.Equal(-1, Val(f.Text3.Text))
        Assert.Equal("吸収係数(cm-1)", f.Text23.Text)
        Assert.Equal(50000, Val(f.Text42(1).Text))
        ' The same film given by its absorption coefficient: k = 50000 * 0.6e-4 / 4 pi.
        f.Command31.PerformClick()
        Dim absorbing = Global.Coat.My.MyProject.Forms.Form2.R
        Global.Coat.My.MyProject.Forms.Form2.Command1.PerformClick()
        ' With a wavelength of 0.6 µm = 0.00006 cm, k = 3 / 12.566 = 0.2387.
        layers(1, 1) = 50000 * 0.00006 / (4 * Math.PI)
        Assert.Equal(Run(layers).R, absorbing, 10)
    End Sub
End Class

Imports Xunit
Imports Coat.Module1

Public Class Module1Tests
    <Fact>
    Sub GetDataClampsAndDefaults()
        ' get_data reads what Load2 shows; file number 1 belongs to the program's assembly.
        Using f As New Coat.Form1
            f.Show()
            WriteCt3("COAT-2.CT3", Rec("", "", "5", "41", "0.6", "", "", "", "", "0", "0", "", "", "0", "0", "5", "0", "0"), Rec("1.5"), Rec("0.2"), Rec("", "0.1"))
            f.Command2.PerformClick()
            Assert.Equal({1, 2, -0.000001, -0.3, 4, -1, 2, 2, 1, 1.5, 0.2, 0.1}, {f.Text3, f.Text4, f.Text10, f.Text11, f.Text14, f.Text15, f.Text16, f.Text17, f.Text18, f.Text41(0), f.Text42(0), f.Text43(1)}.Select(Function(t) Val(t.Text)))

            ' A negative L1 (absorption coefficients) is kept and the third block is read as such;
            ' iN3 is bounded so that at most 400 layers result.
            WriteCt3("COAT-2.CT3", Rec("", "", "-2", "10", "0.6", "", "", "", "", "", "", "", "", "", "", "3", "4", "200"), Rec(), Rec("0.7"), Rec())
            f.Command2.PerformClick()
            Assert.Equal({-2, 10, 3, 4, 1, 0.7}, {f.Text3, f.Text4, f.Text16, f.Text17, f.Text18, f.Text42(0)}.Select(Function(t) Val(t.Text)))
        End Using
    End Sub

    <Fact>
    Sub FnshitaGivesThePhaseInEveryQuadrantAndOnTheAxes()
        Dim pi = Math.PI
        Dim cases = {(1.0, 1.0, pi / 4), (-1.0, 1.0, 3 * pi / 4), (-1.0, -1.0, -3 * pi / 4), (1.0, -1.0, -pi / 4),
                     (2.0, 0.0, 0.0), (-2.0, 0.0, -pi), (0.0, 3.0, pi / 2), (0.0, -3.0, -pi / 2), (0.0, 0.0, 0.0)}
        For Each c In cases
            Assert.Equal(c.Item3, FNSHITA(c.Item1, c.Item2), 10)
        Next
    End Sub

    <Fact>
    Sub ComplexProductQuotientAndExponential()
        ' (1 + 2i)(3 + 4i) = -5 + 10i, and the quotient by 3 + 4i gives 1 + 2i back.
        Assert.Equal(-5, FNX(1, 2, 3, 4))
        Assert.Equal(10, FNY(1, 2, 3, 4))
        Assert.Equal(1, FNF11X(-5, 10, 3, 4), 12)
        Assert.Equal(2, FNF11Y(-5, 10, 3, 4), 12)
        ' exp(1 + i pi/2) = e i
        Assert.Equal(0, CDbl(FNEXPX(1, Math.PI / 2)), 12)
        Assert.Equal(Math.E, FNEXPY(1, Math.PI / 2), 12)
    End Sub
End Class

Imports System.IO
Imports Xunit

''' <summary>
''' Tests that drive Coat.Form1 through its text boxes and buttons, and read and write CT3 files in
''' the folder that Edu() returns.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' Edu() is called before the form is built, so every test sees what the form shows straight
    ''' after Show, whether it read a COAT-0 file or fell back to defaults.
    ''' </summary>
    Private Shared Function Shown() As Coat.Form1
        Edu()
        Dim f As New Coat.Form1
        f.Show()
        Return f
    End Function

    <Fact>
    Sub StartShowsTheWorkingSet()
        ' The second record puts 1.38 and 1.52 in the slots shown by Text41(1), Text42(1) and
        ' Text43(1) and (2). The depth 0.000003 m appears in Text30 as 3 μm. The positive value
        ' behind Label35 selects 点で表示.
        WriteCt3("COAT-0.CT3", Rec("two films", "", "-1", "4", "0.55", "", "0.9", "0.1", "", "0.000003", "0.5", "", "", "7", "1", "2", "3", "5"),
                 Rec("1", "2.3", "1.38", "1.52"), Rec("0", "1000", "0", "0"), Rec("", "0.06", "0.1"))
        Using f = Shown()
            Assert.Equal("two films", f.Text1.Text)
            Assert.Equal("吸収係数(cm-1)", f.Text23.Text)
            Assert.Equal({4, 0.55, 0.9, 0.1, 7, 2, 3, 5}, {f.Text4, f.Text5, f.Text7, f.Text8, f.Text14, f.Text16, f.Text17, f.Text18}.Select(Function(t) Val(t.Text)))
            Assert.Equal(3, Val(f.Text30.Text))
            Assert.Equal(0.5, Val(f.Text31.Text))
            Assert.Equal("点で表示", f.Label35.Text)
            Assert.Equal({2.3, 1000, 0.06, 0.1}, {f.Text41(1), f.Text42(1), f.Text43(1), f.Text43(2)}.Select(Function(t) Val(t.Text)))
            Assert.Equal("COAT-0", f.Label100.Text)
            ' color_change hides the raw values in the form's own colour.
            Assert.Equal(f.BackColor.ToArgb(), f.Text3.ForeColor.ToArgb())
            ' Index 39 of the Text43 array is kept invisible the same way, which is why the save
            ' test leaves it out.
            Assert.Equal(f.BackColor.ToArgb(), f.Text43(39).BackColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Sub StartWithoutWorkingSetShowsDefaults()
        File.Delete(Path.Combine(Edu(), "COAT-0.CT3"))
        Using f = Shown()
            ' With no working set, the negative Text15 gives the joined-line mode, so Label35
            ' reads 線で結ぶ.
            Assert.Equal({1, 2, 0.78, 1, 0, 4, -1}, {f.Text3, f.Text4, f.Text5, f.Text7, f.Text8, f.Text14, f.Text15}.Select(Function(t) Val(t.Text)))
            Assert.Equal("(自動) ", f.Text30.Text)
            Assert.Equal("(自動) ", f.Text31.Text)
            Assert.Equal("線で結ぶ", f.Label35.Text)
        End Using
    End Sub

    <Fact>
    Sub SaveThenLoadBringsEveryFieldBack()
        Using f = Shown()
            ' Save1 makes the Education folder when it is missing.
            Directory.Delete(Edu(), True)
            ' The list holds 12 single boxes, 40 each from Text41 and Text42, and Text43 only for
            ' 1 … 38, which makes 130 boxes in all.
            Dim boxes = {f.Text3, f.Text4, f.Text5, f.Text7, f.Text8, f.Text10, f.Text11, f.Text14, f.Text15, f.Text16, f.Text17, f.Text18}.ToList()
            For i As Short = 0 To 39
                boxes.Add(f.Text41(i))
                boxes.Add(f.Text42(i))
                If i >= 1 And i <= 38 Then boxes.Add(f.Text43(i))
            Next
            Dim values As New List(Of Double)({2, 6, 0.5, 0.8, 0.2, 0.000004, 0.7, 3, 1, 2, 4, 2})
            ' Every box past the first 12 gets its own value i / 8. A field that is saved into the
            ' wrong slot then shows up as a mismatch.
            For i = values.Count To boxes.Count - 1
                values.Add(i / 8)
            Next
            For i = 0 To boxes.Count - 1
                boxes(i).Text = Str(values(i))
            Next
            f.Text1.Text = "saved"
            ' Command11 saves and Command1 loads, both through COAT-1, as Label100 confirms.
            f.Command11.PerformClick()
            For Each t In boxes
                t.Text = "0"
            Next
            f.Text1.Text = ""
            f.Command1.PerformClick()
            Assert.Equal("saved", f.Text1.Text)
            Assert.Equal(values, boxes.Select(Function(t) Val(t.Text)).ToList())
            Assert.Equal("COAT-1", f.Label100.Text)
        End Using
    End Sub

    <Fact>
    Sub LoadSixToNineAndSaveNineAreJoined()
        File.Delete(Path.Combine(Edu(), "COAT-9.CT3"))
        Using f = Shown()
            For Each n In {6, 7, 8}
                WriteCt3("COAT-" & n & ".CT3", Rec("file " & n, "", "1", "3"), Rec("1", "1.5", "1"), Rec(), Rec("", "0.1"))
            Next
            For Each b In {f.Command6, f.Command7, f.Command8}
                b.PerformClick()
                ' The file number is taken from the button caption at index 4 onward, so each
                ' caption must carry it there.
                Assert.Equal("file " & b.Text.Substring(4), f.Text1.Text)
                Assert.Equal("COAT-" & b.Text.Substring(4), f.Label100.Text)
            Next
            f.Text1.Text = "nine"
            ' Command19 saves to COAT-9 and Command9 reads it back.
            f.Command19.PerformClick()
            f.Text1.Text = ""
            f.Command9.PerformClick()
            Assert.Equal("nine", f.Text1.Text)
            Assert.Equal("COAT-9", f.Label100.Text)
        End Using
    End Sub

    <Fact>
    Sub TypedDepthAndXdAreSaved()
        Using f = Shown()
            ' The positive depth and xd values in Text10 and Text11 put Text30 and Text31 in typed
            ' mode, so what is typed there is saved.
            f.Text10.Text = "1E-06"
            f.Text11.Text = ".1"
            f.Text30.Text = "0.4"
            f.Text31.Text = "0.5"
            f.Command11.PerformClick()
            f.Text30.Text = "9"
            f.Text31.Text = "9"
            f.Command1.PerformClick()
            Assert.Equal(0.4, Val(f.Text30.Text))
            Assert.Equal(0.5, Val(f.Text31.Text))
            ' What is typed into an automatic box is not saved.
            f.Command26.PerformClick()
            f.Text31.Text = "7"
            f.Command11.PerformClick()
            f.Command1.PerformClick()
            Assert.Equal("(自動) ", f.Text31.Text)
            Assert.Equal(0.4, Val(f.Text30.Text))
        End Using
    End Sub

    <Fact>
    Sub ToggleButtonsFlipModeAndLabel()
        Using f = Shown()
            ' Each tuple holds the button, the box it negates, the start text, the value after one
            ' click, the display that follows the mode, and that display after the first and after
            ' the second click.
            Dim cases = {
                (f.Command21, f.Text3, "1", -1.0, f.Text23, "吸収係数(cm-1)", " 屈折率(虚部)"),
                (f.Command25, f.Text10, "-0.000002", 0.000002, f.Text30, " 2", "(自動) "),
                (f.Command26, f.Text11, "-0.4", 0.4, f.Text31, " .4", "(自動) "),
                (f.Command29, f.Text15, "-1", 1.0, f.Label35, "点で表示", "線で結ぶ")}
            For Each c In cases
                c.Item2.Text = c.Item3
                c.Item1.PerformClick()
                Assert.Equal(c.Item4, Val(c.Item2.Text))
                Assert.Equal(c.Item6, c.Item5.Text)
                c.Item1.PerformClick()
                Assert.Equal(-c.Item4, Val(c.Item2.Text))
                Assert.Equal(c.Item7, c.Item5.Text)
                ' 0 stays 0, shown as the mode that a value of 0 means.
                c.Item2.Text = "0"
                c.Item1.PerformClick()
                Assert.Equal(0, Val(c.Item2.Text))
            Next
            ' After each zero case, the display shows the mode that 0 selects: absorption
            ' coefficient, a depth and xd of " 0", and joined lines.
            Assert.Equal("吸収係数(cm-1)", f.Text23.Text)
            Assert.Equal(" 0", f.Text30.Text)
            Assert.Equal(" 0", f.Text31.Text)
            Assert.Equal("線で結ぶ", f.Label35.Text)
        End Using
    End Sub
End Class

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    Private Shared Sub f_Closed(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nextForm As Form4 = New Form4()
        mainApplicationContext.MainForm = nextForm
        nextForm.Show()
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' With Resume Next, a missing or unreadable file does not stop the handler. hyouji_moji
        ' then receives whatever get_data left, which is zero by default, so the defaults apply.
        ' The error is shown once the file is closed.
        On Error Resume Next
        Err.Clear()
        Dim Comment As String
        Comment = ""
        Dim NH(40, 1), ALF(40), DH(40) As Double
        Dim WLH, FY1, FY0, Xmax, FX0 As Double
        Dim iN0, L1, L2 As Short
        Dim iN1, iN2, iN3, iDV As Short

        Dim f_name, file_name As String

        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-1.CT3"


        ' File number 1 is shared by every load and save. It must be closed before another handler
        ' opens it.
        FileOpen(1, f_name, OpenMode.Input)
        get_data(Comment, L1, L2, iN0, iDV, iN1, iN2, iN3, WLH, FY1, FY0, Xmax, FX0, ALF, NH, DH)
        hyouji_moji(Comment, L1, L2, iN0, WLH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, ALF, NH, DH)
        FileClose(1)
        If Err.Number <> 0 Then
            Dim E0 As String
            E0 = "エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(E0, , "エラー")
        End If
        file_name = System.IO.Path.GetFileName(f_name)
        ' Strips the four-character ".CT3" extension, so "COAT-1.CT3" shows as "COAT-1".
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)

    End Sub

    Private Sub Command11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command11.Click

        Dim f_name, file_name As String

        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-1.CT3"

        put_data(f_name)
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)


    End Sub

    Private Sub Command12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command12.Click

        Dim f_name, file_name As String

        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-2.CT3"

        put_data(f_name)
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)
    End Sub

    Private Sub Command13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command13.Click

        Dim f_name, file_name As String

        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-3.CT3"

        put_data(f_name)
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)
    End Sub

    Private Sub Command14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command14.Click

        Dim f_name, file_name As String

        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-4.CT3"

        put_data(f_name)
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)
    End Sub

    Private Sub Command15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command15.Click

        Dim f_name, file_name As String

        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-5.CT3"

        put_data(f_name)
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)

    End Sub

    Private Sub Command16_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command16.Click

        Dim f_name, file_name As String

        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-6.CT3"

        put_data(f_name)
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)
    End Sub

    Private Sub Command17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command17.Click

        Dim f_name, file_name As String

        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-7.CT3"

        put_data(f_name)
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)
    End Sub

    Private Sub Command18_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command18.Click

        Dim f_name, file_name As String

        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-8.CT3"

        put_data(f_name)
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)
    End Sub

    Private Sub Command19_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command19.Click

        Dim f_name, file_name As String

        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-9.CT3"

        put_data(f_name)
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)
    End Sub
    ''' <summary>
    ''' a1 and a2 are OLE color integers for the background and foreground. They are applied to the
    ''' same fixed set of fields, including only the first and last thickness boxes.
    ''' </summary>
    Sub color_change(ByVal a1 As Integer, ByVal a2 As Integer)

        Text3.BackColor = System.Drawing.ColorTranslator.FromOle(a1)
        Text3.ForeColor = System.Drawing.ColorTranslator.FromOle(a2)
        Text10.BackColor = System.Drawing.ColorTranslator.FromOle(a1)
        Text10.ForeColor = System.Drawing.ColorTranslator.FromOle(a2)
        Text11.BackColor = System.Drawing.ColorTranslator.FromOle(a1)
        Text11.ForeColor = System.Drawing.ColorTranslator.FromOle(a2)
        Text15.BackColor = System.Drawing.ColorTranslator.FromOle(a1)
        Text15.ForeColor = System.Drawing.ColorTranslator.FromOle(a2)
        Text43(0).BackColor = System.Drawing.ColorTranslator.FromOle(a1)
        Text43(0).ForeColor = System.Drawing.ColorTranslator.FromOle(a2)
        Text43(39).BackColor = System.Drawing.ColorTranslator.FromOle(a1)
        Text43(39).ForeColor = System.Drawing.ColorTranslator.FromOle(a2)
    End Sub
    ''' <summary>
    ''' Zero in any argument means "not set" and is replaced by a default. Because the arguments are
    ''' ByRef, the defaults are also written back into the caller's variables.
    ''' </summary>
    Sub hyouji_moji(ByRef Comment As String, ByRef L1 As Short, ByRef L2 As Short, ByRef N0 As Short, ByRef WLH As Double, ByRef FY1 As Double, ByRef FY0 As Double, ByRef Xmax As Double, ByRef FX0 As Double, ByRef iDV As Short, ByRef iN1 As Short, ByRef iN2 As Short, ByRef iN3 As Short, ByRef ALF() As Double, ByRef NH(,) As Double, ByRef DH() As Double)

        Text1.Text = Comment
        Dim i As Short

        ' The sign of L1 chooses the third column. A positive value shows NH(i, 1) as the
        ' imaginary index, and a negative value shows ALF(i) as absorption in cm-1. Zero becomes
        ' 1.
        If L1 = 0 Then L1 = 1
        Text3.Text = Str(L1)
        If L1 > 0 Then
            Text23.Text = " 屈折率(虚部)"
        Else
            Text23.Text = "吸収係数(cm-1)"
        End If

        If N0 = 0 Then N0 = 2
        Text4.Text = Str(N0)
        If WLH = 0 Then WLH = 0.78
        Text5.Text = Str(WLH)
        If FY1 = 0 Then FY1 = 1.0
        Text7.Text = Str(FY1)
        If FY0 = 0 Then FY0 = 0
        Text8.Text = Str(FY0)
        ' A negative Xmax means automatic range. A positive one is shown scaled by 1e6, so
        ' 0.000002 displays as 2.
        If Xmax = 0 Then Xmax = -0.000001
        Text10.Text = Str(Xmax)
        If Xmax < 0 Then
            Text30.Text = "(自動) "
        Else
            Text30.Text = Str(System.Math.Abs(Xmax) * 1000000)
        End If

        ' A negative FX0 means automatic. The default -0.1 therefore starts in automatic mode.
        If FX0 = 0 Then FX0 = -0.1
        Text11.Text = Str(FX0)
        If FX0 < 0 Then
            Text31.Text = "(自動) "
        Else
            Text31.Text = Str(System.Math.Abs(FX0))
        End If

        ' iDV must lie in 1..10. Anything else, including 0, becomes 4.
        If iDV < 1 Or iDV > 10 Then iDV = 4
        Text14.Text = Str(iDV)

        ' A positive L2 plots points, and zero or negative joins them with lines. Zero defaults to
        ' -1.
        If L2 = 0 Then L2 = -1
        Text15.Text = Str(L2)
        If L2 > 0 Then
            Label35.Text = "点で表示"
        Else
            Label35.Text = "線で結ぶ"
        End If
        Text16.Text = Str(iN1)
        Text17.Text = Str(iN2)
        Text18.Text = Str(iN3)

        ' The control arrays are zero-based while the data uses indices 1-40, hence i - 1.
        For i = 1 To 40
            Text41(i - 1).Text = Str(NH(i, 0))
        Next i
        For i = 1 To 40
            If L1 < 0 Then
                Text42(i - 1).Text = Str(ALF(i))
            Else
                Text42(i - 1).Text = Str(NH(i, 1))
            End If
        Next i
        ' Only thickness entries 2-39 are displayed. Text43(0) and Text43(39) are never set from
        ' the file.
        For i = 2 To 39
            Text43(i - 1).Text = Str(DH(i))
        Next i


    End Sub
    ''' <summary>
    ''' Writes four records: the header, real indices (Text41), imaginary index or absorption
    ''' (Text42), and thicknesses (Text43).
    ''' </summary>
    Sub put_data(ByRef file As String)
        Dim i As Short
        Dim fields(40) As String

        For i = 0 To 40
            fields(i) = ""
        Next i
        ' Output mode creates or truncates the file, in its folder (Education) made if missing.
        My.Computer.FileSystem.CreateDirectory(System.IO.Path.GetDirectoryName(file))
        FileOpen(1, file, OpenMode.Output)
        fields(1) = Text1.Text
        fields(3) = Text3.Text
        fields(4) = Text4.Text
        fields(5) = Text5.Text
        fields(7) = Text7.Text
        fields(8) = Text8.Text
        fields(10) = Text10.Text
        fields(11) = Text11.Text
        fields(14) = Text14.Text
        fields(15) = Text15.Text
        fields(16) = Text16.Text
        fields(17) = Text17.Text
        fields(18) = Text18.Text
        ' Each record is one line of 40 quoted, comma-separated fields. Unused slots are written
        ' as empty fields so every value keeps a fixed position. The header slots follow the
        ' control numbers: 1 comment, 3 L1, 4 N0, 5 WLH, 7 FY1, 8 FY0, 10 Xmax, 11 FX0, 14 iDV, 15
        ' L2, 16-18 iN1-iN3.
        WriteLine(1, fields(1), fields(2), fields(3), fields(4), fields(5), fields(6), fields(7), fields(8), fields(9), fields(10), fields(11), fields(12), fields(13), fields(14), fields(15), fields(16), _
                              fields(17), fields(18), fields(19), fields(20), fields(21), fields(22), fields(23), fields(24), fields(25), fields(26), fields(27), fields(28), fields(29), fields(30), fields(31), fields(32), _
                              fields(33), fields(34), fields(35), fields(36), fields(37), fields(38), fields(39), fields(40))

        For i = 1 To 40
            fields(i) = Text41(i - 1).Text
        Next i
        WriteLine(1, fields(1), fields(2), fields(3), fields(4), fields(5), fields(6), fields(7), fields(8), fields(9), fields(10), fields(11), fields(12), fields(13), fields(14), fields(15), fields(16), _
                              fields(17), fields(18), fields(19), fields(20), fields(21), fields(22), fields(23), fields(24), fields(25), fields(26), fields(27), fields(28), fields(29), fields(30), fields(31), fields(32), _
                              fields(33), fields(34), fields(35), fields(36), fields(37), fields(38), fields(39), fields(40))
        For i = 1 To 40
            fields(i) = Text42(i - 1).Text
        Next i
        WriteLine(1, fields(1), fields(2), fields(3), fields(4), fields(5), fields(6), fields(7), fields(8), fields(9), fields(10), fields(11), fields(12), fields(13), fields(14), fields(15), fields(16), _
                              fields(17), fields(18), fields(19), fields(20), fields(21), fields(22), fields(23), fields(24), fields(25), fields(26), fields(27), fields(28), fields(29), fields(30), fields(31), fields(32), _
                              fields(33), fields(34), fields(35), fields(36), fields(37), fields(38), fields(39), fields(40))
        ' Only thickness slots 2-39 are refilled here. Slots 1 and 40 still hold what the previous
        ' record left in fields.
        For i = 2 To 39
            fields(i) = Text43(i - 1).Text
        Next i
        WriteLine(1, fields(1), fields(2), fields(3), fields(4), fields(5), fields(6), fields(7), fields(8), fields(9), fields(10), fields(11), fields(12), fields(13), fields(14), fields(15), fields(16), _
                              fields(17), fields(18), fields(19), fields(20), fields(21), fields(22), fields(23), fields(24), fields(25), fields(26), fields(27), fields(28), fields(29), fields(30), fields(31), fields(32), _
                              fields(33), fields(34), fields(35), fields(36), fields(37), fields(38), fields(39), fields(40))
        FileClose(1)
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        On Error Resume Next
        Err.Clear()
        Dim Comment As String
        Comment = ""
        Dim NH(40, 1), ALF(40), DH(40) As Double
        Dim WLH, FY1, FY0, Xmax, FX0 As Double
        Dim iN0, L1, L2 As Short
        Dim iN1, iN2, iN3, iDV As Short

        Dim f_name, file_name As String

        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-2.CT3"


        FileOpen(1, f_name, OpenMode.Input)
        get_data(Comment, L1, L2, iN0, iDV, iN1, iN2, iN3, WLH, FY1, FY0, Xmax, FX0, ALF, NH, DH)
        hyouji_moji(Comment, L1, L2, iN0, WLH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, ALF, NH, DH)
        FileClose(1)
        If Err.Number <> 0 Then
            Dim E0 As String
            E0 = "エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(E0, , "エラー")
        End If
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)

    End Sub

    Private Sub Command21_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command21.Click
        Dim L1 As Short

        ' Val returns a Double that is converted to Short. Fractions are rounded, and values
        ' beyond ±32767 raise an overflow.
        L1 = Val(Text3.Text)
        ' Negating flips between imaginary index and absorption mode. A value of 0 stays 0 and
        ' shows the absorption label, unlike the load path, which turns 0 into 1.
        L1 = L1 * -1
        Text3.Text = Str(L1)
        If L1 > 0 Then
            Text23.Text = " 屈折率(虚部)"
        Else
            Text23.Text = "吸収係数(cm-1)"
        End If
    End Sub

    Private Sub Command25_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command25.Click
        Dim x As Double
        x = Val(Text10.Text)
        ' Negating toggles automatic and fixed range. A value of 0 stays 0 and is treated as
        ' fixed, showing "0".
        x = x * -1
        Text10.Text = Str(x)
        If x < 0 Then
            Text30.Text = "(自動) "
        Else
            Text30.Text = Str(System.Math.Abs(x) * 1000000)
        End If
    End Sub

    Private Sub Command26_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command26.Click
        Dim x As Double
        x = Val(Text11.Text)
        ' Same toggle as Xmax but unscaled. The fixed value is shown as its absolute value.
        x = x * -1
        Text11.Text = Str(x)
        If x < 0 Then
            Text31.Text = "(自動) "
        Else
            Text31.Text = Str(System.Math.Abs(x))
        End If
    End Sub

    Private Sub Text30_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text30.TextChanged
        ' While the depth is fixed, the μm shown in Text30 are what put_data saves, in metres, as
        ' Text10. What hyouji_moji and Command25 show there gives Text10's own value back.
        If Val(Text10.Text) >= 0 Then Text10.Text = Str(Val(Text30.Text) / 1000000)
    End Sub

    Private Sub Text31_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text31.TextChanged
        ' Same for X=D, unscaled.
        If Val(Text11.Text) >= 0 Then Text11.Text = Str(Val(Text31.Text))
    End Sub
    Private Sub Command29_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command29.Click
        Dim L2 As Short
        ' Toggles points and lines. A value of 0 stays 0 and is treated as lines.
        L2 = Val(Text15.Text)
        L2 = L2 * -1
        Text15.Text = Str(L2)
        If L2 > 0 Then
            Label35.Text = "点で表示"
        Else
            Label35.Text = "線で結ぶ"
        End If
    End Sub
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        On Error Resume Next
        Err.Clear()
        Dim Comment As String
        Comment = ""
        Dim NH(40, 1), ALF(40), DH(40) As Double
        Dim WLH, FY1, FY0, Xmax, FX0 As Double
        Dim iN0, L1, L2 As Short
        Dim iN1, iN2, iN3, iDV As Short

        Dim f_name, file_name As String

        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-3.CT3"


        FileOpen(1, f_name, OpenMode.Input)
        get_data(Comment, L1, L2, iN0, iDV, iN1, iN2, iN3, WLH, FY1, FY0, Xmax, FX0, ALF, NH, DH)
        hyouji_moji(Comment, L1, L2, iN0, WLH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, ALF, NH, DH)
        FileClose(1)
        If Err.Number <> 0 Then
            Dim E0 As String
            E0 = "エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(E0, , "エラー")
        End If
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)

    End Sub

    Private Sub Command31_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command31.Click
        Dim f_name As String
        ' endflag is True for the whole save. It drops back to False only if put_data returns
        ' normally.
        endflag = True
        ' Val yields 0 for blank or non-numeric text, so an empty Text4 counts as "not 2". When
        ' that holds and iN2 is not below N0, iN2 is pulled down to N0 - 1; for example, N0 = 5
        ' and iN2 = 7 gives 4.
        If Val(Text4.Text) <> 2 And (Val(Text17.Text) >= Val(Text4.Text)) Then Text17.Text = Str(Val(Text4.Text) - 1)
        ' Leaving here skips saving and the switch to Form2, and endflag stays True.
        If Val(Text16.Text) > Val(Text17.Text) Then
            Exit Sub
        End If
        If Val(Text18.Text) > 100 Then Text18.Text = "100"
        If Val(Text16.Text) <= 1 Then Text16.Text = "2"
        ' With N0 equal to 2, iN3 is limited to 1. Otherwise the cap above allows up to 100.
        If Val(Text4.Text) = 2 And Val(Text18.Text) > 1 Then Text18.Text = "1"


        ' COAT-0 is the working set written on every run. The numbered slots COAT-1 to COAT-9 are
        ' only written by their own save buttons.
        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-0.CT3"

        put_data(f_name)
        endflag = False
        Me.Hide()

        Form2.Visible = True
    End Sub
    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        On Error Resume Next
        Err.Clear()
        Dim Comment As String
        Comment = ""
        Dim NH(40, 1), ALF(40), DH(40) As Double
        Dim WLH, FY1, FY0, Xmax, FX0 As Double
        Dim iN0, L1, L2 As Short
        Dim iN1, iN2, iN3, iDV As Short

        Dim f_name, file_name As String

        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-4.CT3"


        FileOpen(1, f_name, OpenMode.Input)
        get_data(Comment, L1, L2, iN0, iDV, iN1, iN2, iN3, WLH, FY1, FY0, Xmax, FX0, ALF, NH, DH)
        hyouji_moji(Comment, L1, L2, iN0, WLH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, ALF, NH, DH)
        FileClose(1)
        If Err.Number <> 0 Then
            Dim E0 As String
            E0 = "エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(E0, , "エラー")
        End If
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)

    End Sub
    Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
        On Error Resume Next
        Err.Clear()
        Dim Comment As String
        Comment = ""
        Dim NH(40, 1), ALF(40), DH(40) As Double
        Dim WLH, FY1, FY0, Xmax, FX0 As Double
        Dim iN0, L1, L2 As Short
        Dim iN1, iN2, iN3, iDV As Short

        Dim f_name, file_name As String

        f_name = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-5.CT3"


        FileOpen(1, f_name, OpenMode.Input)
        get_data(Comment, L1, L2, iN0, iDV, iN1, iN2, iN3, WLH, FY1, FY0, Xmax, FX0, ALF, NH, DH)
        hyouji_moji(Comment, L1, L2, iN0, WLH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, ALF, NH, DH)
        FileClose(1)
        If Err.Number <> 0 Then
            Dim E0 As String
            E0 = "エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(E0, , "エラー")
        End If
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)

    End Sub

    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        load_file(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-0.CT3", True)
        color_change(System.Drawing.ColorTranslator.ToOle(Me.BackColor), System.Drawing.ColorTranslator.ToOle(Me.BackColor))
    End Sub

    ''' <summary>
    ''' Shows a .CT3 file in the form as the Load buttons do, and its name in Label100.
    ''' </summary>
    Private Sub load_file(ByVal f_name As String, Optional ByVal quiet As Boolean = False)
        ' A missing or unreadable file leaves get_data's zeros, so hyouji_moji shows the defaults.
        ' The error is then shown as the Load1 to Load5 buttons show it, unless quiet (the start).
        On Error Resume Next
        Dim Comment As String
        Comment = ""
        Dim NH(40, 1), ALF(40), DH(40) As Double
        Dim WLH, FY1, FY0, Xmax, FX0 As Double
        Dim iN0, L1, L2 As Short
        Dim iN1, iN2, iN3, iDV As Short
        Dim file_name As String

        FileOpen(1, f_name, OpenMode.Input)
        get_data(Comment, L1, L2, iN0, iDV, iN1, iN2, iN3, WLH, FY1, FY0, Xmax, FX0, ALF, NH, DH)
        hyouji_moji(Comment, L1, L2, iN0, WLH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, ALF, NH, DH)
        FileClose(1)
        If Err.Number <> 0 And Not quiet Then MsgBox("エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description, , "エラー")
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)
    End Sub

    Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
        load_file(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-6.CT3")
    End Sub

    Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
        load_file(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-7.CT3")
    End Sub

    Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command8.Click
        load_file(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-8.CT3")
    End Sub

    Private Sub Command9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
        load_file(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-9.CT3")
    End Sub

    Private Sub CoatRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CoatRead.Click
        OpenFileDialog1.Filter = "COAT ファイル (*.CT3)|*.CT3"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then load_file(OpenFileDialog1.FileName)
    End Sub

    Private Sub CoatWrite_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CoatWrite.Click
        Dim f_name, file_name As String

        SaveFileDialog1.Filter = "COAT ファイル (*.CT3)|*.CT3"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        f_name = SaveFileDialog1.FileName
        put_data(f_name)
        file_name = System.IO.Path.GetFileName(f_name)
        Me.Label100.Text = Microsoft.VisualBasic.Left(file_name, Len(file_name) - 4)
    End Sub

    Private Sub CoatEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CoatEnd.Click
        Me.Close()
    End Sub

    Private Sub CoatWay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CoatWay.Click
        MsgBox("構 造・環 境 : 層数、波長、各層の屈折率(実部)と屈折率(虚部)または吸収係数、繰返部分を入力します。" & vbCrLf & _
               "層 厚[μｍ] : 2 から 層数-1 までの層の厚さを入力します。" & vbCrLf & _
               "グラフ表示の定数 : 縦軸の最大値・最小値、断面の深さ、X=D 時の値、点の密度、点か線かを設定します。" & vbCrLf & _
               "Load1～Load9 で COAT-1～COAT-9 を読み込み、Save1～Save9 で保存します。" & vbCrLf & _
               "計算実行 で反射率・透過率と、深さに対する光の強さのグラフを表示します。", , "使用法")
    End Sub

    Private Sub CoatVer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CoatVer.Click
        MsgBox(Me.Text & "  Version " & My.Application.Info.Version.ToString(), , "バージョン情報")
    End Sub
End Class

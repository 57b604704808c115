Partial Friend Class Form2
    Inherits System.Windows.Forms.Form
    ' Reflectance, transmittance and the plotted values of |E(x)|^2 after scaling.
    Friend R, T As Double
    Friend FI() As Double

    Private Sub Form2_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then keisan()
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Me.Hide()
        Form1.Show()
    End Sub

    Private Sub Form2_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing the window returns to Form1 as 戻る does.
        If eventArgs.CloseReason = CloseReason.UserClosing Then
            eventArgs.Cancel = True
            Command1_Click(eventSender, eventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Reads the working set COAT-0 and computes at normal incidence, by the characteristic-matrix
    ''' method, R, T and the intensity |E(x)|^2 from the front surface (x = 0) to x = D; then plots it.
    ''' </summary>
    Sub keisan()
        Dim Comment As String
        Comment = ""
        Dim NH(40, 1), ALFH(40), DH(40) As Double
        Dim WLH, FY1, FY0, Xmax, FX0 As Double
        Dim N0, L1, L2 As Short
        Dim iN1, iN2, iN3, iDV As Short
        ' The layers with the repeated block written out: index NX + i NY (NY = -k), thickness in μm.
        Dim LY(400) As Short
        Dim NX(400), NY(400), DL(400) As Double
        ' Forward (A) and backward (B) amplitudes at the front of each layer.
        Dim AX(400), AY(400), BX(400), BY(400) As Double
        Dim EX, EY, HX, HY, PX, PY, QX, QY As Double
        Dim K0, A2, D, X, Z, SC As Double
        Dim i, j, k, M, iP, nP As Short

        FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\COAT-0.CT3", OpenMode.Input)
        get_data(Comment, L1, L2, N0, iDV, iN1, iN2, iN3, WLH, FY1, FY0, Xmax, FX0, ALFH, NH, DH)
        FileClose(1)

        ' Layer 1 is the incident medium, layer N0 the exit medium; the block iN1 … iN2 stands iN3 times.
        M = 0
        For i = 1 To N0
            M = M + 1
            LY(M) = i
            If i = iN2 Then
                For k = 2 To iN3
                    For j = iN1 To iN2
                        M = M + 1
                        LY(M) = j
                    Next j
                Next k
            End If
        Next i
        For j = 1 To M
            i = LY(j)
            NX(j) = NH(i, 0)
            If L1 > 0 Then
                NY(j) = -NH(i, 1)
            Else
                ' From the absorption coefficient: k = alpha * lambda / 4 pi, lambda in cm.
                NY(j) = -ALFH(i) * WLH * 0.0001 / (4 * Pai)
            End If
            DL(j) = DH(i)
        Next j
        K0 = 2 * Pai / WLH

        ' At the exit side only the transmitted wave, of amplitude 1 at the last boundary. From there
        ' E and H = n (A - B) are carried back to the front surface.
        AX(M) = 1
        EX = 1
        HX = NX(M)
        HY = NY(M)
        For j = M - 1 To 1 Step -1
            QX = FNF11X(HX, HY, NX(j), NY(j))
            QY = FNF11Y(HX, HY, NX(j), NY(j))
            AX(j) = (EX + QX) / 2
            AY(j) = (EY + QY) / 2
            BX(j) = (EX - QX) / 2
            BY(j) = (EY - QY) / 2
            If j > 1 Then
                ' From the back of the film to its front: A times exp(i K0 n d), B divided by it.
                QX = -K0 * DL(j) * NY(j)
                QY = K0 * DL(j) * NX(j)
                PX = FNEXPX(QX, QY)
                PY = FNEXPY(QX, QY)
                QX = FNX(AX(j), AY(j), PX, PY)
                QY = FNY(AX(j), AY(j), PX, PY)
                AX(j) = QX
                AY(j) = QY
                QX = FNF11X(BX(j), BY(j), PX, PY)
                QY = FNF11Y(BX(j), BY(j), PX, PY)
                BX(j) = QX
                BY(j) = QY
                EX = AX(j) + BX(j)
                EY = AY(j) + BY(j)
                HX = FNX(NX(j), NY(j), AX(j) - BX(j), AY(j) - BY(j))
                HY = FNY(NX(j), NY(j), AX(j) - BX(j), AY(j) - BY(j))
            End If
        Next j
        ' A(1) is the incident wave and B(1) the reflected one; the transmitted amplitude is 1 / A(1).
        A2 = AX(1) ^ 2 + AY(1) ^ 2
        R = (BX(1) ^ 2 + BY(1) ^ 2) / A2
        T = NX(M) / NX(1) / A2
        Label1.Text = "反射率 R = " & Format(R, "0.0000") & "    透過率 T = " & Format(T, "0.0000")

        ' Depth D: Xmax (in m) when positive, else (自動) the total thickness of the films, or with
        ' no films the size of Xmax.
        Z = 0
        For j = 2 To M - 1
            Z = Z + DL(j)
        Next j
        If Xmax > 0 Then D = Xmax * 1000000 Else D = Z
        If D <= 0 Then D = System.Math.Abs(Xmax) * 1000000
        nP = 100 * iDV
        ReDim FI(nP - 1)
        j = 2
        Z = 0
        For iP = 0 To nP - 1
            X = D * iP / (nP - 1)
            ' The layer at depth X: a film 2 … M-1, or past them the exit medium M.
            Do While j < M And X > Z + DL(j)
                Z = Z + DL(j)
                j = j + 1
            Loop
            ' E = A exp(-i K0 n s) + B exp(i K0 n s), s = X - Z, relative to the incident wave.
            QX = -K0 * (X - Z) * NY(j)
            QY = K0 * (X - Z) * NX(j)
            PX = FNEXPX(QX, QY)
            PY = FNEXPY(QX, QY)
            EX = FNF11X(AX(j), AY(j), PX, PY) + FNX(BX(j), BY(j), PX, PY)
            EY = FNF11Y(AX(j), AY(j), PX, PY) + FNY(BX(j), BY(j), PX, PY)
            FI(iP) = (EX ^ 2 + EY ^ 2) / A2
        Next iP
        ' FX0 > 0: the value at x = D becomes FX0; else (自動) the largest value becomes 1.
        If FX0 > 0 Then
            SC = FX0 / FI(nP - 1)
        Else
            SC = 0
            For iP = 0 To nP - 1
                If FI(iP) > SC Then SC = FI(iP)
            Next iP
            SC = 1 / SC
        End If
        For iP = 0 To nP - 1
            FI(iP) = FI(iP) * SC
        Next iP
        gurafu(FI, D, DL, M, FY1, FY0, L2)
    End Sub

    ''' <summary>
    ''' Draws the curve in Picture1: vertical axis FY0 (bottom) to FY1 (top), values outside clipped at
    ''' the frame; horizontal axis 0 to D with the film boundaries; points (L2 > 0) or joined lines.
    ''' </summary>
    Sub gurafu(ByRef FI() As Double, ByVal D As Double, ByRef DL() As Double, ByVal M As Short, ByVal FY1 As Double, ByVal FY0 As Double, ByVal L2 As Short)
        Dim bmp As New System.Drawing.Bitmap(Picture1.ClientSize.Width, Picture1.ClientSize.Height)
        Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(bmp)
        Dim P(UBound(FI)) As System.Drawing.PointF
        Dim X0, Y0, W, H As Single
        Dim Z As Double
        Dim i As Short

        X0 = 50
        Y0 = 10
        W = bmp.Width - 60
        H = bmp.Height - 40
        g.Clear(System.Drawing.Color.White)
        g.DrawRectangle(System.Drawing.Pens.Black, X0, Y0, W, H)
        Z = 0
        For i = 2 To M - 1
            Z = Z + DL(i)
            If Z <= D Then g.DrawLine(System.Drawing.Pens.Gray, CSng(X0 + W * Z / D), Y0, CSng(X0 + W * Z / D), Y0 + H)
        Next i
        For i = 0 To UBound(FI)
            P(i).X = X0 + W * i / UBound(FI)
            P(i).Y = Y0 + H * (FY1 - System.Math.Min(System.Math.Max(FI(i), FY0), FY1)) / (FY1 - FY0)
            If L2 > 0 Then g.FillRectangle(System.Drawing.Brushes.Blue, P(i).X - 1, P(i).Y - 1, 3, 3)
        Next i
        If L2 <= 0 Then g.DrawLines(System.Drawing.Pens.Blue, P)
        g.DrawString(Str(FY1), Me.Font, System.Drawing.Brushes.Black, 0, Y0)
        g.DrawString(Str(FY0), Me.Font, System.Drawing.Brushes.Black, 0, Y0 + H - 12)
        g.DrawString("0", Me.Font, System.Drawing.Brushes.Black, X0, Y0 + H + 4)
        g.DrawString(Format(D, "0.###") & " μm", Me.Font, System.Drawing.Brushes.Black, X0 + W - 60, Y0 + H + 4)
        g.Dispose()
        If Not Picture1.Image Is Nothing Then Picture1.Image.Dispose()
        Picture1.Image = bmp
    End Sub
End Class

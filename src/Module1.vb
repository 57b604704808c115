''' <summary>
''' Gives the rest of the program shared constants, two flags, the application context and the entry
''' point. It also supplies complex-number helpers that take real and imaginary parts as separate
''' Double pairs and return one part at a time (exponential, quotient, product, argument, sign
''' text). get_data reads four blocks of 40 fields from file number 1, which must already be open
''' for input. It clamps the header values to allowed ranges and fills the caller's NH, ALFH and DH
''' arrays from the later blocks.
''' </summary>
Module Module1
    Public Const Pai As Double = 3.14159265358979

    ''' <summary>
    ''' Speed of light in vacuum, 299792458 m/s.
    ''' </summary>
    Public Const C0 As Double = 0.299792458E+09

    Public stopflag As Boolean
    Public endflag As Boolean

    Public mainApplicationContext As ApplicationContext

    ''' <summary>
    ''' The start: runs Form1's default instance as the main form.
    ''' </summary>
    Sub Main()
        ' Application.Run returns once this main form closes.
        mainApplicationContext = New ApplicationContext(My.Forms.Form1)
        Application.Run(mainApplicationContext)
    End Sub

    Public Const SW_SHOWNORMAL As Short = 1

    Declare Function ShellExecute Lib "shell32.dll" _
        Alias "ShellExecuteA" _
        (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, _
        ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' Real part of exp(X1 + iY1); FNEXPY gives the imaginary part.
    ''' </summary>
    Function FNEXPX(ByRef X1 As Double, ByRef Y1 As Double)
        FNEXPX = Math.Exp(X1) * Math.Cos(Y1)
    End Function

    Function FNEXPY(ByRef X1 As Double, ByRef Y1 As Double) As Double
        FNEXPY = Math.Exp(X1) * Math.Sin(Y1)
    End Function

    ''' <summary>
    ''' Real part of (X1 + iY1) / (X2 + iY2), formed by multiplying by the conjugate; when X2 and Y2
    ''' are both 0 the Double division gives NaN or infinity instead of an exception.
    ''' </summary>
    Function FNF11X(ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double) As Double
        FNF11X = (X1 * X2 + Y1 * Y2) / (X2 ^ 2 + Y2 ^ 2)
    End Function

    Function FNF11Y(ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double) As Double
        FNF11Y = (Y1 * X2 - X1 * Y2) / (X2 ^ 2 + Y2 ^ 2)
    End Function

    ''' <summary>
    ''' Zero counts as positive and yields "+".
    ''' </summary>
    Function FNsgn(ByRef X As Double) As String
        If X < 0 Then FNsgn = "-" Else FNsgn = "+"
    End Function

    ''' <summary>
    ''' Argument of X1 + iY1 in radians; for example X1 = -1, Y1 = 1 gives atan(-1) + π/2·1·2 =
    ''' 3π/4, the negative real axis gives -π, and 0 + 0i gives 0.
    ''' </summary>
    Function FNSHITA(ByRef X1 As Double, ByRef Y1 As Double) As Double
        If X1 = 0 Then
            FNSHITA = Math.Sign(Y1) * Pai / 2
            Exit Function
        End If
        If Y1 = 0 Then
            FNSHITA = (-Pai / 2) * (1 - Math.Sign(X1))
            Exit Function
        End If
        FNSHITA = Math.Atan(Y1 / X1) + Pai / 2 * Math.Sign(Y1) * (1 - Math.Sign(X1))
    End Function

    ''' <summary>
    ''' Real part of (X1 + iY1)(X2 + iY2); FNY gives the imaginary part.
    ''' </summary>
    Function FNX(ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double) As Double
        FNX = X1 * X2 - Y1 * Y2
    End Function

    Function FNY(ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double) As Double
        FNY = Y1 * X2 + X1 * Y2
    End Function

    Sub get_data(ByRef Comment As String, ByRef L1 As Short, ByRef L2 As Short, ByRef N0 As Short, ByRef iDV As Short, ByRef iN1 As Short, ByRef iN2 As Short, ByRef iN3 As Short, ByRef WLH As Double, ByRef FY1 As Double, ByRef FY0 As Double, ByRef Xmax As Double, ByRef FX0 As Double, ByRef ALFH() As Double, ByRef NH(,) As Double, ByRef DH() As Double)
        Dim i As Short
        ' Index 0 stays unused; only fields 1 to 40 are filled.
        Dim fields(40) As String
        For i = 1 To 40
            Input(1, fields(i))
        Next
        Comment = fields(1)
        L1 = Int(Val(fields(3)) + 0.5)
        ' A negative L1 is the absorption-coefficient mode, so its sign is kept.
        If L1 < -3 Or L1 > 3 Then L1 = 1
        N0 = CShort(Val(fields(4)))
        If N0 < 2 Or N0 > 40 Then N0 = 2
        WLH = Val(fields(5))
        If WLH <= 0 Then WLH = 0.00000078
        FY1 = Val(fields(7))
        FY0 = Val(fields(8))
        Xmax = Val(fields(10))
        If Xmax = 0 Then Xmax = -0.000001
        FX0 = Val(fields(11))
        If FX0 = 0 Then FX0 = -0.3
        iDV = CShort(Val(fields(14)))
        If iDV < 1 Or iDV > 10 Then iDV = 4
        L2 = Int(Val(fields(15)) + 0.5)
        If L2 <> 1 And L2 <> -1 Then L2 = -1
        iN1 = CShort(Val(fields(16)))
        ' iN1 must lie between 2 and N0 - 1, so it depends on N0 having been clamped first.
        If iN1 < 2 Or iN1 > N0 - 1 Then iN1 = 2
        iN2 = CShort(Val(fields(17)))
        If iN2 < 1 Then
            iN2 = 2
        End If
        If iN2 > N0 Then iN2 = N0
        iN3 = CShort(Val(fields(18)))
        ' iN3 is capped so the range is bounded by 400 - N0; for example N0 = 10, iN1 = 2, iN2 = 5
        ' gives (400 - 10) / 4 + 1 = 98.5.
        If iN3 < 1 Or iN3 > (400 - N0) / (iN2 - iN1 + 1) + 1 Then iN3 = 1
        For i = 1 To 40
            Input(1, fields(i))
        Next
        For i = 1 To 40
            ' The second block becomes the first NH column.
            NH(i, 0) = Val(fields(i))
        Next
        For i = 1 To 40
            Input(1, fields(i))
        Next
        For i = 1 To 40
            ' L1<=0 (absorption coefficients) stores the third block as ALFH, otherwise as the second NH column.
            If L1 > 0 Then
                NH(i, 1) = Val(fields(i))
            Else
                ALFH(i) = Val(fields(i))
            End If
        Next
        For i = 1 To 40
            Input(1, fields(i))
        Next
        For i = 1 To 40
            ' The fourth block always fills DH.
            DH(i) = Val(fields(i))
        Next
    End Sub
End Module

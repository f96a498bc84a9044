' Complex arithmetic on separate real and imaginary Double arguments, plus a reader that fills
' settings and 40-entry tables from a comma-delimited file. Most operations come as an X function
' for the real part and a Y function for the imaginary part, and callers pass both the same
' inputs. get_data takes 240 fields from file number 1, which must already be open for input.
Imports System.Math

Module Module1
    Public stopflag As Boolean
    Public endflag As Boolean
    Public Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, <MarshalAs(UnmanagedType.LPStr)> ByVal lpOperation As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpFile As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpParameters As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    Public Const Pai As Double = 3.14159265358979
    Public Const C0 As Double = 299792458
    Public Const SW_SHOWNORMAL As Short = 1

    Function FNEXPX(ByRef X1 As Double, ByRef Y1 As Double) As Double
        FNEXPX = Exp(X1) * Cos(Y1)
    End Function
    Function FNEXPY(ByRef X1 As Double, ByRef Y1 As Double) As Double
        FNEXPY = Exp(X1) * Sin(Y1)
    End Function

    ''' <summary>
    ''' Real part of (X1 + iY1) / (X2 + iY2), found by multiplying by the divisor's conjugate over
    ''' its squared magnitude; e.g. (1 + 2i)/(1 + i) gives 3/2 here and 1/2 from FNF11Y.
    ''' </summary>
    Function FNF11X(ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double) As Double
        FNF11X = (X1 * X2 + Y1 * Y2) / (X2 ^ 2 + Y2 ^ 2)
    End Function

    Function FNF11Y(ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double) As Double
        FNF11Y = (Y1 * X2 - X1 * Y2) / (X2 ^ 2 + Y2 ^ 2)
    End Function

    ''' <summary>
    ''' Zero yields "+".
    ''' </summary>
    Function FNsgn(ByRef X As Double) As String
        If X < 0 Then
            FNsgn = "-"
        Else
            FNsgn = "+"
        End If
    End Function

    ''' <summary>
    ''' Argument of X1 + iY1 in radians, from -pi up to but excluding pi; for negative X1 the Sign
    ''' terms add pi*Sign(Y1) to Atan's result, e.g. X1 = -1, Y1 = 1 gives -pi/4 + pi = 3pi/4, and
    ''' the negative real axis gives -pi.
    ''' </summary>
    Function FNSHITA(ByRef X1 As Double, ByRef Y1 As Double) As Double
        If X1 = 0 Then
            FNSHITA = Sign(Y1) * Pai / 2
        ElseIf Y1 = 0 Then
            FNSHITA = -Pai / 2 * (1 - Sign(X1))
        Else
            FNSHITA = Atan(Y1 / X1) + Pai / 2 * Sign(Y1) * (1 - Sign(X1))
        End If
    End Function
    ''' <summary>
    ''' Real part of the square root of X1 + iY1 whose imaginary part (FNsqrN_Y) is never positive;
    ''' e.g. 3 + 4i gives -2 - i. Near-zero Y1 is handled apart because the general formula's
    ''' denominator vanishes there for non-negative X1.
    ''' </summary>
    Function FNsqrN_X(ByRef X1 As Double, ByRef Y1 As Double) As Double
        If Abs(Y1) < 0.000000000000001 Then
            If X1 >= 0 Then
                FNsqrN_X = Sqrt(X1)
            Else
                FNsqrN_X = 0
            End If
        Else
            FNsqrN_X = -Y1 / Sqrt(2 * (Sqrt(X1 ^ 2 + Y1 ^ 2) - X1))
        End If
    End Function
    Function FNsqrN_Y(ByRef X1 As Double, ByRef Y1 As Double) As Double
        FNsqrN_Y = -Sqrt((Sqrt(X1 ^ 2 + Y1 ^ 2) - X1) / 2)
    End Function
    ''' <summary>
    ''' Real part of the principal root, never negative; with FNsqrZ_Y, 3 + 4i gives 2 + i and -4
    ''' gives 0 + 2i.
    ''' </summary>
    Function FNsqrZ_X(ByRef X1 As Double, ByRef Y1 As Double) As Double
        If Abs(Sqrt(X1 ^ 2 + Y1 ^ 2) + X1) < 0.000000000000001 Then
            FNsqrZ_X = 0
        Else
            FNsqrZ_X = Sqrt((Sqrt(X1 ^ 2 + Y1 ^ 2) + X1) / 2)
        End If
    End Function
    Function FNsqrZ_Y(ByRef X1 As Double, ByRef Y1 As Double) As Double
        If Abs(Y1) < 0.000000000000001 Then
            If X1 >= 0 Then
                FNsqrZ_Y = 0
            Else
                FNsqrZ_Y = Sqrt(-X1)
            End If
        Else
            FNsqrZ_Y = Y1 / Sqrt(2 * (Sqrt(X1 ^ 2 + Y1 ^ 2) + X1))
        End If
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

    ''' <summary>
    ''' Fills the outputs from six groups of 40 fields: scalar settings, then columns 0 and 1 of EH,
    ''' columns 0 and 1 of MH, and finally DH, so each array must accept indexes 1 to 40.
    ''' </summary>
    Sub get_data(ByRef Comment As String, ByRef L1 As Short, ByRef L2 As Short, ByRef N0 As Short, ByRef iDV As Short, ByRef iN1 As Short, ByRef iN2 As Short, ByRef iN3 As Short, _
                 ByRef FREH As Double, ByRef FY1 As Double, ByRef FY0 As Double, ByRef Xmax As Double, ByRef FX0 As Double, ByRef EH(,) As Double, ByRef MH(,) As Double, ByRef DH() As Double)

        Dim H(40) As String '読むデータは40
        Dim jjj As Short
        For jjj = 1 To 40
            Input(1, H(jjj))
        Next jjj
        '第１行
        Comment = H(1)

        '第２行
        L1 = Int(Val(H(3)) + 0.5)
        L1 = 1

        N0 = Val(H(4))
        If N0 < 2 Or N0 > 40 Then N0 = 2

        FREH = Val(H(5))
        If FREH <= 0 Then FREH = 10

        FY1 = Val(H(7))
        FY0 = Val(H(8))
        Xmax = Val(H(10))
        If Xmax = 0 Then Xmax = -0.001
        FX0 = Val(H(11))
        If FX0 = 0 Then FX0 = -0.3

        '第３行
        iDV = Val(H(14))
        If iDV < 1 Or iDV > 10 Then iDV = 4
        ' Adding 0.5 before Int rounds to nearest, e.g. -0.7 becomes -1; any result other than 1
        ' or -1 becomes -1.
        L2 = Int(Val(H(15)) + 0.5)
        If Not (L2 = 1 Or L2 = -1) Then L2 = -1
        iN1 = Val(H(16))
        ' With N0 = 2 this range is empty, so iN1 is always 2.
        If iN1 < 2 Or iN1 > N0 - 1 Then iN1 = 2
        iN2 = Val(H(17))
        If iN2 > N0 Then iN2 = N0
        iN3 = Val(H(18))
        ' Keeps N0 + (iN3 - 1)(iN2 - iN1 + 1) within 400; e.g. N0 = 10, iN1 = 2, iN2 = 5 gives a
        ' limit of 98.5, allowing iN3 up to 98.
        If iN3 < 1 Or iN3 > (400 - N0) / (iN2 - iN1 + 1) + 1 Then iN3 = 1

        '第４行
        For jjj = 1 To 40
            ' Reads the next record into H; the loop after this one takes its fields.
            Input(1, H(jjj))
        Next jjj

        '第５行
        For jjj = 1 To 40
            EH(jjj, 0) = Val(H(jjj))
        Next jjj

        '第６行
        For jjj = 1 To 40
            Input(1, H(jjj))
        Next jjj

        '第７行
        For jjj = 1 To 40
            EH(jjj, 1) = Val(H(jjj))
            ' Needs column 0 from the earlier loop; a pair read as 0, 0 becomes 1, 0.
            If EH(jjj, 0) = 0 And EH(jjj, 1) = 0 Then EH(jjj, 0) = 1
        Next jjj

        '第８行
        For jjj = 1 To 40
            Input(1, H(jjj))
        Next jjj

        '第９行
        For jjj = 1 To 40
            MH(jjj, 0) = Val(H(jjj))
        Next jjj

        '第１０行
        For jjj = 1 To 40
            Input(1, H(jjj))
        Next jjj

        '第１１行
        For jjj = 1 To 40
            MH(jjj, 1) = Val(H(jjj))
            If MH(jjj, 0) = 0 And MH(jjj, 1) = 0 Then MH(jjj, 0) = 1
        Next jjj

        '第１２行
        For jjj = 1 To 40
            Input(1, H(jjj))
        Next jjj

        '第１３行
        For jjj = 1 To 40
            DH(jjj) = Val(H(jjj))
        Next jjj

    End Sub

End Module

Public Class Form2Tests
    Private Const Quarter As Double = 3.7474   ' λ/4 in ε = 4 at 10 GHz, mm

    ''' <summary>
    ''' Presses 計算実行 and reads what Form2 then shows: Γ0 (from its a ± jb label), |Γ0|, phase,
    ''' dB, layer count and, when asked, |Γ| at the depths given in mm; then 戻る.
    ''' </summary>
    Private Shared Function Calculate(ByVal f As Global.MRef.Form1, ParamArray ByVal depthsMm As Double()) As Result
        f.Command31.PerformClick()
        Dim f2 = Global.MRef.My.MyProject.Forms.Form2
        Dim r As New Result With {.Shown = f2.Visible}
        If r.Shown Then
            Dim t = f2.Label5.Text.Split(" "c)
            r.Gamma0 = New Complex(Val(t(2)), If(t(3) = "-", -1, 1) * Val(t(4).Substring(1)))
            r.Texts = {f2.Label6.Text, f2.Label7.Text, f2.Label8.Text, f2.Label3.Text, f2.Label12.Text}
            r.Magnitudes = depthsMm.Select(Function(x)
                                               Dim gx, gy As Double
                                               f2.hansha(x / 1000, gx, gy)
                                               Return Math.Sqrt(gx * gx + gy * gy)
                                           End Function).ToArray()
            f2.Command1.PerformClick()
            r.BackOnForm1 = f.Visible AndAlso Not f2.Visible AndAlso Global.MRef.Module1.endflag
        End If
        Return r
    End Function

    Private Class Result
        Public Shown, BackOnForm1 As Boolean
        Public Gamma0 As Complex
        Public Texts As String()
        Public Magnitudes As Double()
    End Class

    <Fact>
    Public Sub Calculate_ShowsTheSurfaceReflectionOfAQuarterWaveLayerAndReturns()
        Dim r = Ui.Run(Function(f)
                           Setting.Layers(f, {1, 4, 1}, {0, Quarter, 0})
                           Return Calculate(f, 1, 3)
                       End Function)
        Assert.True(r.BackOnForm1)
        Assert.Equal(-0.6, r.Gamma0.Real, 4)
        Assert.Equal(0, r.Gamma0.Imaginary, 4)
        Assert.Equal({"|Γ0| = 0.6000", "-4.44 dB", "層数 =  3"}, {r.Texts(0), r.Texts(2), r.Texts(3)})
        Assert.Contains(r.Texts(1), {"位相 = 180.00 度", "位相 = -180.00 度"})
        Assert.All(r.Magnitudes, Sub(m) Assert.Equal(1 / 3, m, 4))
        ' A second 計算実行 after a change: a half-wave layer does not reflect.
        Dim again = Ui.Run(Function(f)
                               f.Text45(1).Text = Str(2 * Quarter)
                               Return Calculate(f)
                           End Function)
        Assert.Equal(0, again.Gamma0.Magnitude, 3)
    End Sub

    <Fact>
    Public Sub RepeatedPair_TransformsTheImpedanceOncePerPair()
        ' Quarter-wave pairs of ε = 4 and ε = 2.25 on air: Z = 0.5625^N, Γ0 = (Z - 1)/(Z + 1).
        For Each pairs In {1, 3}
            Dim n = pairs
            Dim r = Ui.Run(Function(f)
                               Setting.Layers(f, {1, 4, 2.25, 1}, {0, Quarter, 4.99654, 0})
                               f.Text17.Text = " 3"
                               f.Text18.Text = Str(n)
                               Return Calculate(f)
                           End Function)
            Dim z = Math.Pow(0.5625, n)
            Assert.Equal((z - 1) / (z + 1), r.Gamma0.Real, 3)
            Assert.Equal("層数 = " & Str(2 + 2 * n), r.Texts(3))
        Next
    End Sub

    <Fact>
    Public Sub Termination_FixedValueAtDepthD_OrAnEndlessLastLayer()
        ' X=D value 0.5 half way into the layer (λ/8): the rest is left out, Γ(0⁺) = -0.5j,
        ' Z = 0.3 - 0.4j and Γ0 = (-0.75 - 0.8j)/1.85.
        Dim inside = Ui.Run(Function(f)
                                Setting.Layers(f, {1, 4, 1}, {0, Quarter, 0})
                                f.Text30.Text = Str(Quarter / 2)
                                f.Text31.Text = ".5"
                                Return Calculate(f)
                            End Function)
        Assert.Equal(-0.75 / 1.85, inside.Gamma0.Real, 3)
        Assert.Equal(-0.8 / 1.85, inside.Gamma0.Imaginary, 3)
        ' D half a wavelength of air beyond the layer: Γ = 0.5 again at the layer's end.
        Dim beyond = Ui.Run(Function(f)
                                f.Text30.Text = Str(Quarter + 14.98962)
                                Return Calculate(f)
                            End Function)
        Assert.Equal(-11 / 13, beyond.Gamma0.Real, 3)
        ' Automatic X=D value with a fixed D of 1 mm: the whole structure still counts.
        Dim automatic = Ui.Run(Function(f)
                                   f.Command26.PerformClick()
                                   f.Text30.Text = "1"
                                   Return Calculate(f, 0.5)
                               End Function)
        Assert.Equal(-0.6, automatic.Gamma0.Real, 3)
        Assert.Equal(1 / 3, automatic.Magnitudes(0), 4)
        Assert.Equal("1.000 mm", automatic.Texts(4))
    End Sub

    <Fact>
    Public Sub LossyLayer_ReflectionFallsTowardsTheSurface()
        Dim r = Ui.Run(Function(f)
                           Setting.Layers(f, {1, 4, 1}, {0, 10, 0})
                           f.Text42(1).Text = "-1"
                           Return Calculate(f, 2, 8)
                       End Function)
        ' |Γ| falls by exp(-2 k0 n'' Δx) over 6 mm, n = √(4 - j).
        Dim k0 = 2 * Math.PI * 10000000000.0 / 299792458
        Dim expected = Math.Exp(-2 * k0 * Math.Abs(Complex.Sqrt(New Complex(4, -1)).Imaginary) * 0.006)
        Assert.Equal(expected, r.Magnitudes(0) / r.Magnitudes(1), 4)
    End Sub

    <Fact>
    Public Sub Calculate_CapsTheRepeatAndRefusesWhatItCannotCompute()
        Dim capped = Ui.Run(Function(f)
                                Setting.Layers(f, {1, 4, 2.25, 1}, {0, Quarter, 4.99654, 0})
                                f.Text17.Text = " 9"
                                f.Text18.Text = " 150"
                                Dim r = Calculate(f)
                                Return {f.Text17.Text, f.Text18.Text, CStr(r.Shown)}
                            End Function)
        Assert.Equal({" 3", "100", "True"}, capped)
        Dim before = Ui.Dialogs.Count
        ' A last layer that is not air, 41 layers, and a layer field left empty: each a message.
        Dim refused = Ui.Run(Function(f)
                                 Setting.Layers(f, {1, 4, 4}, {0, Quarter, 0})
                                 Dim shown = Calculate(f).Shown
                                 Setting.Layers(f, {1, 4, 1}, {0, Quarter, 0})
                                 f.Text4.Text = " 41"
                                 shown = shown OrElse Calculate(f).Shown
                                 Setting.Layers(f, {1, 4, 1}, {0, Quarter, 0})
                                 f.Text41(0).Text = ""
                                 Return shown OrElse Calculate(f).Shown OrElse Not f.Visible
                             End Function)
        Assert.False(refused)
        Assert.Equal(before + 3, Ui.Dialogs.Count)
    End Sub
End Class

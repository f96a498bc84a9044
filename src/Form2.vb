Option Strict Off
Option Explicit On
Partial Friend Class Form2
	Inherits System.Windows.Forms.Form

	' 層の並びの各層 (1 から NL): 波数 KX + jKY (1/m)、比波動インピーダンス ZX + jZY、
	' 右端の深さ RR (m) と、その直前の反射係数 GX + jGY
	Dim NL, NT As Short
	Dim KX(), KY(), ZX(), ZY(), RR(), GX(), GY() As Double

	''' <summary>
	''' Computes from REF-0.MRF each time the form is shown: the layer sequence with its repeated
	''' pairs, the reflection coefficient from depth D back to the surface, the numbers and the
	''' curve of |reflection coefficient| over the depth.
	''' </summary>
	Private Sub Form2_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.VisibleChanged
		Dim Comment As String
		Dim L1, L2, N0, iDV, iN1, iN2, iN3 As Short
		Dim FREH, FY1, FY0, Xmax, FX0 As Double
		Dim EH(40, 1), MH(40, 1), DH(40) As Double
		Dim SQ(400) As Short
		Dim i, j, n As Short
		Dim K0, Thick, D, TX, TY, BX, BY, ZRX, ZRY, G0 As Double
		If Not Me.Visible Then Exit Sub
		Comment = ""
		FileOpen(1, My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\REF-0.MRF", OpenMode.Input)
		Call get_data(Comment, L1, L2, N0, iDV, iN1, iN2, iN3, FREH, FY1, FY0, Xmax, FX0, EH, MH, DH)
		FileClose(1)

		'層の並び: 1～iN2、繰返部分 iN1～iN2 をさらに (iN3 - 1) 回、iN2+1～N0
		NL = 0
		For i = 1 To iN2
			NL = NL + 1
			SQ(NL) = i
		Next
		For n = 2 To iN3
			For i = iN1 To iN2
				NL = NL + 1
				SQ(NL) = i
			Next
		Next
		For i = iN2 + 1 To N0
			NL = NL + 1
			SQ(NL) = i
		Next

		ReDim KX(NL), KY(NL), ZX(NL), ZY(NL), RR(NL), GX(NL), GY(NL)
		K0 = 2 * Pai * FREH * 1000000000.0# / C0
		For j = 1 To NL
			i = SQ(j)
			'n = √(εμ)、η = √(μ/ε)
			TX = FNX(EH(i, 0), EH(i, 1), MH(i, 0), MH(i, 1))
			TY = FNY(EH(i, 0), EH(i, 1), MH(i, 0), MH(i, 1))
			KX(j) = K0 * FNsqrN_X(TX, TY)
			KY(j) = K0 * FNsqrN_Y(TX, TY)
			TX = FNF11X(MH(i, 0), MH(i, 1), EH(i, 0), EH(i, 1))
			TY = FNF11Y(MH(i, 0), MH(i, 1), EH(i, 0), EH(i, 1))
			ZX(j) = FNsqrZ_X(TX, TY)
			ZY(j) = FNsqrZ_Y(TX, TY)
		Next
		'第１層の右端が x = 0、間の層は DH (mm) の厚さ
		For j = 2 To NL - 1
			RR(j) = RR(j - 1) + DH(SQ(j)) / 1000
		Next
		Thick = RR(NL - 1)
		If Xmax > 0 Then
			D = Xmax
		ElseIf Thick > 0 Then
			D = Thick
		Else
			D = System.Math.Abs(Xmax)
		End If

		'終端: FX0 > 0 ならば深さ D の直前で FX0、自動ならば最後の層は無限に続き反射は 0
		If FX0 > 0 Then
			NT = 2
			Do While NT < NL And RR(NT) < D
				NT = NT + 1
			Loop
			RR(NT) = D
			GX(NT) = FX0
		Else
			NT = NL
			RR(NT) = Thick
			GX(NT) = 0
		End If
		GY(NT) = 0

		'境界で Z = η(1+Γ)/(1-Γ)、その左で Γ = (Z - η)/(Z + η)
		For j = NT - 1 To 1 Step -1
			Call hansha_in(j + 1, RR(j), BX, BY)
			TX = FNF11X(1 + BX, BY, 1 - BX, -BY)
			TY = FNF11Y(1 + BX, BY, 1 - BX, -BY)
			ZRX = FNX(ZX(j + 1), ZY(j + 1), TX, TY)
			ZRY = FNY(ZX(j + 1), ZY(j + 1), TX, TY)
			GX(j) = FNF11X(ZRX - ZX(j), ZRY - ZY(j), ZRX + ZX(j), ZRY + ZY(j))
			GY(j) = FNF11Y(ZRX - ZX(j), ZRY - ZY(j), ZRX + ZX(j), ZRY + ZY(j))
		Next

		Label1.Text = Comment
		Label2.Text = "周波数 = " & Str(FREH) & " GHz"
		Label3.Text = "層数 = " & Str(NL)
		Label4.Text = "全厚 = " & Format(Thick * 1000, "0.0000") & " mm"
		G0 = System.Math.Sqrt(GX(1) ^ 2 + GY(1) ^ 2)
		Label5.Text = "表面の反射係数 = " & Format(GX(1), "0.0000") & " " & FNsgn(GY(1)) & " j" & Format(System.Math.Abs(GY(1)), "0.0000")
		Label6.Text = "|Γ0| = " & Format(G0, "0.0000")
		Label7.Text = "位相 = " & Format(FNSHITA(GX(1), GY(1)) * 180 / Pai, "0.00") & " 度"
		Label8.Text = Format(20 * System.Math.Log10(G0), "0.00") & " dB"
		Label9.Text = Str(FY1)
		Label10.Text = Str(FY0)
		Label12.Text = Format(D * 1000, "0.000") & " mm"

		Call graph(D, FY0, FY1, 100 * iDV, L2)
	End Sub

	''' <summary>
	''' Reflection coefficient at depth X inside layer j: Γ(X) = Γ(RR(j)⁻)·exp(-2jk(RR(j) - X)).
	''' </summary>
	Private Sub hansha_in(ByVal j As Short, ByVal X As Double, ByRef RX As Double, ByRef RY As Double)
		Dim EA, EB, EX, EY As Double
		'-2jk(RR(j) - X) = EA + jEB
		EA = 2 * KY(j) * (RR(j) - X)
		EB = -2 * KX(j) * (RR(j) - X)
		EX = FNEXPX(EA, EB)
		EY = FNEXPY(EA, EB)
		RX = FNX(GX(j), GY(j), EX, EY)
		RY = FNY(GX(j), GY(j), EX, EY)
	End Sub

	''' <summary>
	''' Reflection coefficient at depth X (0 to D); at an interface, the value just right of it.
	''' </summary>
	Friend Sub hansha(ByVal X As Double, ByRef RX As Double, ByRef RY As Double)
		Dim j As Short
		j = 2
		Do While j < NT And RR(j) < X
			j = j + 1
		Loop
		Call hansha_in(j, X, RX, RY)
	End Sub

	''' <summary>
	''' Draws |Γ| at NS + 1 evenly spaced depths from 0 to D, FY0 at the bottom and FY1 at the top;
	''' L2 > 0 draws points, otherwise lines.
	''' </summary>
	Private Sub graph(ByVal D As Double, ByVal FY0 As Double, ByVal FY1 As Double, ByVal NS As Short, ByVal L2 As Short)
		Dim bmp As New System.Drawing.Bitmap(Picture1.ClientSize.Width, Picture1.ClientSize.Height)
		Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(bmp)
		Dim pts(NS) As System.Drawing.PointF
		Dim s As Short
		Dim X, RX, RY As Double
		g.Clear(System.Drawing.Color.White)
		For s = 0 To NS
			X = D * s / NS
			Call hansha(X, RX, RY)
			pts(s) = New System.Drawing.PointF((bmp.Width - 1) * s / NS, (bmp.Height - 1) * (FY1 - System.Math.Sqrt(RX ^ 2 + RY ^ 2)) / (FY1 - FY0))
		Next
		If L2 > 0 Then
			For s = 0 To NS
				g.FillRectangle(System.Drawing.Brushes.Blue, pts(s).X - 1, pts(s).Y - 1, 2, 2)
			Next
		Else
			g.DrawLines(System.Drawing.Pens.Blue, pts)
		End If
		g.Dispose()
		Picture1.Image = bmp
	End Sub

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Hide()
		endflag = True
		Form1.Show()
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		End
	End Sub

	Private Sub Form2_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		End
	End Sub
End Class

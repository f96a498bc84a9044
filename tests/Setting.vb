''' <summary>
''' Puts a structure into Form1's fields: layer i (1-based) has permittivity eps(i-1) (real part),
''' permeability 1 and thickness mm(i-1); no repeat, depth and X=D value automatic.
''' </summary>
Friend Module Setting
    Friend Sub Layers(ByVal f As Global.MRef.Form1, ByVal eps As Double(), ByVal mm As Double())
        f.Text1.Text = "Test"
        f.Text4.Text = Str(eps.Length)
        f.Text5.Text = " 10"
        f.Text7.Text = " 1"
        f.Text8.Text = " 0"
        f.Text10.Text = "-.001"
        f.Text11.Text = "-.1"
        f.Text14.Text = " 4"
        f.Text15.Text = "-1"
        f.Text16.Text = " 2"
        f.Text17.Text = " 2"
        f.Text18.Text = " 1"
        For i As Short = 0 To 39
            f.Text41(i).Text = Str(If(i < eps.Length, eps(i), 1))
            f.Text42(i).Text = " 0"
            f.Text43(i).Text = " 1"
            f.Text44(i).Text = " 0"
            f.Text45(i).Text = Str(If(i < mm.Length, mm(i), 0))
        Next
    End Sub

    ''' <summary>Presses a button of Form1 by its name.</summary>
    Friend Sub Press(ByVal f As Global.MRef.Form1, ByVal name As String)
        CType(CallByName(f, name, CallType.Get), Button).PerformClick()
    End Sub

    ''' <summary>Raises a protected On... event method, as a click or a mouse press does.</summary>
    Friend Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub
End Module

Public Class Form1Tests
    <Fact>
    Public Sub SaveThenLoad_BringsBackTheSetting()
        For i = 1 To 9
            Dim n = i
            Dim shown = Ui.Run(Function(f)
                                   Setting.Layers(f, {1, 2.5, 1}, {0, 1.5, 0})
                                   f.Text1.Text = "Test" & n
                                   f.Text5.Text = " 5"
                                   Setting.Press(f, "Command" & (10 + n))
                                   Setting.Layers(f, {1, 1}, {0, 0})
                                   Setting.Press(f, "Command" & n)
                                   Return New String() {f.Text1.Text, f.Text4.Text, f.Text5.Text, f.Text41(1).Text, f.Text45(1).Text, f.Label100.Text}
                               End Function)
            Assert.Equal({"Test" & n, " 3", " 5", " 2.5", " 1.5", "REF-" & n}, shown)
        Next
        ' A preset that cannot be written, here a folder in its place: a message, and no name.
        Dim blocked = IO.Path.Combine(Ui.Education, "REF-9.MRF")
        IO.File.Delete(blocked)
        IO.Directory.CreateDirectory(blocked)
        Dim before = Ui.Dialogs.Count
        Dim label = Ui.Run(Function(f)
                               f.Label100.Text = "before"
                               Setting.Press(f, "Command19")
                               Return f.Label100.Text
                           End Function)
        IO.Directory.Delete(blocked)
        Assert.Equal("before", label)
        Assert.Equal(": エラー OK", Ui.Dialogs.Skip(before).Single())
    End Sub

    <Fact>
    Public Sub FieldHelpers_ToggleAndKeepTheirRules()
        Dim shown = Ui.Run(Function(f)
                               Dim seen As New List(Of String)
                               f.Text30.Text = "5"
                               seen.Add(f.Text10.Text)
                               f.Command25.PerformClick()
                               seen.Add(f.Text10.Text & "|" & f.Text30.Text)
                               Setting.Raise(f.Label12, "OnClick", EventArgs.Empty)
                               seen.Add(f.Text10.Text & "|" & f.Text30.Text)
                               f.Text31.Text = ".25"
                               Setting.Raise(f.Label13, "OnClick", EventArgs.Empty)
                               f.Command26.PerformClick()
                               seen.Add(f.Text11.Text & "|" & f.Text31.Text)
                               f.Text15.Text = "-1"
                               f.Command29.PerformClick()
                               seen.Add(f.Label35.Text)
                               Setting.Raise(f.Label19, "OnClick", EventArgs.Empty)
                               seen.Add(f.Label35.Text)
                               f.Text14.Text = "12"
                               seen.Add(f.Text14.Text)
                               Setting.Raise(f.Text43(7), "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
                               seen.Add(CStr(Enumerable.Range(0, 40).All(Function(i) f.Text43(CShort(i)).SelectionLength = f.Text43(CShort(i)).Text.Length)))
                               Return seen.ToArray()
                           End Function)
        Assert.Equal({" .005", "-.005|(自動) ", " .005| 5", " .25| .25", "点で表示", "線で結ぶ", "5", "True"}, shown)
    End Sub
End Class

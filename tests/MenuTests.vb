Public Class MenuTests
    <Fact>
    Public Sub Version_ShowsForm3WithTheAssemblyVersion()
        Ui.Run(Sub(f) f.MRefVer.PerformClick())
        Assert.Equal("Form3: M REF. ＯＫ バージョン " & GetType(Global.MRef.Form3).Assembly.GetName().Version.ToString() & " M REF.",
                     Ui.Dialogs.Last())
    End Sub

    <Fact>
    Public Sub Usage_HandsTheHelpPageToXdgOpen()
        Dim fake = IO.Path.Combine(IO.Path.GetTempPath(), "mref-xdg-" & Guid.NewGuid().ToString("N"))
        Dim record = IO.Path.Combine(fake, "opened")
        IO.Directory.CreateDirectory(fake)
        IO.File.WriteAllText(IO.Path.Combine(fake, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & record & """" & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(fake, "xdg-open")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", fake & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.CurrentDirectory = Ui.Bin
        Ui.Run(Sub(f) f.MRefWay.PerformClick())
        For i = 1 To 100
            If IO.File.Exists(record) AndAlso IO.File.ReadAllText(record).EndsWith(vbLf) Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Dim page = IO.File.ReadAllText(record).TrimEnd()
        Assert.Equal(IO.Path.Combine(Ui.Bin, "MRefhlp", "gamen2.htm"), page)
        Assert.Contains("使用法", IO.File.ReadAllText(page))
    End Sub

    <Fact>
    Public Sub FileDialogs_CancelChangesNothing()
        Dim files = IO.Directory.GetFiles(Ui.Education).Select(Function(n) n & IO.File.GetLastWriteTimeUtc(n).Ticks).ToArray()
        Dim before = Ui.Dialogs.Count
        Dim shown = Ui.Run(Function(f)
                               Setting.Layers(f, {1, 4, 1}, {0, 2, 0})
                               f.Label100.Text = "before"
                               f.MRefRead.PerformClick()
                               f.MRefWrite.PerformClick()
                               Return f.Text1.Text & " " & f.Text41(1).Text & " " & f.Label100.Text
                           End Function)
        Assert.Equal("Test  4 before", shown)
        Assert.Equal(before + 2, Ui.Dialogs.Count)
        Assert.Equal(files, IO.Directory.GetFiles(Ui.Education).Select(Function(n) n & IO.File.GetLastWriteTimeUtc(n).Ticks))
    End Sub
End Class

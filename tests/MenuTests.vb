''' <summary>
''' Drives the menu items of MRef's settings screen through Ui.Run on the program's own thread, then
''' checks what each leaves behind: the dialog texts Ui records as it closes them, the files in the
''' Education folder and the form's fields. A file dialog is answered by setting Ui.Answer before
''' the click; one that shows with Answer empty is recorded and closed instead. All tests share one
''' running program, so dialog counts are taken relative to a count read beforehand.
''' </summary>
Public Class MenuTests
    <Fact>
    Public Sub Version_ShowsForm3WithTheAssemblyVersion()
        Ui.Run(Sub(f) f.MRefVer.PerformClick())
        ' Ui records a dialog as its name, its caption, then each control's text, joined by
        ' spaces; the version is read from the program's assembly, so the check follows whatever
        ' version it carries.
        Assert.Equal("Form3: M REF. ＯＫ バージョン " & GetType(Global.MRef.Form3).Assembly.GetName().Version.ToString() & " M REF.",
                     Ui.Dialogs.Last())
    End Sub

    <Fact>
    Public Sub Usage_HandsTheHelpPageToXdgOpen()
        Dim fake = IO.Path.Combine(IO.Path.GetTempPath(), "mref-xdg-" & Guid.NewGuid().ToString("N"))
        Dim record = IO.Path.Combine(fake, "opened")
        IO.Directory.CreateDirectory(fake)
        ' The script writes its first argument and a newline into the file 'opened'.
        IO.File.WriteAllText(IO.Path.Combine(fake, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & record & """" & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(fake, "xdg-open")).WaitForExit()
        ' Putting the folder first on PATH makes this script the xdg-open that is found.
        Environment.SetEnvironmentVariable("PATH", fake & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.CurrentDirectory = Ui.Bin
        Ui.Run(Sub(f) f.MRefWay.PerformClick())
        ' The script runs in its own process, so the test polls up to 100 times at 50 ms, about
        ' five seconds, until the record ends with the newline that echo writes.
        For i = 1 To 100
            If IO.File.Exists(record) AndAlso IO.File.ReadAllText(record).EndsWith(vbLf) Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Dim page = IO.File.ReadAllText(record).TrimEnd()
        Assert.Equal(IO.Path.Combine(Ui.Bin, "MRefhlp", "gamen2.htm"), page)
        ' Reading the page also shows that the handed path names an existing help file.
        Assert.Contains("使用法", IO.File.ReadAllText(page))
    End Sub

    <Fact>
    Public Sub FileDialogs_CancelChangesNothing()
        ' Saved through the dialog first, so that a cancel has a name from last time to reuse.
        Ui.Run(Sub(f)
                   ' Gives three layers with permittivities 1, 4, 1 and thicknesses 0, 2, 0.
                   Setting.Layers(f, {1, 4, 1}, {0, 2, 0})
                   Ui.Answer = IO.Path.Combine(Ui.Education, "Saved.MRF")
                   f.MRefWrite.PerformClick()
               End Sub)
        ' Each file's name plus its content, compared after the clicks to show nothing was
        ' written.
        Dim files = IO.Directory.GetFiles(Ui.Education).Select(Function(n) n & IO.File.ReadAllText(n)).ToArray()
        Dim before = Ui.Dialogs.Count
        ' With Answer empty, the open and save dialogs are both recorded and closed, adding two
        ' entries.
        Dim shown = Ui.Run(Function(f)
                               f.Text41(1).Text = " 5"
                               f.Label100.Text = "before"
                               f.MRefRead.PerformClick()
                               f.MRefWrite.PerformClick()
                               Return f.Text1.Text & " " & f.Text41(1).Text & " " & f.Label100.Text
                           End Function)
        ' The result is Text1's title from Layers, a separating space, then " 5" with its own
        ' leading space.
        Assert.Equal("Test  5 before", shown)
        Assert.Equal(before + 2, Ui.Dialogs.Count)
        Assert.Equal(files, IO.Directory.GetFiles(Ui.Education).Select(Function(n) n & IO.File.ReadAllText(n)))
    End Sub

    <Fact>
    Public Sub FileDialogs_ReportAFileThatCannotBeReadOrWritten()
        ' Holds only REF-0.MRF's first line, so it cannot be read through.
        Dim cut = IO.Path.Combine(Ui.Education, "Cut.MRF")
        IO.File.WriteAllText(cut, IO.File.ReadLines(IO.Path.Combine(Ui.Education, "REF-0.MRF")).First())
        Dim missing = IO.Path.Combine(Ui.Education, "missing")
        ' Should saving retry until it goes through, the folder that it needs comes later.
        Dim later = Threading.Tasks.Task.Delay(3000).ContinueWith(Sub(t) IO.Directory.CreateDirectory(missing))
        Dim before = Ui.Dialogs.Count
        Dim shown = Ui.Run(Function(f)
                               f.Label100.Text = "before"
                               Ui.Answer = cut
                               f.MRefRead.PerformClick()
                               Ui.Answer = IO.Path.Combine(missing, "New.MRF")
                               f.MRefWrite.PerformClick()
                               Return f.Label100.Text
                           End Function)
        Assert.Equal("before", shown)
        ' Each failure shows a box with no name, whose caption and single button are recorded,
        ' read first, then write.
        Assert.Equal({": エラー OK", ": エラー OK"}, Ui.Dialogs.Skip(before))
        ' New.MRF is still absent after the folder appears, so the save was not retried.
        later.Wait()
        Assert.False(IO.File.Exists(IO.Path.Combine(missing, "New.MRF")))
    End Sub
End Class

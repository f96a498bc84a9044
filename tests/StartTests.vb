''' <summary>
''' Checks start-up: Form4 is the first dialog, then Form1 shows REF-0.MRF's title, layer count and
''' second layer's values.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub Start_ReadsRef0IntoTheSettingsScreenAfterTheOpeningDialog()
        Assert.True(Ui.Run(Function(f) f.Visible))
        Assert.Equal("Form4", Ui.Dialogs(0).Split(":"c)(0))
        Assert.Equal({"空気 / 誘電体 ε=4 (3.7474 mm) / 空気", " 3", " 10", " 4", " 3.7474"},
                     {"Text1", "Text4", "Text5", "_Text41_1", "_Text45_1"}.Select(Function(n) Ui.AtStart(n)))
    End Sub
End Class

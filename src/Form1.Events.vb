' Loads, shows and saves data files with the .MRF extension. The handlers take a file from the
' Education folder under My Documents, either by a fixed name or through a dialog. Each load opens
' the file as number 1, passes a set of fresh locals to get_data and then to hyouji_moji, closes
' the file, and puts the name without its extension in Label100. Label clicks flip the sign of a
' value in a text box, where the sign works as a switch: automatic versus a set value, or points
' versus lines. The TextChanged handlers copy positive entries back into those boxes. Form1_Load
' sets endflag, which makes closing this form end the program.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the fixed file REF-4.MRF; Command5 to Command9 repeat these steps word for word for
    ''' REF-5 to REF-9.
    ''' </summary>
    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        ' With Resume Next, a missing file or bad data skips the failing step, and the check at
        ' the end reports the error.
        On Error Resume Next
        Err.Clear()

        ' DH, EH and MH run from index 0 to 40, and EH and MH have two columns, 0 and 1. They and
        ' the other locals are new on each click, so values from an earlier load cannot carry over
        ' into this one.
        Dim DH(40) As Double
        Dim fnam As String
        Dim fn1 As String
        Dim EH(40, 1), MH(40, 1) As Double
        Dim FX0, FREH, FY1, FY0 As Double
        Dim iDV, L2, L1, N0 As Short
        Dim Comment As String
        Dim iN1, iN2, iN3 As Short
        Dim Xmax As Double
        Dim errmess As String

        Comment = ""
        fnam = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Education" & "\" & "REF-4.MRF"
        ' File number 1 stays open across get_data and hyouji_moji and is closed only after both
        ' have run.
        FileOpen(1, fnam, OpenMode.Input)
        ' get_data is called with every local, and hyouji_moji then gets the same variables, so
        ' the display sees whatever get_data left in them.
        Call get_data(Comment, L1, L2, N0, iDV, iN1, iN2, iN3, FREH, FY1, FY0, Xmax, FX0, EH, MH, DH)

        Call hyouji_moji(Comment, L1, L2, N0, FREH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, EH, MH, DH)
        FileClose(1)
        fn1 = System.IO.Path.GetFileName(fnam)
        ' Removes the last four characters, the ".MRF" extension: "REF-4.MRF" has 9 characters and
        ' leaves "REF-4". This runs even when an error has occurred, unlike in MRefRead_Click.
        Label100.Text = VB.Left(fn1, Len(fn1) - 4)
        ' Under Resume Next, Err keeps the most recent error raised in this handler, so only the
        ' last failure is reported.
        If Err.Number <> 0 Then
            ' The message reads, in Japanese, that error number N from Err.Source occurred,
            ' followed by the description on a new line.
            errmess = "エラー番号 " + Str(Err.Number) + Err.Source + " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(errmess, , "エラー")
        End If
    End Sub
    ''' <summary>
    ''' Same steps as Command4_Click, applied to REF-5.MRF.
    ''' </summary>
    Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
        On Error Resume Next
        Err.Clear()

        Dim DH(40) As Double
        Dim fnam As String
        Dim fn1 As String
        Dim EH(40, 1), MH(40, 1) As Double
        Dim FX0, FREH, FY1, FY0 As Double
        Dim iDV, L2, L1, N0 As Short
        Dim Comment As String
        Dim iN1, iN2, iN3 As Short
        Dim Xmax As Double
        Dim errmess As String

        Comment = ""
        fnam = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Education" & "\" & "REF-5.MRF"
        FileOpen(1, fnam, OpenMode.Input)
        Call get_data(Comment, L1, L2, N0, iDV, iN1, iN2, iN3, FREH, FY1, FY0, Xmax, FX0, EH, MH, DH)
        Call hyouji_moji(Comment, L1, L2, N0, FREH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, EH, MH, DH)
        FileClose(1)
        fn1 = System.IO.Path.GetFileName(fnam)
        Label100.Text = VB.Left(fn1, Len(fn1) - 4)
        If Err.Number <> 0 Then
            errmess = "エラー番号 " + Str(Err.Number) + Err.Source + " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(errmess, , "エラー")
        End If
    End Sub
    ''' <summary>
    ''' Same steps as Command4_Click, applied to REF-6.MRF.
    ''' </summary>
    Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
        On Error Resume Next
        Err.Clear()

        Dim DH(40) As Double
        Dim fnam As String
        Dim fn1 As String
        Dim EH(40, 1), MH(40, 1) As Double
        Dim FX0, FREH, FY1, FY0 As Double
        Dim iDV, L2, L1, N0 As Short
        Dim Comment As String
        Dim iN1, iN2, iN3 As Short
        Dim Xmax As Double
        Dim errmess As String

        Comment = ""
        fnam = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Education" & "\" & "REF-6.MRF"
        FileOpen(1, fnam, OpenMode.Input)
        Call get_data(Comment, L1, L2, N0, iDV, iN1, iN2, iN3, FREH, FY1, FY0, Xmax, FX0, EH, MH, DH)

        Call hyouji_moji(Comment, L1, L2, N0, FREH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, EH, MH, DH)
        FileClose(1)
        fn1 = System.IO.Path.GetFileName(fnam)
        Label100.Text = VB.Left(fn1, Len(fn1) - 4)
        If Err.Number <> 0 Then
            errmess = "エラー番号 " + Str(Err.Number) + Err.Source + " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(errmess, , "エラー")
        End If
    End Sub
    ''' <summary>
    ''' Same steps as Command4_Click, applied to REF-7.MRF.
    ''' </summary>
    Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
        On Error Resume Next
        Err.Clear()

        Dim DH(40) As Double
        Dim fnam As String
        Dim fn1 As String
        Dim EH(40, 1), MH(40, 1) As Double
        Dim FX0, FREH, FY1, FY0 As Double
        Dim iDV, L2, L1, N0 As Short
        Dim Comment As String
        Dim iN1, iN2, iN3 As Short
        Dim Xmax As Double
        Dim errmess As String

        Comment = ""
        fnam = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Education" & "\" & "REF-7.MRF"
        FileOpen(1, fnam, OpenMode.Input)
        Call get_data(Comment, L1, L2, N0, iDV, iN1, iN2, iN3, FREH, FY1, FY0, Xmax, FX0, EH, MH, DH)

        Call hyouji_moji(Comment, L1, L2, N0, FREH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, EH, MH, DH)
        FileClose(1)
        fn1 = System.IO.Path.GetFileName(fnam)
        Label100.Text = VB.Left(fn1, Len(fn1) - 4)
        If Err.Number <> 0 Then
            errmess = "エラー番号 " + Str(Err.Number) + Err.Source + " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(errmess, , "エラー")
        End If
    End Sub
    ''' <summary>
    ''' Same steps as Command4_Click, applied to REF-8.MRF.
    ''' </summary>
    Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command8.Click
        On Error Resume Next
        Err.Clear()

        Dim DH(40) As Double
        Dim fnam As String
        Dim fn1 As String
        Dim EH(40, 1), MH(40, 1) As Double
        Dim FX0, FREH, FY1, FY0 As Double
        Dim iDV, L2, L1, N0 As Short
        Dim Comment As String
        Dim iN1, iN2, iN3 As Short
        Dim Xmax As Double
        Dim errmess As String

        Comment = ""
        fnam = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Education" & "\" & "REF-8.MRF"
        FileOpen(1, fnam, OpenMode.Input)
        Call get_data(Comment, L1, L2, N0, iDV, iN1, iN2, iN3, FREH, FY1, FY0, Xmax, FX0, EH, MH, DH)

        Call hyouji_moji(Comment, L1, L2, N0, FREH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, EH, MH, DH)
        FileClose(1)
        fn1 = System.IO.Path.GetFileName(fnam)
        Label100.Text = VB.Left(fn1, Len(fn1) - 4)
        If Err.Number <> 0 Then
            errmess = "エラー番号 " + Str(Err.Number) + Err.Source + " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(errmess, , "エラー")
        End If
    End Sub
    ''' <summary>
    ''' Same steps as Command4_Click, applied to REF-9.MRF.
    ''' </summary>
    Private Sub Command9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
        On Error Resume Next
        Err.Clear()

        Dim DH(40) As Double
        Dim fnam As String
        Dim fn1 As String
        Dim EH(40, 1), MH(40, 1) As Double
        Dim FX0, FREH, FY1, FY0 As Double
        Dim iDV, L2, L1, N0 As Short
        Dim Comment As String
        Dim iN1, iN2, iN3 As Short
        Dim Xmax As Double
        Dim errmess As String

        Comment = ""
        fnam = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Education" & "\" & "REF-9.MRF"
        FileOpen(1, fnam, OpenMode.Input)
        Call get_data(Comment, L1, L2, N0, iDV, iN1, iN2, iN3, FREH, FY1, FY0, Xmax, FX0, EH, MH, DH)

        Call hyouji_moji(Comment, L1, L2, N0, FREH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, EH, MH, DH)
        FileClose(1)
        fn1 = System.IO.Path.GetFileName(fnam)
        Label100.Text = VB.Left(fn1, Len(fn1) - 4)
        If Err.Number <> 0 Then
            errmess = "エラー番号 " + Str(Err.Number) + Err.Source + " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(errmess, , "エラー")
        End If
    End Sub
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Form1_FormClosed ends the program only while this flag is True.
        endflag = True

        ' Centres the form on the primary screen, e.g. screen 1920 wide and form 800 wide gives
        ' X = 560. Width and height of 0 are ignored because only X and Y are specified.
        SetBounds(CInt((Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2), CInt((Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2), 0, 0, BoundsSpecified.X Or BoundsSpecified.Y)
        ' Error trapping starts only after the form is positioned, so a failure in SetBounds is
        ' not caught by this handler.
        On Error Resume Next
        Err.Clear()

        Dim DH(40) As Double
        Dim fnam As String
        Dim EH(40, 1), MH(40, 1) As Double
        Dim FX0, FREH, FY1, FY0 As Double
        Dim iDV, L2, L1, N0 As Short
        Dim Comment As String
        Dim iN1 As Short
        Dim iN2, iN3 As Short
        Dim Xmax As Double
        Dim errmess As String

        ' The same value is passed for both arguments of color_change.
        Call color_change(&H8000000F, &H8000000F)

        Comment = ""
        ' REF-0.MRF is loaded at start-up. Unlike the Command handlers, this one leaves Label100
        ' unchanged.
        fnam = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Education" & "\" & "REF-0.MRF"
        FileOpen(1, fnam, OpenMode.Input)
        Call get_data(Comment, L1, L2, N0, iDV, iN1, iN2, iN3, FREH, FY1, FY0, Xmax, FX0, EH, MH, DH)

        Call hyouji_moji(Comment, L1, L2, N0, FREH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, EH, MH, DH)
        FileClose(1)
        If Err.Number <> 0 Then
            errmess = "エラー番号 " + Str(Err.Number) + Err.Source + " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(errmess, , "エラー")
        End If
        ' Builds a new ApplicationContext whose main form is a second Form1 instance, with
        ' f_Closed attached to its FormClosed event. That instance is never shown here, so its own
        ' Load does not run at this point.
        mainApplicationContext = New ApplicationContext()
        Dim f As Form1 = New Form1()
        AddHandler f.FormClosed, AddressOf f_Closed
        mainApplicationContext.MainForm = f
        ' Form4 is shown modally while this Load event is still running, so Form1 appears only
        ' after Form4 is closed. Errors from these lines fall after the check above and are never
        ' reported.
        Form4.ShowDialog()

    End Sub
    Private Sub Form1_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize

    End Sub

    ''' <summary>
    ''' End stops the process at once, so other forms get no further closing events.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If endflag = True Then
            End
        End If

    End Sub

    Private Sub Label12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label12.Click
        Dim Xmax As Double
        Xmax = Val(Text10.text)
        Xmax = Xmax * -1
        Text10.text = Str(Xmax)
        ' A negative Text10 means the automatic setting. For example, " .5" becomes "-.5" and
        ' shows "(自動) ", while "-.5" becomes " .5" and shows " 500" in Text30.
        If Xmax < 0 Then

            Text30.Text = "(自動) "

        Else

            ' Shown in mm, as Command25 shows it; assigning Text30 raises Text30_TextChanged, which
            ' writes Text30 / 1000 back into Text10 when positive. Zero stays zero and shows " 0".
            Text30.Text = Str(Math.Abs(Xmax) * 1000)

        End If

    End Sub
    ''' <summary>
    ''' Works like Label12_Click, but for Text11 and Text31, and without the mm scaling.
    ''' </summary>
    Private Sub Label13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label13.Click
        Dim FX0 As Double
        FX0 = Val(Text11.text)
        FX0 = FX0 * -1
        Text11.text = Str(FX0)
        If FX0 < 0 Then

            Text31.Text = "(自動) "

        Else

            ' Text31 shows the same number as Text11, for example " 3". Text31_TextChanged then
            ' copies that text straight back into Text11.
            Text31.Text = Str(Math.Abs(FX0))

        End If

    End Sub

    Private Sub Label19_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label19.Click
        Dim L2 As Short
        ' Val returns a Double, which Option Strict Off narrows to Short by rounding. For example,
        ' "2.6" becomes 3, and then -3 after negating.
        L2 = Val(Text15.text)
        L2 = L2 * -1

        Text15.Text = Str(L2)
        ' A positive value shows "点で表示" (plot as points); zero or a negative value shows "線で結ぶ"
        ' (join with lines). Because zero stays zero when negated, a 0 always stays on lines.
        If L2 > 0 Then

            Label35.text = "点で表示"

        Else

            Label35.Text = "線で結ぶ"

        End If
    End Sub

    ''' <summary>
    ''' End ends the program here without checking endflag.
    ''' </summary>
    Public Sub MRefEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MRefEnd.Click
        End
    End Sub

    Public Sub MRefRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MRefRead.Click
        On Error Resume Next
        Err.Clear()

        Dim DH(40) As Double
        Dim EH(40, 1), MH(40, 1) As Double
        Dim FX0, FREH, FY1, FY0 As Double
        Dim iDV, L2, L1, N0 As Short
        Dim Comment As String
        Dim iN1, iN2, iN3 As Short
        Dim Xmax As Double
        Dim errmess As String
        Dim fnam As String
        Dim fn1 As String

        Comment = ""

        ' The dialog opens in the same Education folder that the Command buttons read from, and
        ' lists only .MRF files.
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Education"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "MRef File(*.MRF)|*.MRF"

        ' The dialog's result is ignored. A cancel is detected through FileName, which was cleared
        ' above and so stays "".
        OpenFileDialog1.ShowDialog()

        fnam = OpenFileDialog1.FileName

        If fnam = "" Then
            Exit Sub
        End If
        ' From here on the steps match Command4_Click, but the path is the one chosen in the
        ' dialog.
        FileOpen(1, fnam, OpenMode.Input)

        Call get_data(Comment, L1, L2, N0, iDV, iN1, iN2, iN3, FREH, FY1, FY0, Xmax, FX0, EH, MH, DH)
        Call hyouji_moji(Comment, L1, L2, N0, FREH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, EH, MH, DH)
        FileClose(1)
        ' On an error the handler leaves before Label100 is set, so the label keeps the name of
        ' the file loaded before.
        If Err.Number <> 0 Then
            errmess = "エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " + vbCr & Err.Description
            MsgBox(errmess, , "エラー")
            Exit Sub
        End If
        fn1 = System.IO.Path.GetFileName(fnam)
        Label100.Text = VB.Left(fn1, Len(fn1) - 4)
    End Sub
    Public Sub MRefVer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MRefVer.Click
        ' Form3 is shown modally, so input to this form is blocked until it closes.
        Form3.ShowDialog()

    End Sub
    Public Sub MRefWay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MRefWay.Click

        ' ShellExecute is declared here to take the window handle as an Integer, so the IntPtr is
        ' narrowed with ToInt32. The help page path is built from the current directory at click
        ' time, which may differ from the program folder.
        ShellExecute(Me.Handle.ToInt32(), vbNullString, CurDir() + "\MRefhlp\gamen2.htm", vbNullString, "\", SW_SHOWNORMAL)

    End Sub

    Public Sub MRefWrite_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MRefWrite.Click
        ' Any error, including one inside put_data, jumps to write_error2, which closes file
        ' number 1 and reports the error.
        On Error GoTo write_error2
        Dim fn1 As String
        Dim fnam As String
        SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Education"
        SaveFileDialog1.Filter = "MRef File(*.MRF)|*.MRF"
        SaveFileDialog1.CreatePrompt = False
        ' Cleared before showing, as in MRefRead_Click, so that a cancel does not keep the name
        ' chosen last time.
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.ShowDialog()

        ' A cancel leaves FileName as "", which ends the handler without writing anything.
        fnam = SaveFileDialog1.FileName

        If fnam = "" Then
            Exit Sub
        End If

        ' put_data receives the full chosen path. No file is opened in this handler, yet the error
        ' path closes file number 1.
        Call put_data(fnam)
        fn1 = System.IO.Path.GetFileName(fnam)
        ' Strips the four-character extension the same way the load handlers do, so a saved
        ' "A.MRF" shows as "A".
        Label100.Text = VB.Left(fn1, Len(fn1) - 4)

        Exit Sub
write_error2:
        ' Frees file number 1 and reports the failure; the file name is not shown.
        FileClose(1)
        MsgBox("エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description, , "エラー")

    End Sub

    ''' <summary>
    ''' Same logic as Label19_Click, so clicking either label flips the sign of Text15 and updates
    ''' this label.
    ''' </summary>
    Private Sub Label35_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label35.Click
        Dim L2 As Short
        L2 = Val(Text15.text)
        L2 = L2 * -1

        Text15.Text = Str(L2)
        If L2 > 0 Then

            Label35.text = "点で表示"

        Else

            Label35.Text = "線で結ぶ"

        End If
    End Sub
    Private Sub Text14_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text14.TextChanged

        ' Any value outside 1 to 10 is replaced by "5". For example, "12" and an empty box (Val
        ' gives 0) both become "5", so clearing the box to retype it resets it at once. Setting
        ' the text raises this event again, but "5" is in range, so it does not repeat.
        If Val(Text14.Text) > 10 Or Val(Text14.Text) < 1 Then
            Text14.Text = "5"
        End If

    End Sub
    Private Sub Text14_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text14.MouseDown
        ' Selecting all the text on a mouse press lets a click replace the whole value by typing.
        ' The same holds for the other MouseDown handlers below.
        Text14.SelectAll()
    End Sub
    Private Sub Text16_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text16.MouseDown
        Text16.SelectAll()
    End Sub
    Private Sub Text17_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text17.MouseDown
        Text17.SelectAll()
    End Sub
    Private Sub Text18_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text18.MouseDown
        Text18.SelectAll()
    End Sub

    Private Sub Text30_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text30.TextChanged
        If Val(Text30.Text) > 0 Then
            ' Text30 holds the depth in mm, 1000 times Text10: typing 500 stores " .5" in Text10.
            ' Non-positive text such as "(自動) " has Val 0 and leaves Text10 with its negative flag.
            Text10.Text = Str(Val(Text30.Text) / 1000)
        End If

    End Sub
    Private Sub Text30_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text30.MouseDown
        Text30.SelectAll()
    End Sub

    Private Sub Text31_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text31.TextChanged

        ' Unlike Text30_TextChanged, this copies the text without scaling. Text such as "(自動) "
        ' has a Val of 0, so Text11 keeps its negative value.
        If Val(Text31.Text) > 0 Then
            Text11.Text = Text31.Text
        End If

    End Sub
    Private Sub Text31_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text31.MouseDown
        Text31.SelectAll()
    End Sub
    Private Sub Text4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text4.MouseDown
        Text4.SelectAll()
    End Sub
    Private Sub Text41_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text41.MouseDown
        Dim ii As Short
        ' Text41 is indexed 0 to 39 here. A press on any one of these boxes selects the text in
        ' all 40 of them, with the loop running ii from 1 to 40 and using ii - 1.
        For ii = 1 To 40
            Text41(ii - 1).SelectAll()
        Next
    End Sub
    Private Sub Text42_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text42.MouseDown
        Dim ii As Short
        ' Text42 works the same way: all 40 boxes, indexes 0 to 39, have their text selected.
        For ii = 1 To 40
            Text42(ii - 1).SelectAll()
        Next
    End Sub

    Private Sub Text43_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text43.MouseDown
        Dim ii As Short
        ' Text43 works the same way: all 40 boxes, indexes 0 to 39.
        For ii = 1 To 40
            Text43(ii - 1).SelectAll()
        Next
    End Sub
    Private Sub Text44_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text44.MouseDown
        Dim ii As Short
        ' Text44 works the same way: all 40 boxes, indexes 0 to 39.
        For ii = 1 To 40
            Text44(ii - 1).SelectAll()
        Next
    End Sub
    Private Sub Text45_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text45.MouseDown
        Dim ii As Short
        ' Text45 works the same way: all 40 boxes, indexes 0 to 39.
        For ii = 1 To 40
            Text45(ii - 1).SelectAll()
        Next
    End Sub
    Private Sub Text5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text5.MouseDown
        Text5.SelectAll()
    End Sub
    Private Sub Text7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text7.MouseDown
        Text7.SelectAll()
    End Sub
    Private Sub Text8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text8.MouseDown
        Text8.SelectAll()
    End Sub

End Class

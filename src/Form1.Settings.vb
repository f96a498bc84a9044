' Backs a settings form whose text boxes hold one parameter set: header values plus 40 rows of
' paired EH and MH values and a DH column. Load buttons open a fixed REF file in the
' Documents\Education folder as file number 1. They fill arrays through get_data and pass them to
' hyouji_moji, which substitutes defaults and writes the text boxes. Save buttons call put_data,
' which writes the text boxes back as six comma-separated lines. Every read and write uses file
' number 1, so each handler must close it before another can open it; the finish button validates,
' saves to REF-0.MRF, then hides this form and shows Form2.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
	
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
	Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Shared context whose main form f_Closed replaces; nothing here assigns it, so it has to be
    ''' set before f_Closed runs.
    ''' </summary>
    Private Shared mainApplicationContext As ApplicationContext

#Region "Windows フォーム デザイナで生成されたコード "
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label100 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text41 to Text44 each hold 40 boxes, and box k shows layer k+1: EH(k+1,0), EH(k+1,1),
    ''' MH(k+1,0) and MH(k+1,1) respectively.
    ''' </summary>
    Public WithEvents Text41 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text42 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text43 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text44 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    ''' <summary>
    ''' Text45 boxes 1 to 38 show DH(2) to DH(39); boxes 0 and 39 get no value from hyouji_moji but
    ''' are recolored by color_change.
    ''' </summary>
    Public WithEvents Text45 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region 

    ''' <summary>
    ''' Replaces the context's main form with a new Form4, so the message loop keeps running with
    ''' Form4 as the form whose closing ends it.
    ''' </summary>
    Private Shared Sub f_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim f As Form
        f = New Form4
        mainApplicationContext.MainForm = f
        f.Show()
        ' *** メインフォームが閉じた後に実行
    End Sub
	
	''' <summary>
	''' a1 and a2 are OLE color integers converted with ColorTranslator.FromOle; a1 becomes the
	''' background and a2 the text color of the same six boxes, including both end boxes of Text45.
	''' </summary>
	Sub color_change(ByVal a1 As Integer, ByVal a2 As Integer)
		
		Text3.BackColor = System.Drawing.ColorTranslator.FromOle(a1)
		Text3.ForeColor = System.Drawing.ColorTranslator.FromOle(a2)
		
		Text10.BackColor = System.Drawing.ColorTranslator.FromOle(a1)
		Text10.ForeColor = System.Drawing.ColorTranslator.FromOle(a2)
		
		Text11.BackColor = System.Drawing.ColorTranslator.FromOle(a1)
		Text11.ForeColor = System.Drawing.ColorTranslator.FromOle(a2)
		
		Text15.BackColor = System.Drawing.ColorTranslator.FromOle(a1)
		Text15.ForeColor = System.Drawing.ColorTranslator.FromOle(a2)
		
		Text45(39).BackColor = System.Drawing.ColorTranslator.FromOle(a1)
		Text45(39).ForeColor = System.Drawing.ColorTranslator.FromOle(a2)
		
		Text45(0).BackColor = System.Drawing.ColorTranslator.FromOle(a1)
		Text45(0).ForeColor = System.Drawing.ColorTranslator.FromOle(a2)
		
	End Sub
	''' <summary>
	''' Fills the form from loaded values and replaces zero or out-of-range entries with defaults.
	''' Defaults are written back through ByRef.
	''' </summary>
	Sub hyouji_moji(ByRef Comment As String, ByRef L1 As Short, ByRef L2 As Short, ByRef N0 As Short, ByRef FREH As Double, ByRef FY1 As Double, ByRef FY0 As Double, ByRef Xmax As Double, ByRef FX0 As Double, ByRef iDV As Short, ByRef iN1 As Short, ByRef iN2 As Short, ByRef iN3 As Short, ByRef EH(,) As Double, ByRef MH(,) As Double, ByRef DH() As Double)
		
		Dim i As Short
		Text1.Text = Comment '名称

		' A zero layer count means no usable set: it becomes 2 layers with counters 2, 2 and 1,
		' and column 0 of every EH and MH row is set to 1, while column 1 is left as passed.
		If N0 = 0 Then
			N0 = 2
			
			iN1 = 2
			iN2 = 2
			iN3 = 1
			For i = 1 To 40
				EH(i, 0) = 1
			Next 
			For i = 1 To 40
				MH(i, 0) = 1
			Next 
		End If
		' Str puts a leading space before non-negative numbers, so 2 shows as " 2"; Val in
		' Command31 ignores that space.
		Text4.Text = Str(N0)
		
		' Zero or negative FREH is replaced by 10, and the caller sees the change through ByRef.
		If FREH <= 0 Then
			FREH = 10
		End If
		Text5.Text = Str(FREH)
		
		If FY1 = 0 Then
			FY1 = 1
		End If
		Text7.Text = Str(FY1)
		
		If FY0 = 0 Then
			FY0 = 0
		End If
		Text8.Text = Str(FY0)
		
		' The sign of Xmax carries a mode: negative is automatic, positive is a manual value shown
		' in Text30 multiplied by 1000, so 0.002 shows as 2. Zero becomes -0.001, automatic but
		' with a magnitude kept for when Command25 flips the sign.
		If Xmax = 0 Then
			Xmax = -0.001
		End If
		Text10.Text = Str(Xmax)
		If Xmax < 0 Then
			Text30.Text = "(自動) "
		Else
			Text30.Text = Str(System.Math.Abs(Xmax) * 1000)
		End If
		
		' FX0 follows the same sign rule as Xmax but Text31 shows it unscaled; zero becomes -0.1,
		' automatic.
		If FX0 = 0 Then
			FX0 = -0.1
		End If
		Text11.Text = Str(FX0)
		If FX0 < 0 Then
			Text31.Text = "(自動) "
		Else
			Text31.Text = Str(System.Math.Abs(FX0))
		End If
		
		' iDV must lie from 1 to 10; for example 0 or 11 is replaced by 5.
		If iDV < 1 Or iDV > 10 Then
			iDV = 5
		End If
		Text14.Text = Str(iDV)
		
		' The sign of L2 chooses the plot style: positive draws points, zero or negative joins
		' them with lines; zero becomes -1.
		If L2 = 0 Then
			L2 = -1
		End If
		Text15.Text = Str(L2)
		If L2 > 0 Then
			Label35.Text = "点で表示"
		Else
			Label35.Text = "線で結ぶ"
		End If
		
		Text16.Text = Str(iN1)
		Text17.Text = Str(iN2)
		Text18.Text = Str(iN3)
		
		' Array row i goes to box i-1, since the boxes start at 0 and the rows are used from 1.
		For i = 1 To 40
			Text41(i - 1).Text = Str(EH(i, 0))
		Next 
		For i = 1 To 40
			Text42(i - 1).Text = Str(EH(i, 1))
		Next 
		For i = 1 To 40
			Text43(i - 1).Text = Str(MH(i, 0))
		Next 
		For i = 1 To 40
			Text44(i - 1).Text = Str(MH(i, 1))
		Next 
		' Only DH(2) to DH(39) have boxes; DH(0), DH(1) and DH(40) are not shown.
		For i = 2 To 39
			Text45(i - 1).Text = Str(DH(i))
		Next 
	End Sub
	''' <summary>
	''' Writes the form's current text, not parsed numbers, as six lines of 40 quoted,
	''' comma-separated fields: a header line, then one line per column of layer boxes.
	''' OpenMode.Output creates or overwrites the file. Errors are not trapped here, so the caller's
	''' handler must close file number 1 when a write fails.
	''' </summary>
	Sub put_data(ByRef file As String)
		Dim a(40) As String
		Dim i As Short
		' Header fields 2, 6, 9, 12, 13 and 19 to 40 stay empty strings, so the header has the
		' same 40 positions as the other lines.
		For i = 0 To 40
			a(i) = ""
		Next 
		FileOpen(1, file, OpenMode.Output)   'テキストファイルopen
		a(1) = Text1.Text
		a(3) = Text3.Text
		a(4) = Text4.Text
		a(5) = Text5.Text
		a(7) = Text7.Text
		a(8) = Text8.Text
		a(10) = Text10.Text
		a(11) = Text11.Text
		a(14) = Text14.Text
		a(15) = Text15.Text
		a(16) = Text16.Text
		a(17) = Text17.Text
		a(18) = Text18.Text
		' WriteLine quotes each string, separates them with commas and ends the line; all 40
		' fields are written even when empty.
		WriteLine(1, a(1), a(2), a(3), a(4), a(5), a(6), a(7), a(8), a(9), a(10), a(11), a(12), a(13), a(14), a(15), a(16), a(17), a(18), a(19), a(20), a(21), a(22), a(23), a(24), a(25), a(26), a(27), a(28), a(29), a(30), a(31), a(32), a(33), a(34), a(35), a(36), a(37), a(38), a(39), a(40))
		For i = 1 To 40
			a(i) = Text41(i - 1).Text
		Next 
		WriteLine(1, a(1), a(2), a(3), a(4), a(5), a(6), a(7), a(8), a(9), a(10), a(11), a(12), a(13), a(14), a(15), a(16), a(17), a(18), a(19), a(20), a(21), a(22), a(23), a(24), a(25), a(26), a(27), a(28), a(29), a(30), a(31), a(32), a(33), a(34), a(35), a(36), a(37), a(38), a(39), a(40))
		For i = 1 To 40
			a(i) = Text42(i - 1).Text
		Next 
		WriteLine(1, a(1), a(2), a(3), a(4), a(5), a(6), a(7), a(8), a(9), a(10), a(11), a(12), a(13), a(14), a(15), a(16), a(17), a(18), a(19), a(20), a(21), a(22), a(23), a(24), a(25), a(26), a(27), a(28), a(29), a(30), a(31), a(32), a(33), a(34), a(35), a(36), a(37), a(38), a(39), a(40))
		For i = 1 To 40
			a(i) = Text43(i - 1).Text
		Next 
		WriteLine(1, a(1), a(2), a(3), a(4), a(5), a(6), a(7), a(8), a(9), a(10), a(11), a(12), a(13), a(14), a(15), a(16), a(17), a(18), a(19), a(20), a(21), a(22), a(23), a(24), a(25), a(26), a(27), a(28), a(29), a(30), a(31), a(32), a(33), a(34), a(35), a(36), a(37), a(38), a(39), a(40))
		For i = 1 To 40
			a(i) = Text44(i - 1).Text
		Next 
		WriteLine(1, a(1), a(2), a(3), a(4), a(5), a(6), a(7), a(8), a(9), a(10), a(11), a(12), a(13), a(14), a(15), a(16), a(17), a(18), a(19), a(20), a(21), a(22), a(23), a(24), a(25), a(26), a(27), a(28), a(29), a(30), a(31), a(32), a(33), a(34), a(35), a(36), a(37), a(38), a(39), a(40))
		' Fields 2 to 39 take Text45 boxes 1 to 38, the same positions in which hyouji_moji shows
		' DH(2) to DH(39).
		For i = 2 To 39
			a(i) = Text45(i - 1).Text
		Next 
		WriteLine(1, a(1), a(2), a(3), a(4), a(5), a(6), a(7), a(8), a(9), a(10), a(11), a(12), a(13), a(14), a(15), a(16), a(17), a(18), a(19), a(20), a(21), a(22), a(23), a(24), a(25), a(26), a(27), a(28), a(29), a(30), a(31), a(32), a(33), a(34), a(35), a(36), a(37), a(38), a(39), a(40))
		FileClose(1)
	End Sub
    ''' <summary>
    ''' Loads REF-1.MRF into the form. Resume Next lets every later step run after a failure such as
    ''' a missing file, so hyouji_moji still runs on whatever the arrays then hold. The last error
    ''' raised stays in Err and is reported once at the end.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error Resume Next
        Err.Clear()
        Dim Comment As String
        Dim EH(,) As Double 'EH値用の行列
        Dim MH(,) As Double
        Dim DH() As Double '厚み用行列
        Dim Path As String
        Dim pat2 As String
        Dim FREH, FY1, FY0, Xmax, FX0 As Double
        Dim L1, L2, N0, iN1, iN2, iN3, iDV As Short
        Dim buf As String
        Comment = ""
        ' Rows run 0 to 40 with two columns, because hyouji_moji indexes rows 1 to 40 and columns
        ' 0 and 1.
        ReDim EH(40, 1)
        ReDim MH(40, 1)
        ReDim DH(40)
        Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\REF-1.MRF"
        FileOpen(1, Path, OpenMode.Input)

        get_data(Comment, L1, L2, N0, iDV, iN1, iN2, iN3, FREH, FY1, FY0, Xmax, FX0, EH, MH, DH)

        ' Defaults that hyouji_moji writes back through ByRef change only these locals; the file
        ' on disk is left as read.
        hyouji_moji(Comment, L1, L2, N0, FREH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, EH, MH, DH)
        ' Closing file number 1 here lets the next load or save reuse that number.
        FileClose(1)
        pat2 = System.IO.Path.GetFileName(Path)
        ' Dropping the last four characters removes ".MRF", so "REF-1.MRF" shows as "REF-1"; this
        ' runs even when the load failed.
        Label100.Text = VB.Left(pat2, Len(pat2) - 4)
        If Err.Number <> 0 Then
            buf = "エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(buf, , "エラー")
        End If
    End Sub
    ''' <summary>
    ''' Saves the form to REF-1.MRF; Command12 to Command19 do the same for REF-2 to REF-9, and the
    ''' label changes only when the save succeeds.
    ''' </summary>
    Private Sub Command11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command11.Click
        Dim Path, pat2 As String
        On Error GoTo write_error
        Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\REF-1.MRF"
        put_data(Path)
        pat2 = System.IO.Path.GetFileName(Path)
        Label100.Text = VB.Left(pat2, Len(pat2) - 4)
        Exit Sub
write_error:
        ' Frees file number 1 and reports the failure; the file name is not shown.
        FileClose(1)
        MsgBox("エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description, , "エラー")
    End Sub
    ''' <summary>
    ''' Same save sequence as Command11_Click, targeting REF-2.MRF.
    ''' </summary>
    Private Sub Command12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command12.Click
        Dim Path, pat2 As String
        On Error GoTo write_error
        Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\REF-2.MRF"
        put_data(Path)
        pat2 = System.IO.Path.GetFileName(Path)
        Label100.Text = VB.Left(pat2, Len(pat2) - 4)
        Exit Sub
write_error:
        FileClose(1)
        MsgBox("エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description, , "エラー")
    End Sub
    Private Sub Command13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command13.Click
        Dim Path, pat2 As String
        On Error GoTo write_error
        Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\REF-3.MRF"
        put_data(Path)
        pat2 = System.IO.Path.GetFileName(Path)
        Label100.Text = VB.Left(pat2, Len(pat2) - 4)
        Exit Sub
write_error:
        FileClose(1)
        MsgBox("エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description, , "エラー")
    End Sub
    ''' <summary>
    ''' Same save sequence as Command11_Click, targeting REF-4.MRF.
    ''' </summary>
    Private Sub Command14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command14.Click
        Dim Path, pat2 As String
        On Error GoTo write_error
        Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\REF-4.MRF"
        put_data(Path)
        pat2 = System.IO.Path.GetFileName(Path)
        Label100.Text = VB.Left(pat2, Len(pat2) - 4)
        Exit Sub
write_error:
        FileClose(1)
        MsgBox("エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description, , "エラー")
    End Sub
    Private Sub Command15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command15.Click
        Dim Path, pat2 As String
        On Error GoTo write_error
        Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\REF-5.MRF"
        put_data(Path)
        pat2 = System.IO.Path.GetFileName(Path)
        Label100.Text = VB.Left(pat2, Len(pat2) - 4)
        Exit Sub
write_error:
        FileClose(1)
        MsgBox("エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description, , "エラー")
    End Sub
    Private Sub Command16_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command16.Click
        Dim Path, pat2 As String
        On Error GoTo write_error
        Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\REF-6.MRF"
        put_data(Path)
        pat2 = System.IO.Path.GetFileName(Path)
        Label100.Text = VB.Left(pat2, Len(pat2) - 4)
        Exit Sub
write_error:
        FileClose(1)
        MsgBox("エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description, , "エラー")
    End Sub
    Private Sub Command17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command17.Click
        Dim Path, pat2 As String
        On Error GoTo write_error
        Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\REF-7.MRF"
        put_data(Path)
        pat2 = System.IO.Path.GetFileName(Path)
        Label100.Text = VB.Left(pat2, Len(pat2) - 4)
        Exit Sub
write_error:
        FileClose(1)
        MsgBox("エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description, , "エラー")
    End Sub
    ''' <summary>
    ''' Same save sequence as Command11_Click, targeting REF-8.MRF.
    ''' </summary>
    Private Sub Command18_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command18.Click
        Dim Path, pat2 As String
        On Error GoTo write_error
        Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\REF-8.MRF"
        put_data(Path)
        pat2 = System.IO.Path.GetFileName(Path)
        Label100.Text = VB.Left(pat2, Len(pat2) - 4)
        Exit Sub
write_error:
        FileClose(1)
        MsgBox("エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description, , "エラー")
    End Sub
    Private Sub Command19_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command19.Click
        Dim Path, pat2 As String
        On Error GoTo write_error
        Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\REF-9.MRF"
        put_data(Path)
        pat2 = System.IO.Path.GetFileName(Path)
        Label100.Text = VB.Left(pat2, Len(pat2) - 4)
        Exit Sub
write_error:
        FileClose(1)
        MsgBox("エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description, , "エラー")
    End Sub
    ''' <summary>
    ''' Same load sequence as Command1_Click, reading REF-2.MRF.
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        On Error Resume Next
        Err.Clear()
        Dim Comment As String
        Dim EH(,) As Double 'EH値用の行列
        Dim MH(,) As Double
        Dim DH() As Double '厚み用行列
        Dim Path As String
        Dim pat2 As String
        Dim FREH, FY1, FY0, Xmax, FX0 As Double
        Dim L1, L2, N0, iN1, iN2, iN3, iDV As Short
        Dim buf As String
        Comment = ""
        ReDim EH(40, 1)
        ReDim MH(40, 1)
        ReDim DH(40)
        Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\REF-2.MRF"
        FileOpen(1, Path, OpenMode.Input)
        get_data(Comment, L1, L2, N0, iDV, iN1, iN2, iN3, FREH, FY1, FY0, Xmax, FX0, EH, MH, DH)

        hyouji_moji(Comment, L1, L2, N0, FREH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, EH, MH, DH)

        FileClose(1)
        pat2 = System.IO.Path.GetFileName(Path)
        Label100.Text = VB.Left(pat2, Len(pat2) - 4)
        If Err.Number <> 0 Then
            buf = "エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(buf, , "エラー")
        End If
    End Sub
    ''' <summary>
    ''' Negating Xmax switches between automatic and manual while keeping its magnitude: 0.002
    ''' becomes -0.002 and shows "(自動) ", and a second press restores 0.002. Empty or non-numeric
    ''' text gives 0 from Val, which stays 0 and shows 0 in Text30.
    ''' </summary>
    Private Sub Command25_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command25.Click
        Dim Xmax As Double
        Xmax = Val(Text10.Text)
        Xmax = Xmax * (-1)
        Text10.Text = Str(Xmax)
        If Xmax < 0 Then
            Text30.Text = "(自動) "
        Else
            Text30.Text = Str(System.Math.Abs(Xmax) * 1000)
        End If
    End Sub
    Private Sub Command26_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command26.Click
        '最大横軸の比（複数行列の場合）を反転	
        Dim FX0 As Double
        FX0 = Val(Text11.Text)
        FX0 = FX0 * (-1)
        Text11.Text = Str(FX0)
        If FX0 < 0 Then
            Text31.Text = "(自動) "
        Else
            Text31.Text = Str(System.Math.Abs(FX0))
        End If
    End Sub
    Private Sub Command29_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command29.Click
        '表示間隔と表示の仕方
        Dim L2 As Short
        ' Val returns a Double that is converted implicitly to Short, so a fractional entry is
        ' rounded; zero stays zero and keeps the line style.
        L2 = Val(Text15.Text)
        L2 = L2 * (-1)
        Text15.Text = Str(L2)
        If L2 > 0 Then
            Label35.Text = "点で表示"
        Else
            Label35.Text = "線で結ぶ"
        End If

    End Sub
    ''' <summary>
    ''' Same load sequence as Command1_Click, reading REF-3.MRF.
    ''' </summary>
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        On Error Resume Next
        Err.Clear()
        Dim Comment As String
        Dim EH(,) As Double 'EH値用の行列
        Dim MH(,) As Double
        Dim DH() As Double '厚み用行列
        Dim Path As String
        Dim pat2 As String
        Dim FREH, FY1, FY0, Xmax, FX0 As Double
        Dim L1, L2, N0, iN1, iN2, iN3, iDV As Short
        Dim buf As String
        Comment = ""
        ReDim EH(40, 1)
        ReDim MH(40, 1)
        ReDim DH(40)
        Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\REF-3.MRF"
        FileOpen(1, Path, OpenMode.Input)
        get_data(Comment, L1, L2, N0, iDV, iN1, iN2, iN3, FREH, FY1, FY0, Xmax, FX0, EH, MH, DH)
        hyouji_moji(Comment, L1, L2, N0, FREH, FY1, FY0, Xmax, FX0, iDV, iN1, iN2, iN3, EH, MH, DH)

        FileClose(1)
        pat2 = System.IO.Path.GetFileName(Path)
        Label100.Text = VB.Left(pat2, Len(pat2) - 4)
        If Err.Number <> 0 Then
            buf = "エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description
            MsgBox(buf, , "エラー")
        End If
    End Sub

    ''' <summary>
    ''' Clamps the counter boxes, checks the layer count and the outer layers, then saves the form
    ''' to REF-0.MRF and hands over to Form2. Any failed check leaves this form open.
    ''' </summary>
    Private Sub Command31_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command31.Click
        '設定終わり
        Dim Path As String
        Dim N0 As Short
        On Error GoTo write_error
        ' endflag is True from here until the save succeeds, so any early exit or trapped error
        ' leaves it True.
        endflag = True
        ' With more than 2 layers the second counter must stay below the layer count: for 5 layers
        ' and 7 entered, Text17 becomes 4. VB's And evaluates both sides.
        If Val(Text4.Text) <> 2 And Val(Text17.Text) >= Val(Text4.Text) Then
            Text17.Text = Str(Val(Text4.Text) - 1)
        End If
        ' A first counter above the second stops here with no message, and nothing is saved.
        If Val(Text16.Text) > Val(Text17.Text) Then
            Exit Sub
        End If
        If Val(Text18.Text) > 100 Then
            Text18.Text = "100"
        End If
        If Val(Text16.Text) <= 1 Then
            Text16.Text = "2"
        End If
        ' With two layers the third counter may be at most 1, the same value hyouji_moji uses as
        ' the default for 2 layers.
        If Val(Text4.Text) = 2 And Val(Text18.Text) > 1 Then
            Text18.Text = "1"
        End If
        ' N0 must be 1 to 40, the layers that the text box arrays hold.
        N0 = Val(Text4.Text)
        If N0 < 1 Or N0 > 40 Then
            MsgBox("層数は1～40でなければいけません")
            Exit Sub
        End If
        ' Air means 1 in Text41 and Text43 and 0 in Text42 and Text44. CInt rounds before
        ' comparing, so "1.2" passes as 1. Non-numeric text raises, and the error is reported.
        If CInt(Text41(0).Text) <> 1 Or CInt(Text42(0).Text) <> 0 Or CInt(Text43(0).Text) <> 1 Or CInt(Text44(0).Text) <> 0 Then
            MsgBox("第１層は空気でなければいけません")
            Exit Sub
        End If
        ' Layer N0 sits in box N0-1; for 5 layers the check reads box 4 of each of the four
        ' arrays.
        If CInt(Text41(N0 - 1).Text) <> 1 Or CInt(Text42(N0 - 1).Text) <> 0 Or CInt(Text43(N0 - 1).Text) <> 1 Or CInt(Text44(N0 - 1).Text) <> 0 Then
            MsgBox("第" & Text4.Text & "層は空気でなければいけません")
            Exit Sub
        End If
        ' The save happens before the form is hidden, so a write error jumps to write_error and
        ' the form stays on screen.
        Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Education\REF-0.MRF"
        put_data(Path)
        endflag = False
        ' Hide keeps this instance and its text boxes; Form2 is shown through its default
        ' instance.
        Me.Hide()
        Form2.Visible = True
        Exit Sub
write_error:
        ' Frees file number 1 and reports the failure, such as non-numeric text in a layer.
        FileClose(1)
        MsgBox("エラー番号 " & Str(Err.Number) & Err.Source & " でエラーが発生しました。 " & vbCr & Err.Description, , "エラー")
    End Sub
End Class

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts MRef once, the way the program starts (My.Application with Form1 as main form), on a
''' thread of its own, and runs the tests' steps on that thread. test.sh points HOME at a new
''' temporary folder; the shipped REF-0.MRF is copied into its Education folder, never over a
''' file. Modal dialogs (the opening Form4, Form3, message boxes, file dialogs) are closed as soon
''' as they show, and their names and texts are kept in Dialogs.
''' </summary>
Friend Module Ui
    Friend ReadOnly Dialogs As New List(Of String)
    ''' <summary>A file name that the next file dialog is given and accepted with, as a user types it.</summary>
    Friend Answer As String
    ''' <summary>Form1's text boxes by name, as the settings screen first came up.</summary>
    Friend AtStart As Dictionary(Of String, String)
    Private ReadOnly started As New Threading.ManualResetEventSlim()
    Private main As Form

    Friend ReadOnly Bin As String = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)

    Friend ReadOnly Property Education As String
        Get
            Start()
            Return IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Education")
        End Get
    End Property

    ''' <summary>Runs a step on MRef's thread, with the settings screen, and gives back its result.</summary>
    Friend Function Run(Of T)(ByVal stepOnForm1 As Func(Of Global.MRef.Form1, T)) As T
        Start()
        Return CType(main.Invoke(Function() stepOnForm1(Global.MRef.My.MyProject.Forms.Form1)), T)
    End Function

    Friend Sub Run(ByVal stepOnForm1 As Action(Of Global.MRef.Form1))
        Run(Function(f) As Object
                stepOnForm1(f)
                Return Nothing
            End Function)
    End Sub

    Private Sub Start()
        SyncLock Dialogs
            If main Is Nothing Then
                Dim folder = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Education")
                IO.Directory.CreateDirectory(folder)
                IO.File.Copy(IO.Path.Combine(Bin, "..", "..", "..", "..", "src", "Education", "REF-0.MRF"), IO.Path.Combine(folder, "REF-0.MRF"))
                Dim t As New Threading.Thread(AddressOf RunProgram)
                t.IsBackground = True
                t.SetApartmentState(Threading.ApartmentState.STA)
                t.Start()
                If Not started.Wait(60000) Then Throw New TimeoutException("Form1 did not come up")
            End If
        End SyncLock
    End Sub

    Private Sub RunProgram()
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler closer.Tick, AddressOf CloseDialogs
        closer.Start()
        Global.MRef.My.MyApplication.Main(New String() {})
    End Sub

    Private Sub CloseDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Visible AndAlso f.Modal AndAlso Answer IsNot Nothing AndAlso f.Controls.OfType(Of ComboBox)().Any() Then
                f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Answer
                Answer = Nothing
                f.AcceptButton.PerformClick()
            ElseIf f.Visible AndAlso f.Modal Then
                Dialogs.Add(f.Name & ": " & f.Text & " " & String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                f.Close()
            ElseIf main Is Nothing AndAlso Dialogs.Count > 0 AndAlso f.Visible AndAlso TypeOf f Is Global.MRef.Form1 Then
                ' Form4, the first dialog, shows once Form1_Load has read REF-0.MRF.
                main = f
                AtStart = f.Controls.OfType(Of TextBox)().ToDictionary(Function(t) t.Name, Function(t) t.Text)
                started.Set()
            End If
        Next
    End Sub
End Module

Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread with its own message loop, as the program does, and
''' answers the message boxes they open: each is recorded in Messages and answered by Answer
''' (OK or Yes unless a test says otherwise).
''' </summary>
Friend Module UI

    Public Messages As New List(Of String)
    Public Answer As Func(Of String, DialogResult) = Function(m) DialogResult.Yes
    Private Host As Control
    Private UIThread As Thread

    Public ReadOnly Property Forms As Global.HS3.My.MyProject.MyForms
        Get
            Return Global.HS3.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs Action on the UI thread and waits for it, modal loops included.
    ''' </summary>
    Public Sub Run(ByVal Action As Action)
        If UIThread Is Nothing OrElse Not UIThread.IsAlive Then Start()
        Dim Failure As Exception = Nothing
        Host.Invoke(Sub()
                        Try
                            Action()
                        Catch ex As Exception
                            Failure = ex
                        End Try
                    End Sub)
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    Public Function [Get](Of T)(ByVal Value As Func(Of T)) As T
        Dim Result As T
        Run(Sub() Result = Value())
        Return Result
    End Function

    ''' <summary>
    ''' Lets the program's timers run for a while.
    ''' </summary>
    Public Sub Wait(ByVal Milliseconds As Integer)
        Thread.Sleep(Milliseconds)
        Run(Sub() Application.DoEvents())
    End Sub

    ''' <summary>
    ''' The program reads HS3data.xml beside the program that runs it, here the test host.
    ''' </summary>
    Public Sub WriteSettings(Optional ByVal Text As String = Nothing)
        If Text Is Nothing Then Text = IO.File.ReadAllText(IO.Path.Combine(StubsFolder, "..", "src", "HS3data.xml"))
        IO.File.WriteAllText(IO.Path.Combine(Application.StartupPath, "HS3data.xml"), Text)
    End Sub

    Private Sub Start()
        WriteSettings()
        Dim Ready As New ManualResetEvent(False)
        UIThread = New Thread(Sub()
                                  Host = New Control()
                                  Host.CreateControl()
                                  Dim Watcher As New System.Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
                                  AddHandler Watcher.Tick, AddressOf AnswerMessageBoxes
                                  Ready.Set()
                                  Application.Run()
                              End Sub)
        UIThread.SetApartmentState(ApartmentState.STA)
        UIThread.IsBackground = True
        UIThread.Start()
        Ready.WaitOne()
    End Sub

    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each Box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not Box.GetType().Name.Contains("MessageBox") OrElse Not Box.Visible Then Continue For
            Dim Field As FieldInfo = Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim Text As String = Box.Text & ": " & CStr(Field.GetValue(Box))
            Messages.Add(Text)
            Dim Reply As DialogResult = Answer(Text)
            Dim Buttons = Box.Controls.OfType(Of Button)().ToList()
            If Reply = DialogResult.Yes AndAlso Not Buttons.Any(Function(b) b.DialogResult = DialogResult.Yes) Then Reply = Buttons(0).DialogResult
            Box.DialogResult = Reply
        Next
    End Sub

    ''' <summary>
    ''' Writes the probe stand-in's register file with some registers changed from the shipped one.
    ''' </summary>
    Public Sub SetProbeRegisters(ByVal ParamArray Changes() As Integer)
        Dim Lines = IO.File.ReadAllLines(IO.Path.Combine(StubsFolder, "probe-registers.txt")).ToList()
        For i As Integer = 0 To Changes.Length - 1 Step 2
            Lines.Add(Changes(i) & "=" & Changes(i + 1))
        Next
        IO.File.WriteAllLines(Environment.GetEnvironmentVariable("HS3_REGISTERS"), Lines)
        Thread.Sleep(20)
    End Sub

    Public ReadOnly Property StubsFolder As String = Environment.GetEnvironmentVariable("HS3_STUBS")

    ''' <summary>
    ''' Starts the program as its start does (frmCONNECT's Load) and connects to the probe stand-in
    ''' at SlaveAddress. Returns whether it connected.
    ''' </summary>
    Public Function Connect(Optional ByVal SlaveAddress As Integer = 1) As Boolean
        Messages.Clear()
        Run(Sub()
                Forms.frmCONNECT.Show()
                Forms.frmCONNECT.comboCOMMNUM.SelectedItem = Environment.GetEnvironmentVariable("HS3_PORT")
                Forms.frmCONNECT.comboSLAVEADDR.SelectedItem = SlaveAddress
                Forms.frmCONNECT.btnCONNECT.PerformClick()
            End Sub)
        Return [Get](Function() Forms.frmCONNECT.btnCONTINUE.Enabled)
    End Function

End Module

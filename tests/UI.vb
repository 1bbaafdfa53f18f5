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
    ''' <summary>
    ''' The file name that the file dialogs are given, as a user types it and confirms; with
    ''' Nothing they are cancelled.
    ''' </summary>
    Public ChosenFile As String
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
    ''' Runs Action, which quits the program, and waits until every window of the program is
    ''' closed. Application.Exit also ends the message loop of the thread that first ran one, so
    ''' the next Run may start the UI thread afresh.
    ''' </summary>
    Public Function Quit(ByVal Action As Action) As Boolean
        Host.BeginInvoke(Action)
        For Tries As Integer = 1 To 100
            If Application.OpenForms.Count = 0 Then Return True
            Thread.Sleep(100)
        Next
        Return False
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
            If Box.GetType().Name = "DialogForm" AndAlso Box.Visible Then
                Dim Dialog As Object = Field(Box, "owner")
                CType(Field(Dialog, "fileNameComboBox"), ComboBox).Text = ChosenFile
                CType(Field(Dialog, If(ChosenFile Is Nothing, "cancelButton", "openSaveButton")), Button).PerformClick()
            End If
            If Box.GetType().Name <> "MessageBoxForm" OrElse Not Box.Visible Then Continue For
            Dim Text As String = Box.Text & ": " & CStr(Field(Box, "msgbox_text"))
            Messages.Add(Text)
            Dim Buttons() As Button = CType(Field(Box, "buttons"), Button()).Where(Function(b) b IsNot Nothing).ToArray()
            Dim Reply As DialogResult = Answer(Text)
            Dim Chosen As Button = Buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = Reply.ToString())
            If Chosen Is Nothing Then Chosen = Buttons(0)
            Chosen.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' A click on the control of that name, as the user gives it (labels and protected buttons too).
    ''' </summary>
    Public Sub ClickOn(ByVal Frm As Form, ByVal Name As String)
        Dim Target As Control = Frm.Controls.Find(Name, True)(0)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    Private Function Field(ByVal Target As Object, ByVal Name As String) As Object
        Dim Declaring As Type = Target.GetType()
        Do While Declaring.GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance) Is Nothing
            Declaring = Declaring.BaseType
        Loop
        Return Declaring.GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Target)
    End Function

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
    ''' Opens the connection console as the program's start does (frmCONNECT's Load), with the
    ''' probe stand-in's registers as shipped but for Changes (register, value pairs), and connects
    ''' to it at SlaveAddress. Returns whether Continue was offered.
    ''' </summary>
    Public Function Connect(ByVal SlaveAddress As Integer, ByVal ParamArray Changes() As Integer) As Boolean
        SetProbeRegisters(Changes)
        Run(Sub()
                ' Hidden, not closed: closing the main window quits the program.
                For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Open IsNot Forms.frmCONNECT Then Open.Hide()
                Next
                Forms.frmCONNECT.Show()
                Forms.frmCONNECT.InitMe()
                Forms.frmCONNECT.comboCOMMNUM.SelectedItem = Environment.GetEnvironmentVariable("HS3_PORT")
                Forms.frmCONNECT.comboSLAVEADDR.SelectedItem = SlaveAddress
                Messages.Clear()
                Forms.frmCONNECT.btnCONNECT.PerformClick()
            End Sub)
        Return [Get](Function() Forms.frmCONNECT.btnCONTINUE.Enabled)
    End Function

    ''' <summary>
    ''' Connects at address 1 and continues to the options window.
    ''' </summary>
    Public Sub ConnectAndContinue(ByVal ParamArray Changes() As Integer)
        Assert.True(Connect(1, Changes), String.Join("|", Messages))
        Run(Sub() Forms.frmCONNECT.btnCONTINUE.PerformClick())
    End Sub

    ''' <summary>
    ''' A register as the probe stand-in now holds it, read through the program's own Modbus master.
    ''' </summary>
    Public Function ProbeRegister(ByVal Register As Integer) As Integer
        Assert.True([Get](Function() modBUS.ReadHOLDINGREGISTERS(modBUSslave, Register, 1, 600, Nothing)), modBUS.STATUS)
        Return modBUS.modBUSRegisters(Register)
    End Function

End Module

''' <summary>
''' Drives the options window after a connection. It checks going back to the connection console and
''' the simulator button's refusal for a probe whose registers rule the simulator out. It also
''' checks each window's Quit, which a test reaches by a chain of clicks. Each test starts with
''' Connect, which hides every other open window and connects afresh, so the tests can share one UI
''' thread and its forms.
''' </summary>
Public Class OptionsTests

    <Fact>
    Public Sub BackToConnectReopensTheConnectionConsole()
        ConnectAndContinue()
        Run(Sub() Forms.frmOPTIONS.btnCONNECT.PerformClick())
        Assert.True([Get](Function() Forms.frmCONNECT.Visible))
        Assert.False([Get](Function() Forms.frmOPTIONS.Visible))
    End Sub

    <Fact>
    Public Sub SimulatorIsOfferedOnlyForAFixedOutputSensor()
        ConnectAndContinue(123, 1)
        Assert.False([Get](Function() Forms.frmOPTIONS.btnSIMULATOR.Enabled))
        ' ClickOn raises the click through OnClick, so the handler runs even while the button is
        ' disabled and must refuse by itself.
        Run(Sub() ClickOn(Forms.frmOPTIONS, "btnSIMULATOR"))
        Assert.Contains(Messages, Function(m) m.Contains("not a simulator type"))
        Assert.False([Get](Function() Forms.frmSIMULATOR.Visible))
    End Sub

    ''' <summary>
    ''' Quit (the simulator's Close) in each window that has one closes the port and ends the
    ''' program's message loop. Path is the options window's buttons that lead to that window.
    ''' </summary>
    <Theory>
    <InlineData("frmCONNECT", "btnQUIT")>
    <InlineData("frmOPTIONS", "btnQUIT", "btnCONTINUE")>
    <InlineData("frmMAIN", "btnQUIT", "btnCONTINUE", "btnACQUISITION")>
    <InlineData("frmPARAMETERS", "btnQUIT", "btnCONTINUE", "btnPROBECONFIGURE")>
    <InlineData("frmSIMULATOR", "btnCLOSE", "btnCONTINUE", "btnSIMULATOR")>
    Public Sub QuitClosesThePortAndEnds(ByVal Window As String, ByVal Button As String, ByVal ParamArray Path() As String)
        Assert.True(Connect(1))
        For Each Click In Path
            ' Continue is on the connection console; every other step of the path is on the
            ' options window.
            Run(Sub() ClickOn(If(Click = "btnCONTINUE", CType(Forms.frmCONNECT, Form), Forms.frmOPTIONS), Click))
        Next
        Dim Shown As Form = [Get](Function() CType(Forms.GetType().GetProperty(Window).GetValue(Forms), Form))
        Assert.True([Get](Function() Shown.Visible))
        ' Quit posts the click with BeginInvoke rather than Run, since the click ends the message
        ' loop that Run's Invoke would be waiting on.
        Assert.True(Quit(Sub() ClickOn(Shown, Button)), "the program did not end")
        Assert.Equal("not connected", modBUS.STATUS)
    End Sub

End Class

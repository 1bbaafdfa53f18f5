''' <summary>
''' An options hub form that hides itself and passes control to the connection, main acquisition,
''' parameters or simulator form, or exits the application. The window's close button is suppressed
''' twice, through the class style and by clearing ControlBox on load, so the user leaves only
''' through its buttons. Each navigation handler hides this form, centres and prepares the target
''' form, then shows it. The simulator path first reads registers and checks the fixed-output flag
''' on the shared parameters before it opens the simulator form.
''' </summary>
Public Class frmOPTIONS

    Private Const CP_NOCLOSE_BUTTON = &H200
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' Starting from the base params keeps every style the base form sets; only the
            ' no-close bit is added to the class style.
            Dim myCp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmOPTIONS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ControlBox = False
        Me.Text = "HS3 Probe Application Software"

    End Sub

    Private Sub btnCONNECT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub lblSTATE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnCONTINUE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Hide()

        frmMAIN.InitMainScreen()
        frmMAIN.Show()

    End Sub

    Private Sub btnQUIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQUIT.Click

        ExitApp()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Opens the help file named by the main form's HelpProvider at topic id "127".
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace(), HelpNavigator.TopicId, "127")

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCONNECT.Click

        Me.Hide()

        CentreForm(frmCONNECT)
        frmCONNECT.InitMe()
        frmCONNECT.Show()

    End Sub

    Private Sub btnACQUISITION_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnACQUISITION.Click

        Me.Hide()

        CentreForm(frmMAIN)
        ' The About button on the main screen is disabled when that screen is reached from here.
        frmMAIN.btnABOUT.Enabled = False
        frmMAIN.InitMainScreen()
        frmMAIN.Show()


    End Sub

    Private Sub btnPROBECONFIGURE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPROBECONFIGURE.Click

        Me.Hide()

        CentreForm(frmPARAMETERS)
        ' The caller tag is set before Show, so it is already in place when the parameters form is
        ' displayed.
        frmPARAMETERS.WhoLaunchedMe = "OPTIONS"
        frmPARAMETERS.Show()
        frmPARAMETERS.BringToFront()


    End Sub

    Private Sub btnSIMULATOR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSIMULATOR.Click

        Dim res As Boolean

        ' Every exit path below restores the default cursor: the read failure, the non-simulator
        ' branch and the normal end.
        SetCursor(Me, Cursors.WaitCursor)

        res = GetRegs110to123(Nothing)

        ' On a failed read this form stays visible, so the same button can be clicked again to
        ' retry.
        If (res = False) Then

            SetCursor(Me, Cursors.Default)
            MsgBox("An error occured when attempting to read" & Chr(13) & "sensor and probe information." & Chr(13) & Chr(13) & "Re-click the SIMULATOR button to try again.",
                   MsgBoxStyle.Critical, "Error")
            Exit Sub

        End If

        'we only need to enter the simulator if the sensor in fitted is a simulator sensor
        If (MyHS3.MyParameters.IsFixedOutput) Then

            ' This result only gates filling the labels; the simulator form is still shown and
            ' this form hidden if the read fails.
            res = ReadFixedOutputs()

            CentreForm(frmSIMULATOR)
            frmSIMULATOR.Show()
            frmSIMULATOR.BringToFront()

            Me.Hide()

            If (res = True) Then
                frmSIMULATOR.lblRH.Text = MyHS3.MyParameters.FixedRH
                frmSIMULATOR.lblTEMP.Text = MyHS3.MyParameters.FixedTEMP
                frmSIMULATOR.lblTEMP_.Text = "Temp. (" & MyHS3.MyParameters.strTempUnit & ")"
            End If

        Else

            SetCursor(Me, Cursors.Default)
            ' Nothing in this form re-enables the button once a non-simulator sensor is detected.
            btnSIMULATOR.Enabled = False
            MsgBox("The detected sensor is not a simulator type," & Chr(13) & "therefore the simulation functions will not function", MsgBoxStyle.Exclamation, "Simulation")
            Exit Sub

        End If

        SetCursor(Me, Cursors.Default)

    End Sub

    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCONNECT.MouseEnter
        ' ToolTip1 has a single title shared by all controls, so each MouseEnter handler sets it
        ' again before setting its text.
        ToolTip1.ToolTipTitle = "Back to connection"
        ToolTip1.SetToolTip(Me.btnCONNECT, "Click to go back to the connection window")
    End Sub

    Private Sub btnQUIT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQUIT.MouseEnter
        ToolTip1.ToolTipTitle = "Quit"
        ToolTip1.SetToolTip(Me.btnQUIT, "Quit the HS3 application software")
    End Sub

End Class

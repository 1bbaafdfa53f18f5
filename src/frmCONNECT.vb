' Startup connection window: it reads the simulate flag and measurement limits from the XML
' settings, lists the serial ports and modBUS slave addresses, and lets the user connect to the
' HS3 probe before moving on to the options window. Load runs ReadXML first, then Main and InitMe,
' so SIMULATE and the limit arrays are set before any connection attempt. ConnectMe either skips
' the serial link when SIMULATE is True, or opens the port at 9600 baud, 8 data bits, no parity
' and 1 stop bit and then reads a block of registers. ConnectOrNot keeps the tick and cross
' images, the state label and the Continue button in step with the result.
Option Explicit On
Imports System
Imports System.IO
Imports System.IO.Ports

Public Class frmCONNECT

    ''' <summary>
    ''' Window class style ORed in by CreateParams to remove the title-bar close box, so the window
    ''' is left through Quit or Continue.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON = &H200
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim myCp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' ORing keeps every base class style and only adds the no-close flag.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property


    ''' <summary>
    ''' Returns True when every element reads without an exception. Each limit is a comma-separated
    ''' string split into an array, so "0,100" becomes {"0","100"}. On any exception all twelve
    ''' limit arrays are overwritten with defaults and the result is False, though a SIMULATE value
    ''' already set is kept.
    ''' </summary>
    Private Function ReadXML() As Boolean
        Try
            Dim myVAL As String = MyXML.ReadXML("Simulate")
            ' For strings, VB treats Nothing as equal to "", so both a missing and an empty
            ' element choose normal mode.
            If myVAL = Nothing Then           'could not find XML element, so assume normal
                SIMULATE = False
            ElseIf myVAL = "True" Or myVAL = "False" Then 'found XML element so read it
                SIMULATE = CBool(myVAL)
            Else
                SIMULATE = False
            End If
            With MyHS3
                .MyLimits.RHLimits = Split(MyXML.ReadXML("RHLimit"), ",")
                .MyLimits.TemperatureLimits = Split(MyXML.ReadXML("TempLimit"), ",")
                .MyLimits.DewpointLimits = Split(MyXML.ReadXML("DewpointLimit"), ",")
                .MyLimits.FrostpointLimits = Split(MyXML.ReadXML("FrostpointLimit"), ",")
                .MyLimits.WaterActivityLimits = Split(MyXML.ReadXML("WateractivityLimit"), ",")
                .MyLimits.AbshumidityLimits = Split(MyXML.ReadXML("AbshumidityLimit"), ",")
                .MyLimits.WetbulbLimits = Split(MyXML.ReadXML("WetbulbLimit"), ",")
                .MyLimits.EnthalpyLimits = Split(MyXML.ReadXML("EnthalpyLimit"), ",")
                .MyLimits.WVPwaterLimits = Split(MyXML.ReadXML("WvpwaterLimit"), ",")
                .MyLimits.WVPiceLimits = Split(MyXML.ReadXML("WvpiceLimit"), ",")
                .MyLimits.TemperatureSimLimits = Split(MyXML.ReadXML("TempLimitSim"), ",")
                .MyLimits.RHSimLimits = Split(MyXML.ReadXML("RHLimitSim"), ",")
            End With
        Catch ex As Exception
            ' Defaults use the same two-element lower/upper string shape that Split produces, so
            ' any values read before the failure are replaced.
            With MyHS3
                .MyLimits.RHLimits = {"0", "100"}
                .MyLimits.TemperatureLimits = {"-250", "250"}
                .MyLimits.DewpointLimits = {"-250", "250"}
                .MyLimits.FrostpointLimits = {"-250", "250"}
                .MyLimits.WaterActivityLimits = {"0", "1000"}
                .MyLimits.AbshumidityLimits = {"0", "2000"}
                .MyLimits.WetbulbLimits = {"-250", "250"}
                .MyLimits.EnthalpyLimits = {"0", "5000"}
                .MyLimits.WVPwaterLimits = {"0", "65535"}
                .MyLimits.WVPiceLimits = {"0", "65535"}
                .MyLimits.TemperatureSimLimits = {"-40", "100"}
                .MyLimits.RHSimLimits = {"0", "100"}
            End With
            Return False
        End Try
        Return True
    End Function


    Private Sub frmCONNECT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Help file path is built from the program's startup folder; Button1_Click reads it back
        ' from this HelpProvider.
        frmMAIN.HelpProvider1.HelpNamespace = System.Windows.Forms.Application.StartupPath & "\HS3 Application Help.chm"

        ' Runs before Main and InitMe so the simulate flag and limits are in place first; a
        ' failure only warns, because defaults were already loaded.
        If ReadXML() = False Then
            MsgBox("Error reading XML information file." & vbCr & _
                   "Reverting to default values.", MsgBoxStyle.Exclamation, _
                   "HS3 Probe Application Software - XML file error")
        End If

        ' Hides the system menu box, in addition to the no-close class style.
        Me.ControlBox = False

        Me.Text = "HS3 Probe Application Software"

        Main()

        InitMe()

    End Sub

    ''' <summary>
    ''' Public entry point that resets the console to its not-connected starting state.
    ''' </summary>
    Public Sub InitMe()
        InitConnectConsole()
    End Sub


    Private Sub InitConnectConsole()


        ' Also disables Continue, so the user must connect again after a reset.
        ConnectOrNot(False)                         'indicate that the unit is NOT connected

        comboCOMMNUM.Items.Clear()                  'fill the COMM port combo list
        comboSLAVEADDR.Items.Clear()                'fill the modBUS slave address combo list

        For Each myPORT As String In My.Computer.Ports.SerialPortNames
            comboCOMMNUM.Items.Add(myPORT)
        Next

        ' Slave addresses 1 to 255, so index 0 below selects address 1.
        For n As Integer = 1 To 255
            comboSLAVEADDR.Items.Add(n)
        Next


        comboSLAVEADDR.SelectedIndex = 0

        ' With no serial ports the program shows a message and then stops at once through End.
        If comboCOMMNUM.Items.Count = 0 Then ' no comm port!
            MsgBox("No serial ports have been detected on this computer." & vbCr & vbCr & _
                   "Please install a serial port and then launch this software.", _
                   MsgBoxStyle.Exclamation, "Serial port")
            End
            Application.Exit()
        End If

        ' Only reached when at least one port was listed, so index 0 is valid.
        comboCOMMNUM.SelectedIndex = 0

        btnCONNECT.Enabled = True
        btnCONTINUE.Enabled = False

    End Sub


    ''' <summary>
    ''' True shows the tick, "connected" and an enabled Continue; False shows the cross, "not
    ''' connected" and a disabled Continue.
    ''' </summary>
    Private Sub ConnectOrNot(ByVal State As Boolean)
        If State = True Then
            picTICK.Visible = True
            picCROSS.Visible = False
            lblSTATE.Text = "connected"
            btnCONTINUE.Enabled = True
        Else
            picTICK.Visible = False
            picCROSS.Visible = True
            lblSTATE.Text = "not connected"
            btnCONTINUE.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Disables Connect and Probe info during the attempt. Every failure branch re-enables Connect
    ''' so the user can retry.
    ''' </summary>
    Private Sub ConnectMe()

        btnCONNECT.Enabled = False
        ' Moves focus off the Connect button that was just disabled.
        lblSTATE.Focus()
        btnPROBEINFO.Enabled = False

        Dim myNULLSTR As String = ""

        Dim myCOMM As Boolean

        Dim myCOMMNUM As String = CStr(comboCOMMNUM.SelectedItem)

        SetCursor(Me, Cursors.WaitCursor)

        ConnectOrNot(False)

        ' Simulation skips the serial port entirely and reports connected; Probe info stays
        ' disabled.
        If SIMULATE = True Then
            SetCursor(Me, Cursors.Default)
            btnCONTINUE.Enabled = True
            ConnectOrNot(True)
        Else
            'open the serial port
            myCOMM = (modBUS.Connect(myCOMMNUM, classmodBUS.modBUSBaud.baud_9600, classmodBUS.modBUSDataBits.bits_8, _
                                     classmodBUS.modBUSParity.NONE, classmodBUS.modbusStopBits.bits_1, False, Nothing))

            ' The selected item is the Integer slave address (1 to 255) used by the register read
            ' that follows.
            modBUSslave = comboSLAVEADDR.SelectedItem

            If myCOMM = True Then

                ' The probe counts as responding only if this read returns True and the modBUS
                ' status is "OK" afterwards.
                myCOMM = GetRegs110to123(Nothing)
                SetCursor(Me, Cursors.Default)

                If myCOMM = True And modBUS.STATUS = "OK" Then
                    btnCONTINUE.Enabled = True
                    ConnectOrNot(True)
                    btnPROBEINFO.Enabled = True

                    ' A probe can answer on the bus while reporting no sensor fitted, so this is a
                    ' warning and the connection is still accepted.
                    If MyHS3.MyParameters.IsFitted = False Then
                        MsgBox("NOTE: Probe is communicating but sensor was not detected!", _
                               MsgBoxStyle.Exclamation, "Sensor")
                    End If


                Else
                    ' Covers both a False read and a non-"OK" status.
                    MsgBox("Serial port " & myCOMMNUM & " opened but HS3 did not respond", MsgBoxStyle.Critical, "Communications")
                    ConnectOrNot(False)
                    btnCONNECT.Enabled = True
                End If
            Else
                SetCursor(Me, Cursors.Default)
                ConnectOrNot(False)
                btnCONNECT.Enabled = True
                MsgBox("Serial port " & myCOMMNUM & " could not be opened", MsgBoxStyle.Critical, "Serial port")
            End If

        End If


    End Sub


    Private Sub btnCONNECT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCONNECT.Click
        Call ConnectMe()
    End Sub


    Private Sub lblSTATE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSTATE.Click

    End Sub

    Private Sub btnCONTINUE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCONTINUE.Click

        ' Probe info is turned off before this window is hidden.
        btnPROBEINFO.Enabled = False

        Me.Hide()
        ' The Simulator button in the options window is enabled only when the probe parameters
        ' report a fixed output.
        frmOPTIONS.btnSIMULATOR.Enabled = MyHS3.MyParameters.IsFixedOutput
        CentreForm(frmOPTIONS)
        frmOPTIONS.Show()

    End Sub


    Private Sub btnQUIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQUIT.Click
        ExitApp()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens the help file shown by this window at topic id "125".
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "125")
    End Sub

    Private Sub comboSLAVEADDR_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboSLAVEADDR.MouseEnter
        ToolTip1.ToolTipTitle = "Slave address"
        ToolTip1.SetToolTip(comboSLAVEADDR, "Choose the modBUS slave address (normally 1)")
    End Sub

    Private Sub comboSLAVEADDR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboSLAVEADDR.SelectedIndexChanged

    End Sub

    Private Sub comboCOMMNUM_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboCOMMNUM.MouseEnter
        ToolTip1.ToolTipTitle = "Communications port"
        ToolTip1.SetToolTip(comboCOMMNUM, "Choose the communications (RS232) port to which the HS3 is connected")
    End Sub

    Private Sub comboCOMMNUM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboCOMMNUM.SelectedIndexChanged

    End Sub

    Private Sub btnQUIT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQUIT.MouseEnter
        ToolTip1.ToolTipTitle = "Quit"
        ToolTip1.SetToolTip(btnQUIT, "Quit the HS3 application software")
    End Sub

    Private Sub btnCONNECT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCONNECT.MouseEnter
        ToolTip1.ToolTipTitle = "Connect"
        ToolTip1.SetToolTip(btnCONNECT, "Click to attempt to connect to HS3 sensor using the" & vbCr & "selected modBUS slave address and comm. port")
    End Sub

    Private Sub btnCONTINUE_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCONTINUE.MouseEnter
        ToolTip1.ToolTipTitle = "Continue"
        ToolTip1.SetToolTip(btnCONTINUE, "Click to continue to the main options menu window")
    End Sub

    Private Sub btnPROBEINFO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPROBEINFO.Click
        Dim myNULL As String = ""
        SetCursor(Me, Cursors.WaitCursor)
        ' Disabled while the details call runs so a second click cannot start it again; the wait
        ' cursor is restored afterwards.
        btnPROBEINFO.Enabled = False
        Call ShowSensorAndProbeDetails(myNULL, False, True)
        btnPROBEINFO.Enabled = True

        SetCursor(Me, Cursors.Default)


    End Sub
End Class

Imports System.IO
Imports System.Text

Public Class frmLOGGING

    ''' <summary>
    ''' Gates the Start button: set True once a filename has been chosen while logging is not
    ''' triggered, and set False again by StopLogging.
    ''' </summary>
    Public CanStartLogging As Boolean = False
    ''' <summary>
    ''' Window class style bit ORed into CreateParams so the existing style bits are kept.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    'Disbles the titlebar close button
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Enabling also paints the button text green; disabling leaves the colour unchanged.
    ''' </summary>
    Private Sub StartButton(ByVal Enable As Boolean)

        If Enable Then

            btnSTART.ForeColor = Color.Green
            btnSTART.Enabled = True

        Else

            btnSTART.Enabled = False

        End If


    End Sub

    Private Sub frmLOGGING_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated


    End Sub

    Private Sub frmLOGGING_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus


    End Sub
    ''' <summary>
    ''' True means logging is triggered: Start is off and Stop is on. False makes Start follow
    ''' CanStartLogging and turns Stop off.
    ''' </summary>
    Public Sub PrepareLogWindow(ByVal LoggingOrNot As Boolean)

        If LoggingOrNot Then

            btnSTART.Enabled = False
            btnSTOP.Enabled = True


        Else

            'If ready to start logging, enable start, otherwise disable start button
            If CanStartLogging Then btnSTART.Enabled = True Else btnSTART.Enabled = False

            btnSTOP.Enabled = False

            If MyLogging.LogFileName = "" Then

            Else

            End If

        End If


    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click

        ' Hides instead of disposing, so the filename, interval and date pickers keep their values
        ' when the form is shown again.
        Me.Hide()

    End Sub
    

    Private Sub btnAUTOGENERATE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAUTOGENERATE.Click

        ' Cleared before the new name arrives, so the box never shows the old name beside the new
        ' one.
        txtLOGFILENAME.Text = ""

        Delay(1)

        ' The returned name becomes the shared log filename even while logging is triggered; only
        ' the Start button update below is guarded.
        MyLogging.LogFileName = frmMAIN.GetLogFile(Nothing)

        txtLOGFILENAME.Text = MyLogging.LogFileName

        ' Only the first filename chosen while idle changes the buttons; since
        ' LoggingStartTriggered is False here, PrepareLogWindow takes its not-logging branch and
        ' enables Start.
        If Not MyLogging.LoggingStartTriggered And Not CanStartLogging Then
            CanStartLogging = True

            PrepareLogWindow(MyLogging.LoggingStartTriggered)

        End If
    End Sub

    Private Sub txtLOGFILENAME_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLOGFILENAME.MouseEnter

        ToolTip1.ToolTipTitle = "Log filename"
        ' The full path is used as the tooltip because it may be too long for the text box.
        ToolTip1.SetToolTip(txtLOGFILENAME, txtLOGFILENAME.Text)

    End Sub

    Private Sub txtLOGFILENAME_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtLOGFILENAME.MouseMove

    End Sub

    Private Sub txtLOGFILENAME_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLOGFILENAME.TextChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        saveDIALOG.InitialDirectory = Application.StartupPath & "\Log files\"

        ' Cancelling the dialog leaves the current filename untouched.
        If saveDIALOG.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' Stored before the length check, so a name of five characters or fewer is kept in
        ' MyLogging but not shown or accepted for Start.
        MyLogging.LogFileName = saveDIALOG.FileName

        If Len(MyLogging.LogFileName) > 5 Then


            txtLOGFILENAME.Text = MyLogging.LogFileName

            If Not MyLogging.LoggingStartTriggered And Not CanStartLogging Then
                CanStartLogging = True

                PrepareLogWindow(MyLogging.LoggingStartTriggered)

            End If

        End If


    End Sub

    Private Sub frmLOGGING_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Removing the control box together with the CreateParams style leaves Close as the only
        ' way to dismiss the window.
        ControlBox = False
        Text = "HS3 Probe Application Software"

        comboINTERVAL.Items.Clear()

        ' These strings must match the Case labels in GetLogInterval exactly, or the interval
        ' comes back as 0.
        comboINTERVAL.Items.Add("5 seconds")
        comboINTERVAL.Items.Add("10 seconds")
        comboINTERVAL.Items.Add("30 seconds")
        comboINTERVAL.Items.Add("1 minute")

        ' Selecting an item here raises SelectedIndexChanged, so MyLogging.LoggingInterval is 5
        ' from the moment the form loads.
        comboINTERVAL.SelectedItem = "5 seconds"


    End Sub

    Private Sub radioSTART_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioSTART.CheckedChanged


        ' radioSTART checked means "start immediately", so its date picker is unused.
        If radioSTART.Checked Then

            dtPICK_START.Enabled = False

        Else

            dtPICK_START.Enabled = True
            ' Preset one minute ahead, the earliest value btnSTART_Click accepts for a delayed
            ' start.
            dtPICK_START.Value = Date.Now.AddMinutes(1)

        End If


    End Sub

    Private Sub radioSTOP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioSTOP.CheckedChanged

        If radioSTOP.Checked Then

            dtPICK_STOP.Enabled = False

        Else

            dtPICK_STOP.Enabled = True
            ' Preset one hour ahead, which satisfies the rule that stop is at least a minute after
            ' a delayed start preset by radioSTART_CheckedChanged.
            dtPICK_STOP.Value = Date.Now.AddHours(1)

        End If


    End Sub

    ''' <summary>
    ''' Locks every setting while logging runs so the filename, interval and times cannot change
    ''' underneath it.
    ''' </summary>
    Private Sub DisableControls(ByVal Disable As Boolean)

        If Disable Then

            Panel1.Enabled = False
            Panel2.Enabled = False
            dtPICK_START.Enabled = False
            dtPICK_STOP.Enabled = False
            Button2.Enabled = False
            btnAUTOGENERATE.Enabled = False
            comboINTERVAL.Enabled = False

        Else

            Panel1.Enabled = True
            Panel2.Enabled = True
            dtPICK_START.Enabled = True
            dtPICK_STOP.Enabled = True
            Button2.Enabled = True
            btnAUTOGENERATE.Enabled = True
            comboINTERVAL.Enabled = True

        End If

    End Sub
    Private Sub btnSTART_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSTART.Click

        Dim TempDelayString As String
        Dim CurrentD As Date

        If Len(txtLOGFILENAME.Text) <= 5 Or txtLOGFILENAME.Text = "<none>" Then

            MsgBox("Invalid log filename", MsgBoxStyle.Critical, "Log filename error")

        ElseIf Len(MyLogging.LogFileName) > 5 And MyLogging.LogFileName <> "<none>" And Not MyLogging.LoggingStartTriggered And CanStartLogging Then

            ''CHECK IF CURRENT START/STOP SETTING DATES/TIMES ARE OK:

            If radioSTOPDELAY.Checked Then

                'delayed STOP time setting

                If radioSTART.Checked Then

                    'no delayed start, logging starts now

                    CurrentD = dtPICK_STOP.Value

                    ' Example: at 10:00:00 a stop time of 10:00:40 is below 10:01:00 and is
                    ' refused.
                    If CurrentD < Date.Now.AddMinutes(1) Then

                        'auto stop must be at least 1 minute later than now

                        MsgBox("Auto stop time must be at least 1 minute later than now", MsgBoxStyle.Critical, "Auto stop error")

                        Exit Sub

                    End If

                Else

                    'delayed START also, so auto stop must be at least 1 minute later than auto START time

                    CurrentD = dtPICK_START.Value

                    If CurrentD < Date.Now.AddMinutes(1) Then

                        'auto start must be at least 1 minute later than now

                        MsgBox("Auto start time must be at least 1 minute later than now", MsgBoxStyle.Critical, "Auto start error")

                        Exit Sub

                    End If

                    CurrentD = dtPICK_STOP.Value

                    ' Example: start 10:29:30 and stop 10:30:00 fail, because 10:30:00 is below
                    ' 10:30:30.
                    If CurrentD < dtPICK_START.Value.AddMinutes(1) Then

                        'auto stop must be at least 1 minute later than auto start

                        MsgBox("Auto stop time must be at least 1 minute later than auto start time", MsgBoxStyle.Critical, "Auto start/stop error")

                        Exit Sub

                    End If


                End If

            Else

                ' This branch checks radioSTARTDELAY, while the stop-delay branch above checks
                ' radioSTART; the two radios are taken as opposites.
                If radioSTARTDELAY.Checked Then
                    'YES START DELAY (but no stop delay)

                    CurrentD = dtPICK_START.Value

                    If CurrentD < Date.Now.AddMinutes(1) Then


                        'auto start must be at least 1 minute later than now

                        MsgBox("Auto start time must be at least 1 minute later than now", MsgBoxStyle.Critical, "Auto start error")

                        Exit Sub

                    End If

                Else

                    'NO START or STOP delay

                    'NOTHING TO DO HERE

                End If

            End If

            'ALL OK

            MyLogging.LoggingInterval = GetLogInterval()


            ' Validation passed; from here the settings are committed to MyLogging.
            TempDelayString = ""

            If radioSTOPDELAY.Checked Then

                MyLogging.DelayStopTime = dtPICK_STOP.Value
                MyLogging.DelayedStop = True

            Else

                MyLogging.DelayedStop = False

            End If

            If radioSTARTDELAY.Checked Then

                MyLogging.DelayStartTime = dtPICK_START.Value
                MyLogging.DelayedStart = True


                Label6.ForeColor = Color.Olive
                ' Hour is unpadded and minute padded, e.g. 9 and 5 give "9:05".
                Label6.Text = "LOGGING START:  " & CStr(MyLogging.DelayStartTime.Date) & "  at  " & CStr(MyLogging.DelayStartTime.Hour) & ":" & MyLogging.DelayStartTime.Minute.ToString("00")

                frmMAIN.txtLOGGING_INFO.ForeColor = Color.Olive
                frmMAIN.txtLOGGING_INFO.Text = "LOGGING STARTS:" & Chr(13) & Chr(10) & CStr(MyLogging.DelayStartTime.Date) & "  at  " & CStr(MyLogging.DelayStartTime.Hour) & ":" & MyLogging.DelayStartTime.Minute.ToString("00")


            Else

                ''NO START DELAY, so start logging NOW!

                MyLogging.DelayedStart = False

                ' Immediate start: only this path writes the file header here, overwriting any
                ' existing file of the same name.
                MyLogging.LoggingStarted = True

                frmMAIN.txtLOGGING_INFO.ForeColor = Color.MediumSeaGreen
                frmMAIN.txtLOGGING_INFO.Text = "LOGGING"

                Label6.ForeColor = Color.MediumSeaGreen
                Label6.Text = "LOGGING"

                InitLogFile(MyLogging.LogFileName)

                btnVIEWLOG.Enabled = True

            End If

            ' Set for both immediate and delayed starts, which blocks a second Start and any
            ' further filename-driven button changes.
            MyLogging.LoggingStartTriggered = True

            btnSTART.Enabled = False
            btnSTOP.Enabled = True

            DisableControls(True)


        End If


    End Sub


    ''' <summary>
    ''' Creates or overwrites the file using code page 1252, then writes a title, the temperature
    ''' unit, a status key of abbreviation/meaning pairs, two blank lines and a tab-separated header
    ''' of 13 column names.
    ''' </summary>
    Public Sub InitLogFile(ByVal fileName As String)

        Dim SW As New IO.StreamWriter(fileName, False, System.Text.Encoding.GetEncoding(1252))
        Dim tab As String
        Dim TempUnitString As String

        tab = Chr(9) 'tab character

        ' The unit comes from the shared parameters when the file is created; a later change of
        ' unit does not rewrite this header.
        TempUnitString = MyHS3.MyParameters.strTempUnit


        SW.WriteLine("HS3 LOG FILE")

        SW.WriteLine("")

        SW.WriteLine("TEMPERATURE UNIT" & tab & TempUnitString)

        SW.WriteLine("")

        SW.WriteLine("STATUS KEY:")

        SW.WriteLine("i/p V low" & tab & "Input volts too low")
        SW.WriteLine("log. V low" & tab & "Logic volts too low")
        SW.WriteLine("sens. o/c" & tab & "Sensor element open circuit")
        SW.WriteLine("sens. over/r" & tab & "Sensor element over range")
        SW.WriteLine("sens. s/c" & tab & "Sensor element short circuit")
        SW.WriteLine("sens. under/r" & tab & "Sensor element under range")
        SW.WriteLine("Tx. op1 over/r" & tab & "Output 1 over range")
        SW.WriteLine("Tx. op1 under/r" & tab & "Output 1 under range")
        SW.WriteLine("Tx. op2 over/r" & tab & "Output 2 over range")
        SW.WriteLine("Tx. op2 under/r" & tab & "Output 2 under range")
        SW.WriteLine("Pcap comms. err." & tab & "Pcap comms error")
        SW.WriteLine("Diag. mode" & tab & "Diagnostics mode")
        SW.WriteLine("T. elem. o/c" & tab & "Sensor element open circuit")
        SW.WriteLine("T. elem. over/r" & tab & "Sensor element over range")
        SW.WriteLine("T. elem. s/c" & tab & "Sensor element short circuit")
        SW.WriteLine("T. elem. under/r" & tab & "Sensor element under range")


        SW.WriteLine("")
        SW.WriteLine("")


        SW.WriteLine("Date" & tab & "Time" & tab & "% RH" & tab & "Temperature" & tab & "Dew point" & tab & "Frost point" & tab & "Water activity" & tab & "Abs. humidity" & tab & "Wet bulb" & tab & "Enthalpy" & tab & "WVP (water)" & tab & "WVP (ice)" & tab & "Status")

        ' Flushed and closed here, so nothing holds the file open once the header is written.
        SW.Flush()
        SW.Close()


    End Sub

    Public Sub StopLogging()
        
        ' Clearing CanStartLogging means Start stays disabled until a new filename is chosen.
        CanStartLogging = False
        MyLogging.LoggingStarted = False
        MyLogging.LoggingStartTriggered = False
        MyLogging.DelayedStart = False

        frmMAIN.txtLOGGING_INFO.ForeColor = Color.Firebrick
        frmMAIN.txtLOGGING_INFO.Text = "NOT LOGGING"

        Label6.ForeColor = Color.Firebrick
        Label6.Text = "NOT LOGGING"

        txtLOGFILENAME.Text = "<none>"

        ' Checking these radios fires their CheckedChanged handlers, which switch both pickers
        ' off.
        radioSTART.Checked = True
        radioSTOP.Checked = True

        ' This re-enables the pickers along with everything else, so they must be switched off
        ' again afterwards to match the radios.
        DisableControls(False)

        dtPICK_START.Enabled = False
        dtPICK_STOP.Enabled = False


        btnSTOP.Enabled = False
        btnSTART.Enabled = False

        btnVIEWLOG.Enabled = False

    End Sub

    Private Sub btnSTOP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSTOP.Click


        Dim DialogResult As MsgBoxResult

        DialogResult = MsgBox("Are you sure you want to stop logging?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Logging")

        ' Only No keeps logging; every other result stops it.
        If DialogResult = MsgBoxResult.No Then


        Else

            StopLogging()


        End If

    End Sub

    Private Sub radioSTARTDELAY_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioSTARTDELAY.CheckedChanged




    End Sub
    Private Sub btnAUTOGENERATE_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAUTOGENERATE.MouseEnter


        ToolTip1.ToolTipTitle = "Auto generate filename"
        ToolTip1.SetToolTip(btnAUTOGENERATE, "Auto generates a log filename based on todays date/time." & Chr(13) & Chr(13) & "Auto generated logfiles are placed in: " & Chr(13) & My.Computer.FileSystem.SpecialDirectories.MyDocuments)

    End Sub

    Private Sub saveDIALOG_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles saveDIALOG.FileOk

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Hide()

    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter

        ToolTip1.ToolTipTitle = "Choose filename"
        ToolTip1.SetToolTip(Button2, "Manually choose a log filename and path.")

    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Opens the shared help file held by the main form's help provider at a fixed topic.
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "140")


    End Sub

    Private Sub dtPICK_START_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtPICK_START.ValueChanged


    End Sub

    ''' <summary>
    ''' When SelectedItem matches no Case the function returns Integer's default of 0; the values
    ''' are in seconds.
    ''' </summary>
    Private Function GetLogInterval() As Integer
        Select Case comboINTERVAL.SelectedItem
            Case "5 seconds"
                GetLogInterval = 5 ' 5 seconds
            Case "10 seconds"
                GetLogInterval = 10 ' 10 seconds
            Case "30 seconds"
                GetLogInterval = 30 ' 30 seconds
            Case "1 minute"
                GetLogInterval = 60 ' 60 seconds
        End Select


    End Function

    Private Sub comboINTERVAL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboINTERVAL.SelectedIndexChanged


        ' During logging the combo is disabled, so the interval can only change here while idle.
        MyLogging.LoggingInterval = GetLogInterval()


    End Sub

    Private Sub btnVIEWLOG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVIEWLOG.Click


        Try 'try to start notepad

            ' The log filename is passed to Notepad as its file argument.
            Process.Start("notepad.exe", MyLogging.LogFileName)

        Catch ex As Exception


            If MsgBox("There was a problem opening Windows notepad." & Chr(13) & "Do you want to open a Windows explorer window and browse the logfiles instead?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Logfile viewer") = MsgBoxResult.Yes Then

                ' Fallback when Notepad cannot be started: the same path is handed to Explorer if
                ' the user agrees.
                Process.Start("explorer.exe", MyLogging.LogFileName)


            End If


        End Try

    End Sub

    Private Sub btnVIEWLOG_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVIEWLOG.MouseEnter

        ToolTip1.ToolTipTitle = "View logfile"
        ' The tooltip text is rebuilt on every hover, so it shows the current filename.
        ToolTip1.SetToolTip(btnVIEWLOG, "Click this button to launch Windows notepad and open the current logfile:" & Chr(13) & MyLogging.LogFileName)

    End Sub

    
    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
End Class

' Shows and changes the HS3 probe's two analogue outputs (which quantity each carries and its low
' and high scaling), the output voltage range and the temperature unit, through the modBUS module.
' GetParamValues reads the device into MyHS3.MyParameters, and ShowParameters copies that into the
' read-only labels and, on request, into the editable combos and text boxes. ApplyChanges writes
' back the controls whose text differs from their label and then reads everything again, so the
' labels act as the last known device state that change detection compares against. The Set*
' functions each write one register and return "OK" or an error line, which ApplyChanges gathers
' into one message.
Imports HS3.classHS3
Public Class frmPARAMETERS
    ''' <summary>
    ''' Cleared when btnBACK closes the form; being public, other forms can read it.
    ''' </summary>
    Public ParamWindowShowing As Boolean = False
    Public SetDefaultsPending As Boolean = False
    Public GotFirstLotOfData As Boolean = False
    Private ParamHasChanged As Boolean = False
    Public WhoLaunchedMe As String = "" 'used for returning correct parent form when closing this form
    'Stop the X from being available!
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' Adds the CS_NOCLOSE window class style (&amp;H200) when the window is created. Together with
    ''' ControlBox = False in Load, this leaves btnBACK and btnQUIT as the exits offered on the
    ''' form.
    ''' </summary>
    Protected Overloads Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub
    ''' <summary>
    ''' Closes this form, hides the calibration and password forms, and re-enables btnADVANCED,
    ''' which btnADVANCED_Click disabled. It then returns to the options form, centred.
    ''' </summary>
    Private Sub btnBACK_Click(sender As Object, e As EventArgs) Handles btnBACK.Click
        Me.Close()
        ParamWindowShowing = False
        frmCALIBRATION.Hide()
        frmPASSWORD.Hide()
        btnADVANCED.Enabled = True
        CentreForm(frmOPTIONS)
        frmOPTIONS.Show()
    End Sub
    Private Sub btnHELP_Click(sender As Object, e As EventArgs) Handles btnHELP.Click
        ' Opens the help file set on frmMAIN's HelpProvider1 at topic ID 150.
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "150")
    End Sub
    ''' <summary>
    ''' The values double as array indexes into the MyLimits arrays, 0 for the low limit and 1 for
    ''' the high limit, as GetOP1Limit and GetOP2Limit use them.
    ''' </summary>
    Private Enum HighOrLow
        LOW = 0
        HIGH = 1
    End Enum
    Private Enum ErrorReason
        COMMS = 1
        PARAMETEROUTOFRANGE = 2
        OTHER = 3
        OK = 4
    End Enum
    ''' <summary>
    ''' Result of CheckPSUVoltage: OK when the supply flag is clear, NOT_OK when it is set,
    ''' MODBUSERR when the status read fails.
    ''' </summary>
    Private Enum ChkPSU
        OK = 0
        NOT_OK = 1
        MODBUSERR = 2
    End Enum
    Public Sub ProcessPressure(UpdateAdjustValues As Boolean)

    End Sub
    ''' <summary>
    ''' Shows or hides the busy picture and its label together. Msg replaces the label text only
    ''' when non-empty, so a later Spinner(True) without a message shows the last text again.
    ''' </summary>
    Private Sub Spinner(OnOrOff As Boolean, Optional Msg As String = "")
        If Msg <> "" Then lblAPPLYCHANGES.Text = Msg
        If OnOrOff = True Then
            picSPINNER.Visible = True
            lblAPPLYCHANGES.Visible = True
        Else
            picSPINNER.Visible = False
            lblAPPLYCHANGES.Visible = False
        End If
    End Sub
    Private Function CheckTextBox(TxtValue As String, MinVal As Double, MaxVal As Double, Optional ErrMsg As String = Nothing) As Boolean
        'function takes the TxtValue string and checks it is within MinVal and MaxVal and also it is numeric
        'returns TRUE if passed

        Dim TestValue As Double = CType(TxtValue, Double)
        ' The range is inclusive: with MinVal 0 and MaxVal 100, "100" passes and "100.1" fails.
        ' The CType to Double above throws on non-numeric text before this test is reached, so the
        ' numeric check rests on that conversion.
        If TestValue < MinVal Or TestValue > MaxVal Then
            ' Without ErrMsg the failure is silent. With it, the bounds are appended directly,
            ' e.g. "Value must be " with 0 and 100 shows "Value must be 0 to 100".
            If ErrMsg = Nothing Then
                Return False
            Else
                MsgBox(ErrMsg & MinVal & " to " & MaxVal, MsgBoxStyle.Exclamation, "Input error")
                Return False
            End If
        Else
            Return True 'success
        End If

    End Function
    ''' <summary>
    ''' Fills the selection combos with a "&lt;choose value&gt;" placeholder at index 0, followed by
    ''' the MyHS3 parameter keys and ranges. Combo index n (n ≥ 1) is therefore Parameters key n-1,
    ''' which matches the Output1 - 1 lookup in ShowParameters and the index written by
    ''' SetOP1Parameter.
    ''' </summary>
    Private Sub frmPARAMETERS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = "HS3 Probe Application Software"
        Me.ControlBox = False
        comboOP1PARAM.Items.Add("<choose value>")
        comboOP2PARAM.Items.Add("<choose value>")

        For Each row In MyHS3.Parameters
            comboOP1PARAM.Items.Add(row.Key)
            comboOP2PARAM.Items.Add(row.Key)
        Next

        comboOPRANGE.Items.Add("<choose value>")
        For Each row In MyHS3.Ranges
            comboOPRANGE.Items.Add(row)
        Next

        'set controls to default (nothing selected) to prevent cascading of COMBOX index change sub
        comboOP1PARAM.SelectedIndex = 0
        ' Index 0 is the placeholder that ApplyChanges treats as "no selection". Setting it before
        ' the device read means nothing counts as chosen if the read fails.
        comboOP2PARAM.SelectedIndex = 0
        comboOPRANGE.SelectedIndex = 0
        ' The temperature unit items are not added here. Their index is written directly as the
        ' unit code by SetTempUnit, with index 0 skipped by ApplyChanges.
        comboTEMPUNIT.SelectedIndex = 0

        Spinner(True, "Refreshing values...")


        Dim OK As Boolean
        OK = GetParamValues()  'update parameter values - DONE FIRST THING WHEN WINDOW/TAB SELECTED, TOO!!!
        Spinner(False)

        ' ShowParameters runs only after a successful read, since it indexes Parameters.Keys with
        ' the device's output codes. On failure the labels keep their designer text.
        If OK = True Then
            Call ShowParameters(True)
        Else
            MsgBox("Error attempting to retrieve HS3 parameters", MsgBoxStyle.Critical, "HS3 Parameters")
            Exit Sub
        End If
    End Sub
    Private Sub ShowParameters(Optional ByVal AlsoUpdateAdjust As Boolean = False)
        ' Output1 is a 1-based device code, and Keys(code - 1) gives its display name. E.g. code 1
        ' gives the first key, which is combo item 1 after the placeholder.
        SetText(MyHS3.Parameters.Keys(MyHS3.MyParameters.Output1 - 1), lblOP1PARAMETER, Nothing)
        SetText(MyHS3.MyParameters.Output1LowRange, lblOP1LOWLIMIT, Nothing)
        SetText(MyHS3.MyParameters.Output1HighRange, lblOP1HIGHLIMIT, Nothing)
        SetText(MyHS3.Parameters.Keys(MyHS3.MyParameters.Output2 - 1), lblOP2PARAMETER, Nothing)
        SetText(MyHS3.MyParameters.Output2LowRange, lblOP2LOWLIMIT, Nothing)
        SetText(MyHS3.MyParameters.Output2HighRange, lblOP2HIGHLIMIT, Nothing)
        SetText(MyHS3.MyParameters.strOutputType, lblOPRANGE, Nothing)
        SetText(MyHS3.MyParameters.strTempUnit, lblTEMPUNIT, Nothing)
        ' Copying the labels into the editable controls with black text resets them to
        ' "unchanged", because ApplyChanges writes only controls whose text differs from the
        ' matching label, and Modified marks edits red.
        If AlsoUpdateAdjust = True Then
            comboOP1PARAM.SelectedItem = lblOP1PARAMETER.Text
            txtOP1ZERO.ForeColor = Color.Black
            txtOP1ZERO.Text = lblOP1LOWLIMIT.Text
            txtOP1SPAN.ForeColor = Color.Black
            txtOP1SPAN.Text = lblOP1HIGHLIMIT.Text
            comboOP2PARAM.SelectedItem = lblOP2PARAMETER.Text
            txtOP2ZERO.ForeColor = Color.Black
            txtOP2ZERO.Text = lblOP2LOWLIMIT.Text
            txtOP2SPAN.ForeColor = Color.Black
            txtOP2SPAN.Text = lblOP2HIGHLIMIT.Text
            comboOPRANGE.SelectedItem = lblOPRANGE.Text
            comboTEMPUNIT.SelectedItem = lblTEMPUNIT.Text
        End If

        ' CheckPSUVoltage(False) suppresses its own messages. Only NOT_OK warns here and turns the
        ' range label orange, while a failed status read is coloured like OK. Each call waits 300
        ' ms before reading.
        Select Case CheckPSUVoltage(False)
            Case ChkPSU.NOT_OK
                lblOPRANGE.ForeColor = Color.DarkOrange
                MsgBox("NOTE:" & vbCr & vbCr & "The output voltage range is too high for the power supply." & vbCr & _
                "An example of this is when using USB (5.0V) to power the HS3 probe," & vbCr & _
                "but the output voltage range is set to 0-10V." & vbCr & vbCr & _
                "The HS3 probe will still function but the output voltage will be invalid." & vbCr & _
                "Consider changing the power supply or output range setting.", _
                MsgBoxStyle.Exclamation, "Output range/PSU")
            Case ChkPSU.OK
                lblOPRANGE.ForeColor = Color.Gray
            Case ChkPSU.MODBUSERR
                lblOPRANGE.ForeColor = Color.Gray
        End Select
    End Sub
    ''' <summary>
    ''' Reads a block of holding registers and decodes it into MyHS3.MyParameters. modBUSRegisters
    ''' elements are indexed by the same numbers the Set* functions write: 33 temperature unit, 64
    ''' output range, 65/66 output parameters, and 67-70 output 1 low/high then output 2 low/high.
    ''' Returns True only when the read call succeeds and modBUS.STATUS is "OK"; on False nothing in
    ''' MyParameters changes.
    ''' </summary>
    Function GetParamValues() As Boolean
        'read parameters and limits
        Dim ParamList() As Integer
        Dim OK As Boolean
        OK = modBUS.ReadHOLDINGREGISTERS(modBUSslave, 32, 40, 600, _
                                    Nothing)
        If OK = True And modBUS.STATUS = "OK" Then

            'par=parameters

            ParamList = modBUS.modBUSRegisters
            With MyHS3
                'get parameters
                .MyParameters.OutputType = CType(ParamList(64), OutputType)
                ' An OutputType outside the four listed leaves strOutputType at its previous
                ' value. Ranges(0) to Ranges(3) pair with these types in order, and SetRange maps
                ' combo index 1-4 (Ranges index + 1) back to the same types.
                Select Case .MyParameters.OutputType
                    Case OutputType.RANGE0_TO_1V
                        .MyParameters.strOutputType = MyHS3.Ranges(0)
                    Case OutputType.RANGE0_TO_2p5V
                        .MyParameters.strOutputType = MyHS3.Ranges(1)
                    Case OutputType.RANGE0_TO_5V
                        .MyParameters.strOutputType = MyHS3.Ranges(2)
                    Case OutputType.RANGE0_TO_10V
                        .MyParameters.strOutputType = MyHS3.Ranges(3)
                End Select
                .MyParameters.Output1 = CType(ParamList(65), OutPut)
                .MyParameters.Output2 = CType(ParamList(66), OutPut)
                ' The output codes are assigned first, and each raw limit register is passed to
                ' GetHiLoValues together with its output's code.
                .MyParameters.Output1LowRange = GetHiLoValues(.MyParameters.Output1, ParamList(67))
                .MyParameters.Output1HighRange = GetHiLoValues(.MyParameters.Output1, ParamList(68))
                .MyParameters.Output2LowRange = GetHiLoValues(.MyParameters.Output2, ParamList(69))
                .MyParameters.Output2HighRange = GetHiLoValues(.MyParameters.Output2, ParamList(70))
                ' Any code other than DEGC or DEGF becomes UNKNOWN, shown as "?". GetOP1Limit and
                ' GetOP2Limit treat this like Fahrenheit, since they test only for DEGC.
                If ParamList(33) = TUnit.DEGC Then
                    .MyParameters.TemperatureUnit = TUnit.DEGC
                    .MyParameters.strTempUnit = "°C"
                ElseIf ParamList(33) = TUnit.DEGF Then
                    .MyParameters.TemperatureUnit = TUnit.DEGF
                    .MyParameters.strTempUnit = "°F"
                Else
                    .MyParameters.TemperatureUnit = TUnit.UNKNOWN
                    .MyParameters.strTempUnit = "?"
                End If
            End With

            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Red text plus an enabled Apply button mark a control as edited but not yet written; AmIRed
    ''' and IsRed test for this same colour.
    ''' </summary>
    Private Sub Modified(WhichControl As Control)
        WhichControl.ForeColor = Color.Red 'values have been modified and not applied
        btnAPPLY.Enabled = True
    End Sub
    ''' <summary>
    ''' The value written is the combo index, i.e. the 1-based output code. The cached Output2 is
    ''' updated only after a successful write, so GetOP2Limit and the limit setters that follow in
    ''' ApplyChanges use the new quantity.
    ''' </summary>
    Private Function SetOP2Parameter(Value As Integer) As String
        If modBUS.WriteRegister(modBUSslave, 66, Value) = True Then
            MyHS3.MyParameters.Output2 = CType(Value, OutPut)
            Return "OK"
        Else
            Return "- Output 2 parameter modBUS write error"
        End If
    End Function
    ''' <summary>
    ''' Same as SetOP2Parameter but for register 65 and the cached Output1.
    ''' </summary>
    Private Function SetOP1Parameter(Value As Integer) As String
        If modBUS.WriteRegister(modBUSslave, 65, Value) = True Then
            MyHS3.MyParameters.Output1 = CType(Value, OutPut)
            Return "OK"
        Else
            Return "- Output 1 parameter modBUS write error"
        End If
    End Function
    ''' <summary>
    ''' Checks Value against the whole allowed range of the current Output2 quantity, not against
    ''' the low limit. It then scales Value to the register format and writes register 70.
    ''' </summary>
    Private Function SetOP2HiLimit(Value As String) As String
        'sets the Output 2 high limit OK

        Dim errStr As String
        Dim regVal As Integer


        'get HI and LO limits
        Dim HighLimit As String = CStr(CType(GetOP2Limit(HighOrLow.HIGH), Single))
        Dim LowLimit As String = CStr(CType(GetOP2Limit(HighOrLow.LOW), Single))

        'check that new value is within range
        errStr = "- Output 2 high limit is out of range. Range = " & LowLimit & " to " & HighLimit
        ' E.g. if GetOP2Limit gives 0 and 100, a Value of "120" returns "- Output 2 high limit is
        ' out of range. Range = 0 to 100" and nothing is written.
        If CType(Value, Single) > HighLimit Or CType(Value, Single) < LowLimit Then Return errStr

        'convert GUI value to HS3 register value
        Select Case MyHS3.MyParameters.Output2
            ' RH and ABSHUM are stored in tenths, so 45.6 becomes 456; the CType to Integer rounds
            ' to the nearest whole number.
            Case OutPut.RH, OutPut.ABSHUM
                regVal = CType(CType(Value, Single) * 10, Integer)
            Case OutPut.TEMP, OutPut.DP, OutPut.FP, OutPut.WETBULB, OutPut.ENTHALPY
                regVal = ConvertValue(CType(Value, Single), 10)
            ' WATERACT is stored in thousandths, so 0.853 becomes 853.
            Case OutPut.WATERACT
                regVal = CType(CType(Value, Single) * 1000, Integer)
            ' WVP_WATER and WVP_ICE are written unscaled, rounded to an integer. For an output
            ' code not listed in this Select, regVal stays 0 and 0 is written.
            Case OutPut.WVP_WATER, OutPut.WVP_ICE
                regVal = CType(Value, Integer)
        End Select

        'write value to HS3
        Dim blnRes = modBUS.WriteRegister(modBUSslave, 70, regVal)
        If blnRes = True Then
            Return "OK"
        Else
            Return "- Output 2 high limit modBUS write error"
        End If


    End Function
    ''' <summary>
    ''' Same range check and scaling as SetOP2HiLimit, but against Output1's limits and written to
    ''' register 68.
    ''' </summary>
    Private Function SetOP1HiLimit(Value As String) As String
        'sets the Output 1 high limit

        Dim errStr As String
        Dim regVal As Integer

        'get HI and LO limits
        Dim HighLimit As String = CStr(CType(GetOP1Limit(HighOrLow.HIGH), Single))
        Dim LowLimit As String = CStr(CType(GetOP1Limit(HighOrLow.LOW), Single))

        'check that new value is within range
        errStr = "- Output 1 high limit is out of range. Range = " & LowLimit & " to " & HighLimit
        If CType(Value, Single) > HighLimit Or CType(Value, Single) < LowLimit Then Return errStr

        'convert GUI value to HS3 register value
        Select Case MyHS3.MyParameters.Output1
            Case OutPut.RH, OutPut.ABSHUM
                regVal = CType(CType(Value, Single) * 10, Integer)
            Case OutPut.TEMP, OutPut.DP, OutPut.FP, OutPut.WETBULB, OutPut.ENTHALPY
                regVal = ConvertValue(CType(Value, Single), 10)
            Case OutPut.WATERACT
                regVal = CType(CType(Value, Single) * 1000, Integer)
            Case OutPut.WVP_WATER, OutPut.WVP_ICE
                regVal = CType(Value, Integer)
        End Select

        'write value to HS3
        Dim blnRes = modBUS.WriteRegister(modBUSslave, 68, regVal)
        If blnRes = True Then
            Return "OK"
        Else
            Return "- Output 1 high limit modBUS write error"
        End If

    End Function
    ''' <summary>
    ''' Picks the MyLimits array for the current Output2 quantity and returns element HighLow as
    ''' text. TEMP, DP, FP and WETBULB go through DegCtoF whenever the unit is not DEGC (so for DEGF
    ''' and UNKNOWN alike). The other quantities are returned unconverted, and an output code not
    ''' listed leaves Result as Nothing.
    ''' </summary>
    Private Function GetOP2Limit(HighLow As HighOrLow) As String
        'returns the limit of the output value based on the parameter, HS3 range, temp unit
        'HighLow -> 0 = low, 1 = high
        Dim Result As String
        Select Case MyHS3.MyParameters.Output2
            Case OutPut.RH
                Result = MyHS3.MyLimits.RHLimits(HighLow)
            Case OutPut.ABSHUM
                Result = MyHS3.MyLimits.AbshumidityLimits(HighLow)
            Case OutPut.ENTHALPY
                Result = MyHS3.MyLimits.EnthalpyLimits(HighLow)
            Case OutPut.TEMP
                If MyHS3.MyParameters.TemperatureUnit = TUnit.DEGC Then
                    Result = MyHS3.MyLimits.TemperatureLimits(HighLow)
                Else
                    Result = DegCtoF(MyHS3.MyLimits.TemperatureLimits(HighLow))
                End If
            Case OutPut.DP
                If MyHS3.MyParameters.TemperatureUnit = TUnit.DEGC Then
                    Result = MyHS3.MyLimits.DewpointLimits(HighLow)
                Else
                    Result = DegCtoF(MyHS3.MyLimits.DewpointLimits(HighLow))
                End If
            Case OutPut.FP
                If MyHS3.MyParameters.TemperatureUnit = TUnit.DEGC Then
                    Result = MyHS3.MyLimits.FrostpointLimits(HighLow)
                Else
                    Result = DegCtoF(MyHS3.MyLimits.FrostpointLimits(HighLow))
                End If
            Case OutPut.WATERACT
                Result = MyHS3.MyLimits.WaterActivityLimits(HighLow)
            Case OutPut.WETBULB
                If MyHS3.MyParameters.TemperatureUnit = TUnit.DEGC Then
                    Result = MyHS3.MyLimits.WetbulbLimits(HighLow)
                Else
                    Result = DegCtoF(MyHS3.MyLimits.WetbulbLimits(HighLow))
                End If
            Case OutPut.WVP_WATER
                Result = MyHS3.MyLimits.WVPwaterLimits(HighLow)
            Case OutPut.WVP_ICE
                Result = MyHS3.MyLimits.WVPiceLimits(HighLow)
        End Select
        Return Result
    End Function
    ''' <summary>
    ''' Mirror of GetOP2Limit, driven by Output1.
    ''' </summary>
    Private Function GetOP1Limit(HighLow As HighOrLow) As String
        'returns the limit of the output value based on the parameter, HS3 range, temp unit
        'HighLow -> 0 = low, 1 = high
        Dim Result As String
        Select Case MyHS3.MyParameters.Output1
            Case OutPut.RH
                Result = MyHS3.MyLimits.RHLimits(HighLow)
            Case OutPut.ABSHUM
                Result = MyHS3.MyLimits.AbshumidityLimits(HighLow)
            Case OutPut.ENTHALPY
                Result = MyHS3.MyLimits.EnthalpyLimits(HighLow)
            Case OutPut.TEMP
                If MyHS3.MyParameters.TemperatureUnit = TUnit.DEGC Then
                    Result = MyHS3.MyLimits.TemperatureLimits(HighLow)
                Else
                    Result = DegCtoF(MyHS3.MyLimits.TemperatureLimits(HighLow))
                End If
            Case OutPut.DP
                If MyHS3.MyParameters.TemperatureUnit = TUnit.DEGC Then
                    Result = MyHS3.MyLimits.DewpointLimits(HighLow)
                Else
                    Result = DegCtoF(MyHS3.MyLimits.DewpointLimits(HighLow))
                End If
            Case OutPut.FP
                If MyHS3.MyParameters.TemperatureUnit = TUnit.DEGC Then
                    Result = MyHS3.MyLimits.FrostpointLimits(HighLow)
                Else
                    Result = DegCtoF(MyHS3.MyLimits.FrostpointLimits(HighLow))
                End If
            Case OutPut.WATERACT
                Result = MyHS3.MyLimits.WaterActivityLimits(HighLow)
            Case OutPut.WETBULB
                If MyHS3.MyParameters.TemperatureUnit = TUnit.DEGC Then
                    Result = MyHS3.MyLimits.WetbulbLimits(HighLow)
                Else
                    Result = DegCtoF(MyHS3.MyLimits.WetbulbLimits(HighLow))
                End If
            Case OutPut.WVP_WATER
                Result = MyHS3.MyLimits.WVPwaterLimits(HighLow)
            Case OutPut.WVP_ICE
                Result = MyHS3.MyLimits.WVPiceLimits(HighLow)
        End Select
        Return Result
    End Function
    ''' <summary>
    ''' Same validation and scaling as SetOP2HiLimit, writing register 69. The new low limit is
    ''' checked only against the quantity's full range, not against the current high limit.
    ''' </summary>
    Private Function SetOP2LoLimit(Value As String) As String
        'sets the Output 2 low limit

        Dim errStr As String
        Dim regVal As Integer


        'get HI and LO limits
        Dim LowLimit As String = CStr(CType(GetOP2Limit(HighOrLow.LOW), Single))
        Dim HighLimit As String = CStr(CType(GetOP2Limit(HighOrLow.HIGH), Single))

        'check that new value is within range
        errStr = "- Output 2 low limit is out of range. Range = " & LowLimit & " to " & HighLimit
        If CType(Value, Single) < LowLimit Or CType(Value, Single) > HighLimit Then Return errStr

        'convert GUI value to HS3 register value
        Select Case MyHS3.MyParameters.Output2
            Case OutPut.RH, OutPut.ABSHUM
                regVal = CType(CType(Value, Single) * 10, Integer)
            Case OutPut.TEMP, OutPut.DP, OutPut.FP, OutPut.WETBULB, OutPut.ENTHALPY
                regVal = ConvertValue(CType(Value, Single), 10)
            Case OutPut.WATERACT
                regVal = CType(CType(Value, Single) * 1000, Integer)
            Case OutPut.WVP_WATER, OutPut.WVP_ICE
                regVal = CType(Value, Integer)
        End Select

        'write value to HS3
        Dim blnRes = modBUS.WriteRegister(modBUSslave, 69, regVal)
        If blnRes = True Then
            Return "OK"
        Else
            Return "- Output 2 low limit modBUS write error"
        End If

    End Function
    ''' <summary>
    ''' Same as SetOP2LoLimit but for Output1, writing register 67.
    ''' </summary>
    Private Function SetOP1LoLimit(Value As String) As String
        'sets the Output 1 low limit

        Dim errStr As String
        Dim regVal As Integer

        'get HI and LO limits
        Dim LowLimit As String = CStr(CType(GetOP1Limit(HighOrLow.LOW), Single))
        Dim HighLimit As String = CStr(CType(GetOP1Limit(HighOrLow.HIGH), Single))

        'check that new value is within range
        errStr = "- Output 1 low limit is out of range. Range = " & LowLimit & " to " & HighLimit
        If CType(Value, Single) < LowLimit Or CType(Value, Single) > HighLimit Then Return errStr

        'convert GUI value to HS3 register value
        Select Case MyHS3.MyParameters.Output1
            Case OutPut.RH, OutPut.ABSHUM
                regVal = CType(CType(Value, Single) * 10, Integer)
            Case OutPut.TEMP, OutPut.DP, OutPut.FP, OutPut.WETBULB, OutPut.ENTHALPY
                regVal = ConvertValue(CType(Value, Single), 10)
            Case OutPut.WATERACT
                regVal = CType(CType(Value, Single) * 1000, Integer)
            Case OutPut.WVP_WATER, OutPut.WVP_ICE
                regVal = CType(Value, Integer)
        End Select

        'write value to HS3
        Dim blnRes = modBUS.WriteRegister(modBUSslave, 67, regVal)
        If blnRes = True Then
            Return "OK"
        Else
            Return "- Output 1 low limit modBUS write error"
        End If

    End Function
    ''' <summary>
    ''' Writes the unit code to register 33 and updates the cached unit and its symbol only on
    ''' success. A code other than DEGC or DEGF is cached as UNKNOWN with "?", while the register
    ''' keeps the raw code that was written.
    ''' </summary>
    Private Function SetTempUnit(Value As Integer) As String
        Dim blnRes = modBUS.WriteRegister(modBUSslave, 33, Value)
        If blnRes = True Then
            MyHS3.MyParameters.TemperatureUnit = CType(Value, TUnit)
            If Value = TUnit.DEGC Then
                MyHS3.MyParameters.strTempUnit = "°C"
            ElseIf Value = TUnit.DEGF Then
                MyHS3.MyParameters.strTempUnit = "°F"
            Else
                MyHS3.MyParameters.TemperatureUnit = TUnit.UNKNOWN
                MyHS3.MyParameters.strTempUnit = "?"
            End If
            Return "OK"
        Else
            Return "- Temperature unit modBUS write error"
        End If
    End Function
    ''' <summary>
    ''' Writes each changed setting in a fixed order: temperature unit, output 1 parameter then its
    ''' low and high limits, output 2 likewise, then the output range. The unit goes first because
    ''' the limit lookups convert temperatures by the cached unit. Each parameter precedes its
    ''' limits because the limit setters validate and scale by the cached output code.
    ''' </summary>
    Private Sub ApplyChanges()
        Dim ErrStr As String = ""
        Dim Val As String
        Dim Errcode As String

        btnAPPLY.Enabled = False
        Spinner(True, "Applying changes...")
        SetCursor(Me, Cursors.AppStarting)

        ' A failed unit write skips every remaining write and goes straight to the error report.
        If comboTEMPUNIT.SelectedIndex > 0 And comboTEMPUNIT.SelectedItem <> lblTEMPUNIT.Text Then
            Errcode = SetTempUnit(comboTEMPUNIT.SelectedIndex)
            If Errcode <> "OK" Then
                ErrStr = ErrStr & Errcode & vbCr
                GoTo skipall
            End If
        End If

        'Set output one parameters-----------------------------------------------------------------------------------------
        If comboOP1PARAM.SelectedIndex > 0 And comboOP1PARAM.SelectedItem <> lblOP1PARAMETER.Text Then
            'write new PARAM1 value
            Errcode = SetOP1Parameter(comboOP1PARAM.SelectedIndex)
            If Errcode <> "OK" Then
                ErrStr = ErrStr & Errcode & vbCr
            Else
                ' After a successful parameter write, the boxes receive the new quantity's full
                ' range. Those texts now differ from the labels, so the limit blocks below write
                ' them. Spinner and cursor are reset around the message box and restored
                ' afterwards.
                txtOP1ZERO.Text = GetOP1Limit(HighOrLow.LOW)
                txtOP1SPAN.Text = GetOP1Limit(HighOrLow.HIGH)


                Spinner(False)
                SetCursor(Me, Cursors.Default)
                MsgBox("Output 1 parameter has changed therefore the high and low" & vbCr & _
                    "limits have been changed to suit and will be applied automatically." & vbCr & vbCr & _
                    "You may change the high and low limits after this auto. re-ranging.", _
                    MsgBoxStyle.Exclamation, "Parameter changed")
                Spinner(True, "Applying changes...")
                SetCursor(Me, Cursors.AppStarting)
            End If
        End If

        'set output one Lo LIMIT (ZERO)
        If IsNumeric(txtOP1ZERO.Text) = True And Not txtOP1ZERO.Text = lblOP1LOWLIMIT.Text Then
            ' The comparison with the label is textual, so "20.0" against a label showing "20"
            ' counts as a change and is written. Non-numeric text is skipped here without any
            ' message.
            Errcode = SetOP1LoLimit(txtOP1ZERO.Text)
            If Not Errcode = "OK" Then ErrStr = ErrStr & Errcode & vbCr
        End If

        'set output ONE HI LIMIT (SPAN)
        If IsNumeric(txtOP1SPAN.Text) = True And Not txtOP1SPAN.Text = lblOP1HIGHLIMIT.Text Then
            Errcode = SetOP1HiLimit(txtOP1SPAN.Text)
            If Not Errcode = "OK" Then ErrStr = ErrStr & Errcode & vbCr
        End If

        'Set output two parameters-----------------------------------------------------------------------------------------
        If comboOP2PARAM.SelectedIndex > 0 And comboOP2PARAM.SelectedItem <> lblOP2PARAMETER.Text Then
            'write new param2 value
            Errcode = SetOP2Parameter(comboOP2PARAM.SelectedIndex)
            If Not Errcode = "OK" Then
                ErrStr = ErrStr & Errcode & vbCr
            Else
                'parameter has changed, therfore limit will change - change limits to match
                txtOP2ZERO.Text = GetOP2Limit(HighOrLow.LOW)
                txtOP2SPAN.Text = GetOP2Limit(HighOrLow.HIGH)

                Spinner(False)
                SetCursor(Me, Cursors.Default)
                MsgBox("Output 2 parameter has changed therefore the high and low" & vbCr & _
                    "limits have been changed to suit and will be applied automatically." & vbCr & vbCr & _
                    "You may change the high and low limits after this auto. re-ranging.", _
                    MsgBoxStyle.Exclamation, "Parameter changed")
                Spinner(True, "Applying changes...")
                SetCursor(Me, Cursors.AppStarting)
            End If
        End If

        'set output two LO LIMIT (ZERO)
        If IsNumeric(txtOP2ZERO.Text) = True And Not txtOP2ZERO.Text = lblOP2LOWLIMIT.Text Then
            Errcode = SetOP2LoLimit(txtOP2ZERO.Text)
            If Not Errcode = "OK" Then ErrStr = ErrStr & Errcode & vbCr
        End If

        'set output TWO HI LIMIT (SPAN)
        If IsNumeric(txtOP2SPAN.Text) = True And Not txtOP2SPAN.Text = lblOP2HIGHLIMIT.Text Then
            Errcode = SetOP2HiLimit(txtOP2SPAN.Text)
            If Not Errcode = "OK" Then ErrStr = ErrStr & Errcode & vbCr
        End If


        'set value range
        If comboOPRANGE.SelectedIndex > 0 And comboOPRANGE.SelectedItem <> lblOPRANGE.Text Then
            ' The combo index (1 up to the number of ranges) goes to SetRange, which turns it into
            ' the OutputType code.
            Errcode = SetRange(comboOPRANGE.SelectedIndex)
            If Not Errcode = "OK" Then
                ErrStr = ErrStr & Errcode & vbCr
            Else
            End If
        End If

' Any collected error is shown at once and the read-back is skipped. The labels then still hold
' the values read before this apply, even if some writes succeeded.
skipall:
        If Not ErrStr = "" Then
            Spinner(False)
            SetCursor(Me, Cursors.Default)
            MsgBox("The following errors occured:" & vbCr & vbCr & ErrStr, MsgBoxStyle.Critical, "Write errors")
            btnAPPLY.Enabled = True
            Exit Sub
        End If

        'get latest positions
        Dim OK As String
        Spinner(True, "Reading values...")
        ' DoEvents lets the spinner repaint before the blocking 300 ms wait and read.
        Application.DoEvents()

        DelaymS(300) 'wait
        OK = GetParamValues()
        Spinner(False)
        SetCursor(Me, Cursors.Default)
        btnAPPLY.Enabled = True

        If OK = True Then
            ' Resets the edit controls to the read-back values. This also runs the PSU check,
            ' which may warn that the new output range exceeds the supply.
            Call ShowParameters(True)
            MsgBox("Parameters written successfully", MsgBoxStyle.Information, "Write successful")
        Else
            MsgBox("Parameters written successfully but they could not be read back.", MsgBoxStyle.Exclamation, "Read error")
        End If


    End Sub
    ''' <summary>
    ''' After a 300 ms wait, reads the device status and tests the 512 bit of modBUSRegisters(32):
    ''' set means NOT_OK, clear means OK. ShowMSG only controls whether the warning, or on a failed
    ''' read a general supply-voltage reminder, is shown; the return value is the same either way.
    ''' </summary>
    Private Function CheckPSUVoltage(Optional ByVal ShowMSG As Boolean = True) As ChkPSU
        'checks PSU voltage OK for output range (vAddress 400 = %MW401 in VijeoDesigner)

        DelaymS(300) 'wait
        Dim OK As Boolean = modBUS.ReadHOLDINGREGISTERS(modBUSslave, 32, 1, 400, Nothing)
        If OK = True Then
            If (modBUS.modBUSRegisters(32) And 512) = 512 Then
                If ShowMSG = True Then
                    MsgBox("NOTE:" & vbCr & vbCr & _
                    "The power supply voltage is too low to support the selected" & vbCr & _
                    "output range, therefore the voltage output will not be correct." & vbCr & vbCr & _
                    "Use a power supply voltage that is higher than the maximum output voltage range.", _
                    MsgBoxStyle.Exclamation, "Output voltage")
                End If
                Return ChkPSU.NOT_OK
            Else
                Return ChkPSU.OK
            End If
        Else
            If ShowMSG = True Then
                MsgBox("An output range change has been made." & vbCr & _
                        "Ensure the power supply voltage is higher than the" & vbCr & _
                        "maximum voltage range." & vbCr & vbCr & _
                        "E.g.:" & vbCr & _
                        "A USB power source is 5.0V, therefore an output range of 0-10V is invalid.", MsgBoxStyle.Information, "Output voltage")
            End If
            Return ChkPSU.MODBUSERR
        End If

    End Function
    ''' <summary>
    ''' Combo index 1-4 selects the OutputType cached in MyParameters before register 64 is written.
    ''' Any other index leaves the cached type as it was, and that existing code is written.
    ''' </summary>
    Private Function SetRange(Value As Integer) As String
        Select Case Value
            Case 1
                MyHS3.MyParameters.OutputType = OutputType.RANGE0_TO_1V
            Case 2
                MyHS3.MyParameters.OutputType = OutputType.RANGE0_TO_2p5V
            Case 3
                MyHS3.MyParameters.OutputType = OutputType.RANGE0_TO_5V
            Case 4
                MyHS3.MyParameters.OutputType = OutputType.RANGE0_TO_10V
        End Select

        Dim blnRes As Boolean = modBUS.WriteRegister(modBUSslave, 64, _
                                                     MyHS3.MyParameters.OutputType)
        If blnRes = True Then
            Return "OK"
        Else
            Return "- Output range modBUS write error"
        End If

    End Function
    ''' <summary>
    ''' Appends a message to ErrStr for each non-numeric limit box. It writes the selected
    ''' temperature unit to the device when the combo is past the placeholder.
    ''' </summary>
    Private Function CheckValuesAndLimits() As Boolean
        Dim OK As Boolean
        Dim ErrStr As String = ""
        Dim HiVal As String
        Dim LoVal As String

        'count how many numeric variables there are - it there is a text box marked with non numeric value -
        '- flag error here!
        If Not IsNumeric(txtOP1ZERO.Text) Then
            ErrStr = ErrStr & "- Output 1 low limit not a number"
        End If
        If Not IsNumeric(txtOP1SPAN.Text) Then
            ErrStr = ErrStr & "- Output 1 high limit not a number"
        End If
        If Not IsNumeric(txtOP2ZERO.Text) Then
            ErrStr = ErrStr & "- Output 2 low limit not a number"
        End If
        If Not IsNumeric(txtOP2SPAN.Text) Then
            ErrStr = ErrStr & "- Output 2 high limit not a number"
        End If
        Dim idx As Integer = comboTEMPUNIT.SelectedIndex
        If idx > 0 Then
            Dim err = SetTempUnit(idx)
            If Not err = "OK" Then ErrStr = ErrStr & "- Error setting temperature unit"
        End If

        'check that now values are within range
        LoVal = CStr(CType(GetOP1Limit(HighOrLow.LOW), Single))
        Return OK

    End Function
    ''' <summary>
    ''' Focus moves to btnHELP, and the defaults, quit and advanced buttons stay disabled while
    ''' ApplyChanges shows its message boxes and waits, then are enabled again. btnAPPLY itself is
    ''' enabled and disabled inside ApplyChanges.
    ''' </summary>
    Private Sub btnAPPLY_Click(sender As Object, e As EventArgs) Handles btnAPPLY.Click
        btnHELP.Focus()
        btnDEFAULTS.Enabled = False
        btnQUIT.Enabled = False
        btnADVANCED.Enabled = False
        ApplyChanges()
        btnDEFAULTS.Enabled = True
        btnQUIT.Enabled = True
        btnADVANCED.Enabled = True
    End Sub
    ''' <summary>
    ''' True when the control carries the red "unapplied" colour set by Modified; IsRed below makes
    ''' the same test.
    ''' </summary>
    Private Function AmIRed(WhichControl As Control) As Boolean
        If WhichControl.ForeColor = Color.Red Then
            Return True
        Else
            Return False
        End If
    End Function
    Private Sub tmrCHECKBUSY_Tick(sender As Object, e As EventArgs)

    End Sub
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' ParamFormLoaded is set once the form is actually on screen, after Load has already read the
    ''' device.
    ''' </summary>
    Private Sub frmPARAMETERS_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ParamFormLoaded = True
    End Sub
    Private Function GetHiOrLoFromComboSelection(mControl As Control) As Double()
        Dim Lo As Double
        Dim Hi As Double

    End Function
    Private Function IsRed(mControl As Control) As Boolean
        If mControl.ForeColor = Color.Red Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Copies the screen rectangle the form currently covers, including anything drawn over it,
    ''' into a bitmap and puts it on the clipboard.
    ''' </summary>
    Private Sub btnCOPY_Click(sender As Object, e As EventArgs)
        Dim obGrab As Graphics = Nothing

        Try
            Dim New_Bitmap As System.Drawing.Bitmap _
                    = New System.Drawing.Bitmap(Me.Width, Me.Height)
            obGrab = System.Drawing.Graphics.FromImage(New_Bitmap)
            obGrab.CopyFromScreen(Me.Left, Me.Top, 0, 0, New_Bitmap.Size)
            Clipboard.SetImage(New_Bitmap)
        Finally
            obGrab.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' btnADVANCED stays disabled until btnBACK_Click or btnAPPLY_Click enables it again; the
    ''' button itself is passed to ShowMe.
    ''' </summary>
    Private Sub btnADVANCED_Click(sender As Object, e As EventArgs) Handles btnADVANCED.Click
        btnADVANCED.Enabled = False
        frmPASSWORD.ShowMe(btnADVANCED)
    End Sub
    Private Sub btnQUIT_Click(sender As Object, e As EventArgs) Handles btnQUIT.Click
        ExitApp()
    End Sub
    ''' <summary>
    ''' ToolTip1 has a single ToolTipTitle shared by all its controls, so each button's hover
    ''' handler sets the title again before its text.
    ''' </summary>
    Private Sub btnBACK_MouseEnter(sender As Object, e As EventArgs) Handles btnBACK.MouseEnter
        ToolTip1.ToolTipTitle = "Back to options"
        ToolTip1.SetToolTip(btnBACK, "Click to go back to the options window")
    End Sub
    Private Sub btnADVANCED_MouseEnter(sender As Object, e As EventArgs) Handles btnADVANCED.MouseEnter
        ToolTip1.ToolTipTitle = "Advanced"
        ToolTip1.SetToolTip(btnADVANCED, "Click to launch the advanced window (password required)")
    End Sub
    Private Sub btnAPPLY_MouseEnter(sender As Object, e As EventArgs) Handles btnAPPLY.MouseEnter
        ToolTip1.ToolTipTitle = "Apply"
        ToolTip1.SetToolTip(btnAPPLY, "Click to apply the settings to the HS3 transmitter")
    End Sub
    ''' <summary>
    ''' Fills the edit controls from the XML defaults without writing to the device. The values take
    ''' effect through Apply, where they are written because their text differs from the labels.
    ''' Range entries are "low,high" strings split on the comma.
    ''' </summary>
    Private Sub btnDEFAULTS_Click(sender As Object, e As EventArgs) Handles btnDEFAULTS.Click
        Dim Yesno As MsgBoxResult = MsgBox("Are you sure you want to apply default values?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Defaults")
        If Yesno = MsgBoxResult.Yes Then
            Dim Output2Zero As String = ""
            Dim Output2Span As String = ""
            'get the default settings from xml file
            comboOP1PARAM.SelectedItem = MyXML.ReadXML("Output1Param")
            txtOP1ZERO.Text = Split(MyXML.ReadXML("Output1Range"), ",").ElementAt(0)
            txtOP1SPAN.Text = Split(MyXML.ReadXML("Output1Range"), ",").ElementAt(1)
            comboOP2PARAM.SelectedItem = MyXML.ReadXML("Output2Param")
            Output2Zero = Split(MyXML.ReadXML("Output2Range"), ",").ElementAt(0)
            Output2Span = Split(MyXML.ReadXML("Output2Range"), ",").ElementAt(1)
            ' Only the output 2 limits are converted, with DegCtoF when the unit is DEGF. With
            ' UNKNOWN both output 2 boxes keep their current text, and output 1 limits are used as
            ' stored.
            If MyHS3.MyParameters.TemperatureUnit = TUnit.DEGF Then
                txtOP2ZERO.Text = DegCtoF(CType(Output2Zero, Single))
                txtOP2SPAN.Text = DegCtoF(CType(Output2Span, Single))
            ElseIf MyHS3.MyParameters.TemperatureUnit = TUnit.DEGC Then
                txtOP2ZERO.Text = Output2Zero
                txtOP2SPAN.Text = Output2Span
            End If

            ' OutputVRange is used directly as the combo index. E.g. "3" selects the third range
            ' after the placeholder, which SetRange then writes as RANGE0_TO_5V.
            comboOPRANGE.SelectedIndex = CType(MyXML.ReadXML("OutputVRange"), Integer)

        End If
    End Sub
    Private Sub btnDEFAULTS_MouseEnter(sender As Object, e As EventArgs) Handles btnDEFAULTS.MouseEnter
        ToolTip1.ToolTipTitle = "Defaults"
        ToolTip1.SetToolTip(btnDEFAULTS, "Click to apply the default settings to the HS3 transmitter")
    End Sub
End Class
